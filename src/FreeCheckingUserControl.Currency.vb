' Handles double-clicks and cell exits on the deposit and withdrawal grids, deletes a withdrawal
' row, and switches the money display between currency and plain number formatting. The grid
' handlers share the stored row and column indexes and the DeleteRow flag. Deleting sets DeleteRow
' before the row goes, so cell-exit events fired during removal do not replay click handling. It
' then takes the row's tax and running amounts off the control-wide totals and clears the stored
' indexes. ChangeCurrency reformats grid columns and summary boxes, rebinds the summary grid and
' redraws the charts.
Option Strict On
Option Explicit On

Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class FreeCheckingUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The check reads the stored indexes rather than e, so it acts on the cell last recorded by
    ''' the click handling. A stored column of 0 or -1 skips the row lookup.
    ''' </summary>
    Private Sub DepositDataGrid_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGrid.CellDoubleClick

        If tempColumnIndex > 0 Then
            If DepositDataEnties(temprowindex).Category = "Transfer" Then
                MessageBox.Show("You cannot edit TRANSFER row. If you have entered an incorrect data, you need to delete the row from both accounts, TRANSFER FROM and TRANSFER TO accounts and then re-enter the correct data again.", "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If

    End Sub

    Private Sub DepositDataGrid_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGrid.CellLeave
        ' Leaving a cell replays the click handling so the stored indexes follow the cell, except
        ' during a delete or for a row already gone from the list (Mono raises CellLeave while a
        ' rebind clears the rows).
        If DeleteRow = False And e.RowIndex < DepositDataEnties.Count Then

            DepositDataGrid_CellClick(sender, e)

        End If

    End Sub

    ''' <summary>
    ''' Same guard as the deposit grid's CellLeave, but the bound is the count of the withdrawal
    ''' list.
    ''' </summary>
    Private Sub WithdrawDataGrid_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGrid.CellLeave

        If DeleteRow = False And e.RowIndex < WithdrawDataeEnties.Count Then
            WithdrawDataGrid_CellClick(sender, e)

        End If
    End Sub

    ''' <summary>
    ''' The four amounts start at zero and go to SubtractTax while the row is still in the grid.
    ''' They come off the running figures only when deleteDatagrid returns True, so a cancelled or
    ''' failed delete leaves the totals unchanged.
    ''' </summary>
    Private Sub btnWDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWDelete.Click

        Dim TempTax1, TempLYTax1, TempamountUntilNow, TempLYUntilNow As Decimal
        TempTax1 = 0
        TempLYTax1 = 0
        TempamountUntilNow = 0
        TempLYUntilNow = 0

        ' Set before the row is removed, so the CellLeave raised while the grid changes does not
        ' replay CellClick on the deleted row.
        DeleteRow = True
        SubtractTax(TempTax1, TempLYTax1, TempamountUntilNow, TempLYUntilNow, WithdrawDataGrid, False)
        If deleteDatagrid(WithdrawDataGrid, True) = True Then
            ' Totals are recomputed after the removal, so they no longer include the deleted row.
            FunctionTotalWithdraw()
            TotalStatement()
            datachange = True
            WithdrawTax = WithdrawTax - TempTax1
            LastYearTax = LastYearTax - TempLYTax1
            WithdrawAmountTillNow = WithdrawAmountTillNow - TempamountUntilNow
            lastyearWithdrawTilNow = lastyearWithdrawTilNow - TempLYUntilNow

            ' Both indexes go to -1 so no later handler acts on the removed row; the double-click
            ' check fails for a column of -1.
            temprowindex = -1
            tempColumnIndex = -1
        End If

    End Sub

    Private Sub btnShowNHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowNHide.Click
        ShowNHideRightPanel(False, RightPanel, LeftPanel, btnShowNHide)
    End Sub

    ''' <summary>
    ''' Only marks the data as changed; nothing is recalculated here.
    ''' </summary>
    Private Sub BeginDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeginDate.ValueChanged
        datachange = True
    End Sub


    ''' <summary>
    ''' This reformat runs only in number mode. In currency mode the text is set by ChangeCurrency.
    ''' </summary>
    Private Sub txtTotalSpending_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalSpending.TextChanged
        If My.Settings.Currency = False Then

            ' "1234.5" becomes "1,234.50". Text that is empty or not a number is left as it is.
            If IsNumeric(txtTotalSpending.Text) Then txtTotalSpending.Text = FormatNumber(txtTotalSpending.Text, 2)

        End If
    End Sub


    ''' <summary>
    ''' Both branches use two decimals. "C2" adds the culture's currency symbol, so 1234.5 shows as
    ''' "$1,234.50" under a US culture, while "N2" shows "1,234.50". Each summary box is parsed with
    ''' CDec and rewritten, and empty boxes are skipped so CDec never sees "".
    ''' </summary>
    Public Sub ChangeCurrency()
        If My.Settings.Currency = True Then
            'Format as Currency

            DepositDataGrid.Columns(6).DefaultCellStyle.Format = "C2"
            DepositDataGrid.Columns(5).DefaultCellStyle.Format = "C2"
            WithdrawDataGrid.Columns(6).DefaultCellStyle.Format = "C2"
            WithdrawDataGrid.Columns(5).DefaultCellStyle.Format = "C2"
            CatDataGridView.Columns(1).DefaultCellStyle.Format = "C2"

            ' In currency mode the summary grid's columns 4 to 6 bind to TotalMonthly, StringD and
            ' StringTax; number mode below binds them to the OC properties.
            DataGridView1.Columns(4).DataPropertyName = "TotalMonthly"
            DataGridView1.Columns(5).DataPropertyName = "StringD"
            DataGridView1.Columns(6).DataPropertyName = "StringTax"

            If txtBB.Text <> "" Then txtBB.Text = FormatCurrency(CDec(txtBB.Text), 2)

            If txtBankEndingBalance.Text <> "" Then txtBankEndingBalance.Text = FormatCurrency(CDec(txtBankEndingBalance.Text), 2)
            If txtBookBB.Text <> "" Then txtBookBB.Text = FormatCurrency(CDec(txtBookBB.Text), 2)
            If txtTotalDeposit.Text <> "" Then txtTotalDeposit.Text = FormatCurrency(CDec(txtTotalDeposit.Text), 2)
            If txtTotalWithdraw.Text <> "" Then txtTotalWithdraw.Text = FormatCurrency(CDec(txtTotalWithdraw.Text), 2)
            If txtYourCheckingBalance.Text <> "" Then txtYourCheckingBalance.Text = FormatCurrency(CDec(txtYourCheckingBalance.Text), 2)
            If txttotalDepositUntilNow.Text <> "" Then txttotalDepositUntilNow.Text = FormatCurrency(CDec(txttotalDepositUntilNow.Text), 2)
            If txtTotalWithdrawUntilNow.Text <> "" Then txtTotalWithdrawUntilNow.Text = FormatCurrency(CDec(txtTotalWithdrawUntilNow.Text), 2)
            If txtTDFB.Text <> "" Then txtTDFB.Text = FormatCurrency(CDec(txtTDFB.Text), 2)
            If txtTotalExpense.Text <> "" Then txtTotalExpense.Text = FormatCurrency(CDec(txtTotalExpense.Text), 2)
            If txtBookBalance.Text <> "" Then txtBookBalance.Text = FormatCurrency(CDec(txtBookBalance.Text), 2)
            If txtBookBankStatement.Text <> "" Then txtBookBankStatement.Text = FormatCurrency(CDec(txtBookBankStatement.Text), 2)
            If txtTotalSpending.Text <> "" Then txtTotalSpending.Text = FormatCurrency(CDec(txtTotalSpending.Text), 2)

        Else
            DepositDataGrid.Columns(6).DefaultCellStyle.Format = "N2"
            DepositDataGrid.Columns(5).DefaultCellStyle.Format = "N2"
            WithdrawDataGrid.Columns(6).DefaultCellStyle.Format = "N2"
            WithdrawDataGrid.Columns(5).DefaultCellStyle.Format = "N2"
            CatDataGridView.Columns(1).DefaultCellStyle.Format = "N2"


            DataGridView1.Columns(4).DataPropertyName = "OCDeposit"
            DataGridView1.Columns(5).DataPropertyName = "OCWithdraw"
            DataGridView1.Columns(6).DataPropertyName = "OCTax"

            If txtBB.Text <> "" Then txtBB.Text = FormatNumber(CDec(txtBB.Text), 2)

            If txtBankEndingBalance.Text <> "" Then txtBankEndingBalance.Text = FormatNumber(CDec(txtBankEndingBalance.Text), 2)
            If txtBookBB.Text <> "" Then txtBookBB.Text = FormatNumber(CDec(txtBookBB.Text), 2)
            If txtTotalDeposit.Text <> "" Then txtTotalDeposit.Text = FormatNumber(CDec(txtTotalDeposit.Text), 2)
            If txtTotalWithdraw.Text <> "" Then txtTotalWithdraw.Text = FormatNumber(CDec(txtTotalWithdraw.Text), 2)
            If txtYourCheckingBalance.Text <> "" Then txtYourCheckingBalance.Text = FormatNumber(CDec(txtYourCheckingBalance.Text), 2)
            If txttotalDepositUntilNow.Text <> "" Then txttotalDepositUntilNow.Text = FormatNumber(CDec(txttotalDepositUntilNow.Text), 2)
            If txtTotalWithdrawUntilNow.Text <> "" Then txtTotalWithdrawUntilNow.Text = FormatNumber(CDec(txtTotalWithdrawUntilNow.Text), 2)
            If txtTDFB.Text <> "" Then txtTDFB.Text = FormatNumber(CDec(txtTDFB.Text), 2)
            If txtTotalExpense.Text <> "" Then txtTotalExpense.Text = FormatNumber(CDec(txtTotalExpense.Text), 2)
            If txtBookBalance.Text <> "" Then txtBookBalance.Text = FormatNumber(CDec(txtBookBalance.Text), 2)
            If txtBookBankStatement.Text <> "" Then txtBookBankStatement.Text = FormatNumber(CDec(txtBookBankStatement.Text), 2)
            If txtTotalSpending.Text <> "" Then txtTotalSpending.Text = FormatNumber(CDec(txtTotalSpending.Text), 2)


        End If
        ' Mono's grid reads a column's new property only when bound again.
        DataGridView1.DataSource = Nothing
        DataGridView1.DataSource = DataEntryBindingSource2
        ' The charts are rebuilt only after the grids and text boxes carry the new format, and the
        ' series are renamed after the category chart is set.
        SetCategoryChart(CategoryChart, MonthlyCategory, TempTotalCategory)

        RenameSeries(cbCategoryView, CategoryChart)
        SetHistoryChart(HistoryQueue, HistoryChart1)

    End Sub

    ''' <summary>
    ''' Setting Text here raises TextChanged again. The second pass formats "1,234.50" to the same
    ''' string, so the repeat stops after one round.
    ''' </summary>
    Private Sub txtTotalWithdrawUntilNow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalWithdrawUntilNow.TextChanged
        If My.Settings.Currency = False Then

            txtTotalWithdrawUntilNow.Text = FormatNumber(txtTotalWithdrawUntilNow.Text, 2)

        End If
    End Sub

    ''' <summary>
    ''' Same reformatting as the withdrawal total above, applied to the deposit running total in
    ''' number mode only.
    ''' </summary>
    Private Sub txttotalDepositUntilNow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalDepositUntilNow.TextChanged
        If My.Settings.Currency = False Then

            txttotalDepositUntilNow.Text = FormatNumber(txttotalDepositUntilNow.Text, 2)

        End If
    End Sub

End Class
