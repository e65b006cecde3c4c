' Keeps a savings ledger with three grids: deposits, interest earned and withdrawals. Each grid is
' backed by a list of DataEntry rows and a binding source. btnEnter_Click adds rows, and the
' delete buttons remove them. Grid edits and the All/None check boxes recompute totals through
' AllFunction helpers. Those totals are written to text boxes, and the boxes' TextChanged handlers
' then recompute the total saving, the year-to-date figures and the book ending balance. Running
' tax and amount totals are split into the current year and earlier years by entry date, and the
' grid click handlers capture each row's original values before an edit so the change handlers can
' adjust those totals.
Partial Public Class RegularSavingUserControl
    Inherits UserControl
#Region "Code for Tax, Savings And Date"

    Private Sub btnDelete2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete2.Click

        ' Set when either the deposit grid or the interest grid has at least one selected row; the
        ' loops below exit on the first row found.
        Dim mythereisach As Boolean = False
        Dim wantdelete As DialogResult
        Dim mytotalTax As Decimal = 0
        Dim mytotallastyearTax As Decimal = 0
        Dim totalamount As Decimal = 0
        Dim totallastyearamount As Decimal = 0
        DeleteRow = True
        Dim mytransfer2 As Boolean
        mytransfer2 = True
        ' mytransfer2 gates the Credit Card Payment notice and mycreditcardPayment gates the
        ' Transfer notice, so each notice appears at most once per click, however many matching
        ' rows are selected.
        Dim mycreditcardPayment As Boolean = True
        ' The four locals start at zero and are handed to SubtractTax before any row is removed,
        ' while the selection still exists. Whatever they hold afterwards is applied to the
        ' running totals only if the user confirms.
        AllFunction.SubtractTax(mytotalTax, mytotallastyearTax, totalamount, totallastyearamount, DepositDataGridView, False)


        For Each row As DataGridViewRow In DepositDataGridView.SelectedRows
            mythereisach = True
            Exit For
        Next


        If mythereisach = False Then
            For Each row2 As DataGridViewRow In InterestEarnedDataGridView.SelectedRows
                mythereisach = True
                Exit For
            Next
        End If

        If mythereisach = True Then
            wantdelete = MessageBox.Show("Are you sure, you want to delete?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If wantdelete = Windows.Forms.DialogResult.Yes Then
                ' Each removal sits in its own Try with an empty Catch, so a row that fails to
                ' remove does not stop the remaining selected rows from being processed.
                For Each row3 As DataGridViewRow In DepositDataGridView.SelectedRows
                    Try
                        If mytransfer2 = True Then
                            ' Column 2 is compared against the category text "Credit Card Payment"
                            ' or "Transfer". Such rows have a matching row in another account,
                            ' which this control does not remove.
                            If DepositDataGridView.Item(2, row3.Index).Value = "Credit Card Payment" Then
                                MessageBox.Show("You chose to delete Credit Card Payment row, please make sure you delete it from both accounts.", "Credit Card Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                mytransfer2 = False
                            End If
                        End If
                        If mycreditcardPayment = True Then
                            If DepositDataGridView.Item(2, row3.Index).Value = "Transfer" Then
                                MessageBox.Show("You chose to delete Transfer row, please make sure you delete it from both accounts.", "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                mycreditcardPayment = False
                            End If
                        End If
                        AllFunction.RemoveRow(DepositDataGridView, row3)
                    Catch ex As Exception

                    End Try
                Next
                For Each row4 As DataGridViewRow In InterestEarnedDataGridView.SelectedRows
                    Try
                        AllFunction.RemoveRow(InterestEarnedDataGridView, row4)
                    Catch ex As Exception

                    End Try
                Next

                    ' Tax is added back here, which mirrors btnEnter_Click subtracting the entered
                    ' tax for Credit Adjustments deposits. Amounts are subtracted from the
                    ' current-year and earlier-year deposit totals.
                    WithdrawTax = WithdrawTax + mytotalTax
                LastYearTax = LastYearTax + mytotallastyearTax
                DepositAmountTillNow = DepositAmountTillNow - totalamount
                lastyearDepositTillNow = lastyearDepositTillNow - totallastyearamount
                    ' Clearing the remembered cell makes later CellValueChanged handling stop
                    ' treating the old row as the one being edited.
                    temprowindex = -1
                    tempColumnIndex = -1
                    datachange = True
            End If
            ' The checked totals and the grid totals are recomputed whenever rows were selected,
            ' even when the user answers No. Writing txtTotalDeposit then drives
            ' txtTotalDeposit_TextChanged.
            calCheckItemForDepositAndInterest()
            AllFunction.DataGridviewTotal(DepositList, TotalDeposit)

            AllFunction.DataGridviewTotal(InterestEarnedList, TotalInterest)
            txtTotalDeposit.Text = FormatCurrency(TotalDeposit + TotalInterest)

        Else
            MessageBox.Show("Please select rows to delete.", "Confirm Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnDelete3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete3.Click
        Dim mytotalTax As Decimal = 0
        Dim mytotallastyearTax As Decimal = 0
        Dim totalamount As Decimal = 0
        Dim totallastyearamount As Decimal = 0
        DeleteRow = True
        ' For withdrawals the tax captured before deletion is subtracted from WithdrawTax, the
        ' opposite sign to the deposit delete above.
        AllFunction.SubtractTax(mytotalTax, mytotallastyearTax, totalamount, totallastyearamount, WithdrawDataGridView, False)
        ' Totals and running figures change only when deleteDatagrid returns True. Otherwise they
        ' stay as they were, even though DeleteRow has already been set.
        If deleteDatagrid(WithdrawDataGridView, True) Then
            AllFunction.DataGridviewTotal(WithdrawList, TotalWithdraw)
            calCheckItemsForWithdraw()
            txtTotalWithdraw.Text = FormatCurrency(TotalWithdraw)
            datachange = True
            WithdrawTax = WithdrawTax - mytotalTax
            LastYearTax = LastYearTax - mytotallastyearTax
            WithdrawAmounttillNow = WithdrawAmounttillNow - totalamount
            lastyearWithdrawTilNow = lastyearWithdrawTilNow - totallastyearamount
            temprowindex = -1
            tempColumnIndex = -1
        End If
    End Sub
    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        ' A new entry is not an edit of an existing cell, so the remembered cell is cleared first.
        tempColumnIndex = -1
        temprowindex = -1
        ' Descriptions are remembered in one of two settings collections, chosen by whether
        ' Withdraw is selected. Empty text and text already in the collection are not added, and
        ' the combo box is refilled after each save.
        If RWithdraw.Checked = True Then
            If Not My.Settings.WDescriptionCollection.Contains(CbbDescription.Text) Then
                If CbbDescription.Text <> "" Then
                    My.Settings.WDescriptionCollection.Add(CbbDescription.Text)
                    My.Settings.Save()
                    AddWDescriptionCollectionToComboBox(CbbDescription)
                End If
            End If
        Else
            If Not My.Settings.DDescriptionCollection.Contains(CbbDescription.Text) Then
                If CbbDescription.Text <> "" Then
                    My.Settings.DDescriptionCollection.Add(CbbDescription.Text)
                    My.Settings.Save()
                    AddDDescriptionCollectionToComboBox(CbbDescription)
                End If
            End If
        End If

        ' Amount is the value kept by Validator.TxtChanged, so the text must be non-empty and the
        ' parsed value must be positive. For example, "0" is rejected here.
        If txtAmount.Text <> "" And Amount > 0 Then
            DataEntry = New DataEntry(DataEntryDate.Text, CbbDescription.Text, txtCheckNo.Text, Amount, False)
            DataEntry.Category = cbCategory.Text
            If RDeposit.Checked = True Then

                ' Credit Adjustments deposits must carry a tax amount. The Exit Sub happens after
                ' the description may already have been saved, but before anything is added to a
                ' list.
                If cbCategory.Text = "Credit Adjustments" Then

                    If txtTax.Text = "" Then
                        MessageBox.Show("Please enter the tax amount, tax amount cannot be left blank.", "Tax Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    Else
                        DataEntry.Tax = CDec(txtTax.Text)

                        ' The year comparison decides which tax total changes. With a tax of 5 on
                        ' an entry dated in an earlier year, LastYearTax drops by 5 and
                        ' WithdrawTax stays the same.
                        If CDate(DataEntryDate.Text).Year >= Now.Year Then
                            WithdrawTax = WithdrawTax - CDec(txtTax.Text)
                        Else
                            LastYearTax = LastYearTax - CDec(txtTax.Text)
                        End If
                    End If

                End If
            End If

            If RWithdraw.Checked = True Then
                ' A blank tax box on a withdrawal is stored as zero rather than being rejected.
                If txtTax.Text = "" Then

                    DataEntry.Tax = 0
                Else

                    DataEntry.Tax = CDec(txtTax.Text)
                End If
            End If
            If Not DataEntry Is Nothing Then
                If RDeposit.Checked = True Then
                    Me.DepositList.Add(DataEntry)
                    ' On the first row of a list, the combo box items in column 2 are cleared, and
                    ' AdditemDatagridComobox later refills them from the list.
                    If DepositList.Count = 1 Then
                        Dim col As DataGridViewComboBoxColumn = DepositDataGridView.Columns(2)
                        col.Items.Clear()
                    End If
                    AllFunction.DataGridviewTotal(DepositList, TotalDeposit)
                    ' Setting DataSource to Nothing before reassigning the same list makes the
                    ' binding source rebind, so the new row appears in the grid.
                    DataEntryBindingSource1.DataSource = Nothing
                    DataEntryBindingSource1.DataSource = DepositList
                    ' Deposits are split by year. Current-year or later dates go to
                    ' DepositAmountTillNow, and earlier dates go to lastyearDepositTillNow.
                    If CDate(DataEntryDate.Text).Year >= Now.Year Then
                        DepositAmountTillNow = DepositAmountTillNow + CDec(txtAmount.Text)
                    Else
                        lastyearDepositTillNow = lastyearDepositTillNow + CDec(txtAmount.Text)
                    End If
                    txtAmount.Text = ""
                    CbbDescription.Text = ""
                    txtCheckNo.Text = ""
                    txtTax.Text = ""
                    ' RowCount - 2 is the last data row when the grid shows its new-row line, so
                    ' the view scrolls to the entry just added.
                    DepositDataGridView.FirstDisplayedScrollingRowIndex = DepositDataGridView.RowCount - 2
                    AllFunction.AdditemDatagridComobox(DepositDataGridView, DepositList)
                ElseIf RWithdraw.Checked = True Then
                    ' For withdrawals, AddTax is handed the tax box and the date picker rather
                    ' than a computed value, and it runs before the entry joins WithdrawList.
                    AllFunction.AddTax(WithdrawTax, LastYearTax, txtTax, DataEntryDate)
                    Me.WithdrawList.Add(DataEntry)
                    If WithdrawList.Count = 1 Then
                        Dim col As DataGridViewComboBoxColumn = WithdrawDataGridView.Columns(2)
                        col.Items.Clear()
                    End If

                    AllFunction.DataGridviewTotal(WithdrawList, TotalWithdraw)
                    DataEntryBindingSource2.DataSource = Nothing
                    DataEntryBindingSource2.DataSource = WithdrawList

                    ' Withdrawal amounts use the same year split as deposits. A current-year or
                    ' later date goes to WithdrawAmounttillNow, and an earlier date goes to
                    ' lastyearWithdrawTilNow.
                    If CDate(DataEntryDate.Text).Year >= Now.Year Then
                        WithdrawAmounttillNow = WithdrawAmounttillNow + CDec(txtAmount.Text)
                    Else
                        lastyearWithdrawTilNow = lastyearWithdrawTilNow + CDec(txtAmount.Text)

                    End If
                    txtAmount.Text = ""
                    CbbDescription.Text = ""
                    txtCheckNo.Text = ""
                    txtTax.Text = ""
                    WithdrawDataGridView.FirstDisplayedScrollingRowIndex = WithdrawDataGridView.RowCount - 2
                    AllFunction.AdditemDatagridComobox(WithdrawDataGridView, WithdrawList)
                ElseIf RInterest.Checked = True Then
                    ' Interest entries update no tax or year-split totals; only the list, the
                    ' binding and TotalInterest change.
                    InterestEarnedList.Add(DataEntry)
                    If InterestEarnedList.Count = 1 Then
                        Dim col As DataGridViewComboBoxColumn = InterestEarnedDataGridView.Columns(2)
                        col.Items.Clear()
                    End If
                    DataEntryBindingSource.DataSource = Nothing
                    DataEntryBindingSource.DataSource = InterestEarnedList
                    AllFunction.DataGridviewTotal(InterestEarnedList, TotalInterest)
                    txtAmount.Text = ""
                    CbbDescription.Text = ""
                    txtCheckNo.Text = ""
                    txtTax.Text = ""
                    InterestEarnedDataGridView.FirstDisplayedScrollingRowIndex = InterestEarnedDataGridView.RowCount - 2
                    AllFunction.AdditemDatagridComobox(InterestEarnedDataGridView, InterestEarnedList)
                Else
                    ' Reached when no type radio button is checked. The DataEntry built above is
                    ' then not added to any list.
                    MessageBox.Show("Please choose  Deposit, Interest Earned or Withdrawal.", "Deposit/Interest Earned/Withdrawal", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

            ' Both boxes are rewritten after every accepted amount, and their TextChanged handlers
            ' recompute the total saving and the year-to-date figures.
            txtTotalDeposit.Text = FormatCurrency(TotalDeposit + TotalInterest)
            txtTotalWithdraw.Text = FormatCurrency(TotalWithdraw)
        Else
            MessageBox.Show("Please enter an amount greather than zero.", "Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
       

    End Sub
    Private Sub CalculateYourTotalSaving()

        ' Uses every row regardless of its check state. For example, 1000 opening + 200 deposits +
        ' 10 interest - 150 withdrawals gives 1060.
        TotalSaving = BeginningBalance + TotalDeposit + TotalInterest - TotalWithdraw
        txttotalsaving.Text = FormatCurrency(TotalSaving)
    End Sub
    Private Sub RegularSavingUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DeleteRow = False
        btnPosted.Enabled = False

        ' The description combo box starts with the withdrawal descriptions, whatever radio button
        ' is checked at load.
        AddWDescriptionCollectionToComboBox(CbbDescription)

        SetupDataGridView(DepositDataGridView)
        SetupDataGridView(InterestEarnedDataGridView)
        SetupDataGridView(WithdrawDataGridView)
        PlainAmountInEdit(DepositDataGridView)
        PlainAmountInEdit(InterestEarnedDataGridView)
        PlainAmountInEdit(WithdrawDataGridView)
        SetupDataGridView(HistDataGridView)

        ' These also fill the year-to-date boxes and the total saving.
        txtTotalDeposit.Text = FormatCurrency(0)
        txtTotalWithdraw.Text = FormatCurrency(0)

        ' The grids are set up and formatted before ConnectDataGrid runs, and the totals boxes
        ' already hold zero when it runs.
        ConnectDataGrid()

        SetSavingChart()
        SetHistoryChart(HistoryQueue, HistoryChart1)

        AddCategoryCollectionToComboBox(cbCategory)

        ' Requires cbCategoriesview to hold at least one item at load; otherwise Items(0) throws.
        cbCategoriesview.Text = cbCategoriesview.Items(0).ToString
        cbCategory.Text = "Uncategorized"

        ShowNHideRightPanel(True, RightPanel, LeftPanel, btnShowNHide)
        ChangeCurrency()
    End Sub

    Private Sub txtAmount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.Click
        txtAmount.SelectAll()
        txtAmount.Focus()
        ' Set on every click of the amount box.
        AcceptB = "EnterKey"
    End Sub
    Private Sub txtAmount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        Validator.textBoxKeyPress(txtAmount, e)
    End Sub
    Private Sub txtAmount_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.Leave
        ' txtLeave refreshes Amount from the box. When the Currency setting is off, the box is
        ' then rewritten with the plain number instead of a formatted one.
        Validator.txtLeave(txtAmount, Amount)
        If My.Settings.Currency = False Then
            txtAmount.Text = CStr(Amount)
        End If
    End Sub
    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        ' Keeps Amount in step with each keystroke, which btnEnter_Click relies on when it checks
        ' for a positive amount.
        Validator.TxtChanged(txtAmount, Amount)
    End Sub

    Private Sub txtBeginningBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBeginningBalance.Click
        txtBeginningBalance.SelectAll()
        txtBeginningBalance.Focus()
    End Sub
    Private Sub txtBeginningBalance_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBeginningBalance.KeyPress
        Validator.textBoxKeyPress(txtBeginningBalance, e)
    End Sub
    Private Sub txtBeginningBalance_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBeginningBalance.Leave
        ' Same pattern as the amount box. When the Currency setting is off, BeginningBalance is
        ' written back as plain text.
        Validator.txtLeave(txtBeginningBalance, BeginningBalance)
        If My.Settings.Currency = False Then
            txtBeginningBalance.Text = BeginningBalance
        End If
    End Sub
    Private Sub txtBeginningBalance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBeginningBalance.TextChanged
        ' BeginningBalance is refreshed before the totals are recomputed.
        Validator.TxtChanged(txtBeginningBalance, BeginningBalance)
        CalculateYourTotalSaving()
        ' Writing the book copy raises txtBeginningBalanceFromBook_TextChanged, which recomputes
        ' the book ending balance.
        txtBeginningBalanceFromBook.Text = FormatCurrency(BeginningBalance)
    End Sub
    Private Sub txtTotalDeposit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalDeposit.TextChanged
        ' Any failure in this handler, for example CDec on text it cannot parse, is swallowed, and
        ' the boxes keep whatever they already showed.
        Try
            CalculateYourTotalSaving()
            ' Year-to-date figures add this ledger's totals to the YeartoDate values held by the
            ' control.
            txtYearToDateDeposit.Text = FormatCurrency(TotalDeposit + YeartoDateDeposit)
            txtYearToDateInterest.Text = FormatCurrency(TotalInterest + YeartoDateInterest)
            If My.Settings.Currency <> True Then
                ' When the Currency setting is off, the box is rewritten with two decimals and no
                ' currency symbol. This assignment raises this handler again.
                txtTotalDeposit.Text = FormatNumber(CDec(txtTotalDeposit.Text), 2)
            End If
        Catch : End Try
    End Sub
    Private Sub txtTotalWithdraw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalWithdraw.TextChanged
        Try
            CalculateYourTotalSaving()
            ' The year-to-date withdrawal is parsed from the box text rather than taken from
            ' TotalWithdraw.
            txtYearToDateWithdraw.Text = FormatCurrency(CDec(txtTotalWithdraw.Text) + YeartoDateWithdraw)
            If My.Settings.Currency <> True Then
                txtTotalWithdraw.Text = FormatNumber(CDec(txtTotalWithdraw.Text), 2)
            End If
        Catch : End Try
    End Sub
   
    Private Sub WithdrawDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGridView.CellClick
        ' A click means a possible edit, not a delete, so DeleteRow is cleared before the cell's
        ' row is looked up.
        DeleteRow = False

        tempColumnIndex = WithdrawDataGridView.CurrentCell.ColumnIndex
        temprowindex = WithdrawDataGridView.CurrentCell.RowIndex
        ' The tax, amount and date are captured before any edit so CellValueChanged can pass the
        ' pre-edit values to TaxCalculation.
        If temprowindex >= 0 Then
            TaxEdit = WithdrawList(temprowindex).Tax
            AmountEdit = WithdrawList(temprowindex).Amount
            OriginalDate = WithdrawList(temprowindex).Dates
        End If
        ' Transfer and Credit Card Payment withdrawals allow editing only column 0. Every other
        ' column on those rows is made read-only, while other categories leave the clicked cell
        ' editable.
        If WithdrawList(temprowindex).Category = "Transfer" Or WithdrawList(temprowindex).Category = "Credit Card Payment" Then

            If tempColumnIndex = 0 Then
                WithdrawDataGridView.Item(tempColumnIndex, temprowindex).ReadOnly = False
            Else
                WithdrawDataGridView.Item(tempColumnIndex, temprowindex).ReadOnly = True
            End If

        Else

            WithdrawDataGridView.Rows(temprowindex).Cells(tempColumnIndex).ReadOnly = False

        End If
    End Sub

    Private Sub WithdrawDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGridView.CellValueChanged
        ' Recomputes the grid total and the checked-only total, which feeds the book withdrawal
        ' box and through it the book ending balance.
        AllFunction.DataGridviewTotal(WithdrawList, TotalWithdraw)
        calCheckItemsForWithdraw()
        txtTotalWithdraw.Text = FormatCurrency(TotalWithdraw)
        AllFunction.CalCheckItemOnly(WithdrawList, DataGridWithdrawCheckItems)


        txtTotalWithdrawFromBook.Text = FormatCurrency(DataGridWithdrawCheckItems)

        ' When column 6 was the edited column, the pre-edit amount is passed; for any other
        ' column, the pre-edit tax is passed. True marks this as the withdrawal list.
        If tempColumnIndex = 6 Then
            AllFunction.TaxCalculation(tempColumnIndex, temprowindex, AmountEdit, WithdrawTax, OriginalDate, LastYearTax, WithdrawList, True, WithdrawAmounttillNow, lastyearWithdrawTilNow)
        Else
            AllFunction.TaxCalculation(tempColumnIndex, temprowindex, TaxEdit, WithdrawTax, OriginalDate, LastYearTax, WithdrawList, True, WithdrawAmounttillNow, lastyearWithdrawTilNow)
        End If
    End Sub

    Private Sub DepositDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGridView.CellClick
        DeleteRow = False

        ' As for withdrawals, the pre-edit tax, amount and date are remembered for
        ' DepositDataGridView_CellValueChanged.
        tempColumnIndex = DepositDataGridView.CurrentCell.ColumnIndex
        temprowindex = DepositDataGridView.CurrentCell.RowIndex
        If temprowindex >= 0 Then
            TaxEdit = DepositList(temprowindex).Tax
            AmountEdit = DepositList(temprowindex).Amount
            OriginalDate = DepositList(temprowindex).Dates
        End If
        ' True for every category except Credit Adjustments. Credit Adjustments rows leave the
        ' clicked cell editable, while Transfer rows allow only column 0 and other rows lock
        ' column 5.
        Dim CreditAdjustments As Boolean = DepositList(temprowindex).Category <> "Credit Adjustments"

        If CreditAdjustments Then
            If DepositList(temprowindex).Category = "Transfer" Then

                If tempColumnIndex = 0 Then
                    DepositDataGridView.Item(tempColumnIndex, temprowindex).ReadOnly = False
                Else
                    DepositDataGridView.Item(tempColumnIndex, temprowindex).ReadOnly = True
                End If

            End If
            If tempColumnIndex = 5 Then
                DepositDataGridView.Item(tempColumnIndex, temprowindex).ReadOnly = True
            End If
        Else
            DepositDataGridView.Rows(temprowindex).Cells(tempColumnIndex).ReadOnly = False
        End If
    End Sub

    Private Sub DepositDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGridView.CellValueChanged
        ' The checked deposit total is refreshed before AddDepositAndInterest combines it with the
        ' checked interest total.
        AllFunction.CalCheckItemOnly(DepositList, DataGridDepositCheckItems)
        AddDepositAndInterest()
        AllFunction.DataGridviewTotal(DepositList, TotalDeposit)
        AllFunction.DataGridviewTotal(InterestEarnedList, TotalInterest)
        txtTotalDeposit.Text = FormatCurrency(TotalDeposit + TotalInterest)


        ' Same column-6 choice as the withdrawal grid, but with False and the deposit year totals.
        ' Deposit tax still goes through WithdrawTax.
        If tempColumnIndex = 6 Then
            AllFunction.TaxCalculation(tempColumnIndex, temprowindex, AmountEdit, WithdrawTax, OriginalDate, LastYearTax, DepositList, False, DepositAmountTillNow, lastyearDepositTillNow)
        Else
            AllFunction.TaxCalculation(tempColumnIndex, temprowindex, TaxEdit, WithdrawTax, OriginalDate, LastYearTax, DepositList, False, DepositAmountTillNow, lastyearDepositTillNow)
        End If

    End Sub

    Private Sub AddDepositAndInterest()
        ' Only checked rows count. For example, checked deposits of 100 and checked interest of 20
        ' give 120.
        DataDepositInterestCheckItems = DataGridDepositCheckItems + DataGridInterestCheckItems
        txtTotalDepositFromBook.Text = FormatCurrency(DataDepositInterestCheckItems)
    End Sub


    Private Sub InterestEarnedDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InterestEarnedDataGridView.CellValueChanged
        ' Interest edits refresh the checked interest total and both grid totals but do not call
        ' TaxCalculation.
        AllFunction.CalCheckItemOnly(InterestEarnedList, DataGridInterestCheckItems)
        AddDepositAndInterest()
        AllFunction.DataGridviewTotal(DepositList, TotalDeposit)
        AllFunction.DataGridviewTotal(InterestEarnedList, TotalInterest)
        txtTotalDeposit.Text = FormatCurrency(TotalDeposit + TotalInterest)
    End Sub

   
    Private Sub CalEndingBalanceFromBook()

        ' Book balance from checked rows only. For example, 500 opening + 120 checked deposits and
        ' interest - 70 checked withdrawals gives 550.
        EndingBalancefromBook = BeginningBalance + DataDepositInterestCheckItems - DataGridWithdrawCheckItems
        txtEndingBalanceFromBook.Text = FormatCurrency(EndingBalancefromBook)
    End Sub


    Private Sub txtBeginningBalanceFromBook_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBeginningBalanceFromBook.TextChanged
        CalEndingBalanceFromBook()
        ' The total saving is recomputed here as well, so a change to the book opening balance
        ' also refreshes txttotalsaving.
        CalculateYourTotalSaving()

        If My.Settings.Currency <> True Then
            txtBeginningBalanceFromBook.Text = FormatNumber(CDec(txtBeginningBalanceFromBook.Text), 2)
        End If
    End Sub

    Private Sub txtTotalDepositFromBook_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalDepositFromBook.TextChanged
        CalEndingBalanceFromBook()

        If My.Settings.Currency <> True Then
            ' Reformatting when the Currency setting is off assigns Text, which raises this
            ' handler again.
            txtTotalDepositFromBook.Text = FormatNumber(CDec(txtTotalDepositFromBook.Text), 2)
        End If
    End Sub

    Private Sub txtTotalWithdrawFromBook_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalWithdrawFromBook.TextChanged
        CalEndingBalanceFromBook()

        If My.Settings.Currency <> True Then
            txtTotalWithdrawFromBook.Text = FormatNumber(CDec(txtTotalWithdrawFromBook.Text), 2)
        End If
    End Sub

    Private Sub DepositAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepositAll.CheckedChanged

        ' All and None are kept exclusive by unchecking the other box. That other box's handler
        ' then sees itself unchecked and only refreshes the combo box.
        If DepositAll.Checked = True Then
            DepositNone.Checked = False
            AllFunction.checkAllDataGridView(DepositList)
            calCheckItemForDepositAndInterest()
            ' Rebinding after the check states change makes the grid show the new check values.
            Reconnection(DepositList, DataEntryBindingSource1)

        End If
        ' Runs whether the box was checked or unchecked, so the column 2 items are refreshed in
        ' both cases.
        AllFunction.AdditemDatagridComobox(DepositDataGridView, DepositList)
    End Sub


    Private Sub DepositNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepositNone.CheckedChanged

        If DepositNone.Checked = True Then
            DepositAll.Checked = False
            ' Clears every deposit row's check state, so the checked deposit total falls to zero
            ' before the binding is refreshed.
            AllFunction.UnCheckAllDataGridView(DepositList)
            calCheckItemForDepositAndInterest()
            Reconnection(DepositList, DataEntryBindingSource1)
        End If
        AllFunction.AdditemDatagridComobox(DepositDataGridView, DepositList)
    End Sub


    Private Sub InterestAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterestAll.CheckedChanged

        If InterestAll.Checked = True Then
            InterestNone.Checked = False
            ' Same pattern for the interest list, which is bound through DataEntryBindingSource.
            AllFunction.checkAllDataGridView(InterestEarnedList)
            calCheckItemForDepositAndInterest()
            Reconnection(InterestEarnedList, DataEntryBindingSource)
        End If
        AllFunction.AdditemDatagridComobox(InterestEarnedDataGridView, InterestEarnedList)
    End Sub

    Private Sub InterestNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterestNone.CheckedChanged

        If InterestNone.Checked = True Then

            InterestAll.Checked = False
            ' Clears every interest row's check state, so the checked interest total falls to zero
            ' before rebinding.
            AllFunction.UnCheckAllDataGridView(InterestEarnedList)
            calCheckItemForDepositAndInterest()
            Reconnection(InterestEarnedList, DataEntryBindingSource)
        End If
        AllFunction.AdditemDatagridComobox(InterestEarnedDataGridView, InterestEarnedList)
    End Sub

    Private Sub calCheckItemForDepositAndInterest()
        ' Both checked totals must be current before AddDepositAndInterest adds them. Otherwise
        ' the book deposit box would combine a stale figure.
        AllFunction.CalCheckItemOnly(InterestEarnedList, DataGridInterestCheckItems)
        AllFunction.CalCheckItemOnly(DepositList, DataGridDepositCheckItems)
        AddDepositAndInterest()

    End Sub

    Private Sub WithdrawAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WithdrawAll.CheckedChanged
        If WithdrawAll.Checked = True Then
            WithdrawNone.Checked = False
            ' Checks every withdrawal row, recomputes the checked withdrawal total, then rebinds
            ' WithdrawList to DataEntryBindingSource2.
            AllFunction.checkAllDataGridView(WithdrawList)
            calCheckItemsForWithdraw()
            Reconnection(WithdrawList, DataEntryBindingSource2)
        End If
        AllFunction.AdditemDatagridComobox(WithdrawDataGridView, WithdrawList)
    End Sub

#End Region
 
End Class
