' Credit card user control that keeps two entry lists, purchases in DataEnties and fees or credit
' adjustments in FeeEntries, each bound to its own grid. Each Enter button saves a new description
' to the user settings, then checks that the credit line, cash access line and amount boxes are
' filled. If they are, it builds a DataEntry, adds it to its list and rebinds the grid. It then
' reruns the shared total calculations, with purchases adding tax and credit adjustments
' subtracting it. The current-year and previous-year tax totals are shared by both handlers.
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class CCardUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Exposes the TotalCreditLine field directly, with no check on the value.
    ''' </summary>
    Public Property RTotalCreditLine As Decimal
        Get
            Return TotalCreditLine

        End Get
        Set(value As Decimal)
            TotalCreditLine = value
        End Set
    End Property
    Public Property RAvialableCredit As Decimal
        Get
            Return AvailableCredit
        End Get
        Set(value As Decimal)
            AvailableCredit = value
        End Set
    End Property

    Public Property RCashAccessLine As Decimal
        Get
            Return CashAccessLine
        End Get

        Set(value As Decimal)
            CashAccessLine = value
        End Set
    End Property

    ''' <summary>
    ''' The lists and counters are set up before InitializeComponent builds the controls. The -1
    ''' indices are the same values btnEnter_Click restores before each purchase.
    ''' </summary>
    Public Sub New()
        FreeCheckinguserControl = New List(Of FreeCheckingUserControl)
        SavingUserControl = New List(Of RegularSavingUserControl)
        HistoryQueue = New List(Of Queue)
        MonthlyCategory = New List(Of Goal)
        HistoryCategory = New List(Of Goal)
        DataEnties = New List(Of DataEntry)
        FeeEntries = New List(Of DataEntry)
        HistoryList = New List(Of PostedHistory)
        CreditCardData = New List(Of DataEntry)
        DataEntry = New DataEntry()
        DataHistoryPost = New PostedHistory()
        FirstTime = True
        Title = "Credit Card"
        datachange = False
        TempTotalCategory = 0
        DeleteRow = False
        tempPurchase = 0
        tempFees = 0
        WithdrawAmountTillNow = 0
        DepositAmountTillNow = 0
        lastyearWithdrawTilNow = 0
        lastyearDepositTillNow = 0
        WithdrawTax = 0
        LastYearTax = 0
        tempColumnIndex = -1
        temprowindex = -1
        TaxEdit = 0
        AmountEdit = 0
        InitializeComponent()
        ' DrawItem is raised only in an owner-draw mode, so this mode must be set for the handler
        ' below to paint the tabs.
        TabControl2.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler TabControl2.DrawItem, AddressOf tabControl1_DrawItem
    End Sub

    Private Sub tabControl1_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs)
        ' Painting is handed to AllFunction along with this control's tab control and its
        ' LocationX, LWidth and LHeight layout values.
        AllFunction.tabControl1_DrawItem(sender, e, TabControl2, LocationX, LWidth, LHeight)
    End Sub

    ''' <summary>
    ''' Reads and writes the BeginingDebt field under a different name.
    ''' </summary>
    Public Property PreviousBalance As Decimal
        Get
            Return BeginingDebt
        End Get
        Set(value As Decimal)
            BeginingDebt = value
        End Set
    End Property
    Public Property TotalPurchase As Decimal
        Get
            Return YearTotalPurchaseCash
        End Get
        Set(value As Decimal)
            YearTotalPurchaseCash = value
        End Set
    End Property
    Public Property TotalCharge As Decimal
        Get
            Return YearTotalCharges
        End Get
        Set(value As Decimal)
            YearTotalCharges = value
        End Set
    End Property
    Private Sub btnEnter_Click(sender As System.Object, e As System.EventArgs) Handles btnEnter.Click
        tempColumnIndex = -1
        temprowindex = -1
        ' A description is stored and saved only if it is new and not blank. This runs before
        ' validation, so it is kept even when the entry is rejected.
        If Not My.Settings.WDescriptionCollection.Contains(txtDataEntryDescription.Text) Then
            If txtDataEntryDescription.Text <> "" Then
                My.Settings.WDescriptionCollection.Add(txtDataEntryDescription.Text)
                My.Settings.Save()
                AllFunction.AddWDescriptionCollectionToComboBox(txtDataEntryDescription)
            End If
        End If
        ' The three nested checks must all pass, or nothing is recorded and the boxes keep their
        ' text.
        If Validator.IsPresent(txtTotalCreditLine) Then
            If Validator.IsPresent(txtCashAccessLine) Then
                If Validator.IsPresent(txtDataEntryAmount) Then
                    DataEntry = New DataEntry(txtDataEntryDate.Text, txtDataEntryDescription.Text, txtDataEntryAmount.Text, False)
                    DataEntry.Category = cbCategory.Text
                    ' A blank tax box is recorded as zero tax.
                    If txtPTax.Text = "" Then
                        DataEntry.Tax = 0
                    Else
                        DataEntry.Tax = txtPTax.Text
                    End If
                    ' This runs before txtPTax is cleared below, so AddTax still sees the tax the
                    ' user typed.
                    AllFunction.AddTax(WithdrawTax, LastYearTax, txtPTax, txtDataEntryDate)
                    DataEnties.Add(DataEntry)
                    ' Only when the first entry is added is the combo column at index 2 emptied.
                    ' AdditemDatagridComobox refills it at the end of the handler.
                    If DataEnties.Count = 1 Then
                        Dim DescriptionComboboxclear As DataGridViewComboBoxColumn = DataEntryDataGridView.Columns(2)
                        DescriptionComboboxclear.Items.Clear()
                    End If
                    ' A List raises no change events, so clearing and resetting DataSource makes
                    ' the grid show the new row.
                    DataEntryBindingSource.DataSource = Nothing
                    DataEntryBindingSource.DataSource = DataEnties
                    CallAllFunction()
                    txtDataEntryAmount.Text = ""
                    txtDataEntryDescription.Text = ""
                    txtPTax.Text = ""
                    ' The new entry is the last row, so the grid scrolls down to show it.
                    DataEntryDataGridView.FirstDisplayedScrollingRowIndex = DataEntryDataGridView.RowCount - 1
                    AllFunction.AdditemDatagridComobox(DataEntryDataGridView, DataEnties)

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Refills the category combo items of both grids from their current lists.
    ''' </summary>
    Public Sub ReconnectCategorydatagrid()
        AllFunction.AdditemDatagridComobox(DataEntryDataGridView, DataEnties)
        AllFunction.AdditemDatagridComobox(FeeDataGridView, FeeEntries)
    End Sub
    Private Sub btnEnter2_Click(sender As System.Object, e As System.EventArgs) Handles btnEnter2.Click
        Dim Fee As Decimal
        If Not My.Settings.DDescriptionCollection.Contains(txtFeeDescription.Text) Then
            If txtFeeDescription.Text <> "" Then
                My.Settings.DDescriptionCollection.Add(txtFeeDescription.Text)
                My.Settings.Save()
                AllFunction.AddDDescriptionCollectionToComboBox(txtFeeDescription)
            End If
        End If
        If Validator.IsPresent(txtTotalCreditLine) Then
            If Validator.IsPresent(txtCashAccessLine) Then
                If Validator.IsPresent(txtFeeAmount) Then
                    ' The text is converted for the comparison, and fees are always stored as zero
                    ' or negative. For example, 25 becomes -25, and -10 stays -10.
                    If txtFeeAmount.Text > 0 Then
                        Fee = txtFeeAmount.Text * -1
                    Else
                        Fee = txtFeeAmount.Text
                    End If
                    DataEntry = New DataEntry(txtFeedate.Text, txtFeeDescription.Text, Fee)
                    DataEntry.Category = CbCategory1.Text
                    ' A credit adjustment needs a tax value. A blank tax box ends the handler
                    ' before anything is added, though a new description has already been saved.
                    If CbCategory1.Text = "Credit Adjustments" Then
                        If txtAtax.Text = "" Then
                            MessageBox.Show("Please enter the tax amount or zero, tax amount cannot be left blank.", "Tax Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        Else
                            DataEntry.Tax = txtAtax.Text
                            ' Credit adjustment tax is subtracted from the current-year total for
                            ' dates in this year or later, and from LastYearTax otherwise. For
                            ' example, a tax of 3 dated last year lowers LastYearTax by 3.
                            If CDate(txtFeedate.Text).Year >= Now.Year Then
                                WithdrawTax = WithdrawTax - CDec(txtAtax.Text)

                            Else
                                LastYearTax = LastYearTax - CDec(txtAtax.Text)

                            End If
                        End If
                    End If

                    FeeEntries.Add(DataEntry)
                    If FeeEntries.Count = 1 Then

                        Dim DescriptionComboboxclear As DataGridViewComboBoxColumn = FeeDataGridView.Columns(2)
                        DescriptionComboboxclear.Items.Clear()
                    End If
                    ' The grid is rebound the same way as in btnEnter_Click.
                    DataEntryBindingSource1.DataSource = Nothing
                    DataEntryBindingSource1.DataSource = FeeEntries
                    txtFeeDescription.Text = ""
                    txtFeeAmount.Text = ""
                    txtAtax.Text = ""
                    ' FeeTotal and txtFeeTotal are recomputed from all fee entries before the
                    ' shared recalculations and the total debt are run.
                    AllFunction.CalTotalDataEntry(FeeEntries, FeeTotal, txtFeeTotal)
                    CallAllFunction()
                    CalculateTotalDebt()

                    FeeDataGridView.FirstDisplayedScrollingRowIndex = FeeDataGridView.RowCount - 1

                    AllFunction.AdditemDatagridComobox(FeeDataGridView, FeeEntries)
                End If
            End If
        End If
    End Sub
End Class
