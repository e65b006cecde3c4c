' Reconciles a checking account: deposits and withdrawals sit in two lists shown in two grids
' through separate binding sources, and the user checks the entries that appear on the bank
' statement. Text-box handlers chain into one another so that the beginning balance, the totals,
' the book balance and the book-versus-bank difference are recomputed whenever any of them
' changes. A cell click saves the row index, the column index and the row's tax, amount and date,
' and the matching CellValueChanged handler then passes those saved values to TaxCalculation, so
' the click must come before the edit. Posting copies the checked entries into the history,
' removes them from both lists and makes the resulting total the next beginning balance.
Partial Public Class FreeCheckingUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Removes every checked entry from the list, one per call. Each call removes the first checked
    ''' entry it finds, then recurses if another is still checked. For example, with [A checked, B,
    ''' C checked], the first call removes A at index 0 and finds C, and the nested call removes C
    ''' at index 1. An empty list is left alone and is not rebound.
    ''' </summary>
    Private Sub Delete(ByVal DepositOrWithraw As Short, ByRef ListOfDW As List(Of DataEntry))
        Dim Counter As Integer = -1
        SearchDone = False

        Dim item As DataEntry
        Dim ItemClick As DataEntry
        If Validator.ListEmpty(ListOfDW) = False Then
            For Each item In ListOfDW
                Counter += 1
                If item.Check = True Then
                    ' Counter tracks the position of the current item, so RemoveAt drops the item
                    ' just found. Exit For is required because changing a List during For Each
                    ' makes the enumerator throw on its next step.
                    ListOfDW.RemoveAt(Counter)
                    Exit For
                End If
            Next

            For Each ItemClick In ListOfDW
                If ItemClick.Check = True Then
                    SearchDone = True
                    Exit For
                Else : SearchDone = False
                End If
            Next
            If SearchDone = True Then
                Delete(DepositOrWithraw, ListOfDW)
            End If
            ' A value of 0 selects the deposit binding and total; any other value selects the
            ' withdrawal side. Setting DataSource to Nothing first forces the grid to rebuild from
            ' the changed list. Every level of the recursion reaches this rebind.
            If DepositOrWithraw = 0 Then
                DataEntryBindingSource.DataSource = Nothing
                DataEntryBindingSource.DataSource = ListOfDW
                FunctionTotalDeposit()
            Else
                DataEntryBindingSource1.DataSource = Nothing
                DataEntryBindingSource1.DataSource = ListOfDW
                FunctionTotalWithdraw()
            End If

        End If

    End Sub
    Private Function IsValidData() As Boolean
        ' AndAlso stops at the first validator that fails, so the controls are checked in this
        ' order and no later check runs.
        Return Validator.IsPresent(txtBB) _
               AndAlso Validator.IsDecimal(txtBB) _
           AndAlso Validator.IsPresent(CbDescription) _
        AndAlso Validator.IsPresent(txtAmount) _
           AndAlso Validator.IsDecimal(txtAmount)

    End Function


    Private Sub btnDDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDDeposit.Click
        ' The four temporaries start at zero and go to SubtractTax before any rows are removed.
        ' Their values after the call are applied to the running tax and amount totals only if
        ' deleteDatagrid reports success.
        Dim TempTax, TempLastYearTax, TempAmountTillNow, TempLastYearAmount As Decimal
        DeleteRow = True
        TempTax = 0
        TempLastYearTax = 0
        TempAmountTillNow = 0
        TempLastYearAmount = 0
        SubtractTax(TempTax, TempLastYearTax, TempAmountTillNow, TempLastYearAmount, DepositDataGrid, False)
        If deleteDatagrid(DepositDataGrid, True) = True Then
            datachange = True
            FunctionTotalDeposit()
            CheckBoxAllDeposit.Checked = False
            CheckBoxNoneDeposit.Checked = False
            TotalDepositFromBook()

            WithdrawTax += TempTax
            LastYearTax += TempLastYearTax
            DepositAmountTillNow -= TempAmountTillNow
            lastyearDepositTillNow -= TempLastYearAmount
            ' Resetting the saved cell position to -1 clears the selection that CellClick
            ' recorded, because those rows no longer exist.
            temprowindex = -1
            tempColumnIndex = -1
        End If
    End Sub

    Private Sub RDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDeposit.Click
        ' Refills the description combo box with the deposit descriptions and clears any typed
        ' text so that no withdrawal description stays selected.
        AddDDescriptionCollectionToComboBox(CbDescription)
        CbDescription.Text = ""

    End Sub
    Private Sub RWithdraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RWithdraw.Click
        AddWDescriptionCollectionToComboBox(CbDescription)
        CbDescription.Text = ""

    End Sub
    Private Sub DepositDataGrid_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGrid.CellClick
        DeleteRow = False
        ' The position and the pre-edit tax, amount and date recorded here are what
        ' DepositDataGrid_CellValueChanged passes to TaxCalculation.
        tempColumnIndex = DepositDataGrid.CurrentCell.ColumnIndex
        temprowindex = DepositDataGrid.CurrentCell.RowIndex

        If temprowindex >= 0 Then
            TaxEdit = DepositDataEnties(temprowindex).Tax
            AmountEdit = DepositDataEnties(temprowindex).Amount
            OriginalDate = DepositDataEnties(temprowindex).Dates
        End If

        ' On "Credit Adjustments" rows the clicked cell is made editable. On "Transfer" rows only
        ' column 0 is editable. Column 5 is read-only on every row except credit adjustments. Any
        ' other cell keeps whatever ReadOnly state it already had.
        If DepositDataEnties(temprowindex).Category <> "Credit Adjustments" Then
            If DepositDataEnties(temprowindex).Category = "Transfer" Then
                If tempColumnIndex = 0 Then
                    DepositDataGrid(tempColumnIndex, temprowindex).ReadOnly = False
                Else : DepositDataGrid(tempColumnIndex, temprowindex).ReadOnly = True
                End If
            End If
            If tempColumnIndex = 5 Then
                DepositDataGrid(tempColumnIndex, temprowindex).ReadOnly = True
            End If
        Else
            DepositDataGrid.Rows(temprowindex).Cells(tempColumnIndex).ReadOnly = False
        End If
    End Sub
    Private Sub DepositDataGrid_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGrid.CellValueChanged
        ' Recomputes the deposit totals first, so the book balance below uses the new values. Book
        ' balance = BBalance + BookTotal - StatementTotal; for example, 1000 + 200 - 150 gives
        ' 1050.
        FunctionTotalDeposit()
        TotalDepositFromBook()
        txtBookBalance.Text = FormatCurrency(Convert.ToDouble(BBalance + BookTotal - StatementTotal))

        ' When the edited column is 6, the amount saved at click time is passed; otherwise the
        ' saved tax is passed. False marks the deposit side.
        If tempColumnIndex = 6 Then
            Call TaxCalculation(tempColumnIndex, temprowindex, AmountEdit, WithdrawTax, OriginalDate, LastYearTax, DepositDataEnties, False, DepositAmountTillNow, lastyearDepositTillNow)
        Else : Call TaxCalculation(tempColumnIndex, temprowindex, TaxEdit, WithdrawTax, OriginalDate, LastYearTax, DepositDataEnties, False, DepositAmountTillNow, lastyearDepositTillNow)
        End If
    End Sub
    Private Sub WithdrawDataGrid_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGrid.CellClick
        DeleteRow = False
        tempColumnIndex = WithdrawDataGrid.CurrentCell.ColumnIndex
        temprowindex = WithdrawDataGrid.CurrentCell.RowIndex
        If temprowindex >= 0 Then
            TaxEdit = WithdrawDataeEnties(temprowindex).Tax
            AmountEdit = WithdrawDataeEnties(temprowindex).Amount
            OriginalDate = WithdrawDataeEnties(temprowindex).Dates
        End If

        ' Rows in the "Transfer" and "Credit Card Payment" categories allow editing only in column
        ' 0. Every other withdrawal row makes the clicked cell editable.
        If WithdrawDataeEnties(temprowindex).Category = "Transfer" Or
        WithdrawDataeEnties(temprowindex).Category = "Credit Card Payment" Then
            If tempColumnIndex = 0 Then
                WithdrawDataGrid.Rows(temprowindex).Cells(tempColumnIndex).ReadOnly = False
            Else : WithdrawDataGrid.Rows(temprowindex).Cells(tempColumnIndex).ReadOnly = True
            End If
        Else : WithdrawDataGrid.Rows(temprowindex).Cells(tempColumnIndex).ReadOnly = False
        End If
    End Sub
    Private Sub WithdrawDataGrid_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGrid.CellValueChanged
        ' This uses TotalStatement rather than TotalDepositFromBook, because withdrawals feed the
        ' statement side of the book balance.
        FunctionTotalWithdraw()
        TotalStatement()
        txtBookBalance.Text = FormatCurrency(Convert.ToDouble(BBalance + BookTotal - StatementTotal))

        ' This mirrors the deposit handler, but passes True and the withdrawal running totals.
        If tempColumnIndex = 6 Then
            TaxCalculation(tempColumnIndex, temprowindex, AmountEdit, WithdrawTax, OriginalDate, LastYearTax, WithdrawDataeEnties, True, WithdrawAmountTillNow, lastyearWithdrawTilNow)
        Else
            TaxCalculation(tempColumnIndex, temprowindex, TaxEdit, WithdrawTax, OriginalDate, LastYearTax, WithdrawDataeEnties, True, WithdrawAmountTillNow, lastyearWithdrawTilNow)
        End If

    End Sub
    Private Sub txtBB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBB.Click
        ' Selecting all the text lets typed input replace the current balance instead of being
        ' added to it.
        txtBB.SelectAll()
        txtBB.Focus()
    End Sub
    Private Sub txtBB_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBB.KeyPress
        Validator.textBoxKeyPress(txtBB, e)
    End Sub
    Private Sub txtBB_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBB.Leave
        Validator.txtLeave(txtBB, BBalance)
        ' When the currency setting is off, the field shows the stored BBalance without currency
        ' formatting.
        If My.Settings.Currency = False Then
            txtBB.Text = BBalance
        End If
    End Sub
    Private Sub txtBB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBB.TextChanged
        ' Every keystroke reaches the balance helpers, which refresh the checking balance, the
        ' deposit totals, the mirrored book beginning balance and the book balance.
        Validator.TxtChanged(txtBB, BBalance)
        TotalCheckingBalance()

        FunctionTotalDeposit()
        txtBookBB.Text = FormatCurrency(BBalance)
        txtBookBalance.Text = FormatCurrency(Convert.ToDouble(BBalance + BookTotal - StatementTotal))
    End Sub
    Private Sub txtTotalDeposit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalDeposit.TextChanged
        ' CDec throws when the box holds text that is not a number, such as an empty or partly
        ' typed value. The empty Catch leaves every field as it was in that case.
        Try


            TotalCheckingBalance()

            If My.Settings.Currency = True Then
                ' The running total shown here is the amount already posted plus the total
                ' currently in the box.
                txttotalDepositUntilNow.Text = FormatCurrency(CDec(txtTotalDeposit.Text) + TotalDepositUntilNow)
            Else : txttotalDepositUntilNow.Text = FormatNumber(CDec(txtTotalDeposit.Text) + TotalDepositUntilNow)
                ' Writing the formatted text back raises this handler again when the text changes;
                ' the second pass formats a value that is already formatted.
                txtTotalDeposit.Text = FormatNumber(txtTotalDeposit.Text, 2)

            End If
        Catch
        End Try
    End Sub
    Private Sub txtTotalWithdraw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalWithdraw.TextChanged
        Try

            TotalCheckingBalance()
            If My.Settings.Currency = True Then
                txtTotalWithdrawUntilNow.Text = FormatCurrency(CDec(txtTotalWithdraw.Text) + TotalWithdrawUntilNow)
            Else : txtTotalWithdrawUntilNow.Text = FormatNumber(CDec(txtTotalWithdraw.Text) + TotalWithdrawUntilNow)
                ' This has the same re-entry as the deposit total: the reformatted text goes back
                ' into the same box.
                txtTotalWithdraw.Text = FormatNumber(txtTotalWithdraw.Text, 2)
            End If
        Catch
        End Try
    End Sub
    Private Sub txtBookBalance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookBalance.TextChanged
        ' The book-versus-bank difference is recomputed before it is shown. With the currency
        ' setting off, the book balance is also rewritten to two decimals.
        TotalBookAndStatment()

        If My.Settings.Currency = True Then
            txtBookBankStatement.Text = FormatCurrency(BankAndBookStatement)
        Else
            txtBookBankStatement.Text = FormatNumber(BankAndBookStatement)
            txtBookBalance.Text = FormatNumber(txtBookBalance.Text, 2)
        End If

    End Sub

    Private Sub txtBankEndingBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBankEndingBalance.Click
        Validator.txtClick(txtBankEndingBalance)
    End Sub
    Private Sub txtBankEndingBalance_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBankEndingBalance.KeyPress
        Validator.textBoxKeyPress(txtBankEndingBalance, e)
    End Sub
    Private Sub txtBankEndingBalance_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBankEndingBalance.Leave
        ' When the currency setting is off, the field is shown with two decimals instead of
        ' currency formatting.
        Validator.txtLeave(txtBankEndingBalance, EndingBalance)
        If My.Settings.Currency = False Then
            txtBankEndingBalance.Text = FormatNumber(EndingBalance, 2)
        End If
    End Sub
    Private Sub txtBankEndingBalance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBankEndingBalance.TextChanged
        Validator.TxtChanged(txtBankEndingBalance, EndingBalance)
        TotalBookAndStatment()
        ' The difference is first written as currency, then overwritten with a plain two-decimal
        ' number when the currency setting is off.
        txtBookBankStatement.Text = FormatCurrency(BankAndBookStatement, 2)
        If My.Settings.Currency = False Then
            txtBookBankStatement.Text = FormatNumber(BankAndBookStatement, 2)
        End If
        AcceptB = "PostedKey"
    End Sub
    Private Sub txtBookBankStatement_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBookBankStatement.TextChanged
        ' Posting is allowed only when the book and bank figures agree, meaning the difference
        ' parses to exactly zero.
        If txtBookBankStatement.Text <> "" Then
            If CDbl(txtBookBankStatement.Text) = 0 Then
                btnPosted.Enabled = True
            Else : btnPosted.Enabled = False
            End If
        End If
        Dim v As Decimal = CDec(CDbl(txtBookBankStatement.Text))
        ' Any nonzero difference, positive or negative, turns the box red. Zero returns it to the
        ' ActiveBorder color.
        If v < 0 Then
            txtBookBankStatement.BackColor = Color.Red
        ElseIf v > 0 Then
            txtBookBankStatement.BackColor = Color.Red
        Else
            txtBookBankStatement.BackColor = Color.FromKnownColor(System.Drawing.KnownColor.ActiveBorder)
        End If
        If My.Settings.Currency = False Then
            txtBookBankStatement.Text = FormatNumber(txtBookBankStatement.Text, 2)

        End If
    End Sub
    Private Sub SelectAll(ByVal DepositOrWithdraw As Short, ByRef ListDataOf As List(Of DataEntry))
        Dim One As DataEntry
        ' Marks every entry as checked, then rebinds so that the grid shows the new check marks,
        ' and recomputes that side's total.
        For Each One In ListDataOf
            One.Check = True
        Next
        If DepositOrWithdraw = 0 Then

            DataEntryBindingSource.DataSource = Nothing
            DataEntryBindingSource.DataSource = ListDataOf

            FunctionTotalDeposit()
        Else
            DataEntryBindingSource1.DataSource = Nothing
            DataEntryBindingSource1.DataSource = ListDataOf
            FunctionTotalWithdraw()
        End If


    End Sub
    Private Sub SelectNone(ByVal DepositOrWithdraw As Short, ByRef ListDataOf As List(Of DataEntry))
        Dim One As DataEntry
        ' Clears every check mark, then rebinds and recomputes the same way as SelectAll.
        For Each One In ListDataOf
            One.Check = False
        Next
        If DepositOrWithdraw = 0 Then

            DataEntryBindingSource.DataSource = Nothing

            DataEntryBindingSource.DataSource = ListDataOf

            FunctionTotalDeposit()
        Else
            DataEntryBindingSource1.DataSource = Nothing
            DataEntryBindingSource1.DataSource = ListDataOf
            FunctionTotalWithdraw()

        End If

    End Sub

    Private Sub btnPosted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPosted.Click

        Dim TotalDeposit As Decimal = 0
        Dim TotalWithdraw As Decimal = 0
        ' Clears the saved cell position and both sets of All/None boxes before the prompt, so
        ' they are reset whichever answer is given.
        tempColumnIndex = -1
        temprowindex = -1
        CheckBoxAllDeposit.Checked = False
        CheckBoxNoneDeposit.Checked = False
        CheckBoxWithdrawAll.Checked = False
        CheckBoxWithdrawNone.Checked = False

        Dim Result As DialogResult = MessageBox.Show("Are you sure, you want to post the data?", "Confirm Post", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Result = Windows.Forms.DialogResult.Yes Then
            AddBeginningToNowCategory(WithdrawDataeEnties, HistoryCategory)
            ' The history block for this period opens with the beginning balance in the deposit
            ' column.
            DataEntry = New DataEntry(BeginDate.Text, "Beginning Balance", Nothing, FormatCurrency(BBalance), False, Nothing)
            DataEntry.OCDeposit = FormatNumber(BBalance, 2)
            HistoryList.Add(DataEntry)
            Dim One As DataEntry
            Dim TOne As DataEntry

            If Validator.ListEmpty(DepositDataEnties) = False Then
                For Each One In DepositDataEnties
                    ' Only checked deposits are posted. Each one is added to the deposit total and
                    ' copied to the history with its category. Tax text is filled only when the
                    ' tax is above zero and is blank otherwise. A row that throws while being
                    ' formatted is skipped, and its amount may already have been counted.
                    If One.Check = True Then
                        Try

                            TotalDeposit += One.Amount
                            DataEntry = New DataEntry(One.Dates, One.Description, One.CheckNo, FormatCurrency(One.Amount), False, Nothing)
                            DataEntry.Category = One.Category
                            DataEntry.OCDeposit = FormatNumber(One.Amount, 2)
                            If One.Tax > 0 Then
                                DataEntry.StringTax = FormatCurrency(One.Tax)
                                DataEntry.OCTax = FormatNumber(One.Tax, 2)
                            Else : DataEntry.StringTax = ""
                                DataEntry.OCTax = ""

                            End If
                            HistoryList.Add(DataEntry)
                        Catch
                        End Try
                    End If
                Next
            End If
            If Validator.ListEmpty(WithdrawDataeEnties) = False Then
                For Each TOne In WithdrawDataeEnties
                    ' Checked withdrawals are copied the same way, with the amount placed in the
                    ' withdrawal column instead.
                    If TOne.Check = True Then
                        Try

                            TotalWithdraw += TOne.Amount
                            DataEntry = New DataEntry(TOne.Dates, TOne.Description, TOne.CheckNo, Nothing, False, FormatCurrency(TOne.Amount))
                            DataEntry.Category = TOne.Category
                            DataEntry.OCWithdraw = FormatNumber(TOne.Amount, 2)
                            If TOne.Tax > 0 Then
                                DataEntry.StringTax = FormatCurrency(TOne.Tax)
                                DataEntry.OCTax = FormatNumber(TOne.Tax, 2)
                            Else : DataEntry.StringTax = ""
                                DataEntry.OCTax = ""
                            End If
                            HistoryList.Add(DataEntry)
                        Catch
                        End Try
                    End If
                Next
            End If
            Call AddDeleteQueue()
            SetHistoryChart(HistoryQueue, HistoryChart1)

            ' Posted entries are removed only after they have been copied. Unchecked entries stay
            ' in the lists for the next period.
            Call Delete(0, DepositDataEnties)
            Call Delete(1, WithdrawDataeEnties)

            ' The closing balance is the opening balance plus posted deposits minus posted
            ' withdrawals; for example, 1000 + 300 - 120 gives 1180.
            Dim TotalBalance As Decimal = BBalance + TotalDeposit - TotalWithdraw
            TotalDepositUntilNow += TotalDeposit
            TotalWithdrawUntilNow += TotalWithdraw
            txttotalDepositUntilNow.Text = FormatCurrency(TotalDepositUntilNow + CDec(txtTotalDeposit.Text))
            txtTotalWithdrawUntilNow.Text = FormatCurrency(TotalWithdrawUntilNow + CDec(txtTotalWithdraw.Text))
            DataEntry = New DataEntry(Nothing, "Total Balance", Nothing, FormatCurrency(TotalBalance), False, Nothing)
            DataEntry.OCDeposit = FormatNumber(TotalBalance, 2)
            HistoryList.Add(DataEntry)

            ' An all-empty entry separates this period from the next one in the history grid.
            DataEntry = New DataEntry(Nothing, Nothing, Nothing, Nothing, False, Nothing)
            HistoryList.Add(DataEntry)
            txtTDFB.Text = 0
            txtTotalExpense.Text = 0
            ' The closing balance becomes the next beginning balance. Clearing the bank ending
            ' balance restarts reconciliation, and the Post button stays disabled until the
            ' difference is zero again.
            BBalance = TotalBalance
            txtBB.Text = FormatCurrency(BBalance)
            If My.Settings.Currency = False Then
                txtBB.Text = FormatNumber(BBalance, 2)
            End If
            txtBookBB.Text = FormatCurrency(BBalance)
            TotalBookAndStatment()
            TotalCheckingBalance()
            btnPosted.Enabled = False
            txtBankEndingBalance.Text = ""
            DataEntryBindingSource2.DataSource = Nothing
            DataEntryBindingSource2.DataSource = HistoryList
            ' Moves the statement start date forward by one month for the next period.
            Dim NewDate As Date = DateAdd("M", 1, BeginDate.Text)

            BeginDate.Text = NewDate

        End If

        ' The grid combo boxes are refilled whether or not the post was confirmed.
        AdditemDatagridComobox(DepositDataGrid, DepositDataEnties)
        AdditemDatagridComobox(WithdrawDataGrid, WithdrawDataeEnties)

    End Sub
    Private Sub txtTDFB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTDFB.TextChanged
        ' The book-side and statement-side totals are refreshed before the book balance is rebuilt
        ' with the same formula the grid handlers use.
        TotalDepositFromBook()
        TotalStatement()
        If My.Settings.Currency = True Then
            txtBookBalance.Text = FormatCurrency(Convert.ToDouble(BBalance + BookTotal - StatementTotal))
        Else
            txtBookBalance.Text = FormatNumber(Convert.ToDouble(BBalance + BookTotal - StatementTotal))
        End If
    End Sub

    Private Sub txtTotalExpense_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalExpense.TextChanged
        ' This refreshes both totals but leaves the book balance text unchanged.
        TotalDepositFromBook()
        TotalStatement()

    End Sub


End Class
