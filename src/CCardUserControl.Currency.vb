' Switches the card control's displayed amounts between currency-symbol and plain-number
' formatting, following the shared My.Settings.Currency flag, and handles a few grid, button and
' date events. ChangeCurrency reparses each amount text box and rewrites it with two decimals,
' sets the matching "C2" or "N2" format on the data entry, fee and category grid columns, and
' binds the history grid to a different set of properties. It then rebinds the history grid and
' redraws the category and history charts. Separate TextChanged handlers reformat five boxes again
' whenever their text changes while the flag is off, so values written there by other code also
' come out as plain numbers.
Partial Public Class CCardUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' WinForms raises RowsRemoved once per removal, whether one row or several go at once, so
    ''' deleting fee rows reruns CallAllFunction each time.
    ''' </summary>
    Private Sub FeeDataGridView_RowsRemoved(sender As Object, e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles FeeDataGridView.RowsRemoved
        CallAllFunction()

    End Sub

    Private Sub btnShowNHide_Click(sender As System.Object, e As System.EventArgs) Handles btnShowNHide.Click

        ' Passing False together with both panels and the button leaves the layout change to
        ' ShowNHideRightPanel.
        ShowNHideRightPanel(False, RightPanel, LeftPanel, btnShowNHide)

    End Sub

    Private Sub txtBeginDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles txtBeginDate.ValueChanged
        ' Editing the begin date only sets the shared datachange flag; nothing is saved or
        ' recalculated here.
        datachange = True
    End Sub

    Private Sub HistoryDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistoryDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Safe to call repeatedly: each box is parsed back with CDec and rewritten, so the result
    ''' depends only on the flag and the value. For example, 1234.5 becomes "$1,234.50" with
    ''' FormatCurrency under a US culture, and "1,234.50" with FormatNumber.
    ''' </summary>
    Public Sub ChangeCurrency()

        ' An empty box is skipped, so a blank field stays blank and is not turned into zero.
        If My.Settings.Currency Then

            If txtTotalCreditLine.Text <> "" Then txtTotalCreditLine.Text = FormatCurrency(CDec(txtTotalCreditLine.Text), 2)
            If txtCashAccessLine.Text <> "" Then txtCashAccessLine.Text = FormatCurrency(CDec(txtCashAccessLine.Text), 2)
            If txtAvailableCredit.Text <> "" Then txtAvailableCredit.Text = FormatCurrency(CDec(txtAvailableCredit.Text), 2)
            If txtAvailableCash.Text <> "" Then txtAvailableCash.Text = FormatCurrency(CDec(txtAvailableCash.Text), 2)
            If txtBeginingDebt.Text <> "" Then txtBeginingDebt.Text = FormatCurrency(CDec(txtBeginingDebt.Text), 2)
            If txtDataEntryAmount.Text <> "" Then txtDataEntryAmount.Text = FormatCurrency(CDec(txtDataEntryAmount.Text), 2)
            If txtDataEntryTotal.Text <> "" Then txtDataEntryTotal.Text = FormatCurrency(CDec(txtDataEntryTotal.Text), 2)
            If txtFeeTotal.Text <> "" Then txtFeeTotal.Text = FormatCurrency(CDec(txtFeeTotal.Text), 2)
            If txtTotalDebt.Text <> "" Then txtTotalDebt.Text = FormatCurrency(CDec(txtTotalDebt.Text), 2)
            If txtTotalPurchaseAndCash.Text <> "" Then txtTotalPurchaseAndCash.Text = FormatCurrency(CDec(txtTotalPurchaseAndCash.Text), 2)
            If txtServiceCharge.Text <> "" Then txtServiceCharge.Text = FormatCurrency(CDec(txtServiceCharge.Text), 2)
            If txtDBB.Text <> "" Then txtDBB.Text = FormatCurrency(CDec(txtDBB.Text), 2)
            If txtPurchaseCash.Text <> "" Then txtPurchaseCash.Text = FormatCurrency(CDec(txtPurchaseCash.Text), 2)
            If txtCharges.Text <> "" Then txtCharges.Text = FormatCurrency(CDec(txtCharges.Text), 2)
            If txtTotalBalanceFromCreditCard.Text <> "" Then txtTotalBalanceFromCreditCard.Text = FormatCurrency(CDec(txtTotalBalanceFromCreditCard.Text), 2)
            If txtViariance.Text <> "" Then txtViariance.Text = FormatCurrency(CDec(txtViariance.Text), 2)
            If txtPTax.Text <> "" Then txtPTax.Text = FormatCurrency(CDec(txtPTax.Text), 2)
            If txtAtax.Text <> "" Then txtAtax.Text = FormatCurrency(CDec(txtAtax.Text), 2)
            If txtFeeAmount.Text <> "" Then txtFeeAmount.Text = FormatCurrency(CDec(txtFeeAmount.Text), 2)
            ' CbTotalsSpending is reformatted like the text boxes, so its text must also hold a
            ' single amount.
            If CbTotalsSpending.Text <> "" Then CbTotalsSpending.Text = FormatCurrency(CDec(CbTotalsSpending.Text), 2)
            If txtTotalBalanceFromBook.Text <> "" Then txtTotalBalanceFromBook.Text = FormatCurrency(CDec(txtTotalBalanceFromBook.Text), 2)


            ' Columns are addressed by position, so these indexes must match the column order in
            ' the grid designs.
            DataEntryDataGridView.Columns.Item(4).DefaultCellStyle.Format = "C2"
            DataEntryDataGridView.Columns.Item(5).DefaultCellStyle.Format = "C2"

            FeeDataGridView.Columns.Item(4).DefaultCellStyle.Format = "C2"
            FeeDataGridView.Columns.Item(5).DefaultCellStyle.Format = "C2"
            CatDataGridView.Columns.Item(1).DefaultCellStyle.Format = "C2"

            ' The history grid is not given a number format like the other grids. It is pointed at
            ' other properties of the bound items that hold the amounts already in the chosen
            ' form.
            HistoryDataGridView.Columns.Item(3).DataPropertyName = "StringAmount"
            HistoryDataGridView.Columns.Item(4).DataPropertyName = "StringWithdraw"
            HistoryDataGridView.Columns.Item(5).DataPropertyName = "Tax"

        Else

            If txtTotalCreditLine.Text <> "" Then txtTotalCreditLine.Text = FormatNumber(CDec(txtTotalCreditLine.Text), 2)
            If txtCashAccessLine.Text <> "" Then txtCashAccessLine.Text = FormatNumber(CDec(txtCashAccessLine.Text), 2)
            If txtAvailableCredit.Text <> "" Then txtAvailableCredit.Text = FormatNumber(CDec(txtAvailableCredit.Text), 2)
            If txtAvailableCash.Text <> "" Then txtAvailableCash.Text = FormatNumber(CDec(txtAvailableCash.Text), 2)
            If txtBeginingDebt.Text <> "" Then txtBeginingDebt.Text = FormatNumber(CDec(txtBeginingDebt.Text), 2)
            If txtDataEntryAmount.Text <> "" Then txtDataEntryAmount.Text = FormatNumber(CDec(txtDataEntryAmount.Text), 2)
            If txtDataEntryTotal.Text <> "" Then txtDataEntryTotal.Text = FormatNumber(CDec(txtDataEntryTotal.Text), 2)
            If txtFeeTotal.Text <> "" Then txtFeeTotal.Text = FormatNumber(CDec(txtFeeTotal.Text), 2)
            If txtTotalDebt.Text <> "" Then txtTotalDebt.Text = FormatNumber(CDec(txtTotalDebt.Text), 2)
            If txtTotalPurchaseAndCash.Text <> "" Then txtTotalPurchaseAndCash.Text = FormatNumber(CDec(txtTotalPurchaseAndCash.Text), 2)
            If txtServiceCharge.Text <> "" Then txtServiceCharge.Text = FormatNumber(CDec(txtServiceCharge.Text), 2)
            If txtDBB.Text <> "" Then txtDBB.Text = FormatNumber(CDec(txtDBB.Text), 2)
            If txtPurchaseCash.Text <> "" Then txtPurchaseCash.Text = FormatNumber(CDec(txtPurchaseCash.Text), 2)
            If txtCharges.Text <> "" Then txtCharges.Text = FormatNumber(CDec(txtCharges.Text), 2)
            If txtTotalBalanceFromCreditCard.Text <> "" Then txtTotalBalanceFromCreditCard.Text = FormatNumber(CDec(txtTotalBalanceFromCreditCard.Text), 2)
            If txtViariance.Text <> "" Then txtViariance.Text = FormatNumber(CDec(txtViariance.Text), 2)
            If txtPTax.Text <> "" Then txtPTax.Text = FormatNumber(CDec(txtPTax.Text), 2)
            If txtAtax.Text <> "" Then txtAtax.Text = FormatNumber(CDec(txtAtax.Text), 2)
            If txtFeeAmount.Text <> "" Then txtFeeAmount.Text = FormatNumber(CDec(txtFeeAmount.Text), 2)
            If CbTotalsSpending.Text <> "" Then CbTotalsSpending.Text = FormatNumber(CDec(CbTotalsSpending.Text), 2)
            If txtTotalBalanceFromBook.Text <> "" Then txtTotalBalanceFromBook.Text = FormatNumber(CDec(txtTotalBalanceFromBook.Text), 2)

            ' "N2" shows group separators and two decimals with no currency symbol, the grid
            ' counterpart of FormatNumber(x, 2).
            DataEntryDataGridView.Columns.Item(4).DefaultCellStyle.Format = "N2"
            DataEntryDataGridView.Columns.Item(5).DefaultCellStyle.Format = "N2"

            FeeDataGridView.Columns.Item(4).DefaultCellStyle.Format = "N2"
            FeeDataGridView.Columns.Item(5).DefaultCellStyle.Format = "N2"

            CatDataGridView.Columns.Item(1).DefaultCellStyle.Format = "N2"
            ' These names must be properties of the items in PostedHistoryBindingSource, or the
            ' columns show nothing.
            HistoryDataGridView.Columns.Item(3).DataPropertyName = "OCWithdraw"
            HistoryDataGridView.Columns.Item(4).DataPropertyName = "OCDeposit"
            HistoryDataGridView.Columns.Item(5).DataPropertyName = "OCTax"

        End If
        ' Mono's grid reads a column's new property only when bound again.
        HistoryDataGridView.DataSource = Nothing
        HistoryDataGridView.DataSource = PostedHistoryBindingSource

        ' Charts are rebuilt only after the grids and boxes are reformatted, using the shared
        ' MonthlyCategory and TempTotalCategory data, so they redraw under the current setting.
        SetCategoryChart(CategoryChat1, MonthlyCategory, TempTotalCategory)
        RenameSeries(cbCategoriesview, CategoryChat1)


        ' The history chart is redrawn last, once the history grid has been rebound.
        SetHistoryChart()

    End Sub

    ''' <summary>
    ''' Only in plain-number mode. Writing the formatted text sets off TextChanged again, but
    ''' formatting "1,234.50" once more gives the same string, so the value settles after one pass.
    ''' </summary>
    Private Sub txtAvailableCash_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAvailableCash.TextChanged


        If My.Settings.Currency = False Then

            txtAvailableCash.Text = FormatNumber(CDec(txtAvailableCash.Text), 2)


        End If

    End Sub

    ''' <summary>
    ''' Same reformatting as for available cash, applied to the fee total.
    ''' </summary>
    Private Sub txtFeeTotal_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFeeTotal.TextChanged
        If My.Settings.Currency = False Then

            txtFeeTotal.Text = FormatNumber(CDec(txtFeeTotal.Text), 2)


        End If
    End Sub

    ''' <summary>
    ''' Same plain-number reformatting for the purchase and cash total.
    ''' </summary>
    Private Sub txtTotalPurchaseAndCash_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalPurchaseAndCash.TextChanged
        If My.Settings.Currency = False Then

            txtTotalPurchaseAndCash.Text = FormatNumber(CDec(txtTotalPurchaseAndCash.Text), 2)


        End If
    End Sub

    ''' <summary>
    ''' Same plain-number reformatting for the service charge.
    ''' </summary>
    Private Sub txtServiceCharge_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtServiceCharge.TextChanged
        If My.Settings.Currency = False Then

            txtServiceCharge.Text = FormatNumber(CDec(txtServiceCharge.Text), 2)


        End If
    End Sub

    ''' <summary>
    ''' This handler keeps the spending total in plain-number form however its text is set,
    ''' including when the combo box text is assigned in code.
    ''' </summary>
    Private Sub CbTotalsSpending_TextChanged(sender As System.Object, e As System.EventArgs) Handles CbTotalsSpending.TextChanged
        If My.Settings.Currency = False Then

            CbTotalsSpending.Text = FormatNumber(CDec(CbTotalsSpending.Text), 2)


        End If
    End Sub

End Class
