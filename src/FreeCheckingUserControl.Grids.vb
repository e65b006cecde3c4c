' Drives the data-entry side of a checking-account control: a deposit grid, a withdrawal grid, an
' amount box, a history grid, and printing or previewing of the selected tab. Load binds the
' deposit and withdrawal grids to binding sources over DepositDataEnties and WithdrawDataeEnties.
' Each later path that edits those lists resets the binding and refreshes the category combo so
' the grids show the change. Delete-key and row-removal handlers keep running totals in shared
' fields of the class current. EnterFreeCheckingDataEntry must run before the tab-0 report is
' built, because it flattens both lists into FreeCheckingDataEntry.
Partial Public Class FreeCheckingUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' TotalDepositFromBook and TotalStatement run first because the balance reads BookTotal and
    ''' StatementTotal; for example, BBalance 100, BookTotal 50 and StatementTotal 30 give 120.
    ''' </summary>
    Private Sub txtBookBB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookBB.TextChanged
        TotalDepositFromBook()
        TotalStatement()

        If My.Settings.Currency = True Then
            txtBookBalance.Text = FormatCurrency(CDbl(BBalance + BookTotal - StatementTotal))
        Else
            txtBookBalance.Text = FormatNumber(CDbl(BBalance + BookTotal - StatementTotal))
            ' Setting Text here raises TextChanged again only when the two-decimal form differs
            ' from what was typed, so the handler reruns at most once more before the text
            ' settles.
            txtBookBB.Text = FormatNumber(txtBookBB.Text, 2)
        End If
    End Sub

    Private Sub txtAmount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.Click
        ' Selecting all on click lets the next keystrokes replace the whole amount instead of
        ' inserting into it.
        txtAmount.SelectAll()
        txtAmount.Focus()
        AcceptB = "EnterKey"
    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        textBoxKeyPress(txtAmount, e)
    End Sub

    Private Sub txtAmount_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.Leave
        ' When currency formatting is off, the box is rewritten from Amount after txtLeave runs,
        ' so it shows that value as plain text.
        txtLeave(txtAmount, Amount)
        If My.Settings.Currency = False Then
            txtAmount.Text = CStr(Amount)
        End If
    End Sub

    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        TxtChanged(txtAmount, Amount)
    End Sub
    ''' <summary>
    ''' Order on load: grid setup, zeroed totals, binding, charts, category combo, then the panel
    ''' and currency display.
    ''' </summary>
    Private Sub checking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DeleteRow = False
        btnPosted.Enabled = False

        AddWDescriptionCollectionToComboBox(CbDescription)

        SetupDataGridView(DepositDataGrid)
        PlainAmountInEdit(DepositDataGrid)
        SetupDataGridView(WithdrawDataGrid)
        PlainAmountInEdit(WithdrawDataGrid)
        SetupDataGridView(DataGridView1)

        txtTotalWithdrawUntilNow.Text = FormatCurrency(0)
        txttotalDepositUntilNow.Text = FormatCurrency(0)

        ' Clearing DataSource before reassigning the same list makes the BindingSource take the
        ' list again; assigning the same reference alone leaves the binding as it was.
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = DepositDataEnties
        DataEntryBindingSource1.DataSource = Nothing
        DataEntryBindingSource1.DataSource = WithdrawDataeEnties

        SetCheckingChart()
        SetHistoryChart(HistoryQueue, HistoryChart1)

        AddCategoryCollectionToComboBox(cbCategory)

        ' Items(0) requires cbCategoryView to hold at least one item, or an
        ' ArgumentOutOfRangeException is thrown.
        cbCategoryView.Text = cbCategoryView.Items(0).ToString
        cbCategory.Text = "Uncategorized"

        ShowNHideRightPanel(True, RightPanel, LeftPanel, btnShowNHide)
        ChangeCurrency()
    End Sub
    ''' <summary>
    ''' Refills the category combo column of both grids from their entry lists; ConnectDataGrid
    ''' calls this after rebinding.
    ''' </summary>
    Public Sub ReconnectCategorydatagrid()
        AdditemDatagridComobox(DepositDataGrid, DepositDataEnties)
        AdditemDatagridComobox(WithdrawDataGrid, WithdrawDataeEnties)
    End Sub

    Private Sub WithdrawDataGrid_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles WithdrawDataGrid.DataError
        DataGridViewErrorMessage()
    End Sub
    ''' <summary>
    ''' Deleting deposit rows refreshes the deposit total and the book-side total, while the
    ''' withdrawal handler below refreshes the withdrawal total and the statement total instead.
    ''' </summary>
    Private Sub DepositDataGrid_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DepositDataGrid.RowsRemoved
        FunctionTotalDeposit()
        TotalDepositFromBook()
    End Sub
    Private Sub WithdrawDataGrid_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles WithdrawDataGrid.RowsRemoved

        FunctionTotalWithdraw()


        TotalStatement()
    End Sub

    ''' <summary>
    ''' The Withdraw form edits DepositDataEnties itself, so after the modal dialog closes the
    ''' binding is reset, datachange is set and the combo column is refilled to reflect those edits.
    ''' </summary>
    Private Sub btnDLarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDLarge.Click
        Dim t As New Withdraw
        t.WithDrawList = DepositDataEnties


        t.Text = "Total Deposit and  Other Addition"
        t.lbTotal.Location = New Point(470, 353)
        t.lbTotal.Text = "Total Deposit and  Other Addition"

        t.ThemesColor = TabControl2.TabPages(0).BackColor
        t.ShowDialog()
        t.Dispose()

        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = DepositDataEnties
        datachange = True

        AdditemDatagridComobox(DepositDataGrid, DepositDataEnties)
    End Sub

    Private Sub btnWLarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWLarge.Click
        ' Unlike the deposit view, this one turns on the tax column.
        Dim W As New Withdraw
        W.ShowTaxColumn = True
        W.WithDrawList = WithdrawDataeEnties

        W.Text = "Withdrawal and Other Deduction"
        W.lbTotal.Location = New Point(450, 353)
        W.lbTotal.Text = "Total Withdrawal and Other Deduction"
        W.ThemesColor = TabControl2.TabPages(0).BackColor
        W.ShowDialog()
        W.Dispose()

        DataEntryBindingSource1.DataSource = Nothing
        DataEntryBindingSource1.DataSource = WithdrawDataeEnties
        datachange = True

        AdditemDatagridComobox(WithdrawDataGrid, WithdrawDataeEnties)
    End Sub

    ''' <summary>
    ''' Double-clicking a column header opens the same large editor as the matching button.
    ''' </summary>
    Private Sub DepositDataGrid_ColumnHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DepositDataGrid.ColumnHeaderMouseDoubleClick
        btnDLarge_Click(sender, e)
    End Sub
    Private Sub WithdrawDataGrid_ColumnHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles WithdrawDataGrid.ColumnHeaderMouseDoubleClick
        btnWLarge_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Subtracts each selected history row's deposit (column 3) and withdrawal (column 4) from the
    ''' until-now text boxes, skipping rows whose column 1 reads "Beginning Balance" or "Total
    ''' Balance". The text boxes act as the running store: each step parses, subtracts and
    ''' reformats, so a box at 500 and a row deposit of 120 leaves 380. The fields are copied from
    ''' the boxes once, after the loop.
    ''' </summary>
    Private Sub DeleteHistoryData(ByVal RowsDelete As Boolean)
        For Each row As DataGridViewRow In Me.DataGridView1.SelectedRows
            Try
                Dim RowText = DataGridView1(1, row.Index).Value.ToString
                If RowText <> "Beginning Balance" And RowText <> "Total Balance" Then
                    Dim deposit As Decimal = DataGridView1(3, row.Index).Value
                    txttotalDepositUntilNow.Text = FormatCurrency(CDbl(txttotalDepositUntilNow.Text) - deposit)
                    Dim withdrawValue As Decimal = DataGridView1(4, row.Index).Value
                    txtTotalWithdrawUntilNow.Text = FormatCurrency(CDbl(txtTotalWithdrawUntilNow.Text) - withdrawValue)
                End If
                If RowsDelete = True Then
                    DataGridView1.Rows.Remove(row)
                End If

            Catch
                If RowsDelete = True Then
                    DataGridView1.Rows.Remove(row)
                End If
            End Try
        Next
        ' CDbl parses the currency-formatted text, which FormatCurrency wrote in the current
        ' culture.
        TotalDepositUntilNow = CDbl(txttotalDepositUntilNow.Text)
        TotalWithdrawUntilNow = CDbl(txtTotalWithdrawUntilNow.Text)
    End Sub

    ''' <summary>
    ''' Does the same subtraction as DeleteHistoryData but removes no rows, runs only when
    ''' DeleteKeyDown reports a delete, and copies the fields after every row. Rows that fail to
    ''' read are skipped.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim deposit As Decimal = 0.0
        Dim withdrawValue As Decimal = 0.0
        If DeleteKeyDown(e, DataGridView1) = True Then
            For Each row As DataGridViewRow In Me.DataGridView1.SelectedRows
                Try
                    Dim RowText = DataGridView1(1, row.Index).Value.ToString
                    If RowText <> "Beginning Balance" And RowText <> "Total Balance" Then
                        deposit = DataGridView1(3, row.Index).Value
                        txttotalDepositUntilNow.Text = FormatCurrency(CDbl(txttotalDepositUntilNow.Text) - deposit)
                        TotalDepositUntilNow = CDbl(txttotalDepositUntilNow.Text)
                        withdrawValue = DataGridView1(4, row.Index).Value
                        txtTotalWithdrawUntilNow.Text = FormatCurrency(CDbl(txtTotalWithdrawUntilNow.Text) - withdrawValue)
                        TotalWithdrawUntilNow = CDbl(txtTotalWithdrawUntilNow.Text)
                    End If
                Catch
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' The four locals go to SubtractTax for this grid before the key is checked. On a delete, the
    ''' tax values are added to WithdrawTax and LastYearTax, the amounts are taken off the deposit
    ''' totals, the temp cell indexes go to -1, and DeleteRow is set True.
    ''' </summary>
    Private Sub DepositDataGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DepositDataGrid.KeyDown
        Dim Tax, LastyearTaxAmount, Amount, LastyearAmount As Decimal
        SubtractTax(Tax, LastyearTaxAmount, Amount, LastyearAmount, DepositDataGrid, False)
        If DeleteKeyDown(e, DepositDataGrid) = True Then
            WithdrawTax += Tax
            LastYearTax += LastyearTaxAmount
            DepositAmountTillNow -= Amount
            lastyearDepositTillNow -= LastyearAmount
            temprowindex = -1
            tempColumnIndex = -1
            DeleteRow = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the deposit handler, except that on a delete the tax values are subtracted rather
    ''' than added and DeleteRow is set False.
    ''' </summary>
    Private Sub WithdrawDataGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles WithdrawDataGrid.KeyDown
        Dim Tax, LastyearTaxAmount, Amount, LastyearAmount As Decimal
        SubtractTax(Tax, LastyearTaxAmount, Amount, LastyearAmount, WithdrawDataGrid, False)
        If DeleteKeyDown(e, WithdrawDataGrid) = True Then
            DeleteRow = False
            WithdrawTax -= Tax
            LastYearTax -= LastyearTaxAmount

            WithdrawAmountTillNow -= Amount
            lastyearWithdrawTilNow -= LastyearAmount
            temprowindex = -1
            tempColumnIndex = -1

        End If
    End Sub

    ''' <summary>
    ''' Shows a print-only report viewer for the selected tab. Only tab 0 first rebuilds
    ''' FreeCheckingDataEntry, and any index other than 0 to 2 does nothing.
    ''' </summary>
    Public Sub PPrint()
        If TabControl2.SelectedIndex = 0 Then
            Dim mReportViewer As New MReportViewer()
            EnterFreeCheckingDataEntry()


            mReportViewer.PrintOnly = True
            Preview(mReportViewer, 0)

            mReportViewer.Show()
        ElseIf TabControl2.SelectedIndex = 1 Then
            Dim mReportViewer As New MReportViewer()

            mReportViewer.PrintOnly = True
            Preview(mReportViewer, 1)
            mReportViewer.Show()
        ElseIf TabControl2.SelectedIndex = 2 Then
            Dim mReportViewer As New MReportViewer()

            mReportViewer.PrintOnly = True
            Preview(mReportViewer, 2)
            mReportViewer.Show()
        End If
    End Sub
    ''' <summary>
    ''' The viewer is created before the tab check and is shown only for tabs 0 to 2. Tab 0 rebuilds
    ''' FreeCheckingDataEntry first, as PPrint does.
    ''' </summary>
    Public Sub PPreview()
        Dim mReportViewer As New MReportViewer()
        If TabControl2.SelectedIndex = 0 Then
            EnterFreeCheckingDataEntry()
            mReportViewer.Text = "Checking - Print Preview"

            Preview(mReportViewer, 0)

            mReportViewer.Show()

        ElseIf TabControl2.SelectedIndex = 1 Then
            mReportViewer.Text = "Checking Category Spending - Print Preview"
            Preview(mReportViewer, 1)
            mReportViewer.Show()

        ElseIf TabControl2.SelectedIndex = 2 Then
            mReportViewer.Text = "Checking History - Print Preview"
            Preview(mReportViewer, 2)
            mReportViewer.Show()
        End If
    End Sub

    ''' <summary>
    ''' The context-menu delete items reuse the delete button handlers, so both paths share one code
    ''' path.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        btnDDeposit_Click(sender, e)
    End Sub

    Private Sub DeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem1.Click
        btnWDelete_Click(sender, e)
    End Sub
