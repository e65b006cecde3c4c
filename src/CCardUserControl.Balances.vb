' Handles the card balance screen: a grid of purchase and cash entries, a grid of fees and
' credits, text fields for the credit line, cash access line, beginning debt and statement
' balance, and the totals and reconciliation derived from them. Most edits end in CallAllFunction,
' which recomputes both grid totals, the checked purchase amount, available credit, total debt and
' available cash in one pass. CellClick handlers capture the selected row, a shifted column index
' and the row's original tax, amount and date into shared fields, and the CellValueChanged
' handlers pass those values to TaxCalculation. DeleteRow stops CellLeave from recapturing those
' fields while a delete runs. The book total is compared with the statement balance, and the
' Posted button is enabled only when the difference is zero.
Partial Public Class CCardUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Removes the selected fee row, then refreshes the fee totals, the checked fee amount and
    ''' total debt, and moves the row's tax into the running tax totals.
    ''' </summary>
    Private Sub btnFeeDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnFeeDelete.Click
        Dim tax As Decimal = 0
        Dim subtractTaxLastYear As Decimal = 0
        Dim thisYearAmount As Decimal = 0
        Dim lastYearAmount As Decimal = 0
        ' Set before SubtractTax and deleteDatagrid so that a CellLeave raised while the row is
        ' removed does not rerun CellClick and overwrite the captured row values.
        DeleteRow = True
        SubtractTax(tax, subtractTaxLastYear, thisYearAmount, lastYearAmount, FeeDataGridView, True)
        ' Totals and tax are changed only when deleteDatagrid reports a deletion, so a cancelled
        ' or failed delete leaves WithdrawTax and LastYearTax as they were.
        If deleteDatagrid(FeeDataGridView, True) Then
            CalTotalDataEntry(FeeEntries, FeeTotal, txtFeeTotal)
            CalculateCheckItems(FeeEntries, CheckFeeAmount, txtCharges)
            CalculateTotalDebt()
            datachange = True
            ' Tax from a deleted fee row is added to the running totals, while btnDelete_Click
            ' subtracts tax from a deleted data-entry row.
            WithdrawTax += tax
            LastYearTax += subtractTaxLastYear
            ' A value of -1 marks that no grid cell is selected until the next CellClick stores
            ' real indices.
            temprowindex = -1
            tempColumnIndex = -1
        End If
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Dim tax As Decimal = 0
        Dim subtractTaxLastYear As Decimal = 0
        Dim thisYearAmount As Decimal = 0
        Dim lastYearAmount As Decimal = 0
        DeleteRow = True
        SubtractTax(tax, subtractTaxLastYear, thisYearAmount, lastYearAmount, DataEntryDataGridView, True)
        ' CallAllFunction recalculates every total, because a data-entry row affects total debt,
        ' available credit, the checked purchase amount and available cash.
        If deleteDatagrid(DataEntryDataGridView, True) Then
            CallAllFunction()
            datachange = True
            WithdrawTax -= tax
            LastYearTax -= subtractTaxLastYear
            temprowindex = -1
            tempColumnIndex = -1
        End If
    End Sub

    Private Sub txtFeeDescription_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFeeDescription.KeyPress
        AutoComplete(txtFeeDescription, e, False)
    End Sub

    Private Sub txtTotalCreditLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalCreditLine.Click
        txtClick(txtTotalCreditLine)
    End Sub

    Private Sub txtTotalCreditLine_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotalCreditLine.KeyPress
        textBoxKeyPress(txtTotalCreditLine, e)
    End Sub

    Private Sub txtTotalCreditLine_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalCreditLine.Leave
        ' txtLeave stores the parsed field into TotalCreditLine, and a non-empty field resets
        ' AvailableCredit to the whole line, so the next step can subtract current usage from it
        ' again.
        txtLeave(txtTotalCreditLine, TotalCreditLine)
        If txtTotalCreditLine.Text <> "" Then
            AvailableCredit = TotalCreditLine
            txtAvailableCredit.Text = FormatCurrency(AvailableCredit)
        End If
        ' Runs after AvailableCredit is reset, so calculateAvailableCredit starts from the new
        ' credit line.
        CallAllFunction()
        ' When the currency setting is off, the field is shown as a plain number with two decimals
        ' instead of currency text.
        If My.Settings.Currency = False Then
            txtTotalCreditLine.Text = FormatNumber(CDec(txtTotalCreditLine.Text), 2)
        End If
    End Sub

    Private Sub txtTotalCreditLine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalCreditLine.TextChanged
        TxtChanged(txtTotalCreditLine, TotalCreditLine)
    End Sub

    Private Sub calculateAvailableCredit()
        Try
            ' Available credit is the base credit minus entries, beginning debt and fees: 5000 -
            ' 1200 - 300 - 50 gives 3450. If any step throws, the display keeps its old text.
            tempAvailableCredit = (AvailableCredit - TotalDataEntry - BeginingDebt + (FeeTotal * -1))
            txtAvailableCredit.Text = FormatCurrency(tempAvailableCredit)
        Catch
        End Try
    End Sub

    Private Sub txtCashAccessLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCashAccessLine.Click
        txtClick(txtCashAccessLine)
    End Sub

    Private Sub txtCashAccessLine_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCashAccessLine.KeyPress
        textBoxKeyPress(txtCashAccessLine, e)
    End Sub

    Private Sub txtCashAccessLine_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCashAccessLine.Leave
        txtLeave(txtCashAccessLine, CashAccessLine)
        If txtCashAccessLine.Text <> "" Then
            ' Same pattern as the credit line: a non-empty field resets CashAvailable to the full
            ' line, and CalculateCash then subtracts cash withdrawals.
            CashAvailable = CashAccessLine
            txtAvailableCash.Text = FormatCurrency(CashAvailable)
        End If
        CallAllFunction()
        If My.Settings.Currency = False Then
            txtCashAccessLine.Text = FormatNumber(CDec(txtCashAccessLine.Text), 2)
        End If
    End Sub

    Private Sub txtCashAccessLine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCashAccessLine.TextChanged
        TxtChanged(txtCashAccessLine, CashAccessLine)
    End Sub

    Private Sub txtBeginingDebt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBeginingDebt.Click
        txtClick(txtBeginingDebt)
    End Sub

    Private Sub txtBeginingDebt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBeginingDebt.KeyPress
        textBoxKeyPress(txtBeginingDebt, e)
    End Sub

    Private Sub txtBeginingDebt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBeginingDebt.Leave
        txtLeave(txtBeginingDebt, BeginingDebt)
        ' Only total debt is recomputed here, because the TextChanged handler below already
        ' refreshed available credit on each keystroke.
        CalculateTotalDebt()
        If My.Settings.Currency = False Then
            txtBeginingDebt.Text = FormatNumber(CDec(txtBeginingDebt.Text), 2)
        End If
    End Sub

    Private Sub txtBeginingDebt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBeginingDebt.TextChanged
        TxtChanged(txtBeginingDebt, BeginingDebt)
        ' Writing txtDBB raises its own TextChanged, which recomputes the book total from the new
        ' beginning debt.
        txtDBB.Text = FormatCurrency(BeginingDebt)
        calculateAvailableCredit()

    End Sub
    Private Sub CalculateTotalDebt()
        Try
            ' For example, beginning debt 300, entries 1200 and fees 50 give a total debt of 1550.
            ' Any error leaves the previous text in place.
            TotalDebt = BeginingDebt + TotalDataEntry + FeeTotal
            txtTotalDebt.Text = FormatCurrency(TotalDebt)
        Catch
        End Try
    End Sub

    Private Sub DataEntryDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataEntryDataGridView.CellClick
        tempColumnIndex = DataEntryDataGridView.CurrentCell.ColumnIndex
        ' Columns 4 and 5 are stored as 5 and 6. In CellValueChanged, a value of 6 sends the
        ' captured amount to TaxCalculation and any other value sends the captured tax, so a click
        ' in column 5 ends up passing AmountEdit.
        If tempColumnIndex = 4 Or tempColumnIndex = 5 Then
            tempColumnIndex += 1
        End If
        DeleteRow = False
        temprowindex = DataEntryDataGridView.CurrentCell.RowIndex
        ' The original tax, amount and date are captured only for a real row, before any edit
        ' changes them, so TaxCalculation can compare the old values with the new ones.
        If temprowindex >= 0 Then
            TaxEdit = DataEnties(temprowindex).Tax
            AmountEdit = DataEnties(temprowindex).Amount
            OriginalDate = DataEnties(temprowindex).Dates
        End If

    End Sub

    Private Sub DataEntryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataEntryDataGridView.CellContentClick
        ' A content click, such as toggling a check box, changes which rows count as checked, so
        ' the checked purchase total is recomputed and the data is marked as changed.
        CalculateCheckItems(DataEnties, CheckItemAmount, txtPurchaseCash)
        datachange = True
    End Sub

    Private Sub DataEntryDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataEntryDataGridView.CellLeave
        ' When a cell is left, the captured values are refreshed unless a delete is in progress
        ' or the row is already gone from the list (Mono raises CellLeave while a rebind clears
        ' the rows).
        If DeleteRow = False And e.RowIndex < DataEnties.Count Then
            DataEntryDataGridView_CellClick(sender, e)
        End If
    End Sub

    Private Sub DataEntryDataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataEntryDataGridView.CellValueChanged
        CalculateCheckItems(DataEnties, CheckItemAmount, txtPurchaseCash)
        CallAllFunction()
        ' TaxCalculation receives True and the withdrawal trackers for this grid. The fee grid
        ' passes False and the deposit trackers.
        If tempColumnIndex = 6 Then
            TaxCalculation(tempColumnIndex, temprowindex, AmountEdit, WithdrawTax, OriginalDate, LastYearTax, DataEnties, True, WithdrawAmountTillNow, lastyearWithdrawTilNow)
        Else
            TaxCalculation(tempColumnIndex, temprowindex, TaxEdit, WithdrawTax, OriginalDate, LastYearTax, DataEnties, True, WithdrawAmountTillNow, lastyearWithdrawTilNow)
        End If
    End Sub

    Private Sub FeeDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FeeDataGridView.CellClick
        tempColumnIndex = FeeDataGridView.CurrentCell.ColumnIndex
        temprowindex = FeeDataGridView.CurrentCell.RowIndex
        DeleteRow = False
        If temprowindex >= 0 Then
            ' On rows other than Credit Adjustments, column 4 is locked. On Credit Adjustments
            ' rows, the clicked cell is made editable.
            If FeeEntries(temprowindex).Category <> "Credit Adjustments" Then
                If tempColumnIndex = 4 Then
                    FeeDataGridView.Item(tempColumnIndex, temprowindex).ReadOnly = True
                End If
            Else
                FeeDataGridView.Rows(temprowindex).Cells(tempColumnIndex).ReadOnly = False
            End If

            If tempColumnIndex = 4 Then
                tempColumnIndex += 1
            End If
            ' Only tax and date are captured for fee rows. The fee handler always passes TaxEdit
            ' to TaxCalculation.
            TaxEdit = FeeEntries(temprowindex).Tax
            OriginalDate = FeeEntries(temprowindex).Dates
        End If
        ' Credit Card Payment rows allow editing only in column 0. This block uses the index after
        ' the column 4 shift, so a click in column 4 sets the flag on column 5.
        If FeeEntries(temprowindex).Category = "Credit Card Payment" Then
            If tempColumnIndex = 0 Then
                FeeDataGridView.Item(tempColumnIndex, temprowindex).ReadOnly = False
            Else
                FeeDataGridView.Item(tempColumnIndex, temprowindex).ReadOnly = True
            End If
        Else
            FeeDataGridView.Rows(temprowindex).Cells(tempColumnIndex).ReadOnly = False
        End If
    End Sub

    Private Sub FeeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FeeDataGridView.CellContentClick
        CalculateCheckItems(FeeEntries, CheckFeeAmount, txtCharges)
        datachange = True
    End Sub

    Private Sub FeeDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FeeDataGridView.CellDoubleClick
        ' Uses the row stored by the last CellClick rather than e.RowIndex. Only a message is
        ' shown here; the read-only flags are set in CellClick.
        If FeeEntries(temprowindex).Category = "Credit Card Payment" Then
            MessageBox.Show("You cannot edit CREDIT CARD PAYMENT row. If you have entered an incorrect data, you need to delete the row from both accounts, PAY FROM and PAY TO accounts and then re-enter the correct data again.", "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub FeeDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FeeDataGridView.CellLeave
        ' Rerunning CellClick keeps the read-only flags and the captured tax and date in step with
        ' the cell that keeps focus.
        If DeleteRow = False And e.RowIndex < FeeEntries.Count Then
            FeeDataGridView_CellClick(sender, e)
        End If
    End Sub

    Private Sub FeeDataGridView_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles FeeDataGridView.CellMouseClick

    End Sub

    Private Sub FeeDataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FeeDataGridView.CellValueChanged
        ' Column index 5 means column 4 was clicked. A positive value entered there is stored
        ' negated, so entering 25 keeps -25.
        If tempColumnIndex = 5 Then
            If FeeDataGridView.Item(tempColumnIndex, temprowindex).Value > 0 Then
                FeeDataGridView.Item(tempColumnIndex, temprowindex).Value *= -1
            End If
        End If
        CalculateCheckItems(FeeEntries, CheckFeeAmount, txtCharges)
        CalTotalDataEntry(FeeEntries, FeeTotal, txtFeeTotal)

        CallAllFunction()

        CalculateTotalDebt()
        ' TaxCalculation runs after the totals are refreshed, using the row, column, tax and date
        ' captured by the last CellClick.
        TaxCalculation(tempColumnIndex, temprowindex, TaxEdit, WithdrawTax, OriginalDate, LastYearTax, FeeEntries, False, DepositAmountTillNow, lastyearDepositTillNow)
    End Sub
    ''' <summary>
    ''' The two grid totals are computed first, because calculateAvailableCredit and
    ''' CalculateTotalDebt read TotalDataEntry and FeeTotal.
    ''' </summary>
    Public Sub CallAllFunction()
        CalTotalDataEntry(DataEnties, TotalDataEntry, txtDataEntryTotal)
        CalTotalDataEntry(FeeEntries, FeeTotal, txtFeeTotal)
        CalculateCheckItems(DataEnties, CheckItemAmount, txtPurchaseCash)
        calculateAvailableCredit()
        CalculateTotalDebt()
        CalculateCash()
    End Sub

    Private Sub CalculateCash()
        Dim sum As Decimal = 0
        ' Every Cash & ATM row counts, checked or not. A 1000 access line with cash rows of 200
        ' and 150 leaves 650 available.
        For Each row As DataEntry In DataEnties
            If row.Category = "Cash & ATM" Then
                sum += row.Amount
            End If
        Next
        CashAvailable = CashAccessLine - sum
        txtAvailableCash.Text = FormatCurrency(CashAvailable)
    End Sub

    Private Sub calculateTotalFromBook()
        ' The book balance is the beginning debt plus the checked entry and fee amounts: 300 + 900
        ' + 50 gives 1250.
        TotalBalanceFromBook = BeginingDebt + CheckItemAmount + CheckFeeAmount
        txtTotalBalanceFromBook.Text = FormatCurrency(TotalBalanceFromBook)
    End Sub


    Private Sub txtDBB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDBB.TextChanged
        calculateTotalFromBook()
        If My.Settings.Currency = False Then
            ' Reassigning the text inside its own TextChanged handler runs this handler again
            ' whenever the formatted text differs.
            txtDBB.Text = FormatNumber(CDec(txtDBB.Text), 2)
        End If
    End Sub

    Private Sub txtPurchaseCash_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPurchaseCash.TextChanged
        calculateTotalFromBook()
        If My.Settings.Currency = False Then
            txtPurchaseCash.Text = FormatNumber(CDec(txtPurchaseCash.Text), 2)
        End If
    End Sub

    Private Sub txtCharges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCharges.TextChanged
        calculateTotalFromBook()
        If My.Settings.Currency = False Then
            txtCharges.Text = FormatNumber(CDec(txtCharges.Text), 2)
        End If
    End Sub

    Private Sub txtTotalBalanceFromCreditCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBalanceFromCreditCard.Click
        txtClick(txtTotalBalanceFromCreditCard)
        AcceptB = "PostedKey"
    End Sub

    Private Sub txtTotalBalanceFromCreditCard_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotalBalanceFromCreditCard.KeyPress
        textBoxKeyPress(txtTotalBalanceFromCreditCard, e)
    End Sub

    Private Sub txtTotalBalanceFromCreditCard_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBalanceFromCreditCard.Leave
        txtLeave(txtTotalBalanceFromCreditCard, TotalBalanceFromCredit)
        If My.Settings.Currency = False Then
            txtTotalBalanceFromCreditCard.Text = FormatNumber(CDec(txtTotalBalanceFromCreditCard.Text), 2)
        End If
    End Sub

    Private Sub txtTotalBalanceFromCreditCard_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBalanceFromCreditCard.TextChanged
        TxtChanged(txtTotalBalanceFromCreditCard, TotalBalanceFromCredit)
        ' Variance is book total minus statement balance. Assigning it triggers
        ' txtViariance_TextChanged, which decides whether posting is allowed.
        txtViariance.Text = FormatCurrency(TotalBalanceFromBook - TotalBalanceFromCredit)
    End Sub

    Private Sub CCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        btnPosted.Enabled = False
        DeleteRow = False
        SetupDataGridView(DataEntryDataGridView)
        SetupDataGridView(FeeDataGridView)
        PlainAmountInEdit(DataEntryDataGridView)
        PlainAmountInEdit(FeeDataGridView)
        txtTotalPurchaseAndCash.Text = FormatCurrency(0)
        txtServiceCharge.Text = FormatCurrency(0)
        ' Clearing the DataSource before assigning the list makes each binding source bind afresh
        ' to the current entry and fee lists.
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = DataEnties
        DataEntryBindingSource1.DataSource = Nothing
        DataEntryBindingSource1.DataSource = FeeEntries

        SetCreditCardChart()
        AddCategoryCollectionToComboBox(cbCategory)
        AddCategoryCollectionToComboBox(CbCategory1)
        AddWDescriptionCollectionToComboBox(txtDataEntryDescription)
        AddDDescriptionCollectionToComboBox(txtFeeDescription)

        ' Starts the category view on its first item, and starts both entry category boxes on
        ' Uncategorized.
        cbCategoriesview.Text = cbCategoriesview.Items(0).ToString
        cbCategory.Text = "Uncategorized"
        CbCategory1.Text = "Uncategorized"
        ' The tax field is enabled only when the fee category is Credit Adjustments. With the
        ' Uncategorized default it starts disabled.
        If CbCategory1.Text = "Credit Adjustments" Then
            txtAtax.Enabled = True
        Else : txtAtax.Enabled = False
        End If

        ShowNHideRightPanel(True, RightPanel, LeftPanel, btnShowNHide)

        ChangeCurrency()
    End Sub

    Private Sub txtViariance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtViariance.TextChanged
        ' Posting is allowed only when the book total exactly equals the statement balance. For
        ' example, 1500 against 1450 leaves the button disabled.
        If TotalBalanceFromBook - TotalBalanceFromCredit = 0 Then
            btnPosted.Enabled = True
        Else : btnPosted.Enabled = False
        End If
        ' Any nonzero variance, positive or negative, turns the field red. Zero restores the
        ' normal border colour.
        Dim variance As Decimal = CDbl(txtViariance.Text)
        If variance < 0 Then
            txtViariance.BackColor = Color.Red
        ElseIf variance > 0 Then
            txtViariance.BackColor = Color.Red
        Else : txtViariance.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
        End If
        If My.Settings.Currency = False Then
            txtViariance.Text = FormatNumber(CDec(txtViariance.Text), 2)
        End If

    End Sub

    ''' <summary>
    ''' Adds the checked data-entry rows to the yearly totals, putting Fees &amp; Service Charges
    ''' rows under charges and all other rows under purchases and cash.
    ''' </summary>
    Private Sub calculateCheckItemfromExpenses()
        Dim purchasecash As Decimal = 0
        Dim charges As Decimal = 0
        For Each row As DataEntry In DataEnties
            If row.Check = True Then
                If row.Category = "Fees & Service Charges" Then
                    charges += row.Amount
                Else : purchasecash += row.Amount
                End If
            End If
        Next
        ' The yearly totals are increased, not replaced, so each call adds again: checked rows of
        ' 40 and 60 outside the fee category add 100 to YearTotalPurchaseCash every time this
        ' runs.
        YearTotalPurchaseCash += purchasecash
        YearTotalCharges += charges
    End Sub


End Class
