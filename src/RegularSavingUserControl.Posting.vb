' Drives the reconcile-and-post cycle of a savings register. Deposit, interest and withdrawal
' entries live in three List(Of DataEntry) fields, each shown through its own BindingSource.
' Editing either ending balance recomputes the variance (book minus bank), and the Post button is
' enabled only at zero variance. Posting writes the checked items to the history grid, adds them
' to the year-to-date figures, makes the bank ending balance the new beginning balance, removes
' the checked items, rebinds and re-totals the grids, and moves the date on a month. The grid
' handlers keep the totals and the tax and running amounts in step when rows are deleted or edited
' in the larger dialogs.
Imports ClassUtilityBook
Imports Transaction
Imports System.Text
Partial Public Class RegularSavingUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Choosing "none" clears the "all" box, unchecks every withdrawal row, recomputes the checked
    ''' total and then rebinds so the grid shows the cleared boxes. The combo refresh after the If
    ''' runs on both check and uncheck.
    ''' </summary>
    Private Sub WithdrawNone_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WithdrawNone.CheckedChanged
        If WithdrawNone.Checked() = True Then
            WithdrawAll.Checked() = False
            AllFunction.UnCheckAllDataGridView(WithdrawList)
            calCheckItemsForWithdraw()
            Reconnection(WithdrawList, DataEntryBindingSource2)
        End If
        AllFunction.AdditemDatagridComobox(WithdrawDataGridView, WithdrawList)
    End Sub
    ''' <summary>
    ''' A List(Of DataEntry) raises no change notifications, so the source is cleared and reassigned
    ''' to make the grid re-read rows that were added, removed or edited directly in the list.
    ''' </summary>
    Private Sub Reconnection(ByRef List As List(Of DataEntry), ByRef DataSources As BindingSource)
        DataSources.DataSource = Nothing
        DataSources.DataSource = List
    End Sub
    ' Withdraw and other deduction part cal check items only
    Private Sub calCheckItemsForWithdraw()
        AllFunction.CalCheckItemOnly(WithdrawList, DataGridWithdrawCheckItems) ' calulate and select some items
        ' Shows whatever total CalCheckItemOnly leaves in DataGridWithdrawCheckItems for the
        ' withdrawals currently checked.
        txtTotalWithdrawFromBook.Text = FormatCurrency(DataGridWithdrawCheckItems)
    End Sub
    Private Sub txtEndingBalanceFromBank_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEndingBalanceFromBank.Click
        Validator.txtClick(txtEndingBalanceFromBank)
    End Sub

    Private Sub txtEndingBalanceFromBank_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEndingBalanceFromBank.KeyPress
        Validator.textBoxKeyPress(txtEndingBalanceFromBank, e)
    End Sub

    Private Sub txtEndingBalanceFromBank_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEndingBalanceFromBank.Leave
        ' With currency formatting off, the text is rewritten as a plain two-decimal number, e.g.
        ' "1234.5" becomes "1,234.50" in an en-US culture.
        Validator.txtLeave(txtEndingBalanceFromBank, EndingBalancefromBank)
        If My.Settings.Currency = False Then
            txtEndingBalanceFromBank.Text = FormatNumber(CDec(txtEndingBalanceFromBank.Text), 2)
        End If

    End Sub

    Private Sub txtEndingBalanceFromBank_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEndingBalanceFromBank.TextChanged

        ' Each change stores the entry in EndingBalancefromBank and recomputes variance as book
        ' minus bank. For example, book 1,500.00 and bank 1,450.00 gives 50.00, which turns the
        ' variance box red and keeps Post disabled.
        Validator.TxtChanged(txtEndingBalanceFromBank, EndingBalancefromBank)
        txtViariance.Text = FormatCurrency(EndingBalancefromBook - EndingBalancefromBank)

        AcceptB = "PostedKey"
    End Sub

    Private Sub txtEndingBalanceFromBook_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEndingBalanceFromBook.TextChanged
        ' Uses the same formula as the bank handler, so a change on either side refreshes the
        ' variance.
        txtViariance.Text = FormatCurrency(EndingBalancefromBook - EndingBalancefromBank)
        If My.Settings.Currency = False Then
            txtEndingBalanceFromBook.Text = FormatNumber(CDec(txtEndingBalanceFromBook.Text), 2)
        End If

    End Sub

    Private Sub txtViariance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtViariance.TextChanged
        ' The string is converted to a number before it is compared with 0, so a formatted zero
        ' such as "0.00" enables posting.
        If txtViariance.Text = 0 Then
            btnPosted.Enabled = True ' Enabled Post Button While variance =0
        Else : btnPosted.Enabled = False
        End If
        ' Any nonzero variance, positive or negative, gets the same red warning. Only an exact
        ' zero restores the ActiveBorder color.
        Dim variance As Decimal = CDec(CDbl(txtViariance.Text))
        If variance < 0 Then
            txtViariance.BackColor = Color.Red ' change back color to red as a warning
        ElseIf variance > 0 Then
            txtViariance.BackColor = Color.Red
        Else : txtViariance.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
        End If
        If My.Settings.Currency = False Then
            txtViariance.Text = FormatNumber(CDec(txtViariance.Text), 2)
        End If

    End Sub

    ''' <summary>
    ''' The indices and the four all/none boxes are reset before the confirmation prompt, so they
    ''' stay cleared even when the user answers No. The combo refresh at the end also runs either
    ''' way.
    ''' </summary>
    Private Sub btnPosted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPosted.Click
        ' Data cleaning for future 
        tempColumnIndex = -1
        temprowindex = -1
        DepositAll.Checked = False
        DepositNone.Checked = False
        WithdrawAll.Checked = False
        WithdrawNone.Checked = False
        Dim result As DialogResult = MessageBox.Show("Are you sure, you want to post the data?", "Confirm Post", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            ' The order matters here. History and chart entries, and the year-to-date sums in
            ' AddItemToHistoryList, must be built from the still-checked items before Delete
            ' removes them, and the history row uses the old beginning balance before it is
            ' replaced.
            AllFunction.AddBeginningToNowCategory(WithdrawList, HistoryCategory)
            AddDeleteQueue()
            AllFunction.SetHistoryChart(HistoryQueue, HistoryChart1)
            AddItemToHistoryList()
            ' The reconciled bank figure opens the next period, e.g. a bank ending balance of
            ' 1,450.00 becomes BeginningBalance 1,450.00.
            BeginningBalance = EndingBalancefromBank
            txtBeginningBalance.Text = FormatCurrency(BeginningBalance)
            If My.Settings.Currency = False Then
                txtBeginningBalance.Text = FormatNumber(BeginningBalance)
            End If
            ' Only checked entries are removed. Unchecked, still-outstanding items carry over into
            ' the next period.
            Delete(DepositList)
            Delete(InterestEarnedList)
            Delete(WithdrawList)
            DataEntryBindingSource.DataSource = Nothing
            DataEntryBindingSource.DataSource = InterestEarnedList
            DataEntryBindingSource1.DataSource = Nothing
            DataEntryBindingSource1.DataSource = DepositList
            DataEntryBindingSource2.DataSource = Nothing
            DataEntryBindingSource2.DataSource = WithdrawList
            calCheckItemForDepositAndInterest()
            AllFunction.DataGridviewTotal(DepositList, TotalDeposit)
            AllFunction.DataGridviewTotal(InterestEarnedList, TotalInterest)
            ' The totals are recomputed from the items that remain. The displayed deposit total
            ' combines deposits and interest.
            txtTotalDeposit.Text = FormatCurrency(TotalDeposit + TotalInterest)
            AllFunction.DataGridviewTotal(WithdrawList, TotalWithdraw)
            calCheckItemsForWithdraw()
            txtTotalWithdraw.Text = FormatCurrency(TotalWithdraw)
            ' The year-to-date boxes show the posted sums plus the outstanding totals. For
            ' example, YeartoDateDeposit 2,000 with 300 still listed shows 2,300, while the field
            ' itself stays 2,000.
            txtYearToDateDeposit.Text = FormatCurrency(YeartoDateDeposit + TotalDeposit)
            txtYearToDateInterest.Text = FormatCurrency(YeartoDateInterest + TotalInterest)
            txtYearToDateWithdraw.Text = FormatCurrency(YeartoDateWithdraw + TotalWithdraw)
            btnPosted.Enabled = False
            txtEndingBalanceFromBank.Text = ""
            txtEndingBalanceFromBank.Text = ""
            ' DateAdd moves forward one calendar month and clamps to the month's end, so 1/31
            ' becomes the last day of February.
            IncreamentDate = DateAdd("M", 1, Bdate.Text)
            Bdate.Text = IncreamentDate
        End If
        AllFunction.AdditemDatagridComobox(DepositDataGridView, DepositList)
        AllFunction.AdditemDatagridComobox(InterestEarnedDataGridView, InterestEarnedList)
        AllFunction.AdditemDatagridComobox(WithdrawDataGridView, WithdrawList)
    End Sub
    Private Sub AddItemToHistoryList()
        ' Each posting adds a block of rows: "Beginning Balance", one row per checked deposit,
        ' interest and withdrawal, "Total Balance", and an all-Nothing spacer row. The
        ' constructor's fifth, sixth and seventh arguments hold the deposit, interest and
        ' withdrawal amounts, and the OC fields hold plain two-decimal numbers beside the currency
        ' strings.
        PostedHist = New PostedHistory(False, Bdate.Text, "Beginning Balance", Nothing, FormatCurrency(BeginningBalance), Nothing, Nothing)
        PostedHist.OCDeposit = FormatNumber(BeginningBalance, 2)
        HistoryList.Add(PostedHist)
        Dim temp As String
        For Each item As DataEntry In DepositList
            If item.Check = True Then
                ' An entry with no date holds the default Date, whose en-US short form "1/1/0001"
                ' is shown as blank.
                temp = FormatDateTime(item.Dates, DateFormat.ShortDate)
                If temp = "1/1/0001" Then temp = ""
                PostedHist = New PostedHistory(False, temp, item.Description, item.CheckNo, FormatCurrency(item.Amount), Nothing, Nothing)
                PostedHist.Category = item.Category
                PostedHist.OCDeposit = FormatNumber(item.Amount, 2)
                ' Tax is shown only when it is positive. Zero or negative tax leaves Tax blank and
                ' OCTax unset.
                If (item.Tax > 0) Then
                    PostedHist.Tax = FormatCurrency(item.Tax, 2)
                    PostedHist.OCTax = FormatNumber(item.Tax, 2)

                Else
                    PostedHist.Tax = ""
                End If
                HistoryList.Add(PostedHist)
                YeartoDateDeposit += item.Amount ' This is till now total deposit
            End If
        Next
        For Each item As DataEntry In InterestEarnedList
            If item.Check = True Then
                temp = FormatDateTime(item.Dates, DateFormat.ShortDate)
                If temp = "1/1/0001" Then temp = ""
                PostedHist = New PostedHistory(False, temp, item.Description, item.CheckNo, Nothing, FormatCurrency(item.Amount), Nothing)
                PostedHist.Category = item.Category
                PostedHist.OCInterest = FormatNumber(item.Amount, 2)
                HistoryList.Add(PostedHist)
                YeartoDateInterest += item.Amount ' This is till now total interest
            End If
        Next
        For Each item As DataEntry In WithdrawList
            If item.Check = True Then
                temp = FormatDateTime(item.Dates, DateFormat.ShortDate)
                If temp = "1/1/0001" Then temp = ""
                PostedHist = New PostedHistory(False, temp, item.Description, item.CheckNo, Nothing, Nothing, FormatCurrency(item.Amount))
                If (item.Tax > 0) Then
                    PostedHist.Tax = FormatCurrency(item.Tax, 2)
                    PostedHist.OCTax = FormatNumber(item.Tax, 2)
                Else
                    PostedHist.Tax = ""
                End If
                PostedHist.Category = item.Category
                PostedHist.OCWithdraw = FormatNumber(item.Amount, 2)
                HistoryList.Add(PostedHist)
                YeartoDateWithdraw += item.Amount ' This is till now total withdraw
            End If
        Next
        ' The visible total uses the book balance while OCDeposit stores the bank balance. The two
        ' are equal because posting requires zero variance.
        PostedHist = New PostedHistory(False, Nothing, "Total Balance", Nothing, FormatCurrency(EndingBalancefromBook), Nothing, Nothing)
        PostedHist.OCDeposit = FormatNumber(EndingBalancefromBank, 2)
        HistoryList.Add(PostedHist)
        PostedHist = New PostedHistory(False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        HistoryList.Add(PostedHist)
        PostedHistoryBindingSource.DataSource = Nothing
        PostedHistoryBindingSource.DataSource = HistoryList
    End Sub
    ' Delete all item in every check state =true
    Private Sub Delete(ByRef List As List(Of DataEntry))
        ' Each pass finds the first checked entry by counting, removes it and leaves the loop at
        ' once, since changing a List inside For Each would break the enumeration. The method then
        ' recurses while any checked entry remains. For example, [A checked, B, C checked] removes
        ' A, then C at index 1, then stops. An empty list is left untouched.
        Dim counter As Integer = -1
        SearchDone = False
        If Validator.ListEmpty(List) = False Then
            For Each item As DataEntry In List
                counter += 1
                If item.Check = True Then
                    List.RemoveAt(counter)
                    Exit For
                End If
            Next
            For Each item As DataEntry In List
                If item.Check = True Then
                    SearchDone = True
                    Exit For
                Else
                    SearchDone = False
                End If
            Next
            If SearchDone = True Then Delete(List) ' Again load function to delete all 
        End If
    End Sub

#Region "Deposit Category"
    Private Sub DepositDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DepositDataGridView.DataError
        ' Handling DataError replaces the grid's built-in error dialog with the shared message.
        ' All three grids use this same message.
        AllFunction.DataGridViewErrorMessage()
    End Sub
    Private Sub InterestEarnedDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles InterestEarnedDataGridView.DataError
        AllFunction.DataGridViewErrorMessage()
    End Sub
    Private Sub WithdrawDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles WithdrawDataGridView.DataError
        AllFunction.DataGridViewErrorMessage()
    End Sub
    Private Sub DepositDataGridView_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DepositDataGridView.RowsRemoved
        ' Row removal recomputes the checked totals and the combined deposit and interest total.
        ' It also resets the DeleteRow flag that the key-down handler set.
        calCheckItemForDepositAndInterest()
        AllFunction.DataGridviewTotal(DepositList, TotalDeposit)
        AllFunction.DataGridviewTotal(InterestEarnedList, TotalInterest)
        txtTotalDeposit.Text = FormatCurrency(TotalDeposit + TotalInterest)
        DeleteRow = False
    End Sub
    Private Sub InterestEarnedDataGridView_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles InterestEarnedDataGridView.RowsRemoved
        calCheckItemForDepositAndInterest()
        AllFunction.DataGridviewTotal(DepositList, TotalDeposit)
        AllFunction.DataGridviewTotal(InterestEarnedList, TotalInterest)
        txtTotalDeposit.Text = FormatCurrency(TotalDeposit + TotalInterest)

    End Sub
    Private Sub WithdrawDataGridView_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles WithdrawDataGridView.RowsRemoved
        ' Recomputes both the full withdrawal total and the checked-only total shown against the
        ' book.
        AllFunction.DataGridviewTotal(WithdrawList, TotalWithdraw)
        txtTotalWithdraw.Text = FormatCurrency(TotalWithdraw)
        AllFunction.CalCheckItemOnly(WithdrawList, DataGridWithdrawCheckItems) ' calulate and select some items
        txtTotalWithdrawFromBook.Text = FormatCurrency(DataGridWithdrawCheckItems)
        DeleteRow = False
    End Sub
    Private Sub btnWLarge_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWLarge.Click
        ' Passes WithdrawList to the modal dialog with the tax column shown and the first tab's
        ' theme color. After the dialog closes, the grid is rebound to the list and datachange is
        ' flagged.
        Dim ViewW As New Withdraw
        ViewW.ShowTaxColumn = True
        ViewW.WithDrawList = WithdrawList
        ViewW.Text = "Withdrawals and Other Deductions"
        ViewW.lbTotal.Location = New Point(450, 353)
        ViewW.lbTotal.Text = "Total Withdrawals and Other Deductions"
        ViewW.ThemesColor = Me.TabControl2.TabPages(0).BackColor
        ViewW.ShowDialog()
        ViewW.Dispose()
        DataEntryBindingSource2.DataSource = Nothing
        DataEntryBindingSource2.DataSource = WithdrawList
        datachange = True
        AllFunction.AdditemDatagridComobox(WithdrawDataGridView, WithdrawList)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Deposits reuse the Withdraw dialog with their own title and label position.
        ' ShowTaxColumn is not set here.
        Dim ViewD As New Withdraw
        ViewD.WithDrawList = DepositList
        ViewD.Text = "Deposits"
        ViewD.lbTotal.Location = New Point(590, 353)
        ViewD.lbTotal.Text = "Total Deposit"
        ViewD.ThemesColor = Me.TabControl2.TabPages(0).BackColor
        ViewD.ShowDialog()
        ViewD.Dispose()
        DataEntryBindingSource1.DataSource = Nothing
        DataEntryBindingSource1.DataSource = DepositList
        datachange = True
        AllFunction.AdditemDatagridComobox(DepositDataGridView, DepositList)
    End Sub
    Private Sub btnInterestLarge_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInterestLarge.Click
        ' Interest uses ViewLarge in interest mode with the tax column hidden.
        Dim ViewI As New ViewLarge
        ViewI.ShowTaxColumn = False
        ViewI.WithDrawList = InterestEarnedList
        ViewI.Interest = True
        ViewI.Text = "Interest Earned or Interest Credit from Bank Statement"
        ViewI.lbTotal.Location = New Point(550, 356)
        ViewI.lbTotal.Text = "Total Interest Earned"
        ViewI.ThemesColor = Me.TabControl2.TabPages(0).BackColor
        ViewI.ShowDialog()
        ViewI.Dispose()
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = InterestEarnedList
        datachange = True
        AllFunction.AdditemDatagridComobox(InterestEarnedDataGridView, InterestEarnedList)
    End Sub
    Private Sub RDeposit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RDeposit.CheckedChanged
        ' CheckedChanged fires on both the radio that is unchecked and the one that is checked, so
        ' the description list is reloaded in both. The Checked test limits the tax change to the
        ' newly selected button: for deposits, tax is enabled only for the "Credit Adjustments"
        ' category.
        CbbDescription.Text = ""
        AllFunction.AddDDescriptionCollectionToComboBox(CbbDescription)
        If RDeposit.Checked = True Then
            If cbCategory.Text = "Credit Adjustments" Then
                txtTax.Enabled = True
            Else : txtTax.Enabled = False
            End If
        End If
    End Sub
    Private Sub RInterest_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RInterest.CheckedChanged
        CbbDescription.Text = ""
        AllFunction.AddDDescriptionCollectionToComboBox(CbbDescription)
        ' Tax is disabled here whether this radio is being checked or unchecked.
        txtTax.Enabled = False
    End Sub

    Private Sub RWithdraw_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RWithdraw.CheckedChanged
        CbbDescription.Text = ""
        AllFunction.AddWDescriptionCollectionToComboBox(CbbDescription)
        If RWithdraw.Checked = True Then
            ' Withdrawals enable the tax box whenever they are selected.
            txtTax.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Wired to a header double-click, which opens the withdrawal dialog.
    ''' </summary>
    Private Sub WithdrawDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles WithdrawDataGridView.ColumnHeaderMouseDoubleClick
        btnWLarge_Click(sender, e)
    End Sub
    Private Sub InterestEarnedDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InterestEarnedDataGridView.ColumnHeaderMouseDoubleClick
        btnInterestLarge_Click(sender, e)
    End Sub

    Private Sub DepositDataGridView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DepositDataGridView.ColumnHeaderMouseDoubleClick
        Button1_Click(sender, e)
    End Sub
#End Region
    ''' <summary>
    ''' For each selected history row other than the balance rows, subtracts columns 3, 4 and 5
    ''' (deposit, interest, withdrawal) from the year-to-date boxes and saves the results back into
    ''' the fields. For example, a 100 deposit taken from 2,300 gives 2,200. The spacer row's empty
    ''' description makes ToString throw, so the Catch removes that row without touching the totals.
    ''' With RowsDelete False, only the totals change.
    ''' </summary>
    Private Sub DeleteHistoryData(ByVal RowsDelete As Boolean)
        For Each item As DataGridViewRow In HistDataGridView.SelectedRows
            Try
                Dim dname As String = HistDataGridView.Item(1, item.Index).Value.ToString
                If dname <> "Beginning Balance" And dname <> "Total Balance" Then
                    Dim totalamount As Decimal = HistDataGridView.Item(3, item.Index).Value

                    txtYearToDateDeposit.Text = FormatCurrency(txtYearToDateDeposit.Text - System.Convert.ToDouble(totalamount))
                    YeartoDateDeposit = CDec(CDbl(txtYearToDateDeposit.Text))
                    totalamount = HistDataGridView.Item(4, item.Index).Value
                    txtYearToDateInterest.Text = FormatCurrency(txtYearToDateInterest.Text - System.Convert.ToDouble(totalamount))
                    YeartoDateInterest = CDec(CDbl(txtYearToDateInterest.Text))
                    totalamount = HistDataGridView.Item(5, item.Index).Value
                    txtYearToDateWithdraw.Text = FormatCurrency(txtYearToDateWithdraw.Text - System.Convert.ToDouble(totalamount))
                    YeartoDateWithdraw = CDec(CDbl(txtYearToDateWithdraw.Text))
                End If
                If RowsDelete = True Then HistDataGridView.Rows.Remove(item)
            Catch ex As Exception
                If RowsDelete = True Then HistDataGridView.Rows.Remove(item)
            End Try
        Next
    End Sub

    Private Sub InterestEarnedDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles InterestEarnedDataGridView.KeyDown
        ' Interest deletions make no tax or running-amount adjustments.
        AllFunction.DeleteKeyDown(e, InterestEarnedDataGridView)
    End Sub

    Private Sub DepositDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DepositDataGridView.KeyDown
        ' SubtractTax gets four zeroed totals and the grid, and the values it leaves are applied
        ' only when DeleteKeyDown reports a deletion. A deposit's tax is added back to
        ' WithdrawTax, unlike the withdrawal case, which subtracts it. DeleteRow stays set until
        ' RowsRemoved clears it.
        Dim totalTax, totalLastYearTax, totalTillNowAmount, totalLastYearAmount As Decimal
        totalTax = 0
        totalLastYearTax = 0
        totalTillNowAmount = 0
        totalLastYearAmount = 0
        AllFunction.SubtractTax(totalTax, totalLastYearTax, totalTillNowAmount, totalLastYearAmount, DepositDataGridView, False)
        If AllFunction.DeleteKeyDown(e, DepositDataGridView) = True Then
            WithdrawTax += totalTax ' adding back again
            LastYearTax += totalLastYearTax
            DepositAmountTillNow -= totalTillNowAmount
            lastyearDepositTillNow -= totalLastYearAmount
            temprowindex = -1
            tempColumnIndex = -1
            DeleteRow = True
        End If
    End Sub

    Private Sub WithdrawDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles WithdrawDataGridView.KeyDown
        Dim totalTax, totalLastYearTax, totalTillNowAmount, totalLastYearAmount As Decimal
        totalTax = 0
        totalLastYearTax = 0
        totalTillNowAmount = 0
        totalLastYearAmount = 0
        ' Same pattern as deposits, but tax and running withdrawal amounts are all reduced by the
        ' deleted rows' values.
        AllFunction.SubtractTax(totalTax, totalLastYearTax, totalTillNowAmount, totalLastYearAmount, WithdrawDataGridView, False)
        If AllFunction.DeleteKeyDown(e, WithdrawDataGridView) = True Then
            WithdrawTax -= totalTax
            LastYearTax -= totalLastYearTax
            WithdrawAmounttillNow -= totalTillNowAmount
            lastyearWithdrawTilNow -= totalLastYearAmount
            temprowindex = -1
            tempColumnIndex = -1
            DeleteRow = True
        End If
    End Sub
End Class
