Imports Xunit

Public Class OptionsTests
    ''' <summary>
    ''' userControl is indexed one below the tab index, so selected tab 1 maps to element 0.
    ''' </summary>
    Private Shared Function Checking(ByVal main As GAccountMain) As FreeCheckingUserControl
        Dim form As checking = main.MdiChildren.OfType(Of checking).First()
        Return form.userControl(form.TabControl1.SelectedIndex - 1)
    End Function

    ''' <summary>
    ''' The Dialogs scope covers only the showing of the main form; later dialogs need a scope of
    ''' their own, which is why the tests open one around each later step.
    ''' </summary>
    Private Shared Function Start() As GAccountMain
        Using New Dialogs()
            Dim main As New GAccountMain()
            Dialogs.WithArguments(AddressOf main.Show)
            Application.DoEvents()
            Return main
        End Using
    End Function

    ''' <summary>
    ''' Accepts Nothing because the tests call it from Finally even when Start failed; its own
    ''' Dialogs scope answers whatever closing raises.
    ''' </summary>
    Private Shared Sub Close(ByVal main As GAccountMain)
        If main Is Nothing Then Return
        Using New Dialogs()
            main.Close()
        End Using
    End Sub

    ''' <summary>Opens Options and clicks one of its buttons; fill answers the dialog that opens.</summary>
    Private Shared Function UseOptions(ByVal main As GAccountMain, ByVal pick As Func(Of GOptionForm, Button), ByVal fill As Func(Of Form, Boolean)) As List(Of String)
        main.btnOption.PerformClick()
        Application.DoEvents()
        Dim options As GOptionForm = main.MdiChildren.OfType(Of GOptionForm).First()
        Using d As New Dialogs(fill)
            pick(options).PerformClick()
            Application.DoEvents()
            options.btnClose.PerformClick()
            Return d.Seen
        End Using
    End Function

    <Fact>
    Public Sub WithdrawalDescriptionsAndCategoriesAddedInOptionsAreOffered()
        ' My.Settings is shared across tests and runs, so both collections are copied first and
        ' restored and saved in Finally.
        Dim settings = Global.BookAccounts.My.Settings
        Dim categories = FileTests.Copy(settings.CategoryCollection), withdrawals = FileTests.Copy(settings.WDescriptionCollection)
        Dim main As GAccountMain = Nothing
        Try
            main = Start()
            ' The withdraw button opens the withdrawal-description dialog; the fill returns False
            ' for any other form.
            UseOptions(main, Function(o) o.btnWithdraw,
                Function(f)
                    Dim w = TryCast(f, WDescription)
                    If w Is Nothing Then Return False
                    ' The description dialog names its input box txtCategory; both items are added
                    ' before a single save.
                    For Each item In {"Parking", "Rent"}
                        w.txtCategory.Text = item
                        w.txtAdd.PerformClick()
                    Next
                    w.btnSave.PerformClick()
                    Return True
                End Function)
            Dim account = Checking(main)
            account.RWithdraw.PerformClick()
            ' The check is exact and ordered: only the two added descriptions, with the Edit
            ' Descriptions entry at the end.
            Assert.Equal({"Parking", "Rent", "Edit Descriptions"}, account.CbDescription.Items.Cast(Of String).ToArray())

            UseOptions(main, Function(o) o.btnAddCat,
                Function(f)
                    Dim a = TryCast(f, AddCategory)
                    If a Is Nothing Then Return False
                    a.txtCategory.Text = "Boat"
                    a.txtAdd.PerformClick()
                    a.btnSave.PerformClick()
                    Return True
                End Function)
            ' The savings section opens under its own scope because the one from Start has ended.
            Using New Dialogs()
                main.ToolStripSaving.PerformClick()
                Application.DoEvents()
            End Using
            Dim saving As RegularSaving = main.MdiChildren.OfType(Of RegularSaving).First()
            ' A category added through Options must reach a savings account's category box that is
            ' opened after the change.
            Assert.Contains("Boat", saving.UserControl(0).cbCategory.Items.Cast(Of String))
        Finally
            Close(main)
            FileTests.Restore(settings.CategoryCollection, categories)
            FileTests.Restore(settings.WDescriptionCollection, withdrawals)
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub AfterEditDescriptionsTheListDropsDownWithoutReopeningTheDialog()
        Dim settings = Global.BookAccounts.My.Settings
        ' Only the deposit descriptions change here, so only they are copied and restored.
        Dim deposits = FileTests.Copy(settings.DDescriptionCollection)
        Dim main As GAccountMain = Nothing
        Try
            main = Start()
            Dim account = Checking(main)
            ' Deposit mode fills the description box from the deposit descriptions.
            account.RDeposit.PerformClick()
            Using d As New Dialogs(Function(f)
                                       Dim w = TryCast(f, Description)
                                       If w Is Nothing Then Return False
                                       w.txtCategory.Text = "Salary"
                                       w.txtAdd.PerformClick()
                                       w.btnSave.PerformClick()
                                       Return True
                                   End Function)
                ' Selecting the last item, where the withdrawal list above keeps Edit
                ' Descriptions, opens the Description dialog, which the fill answers by adding
                ' Salary.
                account.CbDescription.SelectedIndex = account.CbDescription.Items.Count - 1
                Application.DoEvents()
                ' Dropping the list down and closing it again must not raise the dialog a second
                ' time; the single entry in Seen checks this.
                account.CbDescription.DroppedDown = True
                Application.DoEvents()
                account.CbDescription.DroppedDown = False
                Application.DoEvents()
                Assert.Equal(1, d.Seen.Count)
                ' After the save, the new description becomes the box's text.
                Assert.Equal("Salary", account.CbDescription.Text)
            End Using
        Finally
            Close(main)
            FileTests.Restore(settings.DDescriptionCollection, deposits)
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub ADuplicateCategoryIsRefusedAndOnlyAnOptionalOneIsDeleted()
        Dim settings = Global.BookAccounts.My.Settings
        Dim categories = FileTests.Copy(settings.CategoryCollection)
        Dim main As GAccountMain = Nothing
        Try
            main = Start()
            ' The dialog's own message boxes open from inside it, so it is driven after the answer returns.
            Dim answerNo = False, keptAfterNo = False
            Dim seen = UseOptions(main, Function(o) o.btnAddCat,
                Function(f)
                    ' Tested before the AddCategory case because the fill is also called for the
                    ' confirm boxes that open while AddCategory is shown.
                    If f.Text = "Confirm Delete" Then Return Dialogs.Press(f, If(answerNo, "No", "Yes"))
                    Dim a = TryCast(f, AddCategory)
                    If a Is Nothing Then Return False
                    a.BeginInvoke(Sub()
                                      ' Lower-case "transfer" must be refused as a duplicate of
                                      ' the existing Transfer, as asserted below.
                                      a.txtCategory.Text = "transfer"
                                      a.txtAdd.PerformClick()
                                      ' Each category is chosen by its row header while the current cell stays on the first row.
                                      Dim choose = Sub(name As String)
                                                       a.CatDataGridView.ClearSelection()
                                                       ' The grid row is found by its index in
                                                       ' CategoryList, so this assumes the grid shows
                                                       ' CategoryList in order.
                                                       a.CatDataGridView.Rows(a.CategoryList.FindIndex(Function(c) c.Get_Category = name)).Selected = True
                                                   End Sub
                                      Try
                                          ' The current cell stays on row 0 while another row is
                                          ' selected, so a delete must act on the selected row and
                                          ' not on the current cell.
                                          a.CatDataGridView.CurrentCell = a.CatDataGridView(0, 0)
                                          ' The first Delete is answered No, and Clothing must
                                          ' still be listed afterwards.
                                          answerNo = True
                                          choose("Clothing") : Dialogs.PressKey(a.CatDataGridView, Keys.Delete)
                                          keptAfterNo = a.CategoryList.Exists(Function(c) c.Get_Category = "Clothing")
                                          answerNo = False
                                          ' Transfer is required, so the key and the button must
                                          ' each raise the refusal; that is why the message is
                                          ' counted twice below.
                                          choose("Transfer") : Dialogs.PressKey(a.CatDataGridView, Keys.Delete)
                                          choose("Transfer") : a.btnDelete.PerformClick()
                                          ' This one is answered Yes, so Clothing must be gone
                                          ' from the saved settings.
                                          choose("Clothing") : a.btnDelete.PerformClick()
                                          ' With two rows chosen an arrow key moves as usual; only Delete asks for one at a time.
                                          a.CatDataGridView.Rows(0).Selected = True : a.CatDataGridView.Rows(1).Selected = True
                                          ' Down with two rows selected must not bring up the
                                          ' one-at-a-time message, as asserted below.
                                          Dialogs.PressKey(a.CatDataGridView, Keys.Down)
                                      Finally
                                          ' Save runs in Finally so the dialog closes even when a
                                          ' step throws.
                                          a.btnSave.PerformClick()
                                      End Try
                                  End Sub)
                    Return True
                End Function)
            Assert.Contains("Add Category: transfer already exist.", seen)
            Assert.True(keptAfterNo)
            Assert.DoesNotContain("Delete Category: Please select one category to delete at a time.", seen)
            Assert.Equal(2, seen.Where(Function(m) m = "Category: You can not delete Transfer. It is a required category.").Count())
            ' Exactly one Transfer of any case must remain: the duplicate was not added and the
            ' required one was not removed.
            Assert.Equal(1, settings.CategoryCollection.Cast(Of String).Count(Function(c) c.ToUpper = "TRANSFER"))
            Assert.DoesNotContain("Clothing", settings.CategoryCollection.Cast(Of String))
        Finally
            Close(main)
            FileTests.Restore(settings.CategoryCollection, categories)
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub CurrencyMenuShowsAmountsAsCurrencyOrPlainNumbers()
        Dim settings = Global.BookAccounts.My.Settings
        ' The currency flag is kept so that Finally can restore and save it.
        Dim currency = settings.Currency
        Dim main As GAccountMain = Nothing
        Try
            main = Start()
            ' Only post confirmations are answered, matched by message prefix and pressed Yes;
            ' AndAlso gives False for every other form.
            Using New Dialogs(Function(f) Dialogs.MessageText(f).StartsWith("Are you sure, you want to post") AndAlso Dialogs.Press(f, "Yes"))
                Dim account = Checking(main)
                account.RWithdraw.PerformClick()
                ' The first withdrawal is posted into history and the same amount is then entered
                ' again, so one value shows in the total, the current withdrawal grid and the
                ' history grid.
                account.txtAmount.Text = "1234.5"
                account.btnEnter.PerformClick()
                ' Posted, it is the history's withdrawal row; then a new one is entered.
                account.CheckBoxWithdrawAll.Checked = True
                ' The bank balance is the negative of the withdrawal, which is the book balance
                ' the test expects after it, so the post goes through.
                account.txtBankEndingBalance.Text = "-1234.5"
                account.btnPosted.PerformClick()
                Application.DoEvents()
                account.txtAmount.Text = "1234.5"
                account.btnEnter.PerformClick()
                main.ToolStripSaving.PerformClick()
                Application.DoEvents()
                Dim saving = main.SavingUserControl(0)
                ' Savings has a beginning balance of 3000 and no entries, so its book total stays
                ' 3000; the typed bank amount is 1150.
                saving.txtBeginningBalance.Text = "3000"
                saving.txtEndingBalanceFromBank.Text = "1150"

                main.OtherCountriesNoCurrencyToolStripMenuItem.PerformClick()
                Application.DoEvents()
                ' The expected strings come from the same VB formatting functions, so the checks
                ' follow the running culture rather than fixed text.
                Assert.False(settings.Currency)
                ' The saving's reconcile "Total Balance" from your tracking, with no bank statement amount typed.
                Assert.Equal(FormatNumber(3000, 2), saving.txtEndingBalanceFromBook.Text)
                Assert.Equal(FormatNumber(1150, 2), saving.txtEndingBalanceFromBank.Text)
                main.ToolStripChecking.PerformClick()
                Application.DoEvents()
                ' Each figure is checked in three places: the total box, the current withdrawal
                ' grid, and the posted row in the history grid.
                Assert.Equal(FormatNumber(1234.5, 2), account.txtTotalWithdraw.Text)
                Assert.Equal(FormatNumber(1234.5, 2), account.WithdrawDataGrid.Rows(0).Cells(6).FormattedValue)
                Assert.Equal(FormatNumber(1234.5, 2), account.DataGridView1.Rows(1).Cells(5).FormattedValue)

                main.USToolStripMenuItem.PerformClick()
                Application.DoEvents()
                Assert.True(settings.Currency)
                Assert.Equal(FormatCurrency(1234.5, 2), account.txtTotalWithdraw.Text)
                Assert.Equal(FormatCurrency(1234.5, 2), account.WithdrawDataGrid.Rows(0).Cells(6).FormattedValue)
                Assert.Equal(FormatCurrency(1234.5, 2), account.DataGridView1.Rows(1).Cells(5).FormattedValue)
                ' Savings is brought back to the front before its bank box is checked in currency
                ' form.
                main.ToolStripSaving.PerformClick()
                Application.DoEvents()
                Assert.Equal(FormatCurrency(1150, 2), saving.txtEndingBalanceFromBank.Text)
            End Using
        Finally
            Close(main)
            ' The user's currency choice is put back and saved.
            settings.Currency = currency
            settings.Save()
        End Try
    End Sub
End Class
