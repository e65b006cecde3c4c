Imports Xunit

''' <summary>
''' Tests drive a checking account through its controls and read the entry lists, grids, totals and
''' charts. Tests that enter descriptions restore the saved settings with KeepSettings.
''' </summary>
Public Class CheckingTests

    ' Answers "Yes" to the confirm boxes whose text starts with one of the given words.
    Private Shared Function YesTo(ByVal ParamArray starts As String()) As Func(Of Form, Boolean)
        ' Forms whose message text matches none of the words return False, as does every form when
        ' no words are given; this function presses nothing on them.
        Return Function(f) starts.Any(Function(s) Dialogs.MessageText(f).StartsWith(s)) AndAlso Dialogs.Press(f, "Yes")
    End Function

    ' Starts the program, clicks the toolbar's Checking button and returns the first account's control.
    Private Shared Function OpenChecking(ByVal main As GAccountMain) As FreeCheckingUserControl
        Dialogs.WithArguments(AddressOf main.Show)
        Application.DoEvents()
        main.ToolStripChecking.PerformClick()
        Application.DoEvents()
        Return main.MdiChildren.OfType(Of checking)().Single().userControl(0)
    End Function

    ' Types one entry as a user does: side, date, description, category, check no., amount, tax, then Enter.
    Private Shared Sub Enter(ByVal uc As FreeCheckingUserControl, ByVal deposit As Boolean, ByVal description As String, ByVal category As String, ByVal amount As String, Optional ByVal tax As String = "", Optional ByVal checkNo As String = "")
        If deposit Then uc.RDeposit.PerformClick() Else uc.RWithdraw.PerformClick()
        uc.txtDate.Value = Today
        uc.CbDescription.Text = description
        uc.cbCategory.SelectedItem = category
        uc.txtCheckN.Text = checkNo
        uc.txtAmount.Text = amount
        uc.txtTax.Text = tax
        uc.btnEnter.PerformClick()
        Application.DoEvents()
    End Sub

    ' Enter saves the description lists and the chart tab saves the chart kind; the returned action puts them back.
    Private Shared Function KeepSettings() As Action
        Dim s = Global.BookAccounts.My.Settings
        ' Snapshots are copied to arrays now. The returned action closes over them, so later Clear
        ' calls do not touch them.
        Dim d = s.DDescriptionCollection.Cast(Of String).ToArray(), w = s.WDescriptionCollection.Cast(Of String).ToArray(), bar = s.BarViews
        Return Sub()
                   s.DDescriptionCollection.Clear() : s.DDescriptionCollection.AddRange(d)
                   s.WDescriptionCollection.Clear() : s.WDescriptionCollection.AddRange(w)
                   s.BarViews = bar
                   s.Save()
               End Sub
    End Function

    <Fact>
    Public Sub EntriesTotalsReconcilePostAndCharts()
        Dim restore = KeepSettings()
        Dim main As New GAccountMain
        Using dlg As New Dialogs(YesTo("Are you sure, you want to post"))
            Try
                Dim uc = OpenChecking(main)
                ' The period starts on the first of this month; posting later moves it on by one
                ' month.
                uc.BeginDate.Value = New Date(Today.Year, Today.Month, 1)
                uc.txtBB.Text = "1000"
                ' Deposits are 500 + 300 = 800, followed by one withdrawal of 120 with tax 5 and
                ' check number 101.
                Enter(uc, True, "Pay", "PayCheck", "500")
                Enter(uc, True, "Bonus", "Income", "300")
                Enter(uc, False, "Shop", "Groceries", "120", "5", "101")

                Assert.Equal(2, uc.DepositDataGrid.RowCount)
                Assert.Equal(1, uc.WithdrawDataGrid.RowCount)
                Assert.Equal(FormatCurrency(800), uc.txtTotalDeposit.Text)
                Assert.Equal(FormatCurrency(120), uc.txtTotalWithdraw.Text)
                ' The balance is 1000 + 800 − 120 = 1680. The tax of 5 is stored on the entry but
                ' not subtracted.
                Assert.Equal(FormatCurrency(1680), uc.txtYourCheckingBalance.Text)
                Assert.Equal(5D, uc.WithdrawDataeEnties(0).Tax)
                ' The grid indexer takes column, then row: column 2 of row 1 is the second
                ' deposit's category.
                Assert.Equal("Income", uc.DepositDataGrid(2, 1).Value)
                Assert.Equal("Groceries", uc.WithdrawDataGrid(2, 0).Value)

                ' Clearing every entry puts them on the book side; a bank balance equal to it gives variance 0.
                uc.CheckBoxAllDeposit.Checked = True
                uc.CheckBoxWithdrawAll.Checked = True
                ' With every entry cleared, the book balance equals the checking balance of 1680.
                Assert.Equal(FormatCurrency(1680), uc.txtBookBalance.Text)
                uc.txtBankEndingBalance.Text = "1680"
                ' Variance is bank 1680 − book 1680 = 0, and Post is enabled.
                Assert.Equal(FormatCurrency(0), uc.txtBookBankStatement.Text)
                Assert.True(uc.btnPosted.Enabled)

                ' Category chart: one bar for Groceries at 120.
                Global.BookAccounts.My.Settings.BarViews = True
                uc.TabControl2.SelectedIndex = 1
                Application.DoEvents()
                Dim pts = uc.CategoryChart.Series(0).Points
                Assert.Equal(1, pts.Count)
                Assert.Equal("Groceries", pts(0).AxisLabel)
                Assert.Equal(120.0, pts(0).YValues(0))
                ' The account tab is shown again before posting.
                uc.TabControl2.SelectedIndex = 0

                ' Post asks for confirmation, which YesTo answers with Yes.
                uc.btnPosted.PerformClick()
                Application.DoEvents()
                Assert.Contains(dlg.Seen, Function(m) m.StartsWith("Confirm Post"))
                Assert.Equal(0, uc.DepositDataGrid.RowCount)
                Assert.Equal(0, uc.WithdrawDataGrid.RowCount)
                ' History: beginning balance, 2 deposits, 1 withdrawal, total balance, blank row.
                Assert.Equal(6, uc.DataGridView1.RowCount)
                Assert.Equal("Total Balance", uc.HistoryList(4).Description)
                ' The ending balance of 1680 becomes the next beginning balance, and the period
                ' starts one month later.
                Assert.Equal(FormatCurrency(1680), uc.txtBB.Text)
                Assert.Equal(New Date(Today.Year, Today.Month, 1).AddMonths(1), uc.BeginDate.Value.Date)
                ' History chart: deposits 800 and withdrawals 120 for the posted month.
                Assert.Equal(800.0, uc.HistoryChart1.Series(0).Points(0).YValues(0))
                Assert.Equal(120.0, uc.HistoryChart1.Series(1).Points(0).YValues(0))
            Finally
                main.Close()
                restore()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TransferAndCardPaymentAppearInBothAccounts()
        Dim main As New GAccountMain
        ' The handler reads amount when each Transfer form opens, so changing it below sets the
        ' value for the second dialog.
        Dim amount = "200"
        ' Transfer and card payment both come through a Transfer form. Any other form goes to
        ' YesTo for the confirm boxes.
        Dim fill As Func(Of Form, Boolean) =
            Function(f)
                Dim t = TryCast(f, Transfer)
                If t Is Nothing Then Return YesTo("Are you sure, you want to transfer", "Are you sure, you want to make a payment")(f)
                ' The first account in the target list receives the transfer.
                t.cbSaving.SelectedIndex = 0
                ' Clicked after this tick returns: Mono does not tick the timer again while it is in its handler.
                ' The keystroke filter lets "1.2.3" through; it is refused before the amount is taken.
                t.BeginInvoke(Sub()
                                  Try
                                      t.txtAmount.Text = "1.2.3" : t.btnTransfer.PerformClick()
                                      t.txtAmount.Text = amount : t.btnTransfer.PerformClick()
                                  Finally
                                      ' Finally closes the form even if a click throws, so its
                                      ' dialog ends.
                                      t.Close()
                                  End Try
                              End Sub)
                Return True
            End Function
        Using dlg As New Dialogs(fill)
            Try
                Dim uc = OpenChecking(main)
                ' The saving and credit card sections are opened, so SavingUserControl(0) and
                ' CreditUserControl(0) can be read next.
                main.ToolStripSaving.PerformClick()
                main.ToolStripCreditCard.PerformClick()
                Application.DoEvents()
                Dim saving = main.SavingUserControl(0), card = main.CreditUserControl(0)
                main.ToolStripChecking.PerformClick()
                uc.RWithdraw.PerformClick()
                ' Choosing Transfer as a withdrawal category opens the Transfer form, which the
                ' handler fills and closes.
                uc.cbCategory.SelectedItem = "Transfer"
                Application.DoEvents()

                ' The text 1.2.3 was refused with the number message before 200 was transferred.
                Assert.Contains("Amount: Amount must be a number.", dlg.Seen)
                Assert.Contains("Transfer: Transfer Completed.", dlg.Seen)
                ' After the transfer, the category box returns to Uncategorized.
                Assert.Equal("Uncategorized", uc.cbCategory.Text)
                Dim w = uc.WithdrawDataeEnties.Single()
                ' The withdrawal in checking and the deposit in saving each name the other account
                ' and carry the same 200.
                Assert.Equal("Transfer to Saving saving account", w.Description)
                Assert.Equal(200D, w.Amount)
                Assert.Equal("Transfer", uc.WithdrawDataGrid(2, 0).Value)
                Dim d = saving.DepositList.Single()
                Assert.Equal("Transfer from Checking checking account", d.Description)
                Assert.Equal(200D, d.Amount)
                Assert.Equal(1, saving.DepositDataGridView.RowCount)
                Assert.Equal(FormatCurrency(200), uc.txtTotalWithdraw.Text)
                Assert.Equal(FormatCurrency(200), saving.txtTotalDeposit.Text)

                amount = "75"
                ' A card payment uses the same Transfer form, now with 75.
                uc.cbCategory.SelectedItem = "Credit Card Payment"
                Application.DoEvents()
                Assert.Contains("Payment: Payment Completed.", dlg.Seen)
                Assert.Equal("Payment to Credit Card credit card", uc.WithdrawDataeEnties(1).Description)
                ' Withdrawals total 200 + 75 = 275. On the card, the payment is a single fee entry
                ' of −75.
                Assert.Equal(FormatCurrency(275), uc.txtTotalWithdraw.Text)
                Assert.Equal(-75D, card.FeeEntries.Single().Amount)
                Assert.Equal(1, card.FeeDataGridView.RowCount)
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub BadOrEmptyAmountIsRefusedAndADeletedRowLeavesTheTotals()
        Dim restore = KeepSettings()
        Dim main As New GAccountMain
        ' Shared with the handler: while it is True, nothing is pressed on the delete box, and the
        ' loop below expects the row to stay.
        Dim answerNo = False
        Using dlg As New Dialogs(Function(f) Not answerNo AndAlso YesTo("Are you sure, you want to delete")(f))
            Try
                Dim uc = OpenChecking(main)
                Dim key As New KeyPressEventArgs("a"c)
                ' OnKeyPress is protected. Raising it with 'a' and finding Handled True shows that
                ' the amount box drops letters.
                uc.txtAmount.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(uc.txtAmount, {key})
                Assert.True(key.Handled)
                ' Setting Text bypasses the key filter. Both 1o0 and an empty amount are refused
                ' with the same message, and no entry is made.
                Enter(uc, False, "Shop", "Groceries", "1o0")
                Enter(uc, False, "Shop", "Groceries", "")
                Assert.Empty(uc.WithdrawDataeEnties)
                Assert.Equal(2, dlg.Seen.Where(Function(m) m = "Amount: Please enter an amount greather than zero.").Count())

                ' Shop 50 with tax 2 and Fuel 30 total 80, and the tax sums to 2.
                Enter(uc, False, "Shop", "Groceries", "50", "2")
                Enter(uc, False, "Fuel", "Gas & Fuel", "30")
                Assert.Equal(FormatCurrency(80), uc.txtTotalWithdraw.Text)
                Assert.Equal(2D, uc.WithdrawTax)
                ' Only the Shop row is selected before Delete is clicked.
                uc.WithdrawDataGrid.ClearSelection()
                uc.WithdrawDataGrid.Rows(0).Selected = True
                uc.btnWDelete.PerformClick()
                Application.DoEvents()
                Assert.Equal("Fuel", uc.WithdrawDataeEnties.Single().Description)
                Assert.Equal(1, uc.WithdrawDataGrid.RowCount)
                Assert.Equal(FormatCurrency(30), uc.txtTotalWithdraw.Text)
                ' No beginning balance was entered, so the balance is 0 − 30 = −30. Shop's tax of
                ' 2 was removed along with its row.
                Assert.Equal(FormatCurrency(-30), uc.txtYourCheckingBalance.Text)
                Assert.Equal(0D, uc.WithdrawTax)

                ' The Delete key: No keeps the selected withdrawal, Yes removes it alone.
                Enter(uc, False, "Rent", "Groceries", "200")
                ' The loop assigns the outer answerNo, so the handler sees True on the first pass
                ' and False on the second.
                For Each answerNo In {True, False}
                    uc.WithdrawDataGrid.ClearSelection()
                    ' Rent's row is found by its index in the entry list, which the grid rows
                    ' follow.
                    uc.WithdrawDataGrid.Rows(uc.WithdrawDataeEnties.FindIndex(Function(w) w.Description = "Rent")).Selected = True
                    Dialogs.PressKey(uc.WithdrawDataGrid, Keys.Delete)
                    ' After No, Fuel and Rent stay: 30 + 200 = 230. After Yes, only Fuel is left:
                    ' 30.
                    Assert.Equal(If(answerNo, 2, 1), uc.WithdrawDataGrid.RowCount)
                    Assert.Equal(FormatCurrency(If(answerNo, 230, 30)), uc.txtTotalWithdraw.Text)
                Next
                Assert.Equal("Fuel", uc.WithdrawDataeEnties.Single().Description)
            Finally
                main.Close()
                restore()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnAmountCorrectedInPlaceInItsCellChangesTheTotals()
        Dim restore = KeepSettings()
        Dim main As New GAccountMain
        Using dlg As New Dialogs()
            Try
                Dim uc = OpenChecking(main)
                ' Entered as 84.60; changing the 6 in the cell text gives 84.70.
                Enter(uc, False, "Supermarket", "Groceries", "84.60")
                Dim grid = uc.WithdrawDataGrid
                ' Column 6 is the amount column, as its formatted currency below shows.
                grid.CurrentCell = grid(6, 0)
                ' OnCellClick is protected; it is raised as a click on the amount cell would raise
                ' it.
                GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(6, 0)})
                ' BeginEdit(True) selects all the text, then the editing control's text is changed
                ' as typing would change it.
                grid.BeginEdit(True)
                grid.EditingControl.Text = grid.EditingControl.Text.Replace("6", "7")
                grid.EndEdit()
                Application.DoEvents()
                Assert.Empty(dlg.Seen)
                ' The commit ends edit mode with no message box, and the new amount reaches the
                ' entry, the total and the cell.
                Assert.False(grid.IsCurrentCellInEditMode)
                Assert.Equal(84.7D, uc.WithdrawDataeEnties(0).Amount)
                Assert.Equal(FormatCurrency(84.7), uc.txtTotalWithdraw.Text)
                Assert.Equal(FormatCurrency(84.7), grid(6, 0).FormattedValue)
            Finally
                main.Close()
                restore()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ViewLargeShowsAndEditsTheWithdrawalsInPlace()
        Dim restore = KeepSettings()
        Dim main As New GAccountMain
        Dim shown As String = Nothing
        Using New Dialogs(Function(f)
                              ' Only the Withdraw view is handled. It records the title, the tax
                              ' column's visibility and the total, edits the first amount to 70
                              ' and closes.
                              Dim w = TryCast(f, Withdraw)
                              If w Is Nothing Then Return False
                              shown = w.lbTotal.Text & "|" & w.TaxColumn.Visible & "|" & w.txtTotal.Text
                              w.DataGridView1(w.AmountColumn.Index, 0).Value = 70D
                              w.btnClose.PerformClick()
                              Return True
                          End Function)
            Try
                Dim uc = OpenChecking(main)
                Enter(uc, False, "Shop", "Groceries", "50", "2")
                Enter(uc, False, "Fuel", "Gas & Fuel", "30")
                uc.btnWLarge.PerformClick()
                Application.DoEvents()
                ' The total is 50 + 30 = 80, and the tax column is visible with Shop's tax of 2
                ' entered.
                Assert.Equal("Total Withdrawal and Other Deduction|True|" & FormatCurrency(80), shown)
                ' The change made in the large view is kept in the first entry.
                Assert.Equal(70D, uc.WithdrawDataeEnties(0).Amount)
            Finally
                main.Close()
                restore()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DeletingTheOnlyAccountTabLeavesAFreshVisibleAccountAndCloseAsksToSave()
        Dim restore = KeepSettings()
        Dim main As New GAccountMain
        Using d As New Dialogs(YesTo("You will not be able to recover"))
            Try
                Dim uc = OpenChecking(main)
                ' A section opened after this one, with nothing changed in it, must not hide the deletion.
                main.ToolStripSaving.PerformClick()
                main.ToolStripChecking.PerformClick()
                Enter(uc, False, "Shop", "Groceries", "50")
                ' The amount box has focus when the delete menu is clicked.
                uc.txtAmount.Focus()
                Dim form = main.MdiChildren.OfType(Of checking)().Single()
                ' Delete asks for confirmation, which the handler answers with Yes.
                form.DeleteToolStripMenuItem.PerformClick()
                Application.DoEvents()
                Dim page = form.TabControl1.SelectedTab
                ' The fresh account's tab title ends with a space, as the program sets it.
                Assert.Equal("Checking1 ", page.Text)
                Assert.True(page.Visible)
                ' Tab 0 stays hidden while the new page is shown, and the single user control now
                ' sits on that page with no entries.
                Assert.False(form.TabControl1.TabPages(0).Visible)
                Assert.Same(page, form.userControl.Single().Parent)
                Assert.Empty(form.userControl(0).WithdrawDataeEnties)
            Finally
                main.Close()
                restore()
            End Try
            ' Checked after Finally ran: closing the window asked whether to save.
            Assert.Contains(d.Seen, Function(s) s.StartsWith("AccountsBook: Do you want to save"))
        End Using
    End Sub

    <Fact>
    Public Sub NewTabInTheLiteEditionGoesBackToTheAccountAndShowsIt()
        Dim main As New GAccountMain
        Using d As New Dialogs()
            Try
                OpenChecking(main)
                Dim form = main.MdiChildren.OfType(Of checking)().Single()
                ' Tab 0 is the new-tab page. In the lite edition, selecting it shows Upgrade Now
                ' and returns to tab 1, which stays visible.
                form.TabControl1.SelectedIndex = 0
                Application.DoEvents()
                Assert.Contains(d.Seen, Function(m) m.StartsWith("Upgrade Now"))
                Assert.Equal(1, form.TabControl1.SelectedIndex)
                Assert.True(form.TabControl1.SelectedTab.Visible)
                Assert.False(form.TabControl1.TabPages(0).Visible)
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TypingInTheCategoryBoxCompletesTheItemAndOpensTransferOnce()
        Dim main As New GAccountMain
        ' Counts Transfer forms. The handler returns False for every form and presses nothing.
        Dim transfers = 0
        Using New Dialogs(Function(f)
                              If TypeOf f Is Transfer Then transfers += 1
                              Return False
                          End Function)
            Try
                Dim uc = OpenChecking(main)
                main.ToolStripSaving.PerformClick()
                main.ToolStripChecking.PerformClick()
                uc.RWithdraw.PerformClick()
                Dim box = uc.cbCategory
                ' Control.OnKeyPress is protected; invoking it raises KeyPress as typed keys do,
                ' without a real keyboard.
                Dim press = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                ' Selecting all first makes the first key replace the text.
                box.SelectAll()
                For Each key In "Gro"
                    press.Invoke(box, {New KeyPressEventArgs(key)})
                Next
                ' Typing Gro completes to Groceries with ceries selected, so the next key would
                ' replace the completed part.
                Assert.Equal("Groceries", box.Text)
                Assert.Equal("ceries", box.SelectedText)

                box.SelectAll()
                ' DoEvents after each key lets any form opened by a match show before the next
                ' key. Across all eight keys, Transfer opens only once.
                For Each key In "Transfer"
                    press.Invoke(box, {New KeyPressEventArgs(key)})
                    Application.DoEvents()
                Next
                Assert.Equal(1, transfers)
            Finally
                main.Close()
            End Try
        End Using
    End Sub

End Class
