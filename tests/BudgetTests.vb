Imports Xunit

''' <summary>
''' Each test drives the real main window and reads the goal form's list, grid and totals. Settings
''' changed by entries are put back in Finally blocks, so one run does not carry into the next.
''' </summary>
Public Class BudgetTests

    ''' <summary>
    ''' Types a category and amount into the open goal form and clicks Enter. DoEvents then
    ''' processes the pending window messages, so the grid and totals are updated before the caller
    ''' asserts.
    ''' </summary>
    Private Shared Sub AddGoal(ByVal g As GoalSetup, ByVal category As String, ByVal amount As String)
        g.CBCategory.Text = category
        g.txtAmount.Text = amount
        g.btnEnter.PerformClick()
        Application.DoEvents()
    End Sub

    ' Starts the program with withdrawals entered in its checking account and opens Budgets.
    Private Shared Function OpenBudgets(ByVal main As GAccountMain, ByVal ParamArray withdrawals As String()) As GoalSetup
        Dialogs.WithArguments(AddressOf main.Show)
        Application.DoEvents()
        ' Entries go to the first account control of the only checking form. Single throws,
        ' failing the test, unless exactly one such form is open.
        Dim uc = main.MdiChildren.OfType(Of checking)().Single().userControl(0)
        ' Withdrawals come as category, amount pairs: ("Groceries", "120") makes one withdrawal
        ' with Groceries as both description and category. An odd count reads past the end at i +
        ' 1.
        For i = 0 To withdrawals.Length - 1 Step 2
            FileTests.Entry(uc, uc.RWithdraw, withdrawals(i), withdrawals(i), withdrawals(i + 1))
        Next
        main.ToolStripGoal.PerformClick()
        Application.DoEvents()
        Return main.MdiChildren.OfType(Of GoalSetup)().Single()
    End Function

    ''' <summary>
    ''' Entering withdrawals adds their descriptions to the saved WDescriptionCollection. This puts
    ''' back the list captured before the test and saves it, so later runs start from the same
    ''' settings.
    ''' </summary>
    Private Shared Sub RestoreDescriptions(ByVal w As String())
        With Global.BookAccounts.My.Settings
            .WDescriptionCollection.Clear() : .WDescriptionCollection.AddRange(w)
            .Save()
        End With
    End Sub

    <Fact>
    Public Sub GoalsForTwoCategoriesShowSpendingFromCheckingAndRemaining()
        ' Copied to an array before any entry, so the later Clear in RestoreDescriptions does not
        ' empty the snapshot too.
        Dim w = Global.BookAccounts.My.Settings.WDescriptionCollection.Cast(Of String).ToArray()
        Dim main As New GAccountMain
        Using d As New Dialogs()
            Try
                ' Groceries spends 120 + 30 = 150 and Gas & Fuel spends 40. Restaurants spends 25
                ' but gets no goal below.
                Dim g = OpenBudgets(main, "Groceries", "120", "Gas & Fuel", "40", "Groceries", "30", "Restaurants", "25")
                AddGoal(g, "Groceries", "300")
                AddGoal(g, "Gas & Fuel", "100")
                ' Each goal reads as category|set|spent|remaining, in the order the goals were
                ' added: Groceries 300 − 150 = 150, Gas & Fuel 100 − 40 = 60.
                Assert.Equal({"Groceries|300|150|150", "Gas & Fuel|100|40|60"},
                             g.GoalSetupList.Select(Function(x) x.Get_Category & "|" & x.Get_SetGoalAmount & "|" & x.Get_GoalAmount & "|" & x.Get_SetRemainGoalAmount))
                Assert.Equal(2, g.GoalDataGridView.RowCount)
                Assert.Equal(FormatCurrency(150), g.GoalDataGridView.Rows(0).Cells(2).FormattedValue)
                ' Totals cover only categories with a goal: set 300 + 100 = 400, spending 150 + 40
                ' = 190 without the 25 for Restaurants, and remaining 400 − 190 = 210.
                Assert.Equal(FormatCurrency(400), g.txtTotalSet.Text)
                Assert.Equal(FormatCurrency(190), g.txtTotalSpending.Text)
                Assert.Equal(FormatCurrency(210), g.txtRemains.Text)
                ' No message box was shown for these valid goals.
                Assert.Empty(d.Seen)
            Finally
                main.Close()
                RestoreDescriptions(w)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AGoalWithoutCategoryOrAmountOrForACategoryAlreadySetIsRefused()
        Dim main As New GAccountMain
        Using d As New Dialogs()
            Try
                Dim g = OpenBudgets(main)
                ' The first Groceries goal is taken. Each later call breaks one rule and gives one
                ' message, in the order checked below: a repeated category, a blank amount, a zero
                ' amount and a blank category.
                AddGoal(g, "Groceries", "300")
                AddGoal(g, "Groceries", "50")
                AddGoal(g, "Clothing", "")
                AddGoal(g, "Clothing", "0")
                AddGoal(g, "", "20")
                Assert.Equal({"Groceries"}, g.GoalSetupList.Select(Function(x) x.Get_Category))
                Assert.Equal({"Category: Please choose a different category. The category you chose already existed",
                              "Amount: The amount cannot be left blank.",
                              "Amount: Please enter an amount greather than zero.",
                              "Setup Goals: Please choose a category. Category cannot be left blank."}, d.Seen)
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub BudgetsShowTheirGoalsAgainAfterAnotherSectionWasActive()
        ' A fixed window size gives the layout check below a known client area.
        Dim main As New GAccountMain With {.Size = New Drawing.Size(1280, 900)}
        Using New Dialogs()
            Try
                Dim g = OpenBudgets(main)
                g.btnEnter.Focus() ' as a click on Enter leaves it
                AddGoal(g, "Restaurants", "100")
                ' Budgets is left for Bills and shown again; after this the goal grid must still
                ' lie inside the goal form.
                main.ToolStripBill.PerformClick()
                Application.DoEvents()
                main.ToolStripGoal.PerformClick()
                Application.DoEvents()
                ' Maps the grid's client area to screen coordinates and back into the goal form's
                ' client coordinates, so both rectangles compare in one system. The rectangle text
                ' is the failure message.
                Dim grid = g.RectangleToClient(g.GoalDataGridView.RectangleToScreen(g.GoalDataGridView.ClientRectangle))
                Assert.True(g.ClientRectangle.Contains(grid), grid.ToString())
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub SavedCardPurchasesCountAndWithLittleLeftTheGoalAlertShowsOnceWhenTheFileIsOpenedAndBudgetsClicked(ByVal full As Boolean)
        Dim s = Global.BookAccounts.My.Settings
        Dim w = s.WDescriptionCollection.Cast(Of String).ToArray(), alert = s.Alert
        ' A fixed temp file is used. Deleting it first, which does not throw when it is absent,
        ' makes the save start with no earlier file.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "budgettests.bacc")
        IO.File.Delete(path)
        Dim main As New GAccountMain
        ' Forms shown during the test go through Dialogs.FileBox with the temp path, which the
        ' Save As below uses.
        Using d As New Dialogs(Function(f) Dialogs.FileBox(f, path))
            Try
                ' Checking spends 150 on Groceries before the card adds its purchase.
                Dim g = OpenBudgets(main, "Groceries", "150")
                Dim card = FileTests.Section(Of CCard)(main, main.ToolStripCreditCard).userControl(0)
                ' The credit and cash lines are filled, then a purchase of 30 for Groceries is
                ' entered on the first card account.
                card.txtTotalCreditLine.Text = "5000"
                card.txtCashAccessLine.Text = "1000"
                card.cbCategory.Text = "Groceries"
                card.txtDataEntryDescription.Text = "Market"
                card.txtDataEntryAmount.Text = "30"
                card.btnEnter.PerformClick()
                main.ToolStripGoal.PerformClick()
                ' Spent is 150 + 30 = 180 against a goal of 190, leaving 10. That is below the
                ' alert amount of 50 set next, so the alert must name 10.
                AddGoal(g, "Groceries", "190")
                g.RadAlert.Checked = True
                g.txtAlertAmount.Text = "50"
                main.SaveAsToolStripMenuItem.PerformClick()
                main.Close()
                ' Messages seen so far are counted, so only those after reopening are compared.
                Dim seen = d.Seen.Count
                ' The full edition opens the budgets with the file and alerts; the lite edition when Budgets opens.
                s.Fullversion = full
                main = New GAccountMain
                ' The saved file is passed as the program's argument, so the new window opens it.
                Dialogs.WithArguments(AddressOf main.Show, path)
                Application.DoEvents()
                main.ToolStripGoal.PerformClick()
                Application.DoEvents()
                ' The saved card purchase counts, though the lite edition has not opened Credit Cards.
                Assert.Equal(180D, main.MdiChildren.OfType(Of GoalSetup)().Single().GoalSetupList.Single().Get_GoalAmount)
                ' Exactly one alert appears after reopening. FormatCurrency with -1 uses the
                ' regional default number of digits for the 10 left.
                Assert.Equal({"Goal Remaining Alert: There is only " & FormatCurrency(10, -1) & " left before you reach your goal."}, d.Seen.Skip(seen))
            Finally
                ' Fullversion is set back to False and Alert is restored, whichever edition ran.
                s.Fullversion = False
                s.Alert = alert
                RestoreDescriptions(w)
                main.Close()
            End Try
        End Using
    End Sub
End Class