#Region "Change Bottons color"
    ''' <summary>
    ''' Hover highlight: entering sets the system ActiveBorder colour, and leaving restores the
    ''' first tab page's background so the buttons match the theme colour.
    ''' </summary>
    Private Sub btnWDelete_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWDelete.MouseEnter
        btnWDelete.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnWDelete_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWDelete.MouseLeave
        btnWDelete.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnWLarge_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWLarge.MouseEnter
        btnWLarge.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnWLarge_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWLarge.MouseLeave
        btnWLarge.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnDDeposit_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDDeposit.MouseEnter
        btnDDeposit.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnDDeposit_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDDeposit.MouseLeave
        btnDDeposit.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnDLarge_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDLarge.MouseEnter
        btnDLarge.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnDLarge_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDLarge.MouseLeave
        btnDLarge.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnEnter_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.MouseEnter
        btnEnter.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnEnter_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.MouseLeave
        btnEnter.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnPosted_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPosted.MouseEnter
        btnPosted.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnPosted_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPosted.MouseLeave
        btnPosted.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

#End Region

    ''' <summary>
    ''' Rebinds all three binding sources, history included, by clearing each DataSource and then
    ''' assigning its list, and then refreshes the grids' category combos.
    ''' </summary>
    Public Sub ConnectDataGrid()
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = DepositDataEnties

        DataEntryBindingSource1.DataSource = Nothing
        DataEntryBindingSource1.DataSource = WithdrawDataeEnties

        DataEntryBindingSource2.DataSource = Nothing
        DataEntryBindingSource2.DataSource = HistoryList

        ReconnectCategorydatagrid()

    End Sub
    ''' <summary>
    ''' Rebuilds the report list from scratch. Deposits come first: a header, a copy of each entry,
    ''' a TotalDeposit row and a blank row. Withdrawals follow the same pattern, and a final "Total
    ''' Checking Balance" row closes the list. The headers and totals appear only for non-empty
    ''' lists, while both blank rows are always added. For example, two deposits and no withdrawals
    ''' give seven rows, and two empty lists give only the two blank rows.
    ''' </summary>
    Private Sub EnterFreeCheckingDataEntry()

        FreeCheckingDataEntry.Clear()
        If DepositDataEnties.Count > 0 Then
            ' Header, total and blank rows all carry the fixed date 1/2/0001; this header also
            ' uses the six-argument constructor.
            DataEntry = New DataEntry(CDate("1/2/0001"), "Deposit and Other Addition", Nothing, Nothing, False, Nothing)
            FreeCheckingDataEntry.Add(DataEntry)
        End If

        For Each deposit As DataEntry In DepositDataEnties
            ' Each entry is copied into a new DataEntry, with Tax and Category set after
            ' construction, so the report list does not hold the grids' own objects.
            DataEntry = New DataEntry(deposit.Dates, deposit.Description, deposit.CheckNo, deposit.Amount, False)
            DataEntry.Tax = deposit.Tax
            DataEntry.Category = deposit.Category
            FreeCheckingDataEntry.Add(DataEntry)

        Next
        If DepositDataEnties.Count > 0 Then
            DataEntry = New DataEntry(CDate("1/2/0001"), "Total Deposit and Other Addition", Nothing, TotalDeposit, False)
            FreeCheckingDataEntry.Add(DataEntry)
        End If
        DataEntry = New DataEntry(CDate("1/2/0001"), Nothing, Nothing, 0, False)
        FreeCheckingDataEntry.Add(DataEntry)

        If WithdrawDataeEnties.Count > 0 Then
            DataEntry = New DataEntry(CDate("1/2/0001"), "Withdrawal and Other Deduction", Nothing, 0, False)
            FreeCheckingDataEntry.Add(DataEntry) ' Add Word "Withdrawal" in the checking

        End If

        For Each widthdraw As DataEntry In WithdrawDataeEnties
            DataEntry = New DataEntry(widthdraw.Dates, widthdraw.Description, widthdraw.CheckNo, widthdraw.Amount, False)
            DataEntry.Tax = widthdraw.Tax
            DataEntry.Category = widthdraw.Category
            FreeCheckingDataEntry.Add(DataEntry)
        Next
        If WithdrawDataeEnties.Count > 0 Then
            DataEntry = New DataEntry(CDate("1/2/0001"), "Total Withdrawal and Other Deduction", Nothing, TotalWithdraw, False)
            FreeCheckingDataEntry.Add(DataEntry)
        End If

        DataEntry = New DataEntry(CDate("1/2/0001"), Nothing, Nothing, 0, False)
        FreeCheckingDataEntry.Add(DataEntry)


        ' The balance row uses YourCheckingBalance as it stands; this method does not recompute
        ' it.
        If DepositDataEnties.Count > 0 Or WithdrawDataeEnties.Count > 0 Then
            DataEntry = New DataEntry(CDate("1/2/0001"), "Total Checking Balance", Nothing, YourCheckingBalance, False)
            FreeCheckingDataEntry.Add(DataEntry)
        End If



    End Sub
End Class
