' Posts a billing period for a credit card control and handles the grids, check boxes, history
' deletion, tab changes and printing around it. Posting copies the checked rows of DataEnties and
' FeeEntries into HistoryList between a blank separator row, a "Previous Balance" row and a "New
' Balance" row, removes those rows from both lists, moves the begin date forward one month and
' carries the book balance forward as BeginingDebt. Whenever a list changes, its binding source is
' set to Nothing and then back to the list so the grid redraws, and the checked-item totals are
' recomputed. PPrint and PPreview open a report for the selected tab; for the first tab they first
' flatten both lists into CreditCardData with header, total and spacer rows.
Partial Public Class CCardUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The check boxes and the remembered cell are reset before the user is asked, so they are
    ''' cleared even if the post is declined. On Yes the order matters: checked totals are taken and
    ''' history rows are written while the checked entries still exist, and only then are those
    ''' entries deleted.
    ''' </summary>
    Private Sub btnPosted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPosted.Click
        Dim Addtodate As Date
        Dim Message As DialogResult
        ' The remembered cell is cleared because the rows it pointed to may be removed below, and
        ' the double-click handler indexes DataEnties with temprowindex.
        tempColumnIndex = -1
        temprowindex = -1
        '--Uncheck Postion----
        AllCheckBox.Checked = False
        NoneCheckBox.Checked = False
        FeeAllCheckBox.Checked = False
        FeeNoneCheckBox.Checked = False


        '---Move dataEntry to History list----
        Message = MessageBox.Show("Are you sure, you want to Post the data?", "Confirm Post", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Only Yes changes any data. On No the method still runs the two AdditemDatagridComobox
        ' calls at the end.
        If Message = Windows.Forms.DialogResult.Yes Then

            '--Delete Request item form DataEntry to history----
            AddDeleteQueue()

            '---History Chart---
            SetHistoryChart()

            '--calculate total check amounts before posted--
            AddBeginningToNowCategory(DataEnties, HistoryCategory)
            ' Totals of checked items are computed here, before the checked entries are copied to
            ' history and deleted further down.
            calculateCheckItemfromExpenses()


            '---- Create an blank line in history table for add Previous Line, created date and balance---
            DataHistoryPost = New PostedHistory(Nothing, Nothing, Nothing, Nothing, Nothing)
            ' The all-Nothing row is the blank separator between periods in the history grid.
            ' deleteHistoryData reaches its Catch on such rows and still removes them.
            HistoryList.Add(DataHistoryPost)
            ' The opening row is dated with the current begin date. BeginingDebt goes into the
            ' deposit column as currency, and OCDeposit holds the same value as a plain
            ' two-decimal number; for example, 1234.5 gives "1,234.50" under a US culture.
            DataHistoryPost = New PostedHistory(txtBeginDate.Text, "Previous Balance", CStr(FormatCurrency(BeginingDebt)), Nothing, True)
            DataHistoryPost.OCDeposit = CStr(FormatNumber(BeginingDebt, 2))
            HistoryList.Add(DataHistoryPost)


            '----Add DataEntry to History list---
            AddDataIntoHistory(DataEnties, True, True)

            '---- Remove All entries after add to History list---
            Delete(DataEnties)

            '----Add Finanacial Entries to History list---
            AddDataIntoHistory(FeeEntries, False, False)

            '----Remove all Finanacial Entries after add to History list----
            Delete(FeeEntries)


            '-----Add new Monthly based dateTime----
            Addtodate = DateAdd("M", 1, txtBeginDate.Text)
            ' By this point the checked entries of both lists are in HistoryList, and only
            ' unchecked entries remain. DateAdd with "M" adds one calendar month and keeps the day
            ' where it can; for example, 1/15 becomes 2/15, and 1/31 becomes the last day of
            ' February.
            txtBeginDate.Text = CStr(Addtodate)

            'Set Beginning Debt
            DataHistoryPost = New PostedHistory(CStr(Addtodate), "New Balance", CStr(FormatCurrency(txtTotalBalanceFromBook.Text)), Nothing, True)
            ' The closing row is dated with the new begin date and takes the book balance from its
            ' text box. CDec throws if that text is not a number.
            DataHistoryPost.OCDeposit = CStr(FormatNumber(CDec(txtTotalBalanceFromBook.Text), 2))

            HistoryList.Add(DataHistoryPost)
            ' The book balance that closes this period becomes the debt that opens the next one,
            ' and txtBeginingDebt shows it further down.
            BeginingDebt = TotalBalanceFromBook
            '---Recalculate all money---
            CallAllFunction()

            '-----Recalculate TotalDataEntry and TotalFeeEntries----
            CalTotalDataEntry(FeeEntries, FeeTotal, txtFeeTotal)
            ' The totals are recomputed over what is left in the lists, which after posting is
            ' only the unchecked entries.
            CalculateTotalDebt()
            CalculateCheckItems(FeeEntries, CheckFeeAmount, txtCharges)

            '---Remove and reconnect Entries datagrid---
            DataEntryBindingSource.DataSource = Nothing
            ' The entries grid is detached, with its DataSource set to Nothing just above, while
            ' its checked totals are recalculated, and it is reattached a few lines later.
            calculateCheckItemfromExpenses()
            CalculateCheckItems(DataEnties, CheckItemAmount, txtPurchaseCash)

            '----Clear All balances boxes---
            txtTotalBalanceFromCreditCard.Text = ""
            ' The new BeginingDebt is shown as currency. When the Currency setting is False, the
            ' next line overwrites it with a plain number rounded to two decimals.
            txtBeginingDebt.Text = CStr(FormatCurrency(BeginingDebt))

            '-----Change ,. to option 1 settings ---'
            If My.Settings.Currency = False Then txtBeginingDebt.Text = CStr(FormatNumber(BeginingDebt, 2))

            '----Set btnPosted Deactive
            btnPosted.Enabled = False

            '----Re-attach DataEntry in datagrid---'
            DataEntryBindingSource.DataSource = DataEnties
            ' Assigning Nothing and then the same list forces the grid to rebuild from the current
            ' contents of the list. Assigning the same reference again without the Nothing step
            ' would not refresh it.
            DataEntryBindingSource1.DataSource = Nothing
            DataEntryBindingSource1.DataSource = FeeEntries

            '---Connect History datagrid---'
            PostedHistoryBindingSource.DataSource = Nothing
            ' The history grid is rebound last, so it shows the separator, balance and copied rows
            ' added above.
            PostedHistoryBindingSource.DataSource = HistoryList
        End If
        ' This runs after every click, whether or not the post was confirmed, and refreshes both
        ' entry grids.
        AdditemDatagridComobox(DataEntryDataGridView, DataEnties)
        AdditemDatagridComobox(FeeDataGridView, FeeEntries)
    End Sub
    ''' <summary>
    ''' Removes every entry whose Check is True, one entry per call. The loop stops right after
    ''' RemoveAt because changing a List during For Each makes the enumerator throw. A second pass
    ''' then looks for any checked entry left and, if it finds one, the method calls itself. For
    ''' example, [A checked, B, C checked] loses A at index 0 in the first call; the second call
    ''' finds C at index 1 in [B, C] and removes it; after that no checked entry is left. The
    ''' recursion depth equals the number of checked entries.
    ''' </summary>
    Private Sub Delete(ByRef dataEnties As List(Of DataEntry))
        Dim i As Integer
        Dim check As Boolean = False
        i = -1
        If ListEmpty(dataEnties) = False Then
            For Each ts As DataEntry In dataEnties
                i = i + 1
                If ts.Check = True Then
                    ' i counts the items visited, so it is the index of ts when the first checked
                    ' entry is reached.
                    dataEnties.RemoveAt(i)
                    Exit For
                End If
            Next
        End If
        '----- If remove after add data to History succeed, remove all check items-------'

        For Each ts As DataEntry In dataEnties
            ' check ends True only when some entry is still checked; an empty list leaves it False
            ' and ends the recursion.
            If ts.Check = True Then
                check = True
                Exit For
            Else : check = False
            End If
        Next

        If check = True Then
            Delete(dataEnties)
        End If
    End Sub
    ''' <summary>
    ''' Copies each checked entry of the list into HistoryList as a PostedHistory row. TorA True
    ''' puts the amount in the deposit column and OCDeposit; TorA False puts it in the withdraw
    ''' column and OCWithdraw. TrueOrFalse is passed through as the fifth constructor argument.
    ''' Posting calls this with (True, True) for DataEnties and (False, False) for FeeEntries.
    ''' Unchecked entries and empty lists add nothing.
    ''' </summary>
    Private Sub AddDataIntoHistory(ByRef DataEnties As List(Of DataEntry), ByVal TrueOrFalse As Boolean, ByVal TorA As Boolean)
        Dim DotDate As String = ""

        If ListEmpty(DataEnties) = False Then
            For Each item As DataEntry In DataEnties
                ' A date still at Date's default value, year 1, is written as empty text, so
                ' undated entries show no date in history.
                If FormatDateTime(item.Dates, DateFormat.ShortDate) = "1/1/0001" Then
                    DotDate = ""
                Else : DotDate = CStr(item.Dates)
                End If

                If item.Check = True Then
                    If TorA = True Then

                        DataHistoryPost = New PostedHistory(DotDate, item.Description, CStr(FormatCurrency(item.Amount)), Nothing, TrueOrFalse)
                        ' FormatNumber without a digit count uses the regional default number of
                        ' decimals, unlike the tax and balance values, which are fixed at two
                        ' decimals.
                        DataHistoryPost.OCDeposit = CStr(FormatNumber(item.Amount))
                    Else
                        DataHistoryPost = New PostedHistory(DotDate, item.Description, Nothing, CStr(FormatCurrency(item.Amount)), TrueOrFalse)
                        DataHistoryPost.OCWithdraw = CStr(FormatNumber(item.Amount))
                    End If

                    DataHistoryPost.Category = item.Category
                    ' The tax columns are filled only for positive tax. Zero or negative tax
                    ' leaves Tax empty and does not set OCTax.
                    If item.Tax > 0 Then
                        DataHistoryPost.Tax = CStr(FormatCurrency(item.Tax, 2))
                        DataHistoryPost.OCTax = CStr(FormatNumber(item.Tax, 2))

                    Else : DataHistoryPost.Tax = ""
                    End If
                    HistoryList.Add(DataHistoryPost)

                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Opens ViewLarge modally over the DataEnties list itself, not a copy, so edits made in the
    ''' dialog change the list. The grid is then rebound and totals are recomputed. datachange is
    ''' set after every close, whether or not anything was edited.
    ''' </summary>
    Private Sub btnDLarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDLarge.Click
        '----Do not change btnDLarge Color---'
        With New ViewLarge

            .WithDrawList = DataEnties
            .Text = "Purchase, Cash, and Service Charge Transactions"
            ' The dialog takes the first tab page's colour so it matches the control's theme.
            .ThemesColor = TabControl2.TabPages(0).BackColor
            .ShowDialog()
            ' ShowDialog blocks until the dialog closes. A form shown with ShowDialog is not
            ' disposed when it closes, so it is disposed here.
            .Dispose()

        End With

        '---Remove and reconnect Entries datagrid---'
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = DataEnties
        CallAllFunction()
        datachange = True
        AdditemDatagridComobox(DataEntryDataGridView, DataEnties)
    End Sub

    ''' <summary>
    ''' Does the same as btnDLarge_Click, but for FeeEntries and the fee grid.
    ''' </summary>
    Private Sub btnLarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLarge.Click
        '----Do not change btnDLarge Color---'
        With New ViewLarge

            .WithDrawList = FeeEntries
            .Text = "Payment, Credit Return and Finacial Charge Adjustments"
            .ThemesColor = TabControl2.TabPages(0).BackColor
            .ShowDialog()
            .Dispose()

        End With

        '---Remove and reconnect Entries datagrid---'
        DataEntryBindingSource1.DataSource = Nothing
        DataEntryBindingSource1.DataSource = FeeEntries
        CallAllFunction()
        datachange = True
        AdditemDatagridComobox(FeeDataGridView, FeeEntries)
    End Sub

    ''' <summary>
    ''' Acts only when the box becomes checked: it marks every entry, clears the None box, rebinds
    ''' so the grid shows the new check states, and recomputes the checked purchase and cash total.
    ''' Unchecking only refreshes the grid. Clearing NoneCheckBox raises its handler, which does
    ''' nothing on False, so the two boxes cannot loop.
    ''' </summary>
    Private Sub AllCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllCheckBox.CheckedChanged
        If AllCheckBox.Checked = True Then
            checkAllDataGridView(DataEnties)
            NoneCheckBox.Checked = False
            DataEntryBindingSource.DataSource = Nothing
            DataEntryBindingSource.DataSource = DataEnties
            CalculateCheckItems(DataEnties, CheckItemAmount, txtPurchaseCash)

        End If
        AdditemDatagridComobox(DataEntryDataGridView, DataEnties)

    End Sub

    ''' <summary>
    ''' Mirrors AllCheckBox: it clears every entry's check and recomputes the checked total, which
    ''' drops to that of no entries.
    ''' </summary>
    Private Sub NoneCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoneCheckBox.CheckedChanged
        If NoneCheckBox.Checked = True Then
            UnCheckAllDataGridView(DataEnties)
            AllCheckBox.Checked = False

            DataEntryBindingSource.DataSource = Nothing
            DataEntryBindingSource.DataSource = DataEnties
            CalculateCheckItems(DataEnties, CheckItemAmount, txtPurchaseCash)

        End If
        AdditemDatagridComobox(DataEntryDataGridView, DataEnties)
    End Sub

    ''' <summary>
    ''' Same pattern as AllCheckBox, applied to FeeEntries, CheckFeeAmount and txtCharges.
    ''' </summary>
    Private Sub FeeAllCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeeAllCheckBox.CheckedChanged
        If FeeAllCheckBox.Checked = True Then
            checkAllDataGridView(FeeEntries)
            FeeNoneCheckBox.Checked = False

            DataEntryBindingSource1.DataSource = Nothing
            DataEntryBindingSource1.DataSource = FeeEntries
            CalculateCheckItems(FeeEntries, CheckFeeAmount, txtCharges)
        End If
        AdditemDatagridComobox(FeeDataGridView, FeeEntries)
    End Sub

    Private Sub FeeNoneCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeeNoneCheckBox.CheckedChanged
        If FeeNoneCheckBox.Checked = True Then
            UnCheckAllDataGridView(FeeEntries)
            FeeAllCheckBox.Checked = False
            DataEntryBindingSource1.DataSource = Nothing
            DataEntryBindingSource1.DataSource = FeeEntries
            CalculateCheckItems(FeeEntries, CheckFeeAmount, txtCharges)
        End If
        AdditemDatagridComobox(FeeDataGridView, FeeEntries)
    End Sub

    Private Sub DataEntryDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataEntryDataGridView.Click
        ReWriteDataEnties()
    End Sub

    Private Sub DataEntryDataGridView_ColumnHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataEntryDataGridView.ColumnHeaderMouseDoubleClick
        ' Double-clicking a column header opens the large view, just like the button.
        btnDLarge_Click(sender, e)
    End Sub

    Private Sub DataEntryDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataEntryDataGridView.DataError
        DataGridViewErrorMessage()
    End Sub

    Private Sub FeeDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeeDataGridView.Click
        ReWriteDataEnties()

    End Sub

    Private Sub FeeDataGridView_ColumnHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles FeeDataGridView.ColumnHeaderMouseDoubleClick
        btnLarge_Click(sender, e)
    End Sub

    Private Sub FeeDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles FeeDataGridView.DataError
        DataGridViewErrorMessage()
    End Sub

    Private Sub txtDataEntryAmount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDataEntryAmount.Click
        ' Records "btnEnter" for the purchase amount box; the fee amount box records "btnEnter2"
        ' in AcceptB.
        AcceptB = "btnEnter"

        txtClick(txtDataEntryAmount)

    End Sub

    Private Sub txtFeeAmount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFeeAmount.Click
        AcceptB = "btnEnter2"
        txtClick(txtFeeAmount)
    End Sub


    Private Sub txtTotalBalanceFromBook_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBalanceFromBook.TextChanged
        ' The variance is the book balance minus the card balance; for example, 500 and 450 give
        ' 50 shown as currency.
        txtViariance.Text = CStr(FormatCurrency(TotalBalanceFromBook - TotalBalanceFromCredit))
        ' Rewriting Text as a plain two-decimal number can raise this handler again. CDec throws
        ' if the text is not numeric.
        If My.Settings.Currency = False Then txtTotalBalanceFromBook.Text = CStr(FormatNumber(CDec(txtTotalBalanceFromBook.Text), 2))
    End Sub

    Private Sub txtDataEntryAmount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDataEntryAmount.KeyPress
        textBoxKeyPress(txtDataEntryAmount, e)
    End Sub

    Private Sub txtFeeAmount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFeeAmount.KeyPress
        textBoxKeyPress(txtFeeAmount, e)
    End Sub

    ''' <summary>
    ''' For each selected history row other than the two balance rows, takes the row's amount off
    ''' the service charge total or the purchase and cash total, depending on the category, and off
    ''' the matching yearly total. Rows are removed only when RowsDelete is True; with False only
    ''' the totals change. For example, a "Fees &amp; Service Charges" row of 10 with
    ''' txtServiceCharge at $30.00 leaves $20.00 and lowers YearTotalCharges by 10.
    ''' </summary>
    Private Sub deleteHistoryData(ByVal RowsDelete As Boolean)
        Dim row As DataGridViewRow
        Dim GoCategory As String
        Dim DeleteItem As Decimal
        For Each row In Me.HistoryDataGridView.SelectedRows()
            Try
                ' An empty cell, such as the blank separator row, makes Value.ToString throw. The
                ' Catch below still removes the row when RowsDelete is True. Column 1 holds the
                ' category, column 2 the description and column 4 the transaction amount.
                GoCategory = Me.HistoryDataGridView.Item(2, row.Index).Value.ToString

                ' The balance rows affect no totals, but they are still removed below when
                ' RowsDelete is True.
                If GoCategory <> "New Balance" AndAlso GoCategory <> "Previous Balance" Then

                    '----Subtract Cash -----
                    If Me.HistoryDataGridView.Item(1, row.Index).Value = "Fees & Service Charges" Then

                        DeleteItem = CDbl(Me.HistoryDataGridView.Item(4, row.Index).Value)
                        txtServiceCharge.Text = CStr(FormatCurrency(CDbl(txtServiceCharge.Text) - DeleteItem))
                        YearTotalCharges -= DeleteItem


                    Else
                        DeleteItem = CDbl(Me.HistoryDataGridView.Item(4, row.Index).Value)
                        txtTotalPurchaseAndCash.Text = CStr(FormatCurrency(CDbl(txtTotalPurchaseAndCash.Text) - DeleteItem))
                        YearTotalPurchaseCash -= DeleteItem

                    End If

                End If
                If RowsDelete = True Then
                    RemoveRow(HistoryDataGridView, row)
                End If
            Catch
                If RowsDelete = True Then
                    RemoveRow(HistoryDataGridView, row)
                End If
            End Try
        Next row
    End Sub

    '------------------ Not access DataGridView----------------'

    Private Sub DataEntryDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataEntryDataGridView.DoubleClick
        ' Uses the row index remembered from earlier cell activity. It only shows a notice for fee
        ' rows and does not cancel the double-click.
        If DataEnties(temprowindex).Category = "Fees & Service Charges" Then
            MessageBox.Show("You cannot edit Fees & Service Charges row. If you have entered an incorrect data, you need to delete the row and re-enter again.", "Fees & Service Charges", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub


    '-------------------- Delete key when grid don't edit only---------
    Private Sub DataEntryDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataEntryDataGridView.KeyDown
        ' SubtractTax runs on every key press. Only when DeleteKeyDown reports a deletion are the
        ' values left in AddDeleteTax and AddDeleteLastYearTax taken off WithdrawTax and
        ' LastYearTax, and the remembered cell cleared. CallAllFunction runs after every key,
        ' deleted or not.
        Dim NewAmount, NewLastYearAmount, AddDeleteTax, AddDeleteLastYearTax As Decimal

        Call SubtractTax(AddDeleteTax, AddDeleteLastYearTax, NewAmount, NewLastYearAmount, Me.DataEntryDataGridView, True)

        If DeleteKeyDown(e, DataEntryDataGridView) Then
            WithdrawTax -= AddDeleteTax
            LastYearTax -= AddDeleteLastYearTax
            temprowindex = -1
            tempColumnIndex = -1
            DeleteRow = True
        End If
        CallAllFunction()

    End Sub
    ''' <summary>
    ''' Same steps as the purchase grid, but here the tax values are added to WithdrawTax and
    ''' LastYearTax, and CallAllFunction is not called afterwards.
    ''' </summary>
    Private Sub FeeDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FeeDataGridView.KeyDown
        Dim NewAmount, NewLastYearAmount, AddDeleteTax, AddDeleteLastYearTax As Decimal

        Call SubtractTax(AddDeleteTax, AddDeleteLastYearTax, NewAmount, NewLastYearAmount, Me.FeeDataGridView, True)
        If DeleteKeyDown(e, FeeDataGridView) Then
            WithdrawTax += AddDeleteTax
            LastYearTax += AddDeleteLastYearTax
            temprowindex = -1
            tempColumnIndex = -1
            DeleteRow = True
        End If

    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        btnDelete_Click(sender, e)
    End Sub

    Private Sub DeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem1.Click
        btnFeeDelete_Click(sender, e)
    End Sub

    Private Sub DeleteToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem2.Click
        ' The history context menu deletes the selected rows and adjusts the running totals in one
        ' step.
        deleteHistoryData(True)
    End Sub
    Private Sub btnEnter_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.MouseEnter
        ' Each button is highlighted with the ActiveBorder colour on hover and goes back to the
        ' first tab page's colour when the pointer leaves.
        btnEnter.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.ActiveBorder)
    End Sub

    Private Sub btnEnter_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.MouseLeave
        btnEnter.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnDelete_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.MouseEnter
        btnDelete.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.ActiveBorder)
    End Sub

    Private Sub btnDelete_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnDLarge_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDLarge.MouseEnter
        btnDLarge.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.ActiveBorder)
    End Sub

    Private Sub btnDLarge_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDLarge.MouseLeave
        btnDLarge.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnEnter2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter2.MouseEnter
        btnEnter2.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.ActiveBorder)
    End Sub

    Private Sub btnEnter2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter2.MouseLeave
        btnEnter2.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnFeeDelete_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeeDelete.MouseEnter
        btnFeeDelete.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.ActiveBorder)
    End Sub

    Private Sub btnFeeDelete_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeeDelete.MouseLeave
        btnFeeDelete.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnLarge_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLarge.MouseEnter
        btnLarge.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.ActiveBorder)
    End Sub

    Private Sub btnLarge_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLarge.MouseLeave
        btnLarge.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnPosted_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPosted.MouseEnter
        btnPosted.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.ActiveBorder)
    End Sub

    Private Sub btnPosted_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPosted.MouseLeave
        btnPosted.BackColor = TabControl2.TabPages(0).BackColor
    End Sub
    ''' <summary>
    ''' Sends the selected tab to a report viewer in print-only mode. The first tab rebuilds
    ''' CreditCardData first so the report reflects the current lists. For a tab index other than 0,
    ''' 1 or 2, the viewer is created but never shown.
    ''' </summary>
    Public Sub PPrint()
        Dim PrintViewer As New MReportViewer
        If TabControl2.SelectedIndex = 0 Then
            EnterCreditCardDataEntry()
            PrintViewer.PrintOnly = True
            Preview(PrintViewer, 0)
            PrintViewer.Show()

        ElseIf TabControl2.SelectedIndex = 1 Then
            PrintViewer.PrintOnly = True
            Preview(PrintViewer, 1)
            PrintViewer.Show()
        ElseIf TabControl2.SelectedIndex = 2 Then
            PrintViewer.PrintOnly = True
            Preview(PrintViewer, 2)
            PrintViewer.Show()
        End If
    End Sub
    ''' <summary>
    ''' Same tab dispatch as PPrint, but it sets a preview title for each tab instead of PrintOnly.
    ''' </summary>
    Public Sub PPreview()
        Dim PrintViewer As New MReportViewer

        If TabControl2.SelectedIndex = 0 Then
            EnterCreditCardDataEntry()
            PrintViewer.Text = "Credit Card - Print Preview"
            Preview(PrintViewer, 0)
            PrintViewer.Show()
        ElseIf TabControl2.SelectedIndex = 1 Then
            PrintViewer.Text = "Credit Card Category Spending - Print Preview"
            Preview(PrintViewer, 1)
            PrintViewer.Show()
        ElseIf TabControl2.SelectedIndex = 2 Then
            PrintViewer.Text = "Credit Card History - Print Preview"
            Preview(PrintViewer, 2)
            PrintViewer.Show()
        End If

    End Sub




    ''' <summary>
    ''' Stores the index for previews and scrolls the history grid to its last row, where the newest
    ''' posting is. The chart tab takes its view text from the BarViews setting, item 0 when True
    ''' and item 1 otherwise, and then redraws its graph. The history tab redraws the history chart.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        previewTabIndex = TabControl2.SelectedIndex

        If HistoryDataGridView.RowCount > 0 Then
            HistoryDataGridView.FirstDisplayedScrollingRowIndex = HistoryDataGridView.RowCount - 1
        End If
        If TabControl2.SelectedIndex = 1 Then
            If My.Settings.BarViews = True Then
                ChartViews.Text = ChartViews.Items.Item(0).ToString
            Else : ChartViews.Text = ChartViews.Items.Item(1).ToString
            End If
            CallGraphFunction()
            RenameSeries(cbCategoriesview, CategoryChat1)
        ElseIf TabControl2.SelectedIndex = 2 Then
            SetHistoryChart()
        End If

    End Sub

    ''' <summary>
    ''' Rebinds all three grids to their current lists and recomputes both checked totals before the
    ''' category grid and the other totals are refreshed, so the on-screen values follow the lists
    ''' as they stand.
    ''' </summary>
    Public Sub ConnectDataGridView()
        '---Remove and reconnect DataEntryand FeeEntries datagrid---'
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = DataEnties
        DataEntryBindingSource1.DataSource = Nothing
        DataEntryBindingSource1.DataSource = FeeEntries

        PostedHistoryBindingSource.DataSource = Nothing
        PostedHistoryBindingSource.DataSource = HistoryList

        CalculateCheckItems(DataEnties, CheckItemAmount, txtPurchaseCash)
        CalculateCheckItems(FeeEntries, CheckFeeAmount, txtCharges)

        ReconnectCategorydatagrid()
        CallAllFunction()

    End Sub

    ''' <summary>
    ''' Flattens both lists into CreditCardData for the first tab's report. Each non-empty list gets
    ''' a header row, copies of its entries and a total row. Two spacer rows dated 1/2/0001 are
    ''' always added, and a Total Debt row is added when either list has entries. For example, two
    ''' entries and no fees give 7 rows, and two empty lists give only the 2 spacers.
    ''' </summary>
    Private Sub EnterCreditCardDataEntry()
        Me.CreditCardData.Clear()
        If DataEnties.Count > 0 Then
            Me.DataEntry = New DataEntry(Nothing, "Purchase,Cash and Service Charge Transactions", Nothing, Nothing, False, Nothing)
            Me.CreditCardData.Add(Me.DataEntry)

        End If
        For Each item As DataEntry In DataEnties
            ' Entries are copied as new DataEntry objects with Check False, so the report rows
            ' carry no check state and changes to them leave the source entries untouched.
            Me.DataEntry = New DataEntry(item.Dates, item.Description, item.CheckNo, item.Amount, False)
            Me.DataEntry.Category = item.Category
            Me.DataEntry.Tax = item.Tax
            Me.CreditCardData.Add(Me.DataEntry)
        Next

        If DataEnties.Count > 0 Then
            Me.DataEntry = New DataEntry(Nothing, "Total Purchase and Service Charge", Nothing, TotalDataEntry, False)
            Me.CreditCardData.Add(Me.DataEntry)
        End If

        Me.DataEntry = New DataEntry(CDate("1/2/0001"), Nothing, Nothing, 0, False)
        Me.CreditCardData.Add(Me.DataEntry)

        If FeeEntries.Count > 0 Then
            Me.DataEntry = New DataEntry(Nothing, "Payments, Credits Return, and Finacial Charge Reversal Adjustments", Nothing, 0, False)
            Me.CreditCardData.Add(Me.DataEntry)

        End If

        For Each item As DataEntry In FeeEntries
            Me.DataEntry = New DataEntry(item.Dates, item.Description, item.CheckNo, item.Amount, False)
            Me.DataEntry.Category = item.Category
            Me.DataEntry.Tax = item.Tax
            Me.CreditCardData.Add(Me.DataEntry)
        Next

        If FeeEntries.Count > 0 Then
            Me.DataEntry = New DataEntry(Nothing, "Total Payments, Credits and Adjustments", Nothing, FeeTotal, False)
            Me.CreditCardData.Add(Me.DataEntry)
        End If


        Me.DataEntry = New DataEntry(CDate("1/2/0001"), Nothing, Nothing, 0, False)
        Me.CreditCardData.Add(Me.DataEntry)
        If DataEnties.Count > 0 Or FeeEntries.Count > 0 Then
            Me.DataEntry = New DataEntry(Nothing, "Total Debt", Nothing, TotalDebt, False)
            Me.CreditCardData.Add(Me.DataEntry)
        End If
    End Sub

End Class
