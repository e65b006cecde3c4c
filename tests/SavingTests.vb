Imports Xunit

Public Class SavingTests
    ''' <summary>
    ''' Finds the savings child by its form Name and returns the control for the selected tab,
    ''' indexed one below the tab index.
    ''' </summary>
    Private Shared Function OpenSaving(ByVal main As GAccountMain) As RegularSavingUserControl
        Dialogs.WithArguments(AddressOf main.Show)
        Application.DoEvents()
        main.ToolStripSaving.PerformClick()
        Application.DoEvents()
        Dim form = CType(main.MdiChildren.First(Function(f) f.Name = "RegularSaving"), RegularSaving)
        Return form.UserControl(form.TabControl1.SelectedIndex - 1)
    End Function

    ''' <summary>
    ''' The kind is checked before the amount is typed, so the entry joins that kind's list; the
    ''' message pump lets the totals update before the caller reads them.
    ''' </summary>
    Private Shared Sub Enter(ByVal u As RegularSavingUserControl, ByVal kind As RadioButton, ByVal amount As String)
        kind.Checked = True
        u.txtAmount.Text = amount
        u.btnEnter.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub DepositsWithdrawalAndInterestAddUpAndPostMovesTheMonthToHistory()
        Dim main As GAccountMain = Nothing
        ' Only Confirm Post is answered, with Yes.
        Using d As New Dialogs(Function(f) f.Text = "Confirm Post" AndAlso Dialogs.Press(f, "Yes"))
            main = New GAccountMain()
            Try
                Dim u = OpenSaving(main)
                u.txtBeginningBalance.Text = "1000"
                Enter(u, u.RDeposit, "250")
                Enter(u, u.RDeposit, "100.50")
                Enter(u, u.RWithdraw, "80")
                Enter(u, u.RInterest, "4.25")

                ' Interest counts with the deposits, 250 + 100.50 + 4.25 = 354.75; the total is
                ' 1000 + 354.75 - 80 = 1274.75.
                Assert.Equal(FormatCurrency(354.75), u.txtTotalDeposit.Text)
                Assert.Equal(FormatCurrency(80), u.txtTotalWithdraw.Text)
                Assert.Equal(FormatCurrency(1274.75), u.txttotalsaving.Text)

                ' Including every entry in the reconcile gives a book ending balance of 1274.75; a
                ' matching bank amount yields zero variance, which enables Post.
                u.DepositAll.Checked = True
                u.InterestAll.Checked = True
                u.WithdrawAll.Checked = True
                Assert.Equal(FormatCurrency(1274.75), u.txtEndingBalanceFromBook.Text)
                u.txtEndingBalanceFromBank.Text = "1274.75"
                Assert.Equal(0D, CDec(u.txtViariance.Text))
                Assert.True(u.btnPosted.Enabled)

                u.btnPosted.PerformClick()
                Application.DoEvents()
                ' The history list gets the same seven rows the grid shows below.
                Assert.Equal(7, u.HistoryList.Count)
                u.TabControl2.SelectedIndex = 2
                Application.DoEvents()
                ' Beginning Balance, 2 deposits, interest, withdrawal, Total Balance, blank row
                Assert.Equal(7, u.HistDataGridView.Rows.Count)
                ' Posting empties the current lists and carries the ending balance forward as the
                ' new beginning balance.
                Assert.Equal(0, u.DepositList.Count + u.InterestEarnedList.Count + u.WithdrawList.Count)
                Assert.Equal(FormatCurrency(1274.75), u.txtBeginningBalance.Text)
                ' The chart holds one point for the posted month: series 0 is deposits with
                ' interest (354.75) and series 1 is withdrawals (80).
                Assert.Equal(1, u.HistoryChart1.Series(0).Points.Count)
                Assert.Equal(354.75, u.HistoryChart1.Series(0).Points(0).YValues(0))
                Assert.Equal(80.0, u.HistoryChart1.Series(1).Points(0).YValues(0))
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnAmountWithALetterOrNoAmountIsRefused()
        Dim main As GAccountMain = Nothing
        Using d As New Dialogs()
            main = New GAccountMain()
            Try
                Dim u = OpenSaving(main)
                Dim key As New KeyPressEventArgs("a"c)
                ' OnKeyPress is protected, so it is called through reflection; Handled being True
                ' means the box refused the letter.
                u.txtAmount.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(u.txtAmount, {key})
                Assert.True(key.Handled)

                ' Setting Text skips the key filter, so "1o0" and an empty amount both reach
                ' Enter; each must be refused with the message, counted twice below, and no
                ' deposit is added.
                Enter(u, u.RDeposit, "1o0")
                Enter(u, u.RDeposit, "")
                Assert.Empty(u.DepositList)
                Assert.Equal(2, d.Seen.Where(Function(s) s = "Amount: Please enter an amount greather than zero.").Count())
            Finally
                main.Close()
            End Try
        End Using
    End Sub
    <Fact>
    Public Sub DeleteTakesTheSelectedRowsOffTheListsAndTheTotals()
        Dim main As GAccountMain = Nothing
        Using d As New Dialogs(Function(f) f.Text = "Confirm Delete" AndAlso Dialogs.Press(f, "Yes"))
            main = New GAccountMain()
            Try
                Dim u = OpenSaving(main)
                Enter(u, u.RDeposit, "250")
                Enter(u, u.RDeposit, "100")
                Enter(u, u.RWithdraw, "80")
                Enter(u, u.RWithdraw, "30")
                ' Selection is cleared first so only the chosen row is deleted: deposit row 0
                ' (250) and withdrawal row 1 (30), assuming the rows follow entry order.
                u.DepositDataGridView.ClearSelection()
                u.DepositDataGridView.Rows(0).Selected = True
                u.btnDelete2.PerformClick()
                u.WithdrawDataGridView.ClearSelection()
                u.WithdrawDataGridView.Rows(1).Selected = True
                u.btnDelete3.PerformClick()
                Application.DoEvents()

                Assert.Equal({100D}, u.DepositList.Select(Function(x) x.Amount))
                Assert.Equal({80D}, u.WithdrawList.Select(Function(x) x.Amount))
                Assert.Equal(FormatCurrency(100), u.txtTotalDeposit.Text)
                Assert.Equal(FormatCurrency(80), u.txtTotalWithdraw.Text)
                ' 100 - 80 = 20, since no beginning balance was typed.
                Assert.Equal(FormatCurrency(20), u.txttotalsaving.Text)
            Finally
                main.Close()
            End Try
        End Using
    End Sub
End Class
