' A saving-account panel that keeps deposit, interest and withdrawal entries in lists bound to
' three grids, and also holds category totals, posted history and links to checking and
' credit-card panels. The constructor creates every list and zeroes the running totals before the
' designer controls are built, then hooks owner drawing of TabControl2. Choosing a category view
' or a chart style both go through CallAllFunction, which rebuilds MonthlyCategory, redraws the
' category chart and rebinds the category grid. ChangeCurrency switches the grid columns and total
' boxes between currency and plain-number formatting from My.Settings.Currency, and the
' TextChanged handlers keep the year-to-date and spending boxes in number form when they change
' later.
Partial Public Class RegularSavingUserControl
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Saving As System.Windows.Forms.TabPage
    Friend WithEvents txtViariance As System.Windows.Forms.TextBox
    Friend WithEvents txtEndingBalanceFromBank As System.Windows.Forms.TextBox
    Friend WithEvents txtEndingBalanceFromBook As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalWithdrawFromBook As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalDepositFromBook As System.Windows.Forms.TextBox
    Friend WithEvents txtBeginningBalanceFromBook As System.Windows.Forms.TextBox
    Friend WithEvents txtYearToDateWithdraw As System.Windows.Forms.TextBox
    Friend WithEvents txtYearToDateInterest As System.Windows.Forms.TextBox
    Friend WithEvents txtYearToDateDeposit As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalWithdraw As System.Windows.Forms.TextBox
    Friend WithEvents WithdrawDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents cbCategoriesview As System.Windows.Forms.ComboBox
    Friend WithEvents CategoryChat1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CbTotalsSpending As System.Windows.Forms.TextBox
    Friend WithEvents ChartViews As System.Windows.Forms.ComboBox
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents Category As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LeftPanel As System.Windows.Forms.Panel
    Friend WithEvents RightPanel As System.Windows.Forms.Panel
    Friend WithEvents txttotalsaving As System.Windows.Forms.TextBox
    Friend WithEvents btnShowNHide As System.Windows.Forms.Button
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' TransferMoney hands these two lists to the Transfer dialog as the possible target accounts.
    ''' An empty list means the matching dialog never opens.
    ''' </summary>
    Public FreeCheckinguserControl As List(Of FreeCheckingUserControl)
    Public CreditUserControl As List(Of CCardUserControl)
    ''' <summary>
    ''' Rebuilt by AddCategoryToMOnthlyCategory in CallAllFunction, then charted and bound to
    ''' GoalBindingSource. It is reassigned as a data source on every rebuild.
    ''' </summary>
    Public MonthlyCategory As List(Of Goal)
    Public HistoryQueue As List(Of Queue)
    Public InterestEarnedList As List(Of DataEntry)
    Public DepositList As List(Of DataEntry)
    Public WithdrawList As List(Of DataEntry)
    Public Title As String
    ''' <summary>
    ''' Set True when the date picker changes, which marks the panel as holding unsaved edits.
    ''' </summary>
    Public datachange As Boolean

    ''' <summary>
    ''' Passed to AllFunction.SetCategoryChart with MonthlyCategory each time the category chart is
    ''' drawn.
    ''' </summary>
    Private TempTotalCategory As Decimal
    ''' <summary>
    ''' While True, the CellLeave handlers skip their refresh, so a row that is being deleted is not
    ''' re-read.
    ''' </summary>
    Private DeleteRow As Boolean

    ''' <summary>
    ''' Running withdrawal totals for this year and last year. The only place in this file that
    ''' raises them is the credit-card payment branch of TransferMoney, which adds the amounts the
    ''' dialog reports.
    ''' </summary>
    Public WithdrawAmounttillNow As Decimal
    Public lastyearWithdrawTilNow As Decimal

    ' Read and restored by GAccountMain (file and year-end tax), CashFlow and RegularSaving.
    Public HistoryCategory As List(Of Goal)
    Public HistoryList As List(Of PostedHistory)
    Public AcceptB As String
    Public DepositAmountTillNow As Decimal
    Public lastyearDepositTillNow As Decimal
    Public WithdrawTax As Decimal
    Public LastYearTax As Decimal
    Public YeartoDateDeposit, YeartoDateInterest, YeartoDateWithdraw As Decimal

    Private RegularSavingData As List(Of DataEntry)
    Private DataEntry As DataEntry
    Private PostedHist As PostedHistory
    Private Amount, BeginningBalance As Decimal
    Private TotalDeposit, TotalInterest, TotalWithdraw, TotalSaving As Decimal
    Private EndingBalancefromBank, EndingBalancefromBook As Decimal
    Private DataGridDepositCheckItems, DataGridInterestCheckItems, DataGridWithdrawCheckItems As Decimal
    Private DataDepositInterestCheckItems As Decimal
    Private SearchDone As Boolean
    Private IncreamentDate, OriginalDate As Date
    Private AmountEdit, TaxEdit As Decimal
    Private previewTabIndex As Integer
    ''' <summary>
    ''' Handed to AllFunction.tabControl1_DrawItem on every tab paint, along with TabControl2.
    ''' </summary>
    Private LocationX, LWidth, LHeight As Decimal

    ''' <summary>
    ''' The lists and counters are set before InitializeComponent, so handlers wired with Handles
    ''' that fire while controls are built, such as CellLeave or TextChanged, find non-null lists.
    ''' Both cell indexes start at -1, and the double-click handlers treat that as no cell chosen.
    ''' </summary>
    Public Sub New()
        FreeCheckinguserControl = New List(Of FreeCheckingUserControl)
        CreditUserControl = New List(Of CCardUserControl)
        HistoryCategory = New List(Of Goal)
        MonthlyCategory = New List(Of Goal)
        HistoryQueue = New List(Of Queue)
        InterestEarnedList = New List(Of DataEntry)
        DepositList = New List(Of DataEntry)
        WithdrawList = New List(Of DataEntry)
        HistoryList = New List(Of PostedHistory)
        RegularSavingData = New List(Of DataEntry)
        Title = "Saving"
        datachange = False
        TempTotalCategory = 0
        DeleteRow = False
        DepositAmountTillNow = 0
        WithdrawAmounttillNow = 0
        lastyearWithdrawTilNow = 0
        lastyearDepositTillNow = 0
        WithdrawTax = 0
        LastYearTax = 0
        tempColumnIndex = -1
        temprowindex = -1
        TaxEdit = 0
        AmountEdit = 0
        InitializeComponent()
        ' TabControl raises DrawItem only in an owner-draw mode. Without this line the handler
        ' added below would never run, and the tabs would paint in the default style.
        TabControl2.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler TabControl2.DrawItem, AddressOf tabControl1_DrawItem
    End Sub

    Private Sub tabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        AllFunction.tabControl1_DrawItem(sender, e, TabControl2, LocationX, LWidth, LHeight)
    End Sub

    ''' <summary>
    ''' The order matters: MonthlyCategory must be rebuilt before it is charted and bound. Clearing
    ''' the binding source's DataSource first makes it reload the list rather than keep its earlier
    ''' view of the same list instance. Row numbers are then redrawn on the rebound grid.
    ''' </summary>
    Private Sub CallAllFunction()
        AddCategoryToMOnthlyCategory()
        AllFunction.SetCategoryChart(Me.CategoryChat1, MonthlyCategory, TempTotalCategory)
        GoalBindingSource.DataSource = Nothing
        GoalBindingSource.DataSource = MonthlyCategory
        AllFunction.AutoNumberRowsForGridView(CatDataGridView)
    End Sub
    ''' <summary>
    ''' The series are renamed after CallAllFunction because that call redraws the chart from
    ''' scratch.
    ''' </summary>
    Private Sub cbCategoriesview_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoriesview.SelectedIndexChanged
        Call CallAllFunction()
        AllFunction.RenameSeries(Me.cbCategoriesview, Me.CategoryChat1)
    End Sub

    ''' <summary>
    ''' Only the exact text "Bar" sets BarViews. Any other choice, including empty text, clears it.
    ''' The setting is saved at once, so it persists past this session, and the chart is then
    ''' rebuilt.
    ''' </summary>
    Private Sub ChartViews_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChartViews.SelectedIndexChanged
        If ChartViews.Text = "Bar" Then
            My.Settings.BarViews = True
        Else
            My.Settings.BarViews = False
        End If
        My.Settings.Save()
        Call CallAllFunction()
        AllFunction.RenameSeries(Me.cbCategoriesview, Me.CategoryChat1)
    End Sub

    ''' <summary>
    ''' Each grid is paired with its own list (deposit, withdrawal, interest) and passed to
    ''' AllFunction.ReAddCategoryToList. A click on any of the three grids runs all three pairs, not
    ''' only the grid that was clicked.
    ''' </summary>
    Public Sub ReWriteDataEnties()
        AllFunction.ReAddCategoryToList(Me.DepositDataGridView, Me.DepositList)
        AllFunction.ReAddCategoryToList(Me.WithdrawDataGridView, Me.WithdrawList)
        AllFunction.ReAddCategoryToList(Me.InterestEarnedDataGridView, Me.InterestEarnedList)
    End Sub

    Private Sub DepositDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepositDataGridView.Click
        Call Me.ReWriteDataEnties()
    End Sub

    Private Sub WithdrawDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WithdrawDataGridView.Click
        Call Me.ReWriteDataEnties()
    End Sub

    Private Sub InterestEarnedDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterestEarnedDataGridView.Click
        Call Me.ReWriteDataEnties()
    End Sub

    ''' <summary>
    ''' Uses the same grid-to-list pairing as ReWriteDataEnties, this time through
    ''' AllFunction.AdditemDatagridComobox.
    ''' </summary>
    Public Sub ReconnectCategorydatagrid()

        AllFunction.AdditemDatagridComobox(Me.DepositDataGridView, DepositList)
        AllFunction.AdditemDatagridComobox(Me.InterestEarnedDataGridView, InterestEarnedList)
        AllFunction.AdditemDatagridComobox(Me.WithdrawDataGridView, WithdrawList)

    End Sub
    ''' <summary>
    ''' cbCategory decides the branch. "Transfer" opens the dialog with the linked checking panels,
    ''' and any other text is treated as a credit-card payment. Each branch runs only when its list
    ''' holds at least one panel (Count - 1 &gt;= 0); otherwise nothing happens.
    ''' </summary>
    Private Sub TransferMoney()
        If Me.cbCategory.Text = "Transfer" Then
            If Me.FreeCheckinguserControl.Count - 1 >= 0 Then
                Dim form As New Transfer

                ' WithdrawList is passed to the dialog so it can work on this account's
                ' withdrawals. ConnectDataGrid then refreshes the grids once the modal dialog
                ' closes.
                form.FreeCheckinguserControl = Me.FreeCheckinguserControl
                form.WithDrawList = Me.WithdrawList
                form.AccountType = "Saving"
                form.TempAccountFrom = Title

                form.ShowDialog()
                Me.ConnectDataGrid()

            End If
        Else
            'Credit Payment
            If Me.CreditUserControl.Count - 1 >= 0 Then
                Dim form As New Transfer

                form.CreditUserControl = Me.CreditUserControl
                form.WithDrawList = Me.WithdrawList
                form.AccountType = "Credit Card Payment"
                form.TempAccountFrom = Title
                ' The dialog's labels and flag are changed so that it reads as a payment out of a
                ' saving account.
                form.PaymentFromchecking = False
                form.btnTransfer.Text = "Pay"
                form.gbFrom.Text = "From Saving Account"

                form.ShowDialog()
                ' Only this branch adds to the running totals. For example, WithdrawAmounttillNow
                ' = 100 plus a dialog WithdrawAmount of 25 gives 125. The transfer branch leaves
                ' both totals unchanged.
                Me.WithdrawAmounttillNow += form.WithdrawAmount
                Me.lastyearWithdrawTilNow += form.LastYearWithdraw
                Me.ConnectDataGrid()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Key filtering for the tax box is handed to Validator.textBoxKeyPress, which receives the
    ''' event args.
    ''' </summary>
    Private Sub txtTax_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTax.KeyPress
        Validator.textBoxKeyPress(Me.txtTax, e)
    End Sub

    ''' <summary>
    ''' Both start at -1 from the constructor. The double-click handlers use temprowindex as an
    ''' index into the list that backs the grid.
    ''' </summary>
    Private tempColumnIndex As Integer
    Private temprowindex As Integer
    Private Sub WithdrawDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGridView.CellDoubleClick
        ' Column 0 and the initial -1 both skip the check. For a Transfer or Credit Card Payment
        ' row, the handler only shows a notice that both linked entries must be deleted and
        ' re-entered. temprowindex must be a valid index into WithdrawList at this point.
        If Me.tempColumnIndex > 0 Then 'Not read only!
            If WithdrawList(Me.temprowindex).Category = "Transfer" Then
                MessageBox.Show("You cannot edit TRANSFER row. If you have entered an incorrect data, you need to delete the row from both accounts, TRANSFER FROM and TRANSFER TO accounts and then re-enter the correct data again.", _
                "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf WithdrawList(Me.temprowindex).Category = "Credit Card Payment" Then
                MessageBox.Show("You cannot edit CREDIT CARD PAYMENT row. If you have entered an incorrect data, you need to delete the row from both accounts, PAY FROM and PAY TO accounts and then re-enter the correct data again.", _
                 "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deposits check only for the "Transfer" category. Nothing else happens on a double-click.
    ''' </summary>
    Private Sub DepositDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGridView.CellDoubleClick
        If Me.tempColumnIndex > 0 Then 'Not read only!
            If DepositList(Me.temprowindex).Category = "Transfer" Then
                MessageBox.Show("You cannot edit TRANSFER row. If you have entered an incorrect data, you need to delete the row from both accounts, TRANSFER FROM and TRANSFER TO accounts and then re-enter the correct data again.", _
                "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Leaving a cell reuses the click handler to refresh. This is skipped while DeleteRow is True,
    ''' so a row being deleted is not processed, and for a row already gone from the list (Mono
    ''' raises CellLeave while a rebind clears the rows).
    ''' </summary>
    Private Sub DepositDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGridView.CellLeave
        ' Rows at or past the list's end are skipped. For example, with 3 deposits, RowIndex 3
        ' (the grid's empty new-entry row) does not reach the click handler.
        If DeleteRow <> True And e.RowIndex < DepositList.Count Then
            Call DepositDataGridView_CellClick(sender, e)
        End If
    End Sub

    Private Sub WithdrawDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGridView.CellLeave
        ' Uses the same guard as the deposit grid, checked against WithdrawList.Count.
        If DeleteRow <> True And e.RowIndex < WithdrawList.Count Then
            Call WithdrawDataGridView_CellClick(sender, e)
        End If
    End Sub

    Private Sub btnShowNHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowNHide.Click
        ' Passes False along with both panels and the button to the shared
        ' AllFunction.ShowNHideRightPanel.
        AllFunction.ShowNHideRightPanel(False, Me.RightPanel, Me.LeftPanel, Me.btnShowNHide)
    End Sub

    Private Sub Bdate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bdate.ValueChanged
        datachange = True
    End Sub

    ''' <summary>
    ''' When Currency is True, grid columns get "C2"; otherwise they get "N2". The column indexes
    ''' are fixed: deposit 5 and 6, interest 4, withdrawal 5 and 6, category 1. The history grid's
    ''' columns 4 to 7 are not reformatted here. Instead they are rebound to different properties of
    ''' the posted history rows.
    ''' </summary>
    Public Sub ChangeCurrency()
        If My.Settings.Currency = True Then 'Means $
            DepositDataGridView.Columns(5).DefaultCellStyle.Format = "C2"
            DepositDataGridView.Columns(6).DefaultCellStyle.Format = "C2"
            InterestEarnedDataGridView.Columns(4).DefaultCellStyle.Format = "C2"
            WithdrawDataGridView.Columns(5).DefaultCellStyle.Format = "C2"
            WithdrawDataGridView.Columns(6).DefaultCellStyle.Format = "C2"
            CatDataGridView.Columns(1).DefaultCellStyle.Format = "C2"
            HistDataGridView.Columns(4).DataPropertyName = "StringDeposit"
            HistDataGridView.Columns(5).DataPropertyName = "StringAmount"

            HistDataGridView.Columns(6).DataPropertyName = "StringWithdraw"
            HistDataGridView.Columns(7).DataPropertyName = "Tax"


            ' Each box is converted only when it is not empty, because converting "" to Decimal
            ' throws. For example, "1234.5" becomes "$1,234.50" with FormatCurrency under a US
            ' culture, and "1,234.50" with FormatNumber in the other branch.
            If Me.txtTotalDeposit.Text <> "" Then
                Me.txtTotalDeposit.Text = FormatCurrency(CType(Me.txtTotalDeposit.Text, Decimal), 2)
            End If
            If Me.txtTotalWithdraw.Text <> "" Then
                Me.txtTotalWithdraw.Text = FormatCurrency(CType(Me.txtTotalWithdraw.Text, Decimal), 2)
            End If
            If Me.txttotalsaving.Text <> "" Then
                Me.txttotalsaving.Text = FormatCurrency(CType(Me.txttotalsaving.Text, Decimal), 2)
            End If

            If Me.txtYearToDateDeposit.Text <> "" Then
                Me.txtYearToDateDeposit.Text = FormatCurrency(CType(Me.txtYearToDateDeposit.Text, Decimal), 2)
            End If
            If Me.txtYearToDateInterest.Text <> "" Then
                Me.txtYearToDateInterest.Text = FormatCurrency(CType(Me.txtYearToDateInterest.Text, Decimal), 2)
            End If
            If Me.txtYearToDateWithdraw.Text <> "" Then
                Me.txtYearToDateWithdraw.Text = FormatCurrency(CType(Me.txtYearToDateWithdraw.Text, Decimal), 2)
            End If
            If Me.txtBeginningBalance.Text <> "" Then
                Me.txtBeginningBalance.Text = FormatCurrency(CType(Me.txtBeginningBalance.Text, Decimal), 2)
            End If
            If Me.txtBeginningBalanceFromBook.Text <> "" Then
                Me.txtBeginningBalanceFromBook.Text = FormatCurrency(CType(Me.txtBeginningBalanceFromBook.Text, Decimal), 2)
            End If
            If Me.txtAmount.Text <> "" Then
                Me.txtAmount.Text = FormatCurrency(CType(Me.txtAmount.Text, Decimal), 2)
            End If
            If Me.txtTax.Text <> "" Then
                Me.txtTax.Text = FormatCurrency(CType(Me.txtTax.Text, Decimal), 2)
            End If
            If Me.txtTotalDepositFromBook.Text <> "" Then
                Me.txtTotalDepositFromBook.Text = FormatCurrency(CType(Me.txtTotalDepositFromBook.Text, Decimal), 2)
            End If
            If Me.txtTotalWithdrawFromBook.Text <> "" Then
                Me.txtTotalWithdrawFromBook.Text = FormatCurrency(CType(Me.txtTotalWithdrawFromBook.Text, Decimal), 2)
            End If
            If Me.txtEndingBalanceFromBook.Text <> "" Then
                Me.txtEndingBalanceFromBook.Text = FormatCurrency(CType(Me.txtEndingBalanceFromBook.Text, Decimal), 2)
            End If
            If Me.txtEndingBalanceFromBank.Text <> "" Then
                Me.txtEndingBalanceFromBank.Text = FormatCurrency(CType(Me.txtEndingBalanceFromBank.Text, Decimal), 2)
            End If
            If Me.txtViariance.Text <> "" Then
                Me.txtViariance.Text = FormatCurrency(CType(Me.txtViariance.Text, Decimal), 2)
            End If
            If Me.CbTotalsSpending.Text <> "" Then
                Me.CbTotalsSpending.Text = FormatCurrency(CType(Me.CbTotalsSpending.Text, Decimal), 2)
            End If
        Else 'Means Number
            DepositDataGridView.Columns(5).DefaultCellStyle.Format = "N2"
            DepositDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
            InterestEarnedDataGridView.Columns(4).DefaultCellStyle.Format = "N2"
            WithdrawDataGridView.Columns(5).DefaultCellStyle.Format = "N2"
            WithdrawDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
            CatDataGridView.Columns(1).DefaultCellStyle.Format = "N2"
            HistDataGridView.Columns(4).DataPropertyName = "OCDeposit"
            HistDataGridView.Columns(5).DataPropertyName = "OCInterest"

            HistDataGridView.Columns(6).DataPropertyName = "OCWithdraw"
            HistDataGridView.Columns(7).DataPropertyName = "OCTax"

            ' Setting the year-to-date boxes here also raises their TextChanged handlers. In this
            ' number mode those handlers run FormatNumber again on the text they were just given.
            If Me.txtTotalDeposit.Text <> "" Then
                Me.txtTotalDeposit.Text = FormatNumber(CType(Me.txtTotalDeposit.Text, Decimal), 2)
            End If
            If Me.txtTotalWithdraw.Text <> "" Then
                Me.txtTotalWithdraw.Text = FormatNumber(CType(Me.txtTotalWithdraw.Text, Decimal), 2)
            End If
            If Me.txttotalsaving.Text <> "" Then
                Me.txttotalsaving.Text = FormatNumber(CType(Me.txttotalsaving.Text, Decimal), 2)
            End If

            If Me.txtYearToDateDeposit.Text <> "" Then
                Me.txtYearToDateDeposit.Text = FormatNumber(CType(Me.txtYearToDateDeposit.Text, Decimal), 2)
            End If
            If Me.txtYearToDateInterest.Text <> "" Then
                Me.txtYearToDateInterest.Text = FormatNumber(CType(Me.txtYearToDateInterest.Text, Decimal), 2)
            End If
            If Me.txtYearToDateWithdraw.Text <> "" Then
                Me.txtYearToDateWithdraw.Text = FormatNumber(CType(Me.txtYearToDateWithdraw.Text, Decimal), 2)
            End If
            If Me.txtBeginningBalance.Text <> "" Then
                Me.txtBeginningBalance.Text = FormatNumber(CType(Me.txtBeginningBalance.Text, Decimal), 2)
            End If
            If Me.txtBeginningBalanceFromBook.Text <> "" Then
                Me.txtBeginningBalanceFromBook.Text = FormatNumber(CType(Me.txtBeginningBalanceFromBook.Text, Decimal), 2)
            End If
            If Me.txtAmount.Text <> "" Then
                Me.txtAmount.Text = FormatNumber(CType(Me.txtAmount.Text, Decimal), 2)
            End If
            If Me.txtTax.Text <> "" Then
                Me.txtTax.Text = FormatNumber(CType(Me.txtTax.Text, Decimal), 2)
            End If
            If Me.txtTotalDepositFromBook.Text <> "" Then
                Me.txtTotalDepositFromBook.Text = FormatNumber(CType(Me.txtTotalDepositFromBook.Text, Decimal), 2)
            End If
            If Me.txtTotalWithdrawFromBook.Text <> "" Then
                Me.txtTotalWithdrawFromBook.Text = FormatNumber(CType(Me.txtTotalWithdrawFromBook.Text, Decimal), 2)
            End If
            If Me.txtEndingBalanceFromBook.Text <> "" Then
                Me.txtEndingBalanceFromBook.Text = FormatNumber(CType(Me.txtEndingBalanceFromBook.Text, Decimal), 2)
            End If
            If Me.txtEndingBalanceFromBank.Text <> "" Then
                Me.txtEndingBalanceFromBank.Text = FormatNumber(CType(Me.txtEndingBalanceFromBank.Text, Decimal), 2)
            End If
            If Me.txtViariance.Text <> "" Then
                Me.txtViariance.Text = FormatNumber(CType(Me.txtViariance.Text, Decimal), 2)
            End If
            If Me.CbTotalsSpending.Text <> "" Then
                Me.CbTotalsSpending.Text = FormatNumber(CType(Me.CbTotalsSpending.Text, Decimal), 2)
            End If
        End If
        ' Mono's grid reads a column's new property only when bound again.
        HistDataGridView.DataSource = Nothing
        HistDataGridView.DataSource = PostedHistoryBindingSource

        ' The category and history charts are redrawn after the switch, and the series names are
        ' restored, so the charts follow the format setting that is now active.
        AllFunction.SetCategoryChart(Me.CategoryChat1, MonthlyCategory, TempTotalCategory)
        AllFunction.RenameSeries(Me.cbCategoriesview, Me.CategoryChat1)
        AllFunction.SetHistoryChart(Me.HistoryQueue, Me.HistoryChart1)
    End Sub

    ''' <summary>
    ''' Only number mode reformats, and currency text is left as written. Writing Text inside
    ''' TextChanged raises the event again, but the second pass formats an already formatted value
    ''' ("1234.5" to "1,234.50" to "1,234.50"), so the text stays the same.
    ''' </summary>
    Private Sub CbTotalsSpending_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbTotalsSpending.TextChanged
        If My.Settings.Currency = False Then
            Me.CbTotalsSpending.Text = FormatNumber(Me.CbTotalsSpending.Text, 2)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the spending box, the text is converted to Decimal before formatting. Text that does
    ''' not parse as a number throws from CType.
    ''' </summary>
    Private Sub txtYearToDateDeposit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYearToDateDeposit.TextChanged
        If My.Settings.Currency = False Then
            Me.txtYearToDateDeposit.Text = FormatNumber(CType(Me.txtYearToDateDeposit.Text, Decimal), 2)
        End If
    End Sub
    Private Sub txtYearToDateInterest_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYearToDateInterest.TextChanged
        If My.Settings.Currency = False Then
            Me.txtYearToDateInterest.Text = FormatNumber(CType(Me.txtYearToDateInterest.Text, Decimal), 2)
        End If
    End Sub

    Private Sub txtYearToDateWithdraw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYearToDateWithdraw.TextChanged
        If My.Settings.Currency = False Then
            Me.txtYearToDateWithdraw.Text = FormatNumber(CType(Me.txtYearToDateWithdraw.Text, Decimal), 2)
        End If
    End Sub
End Class
