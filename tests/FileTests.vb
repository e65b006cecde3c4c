Imports System.Collections.Specialized
Imports Xunit

Public Class FileTests
    ''' <summary>
    ''' The tests change the lists on this settings object and then restore them, because Save
    ''' writes whatever they hold at that moment.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.BookAccounts.My.MySettings = Global.BookAccounts.My.Settings

    ''' <summary>
    ''' Single throws if the click left no child of type T or more than one of them.
    ''' </summary>
    Friend Shared Function Section(Of T As Form)(ByVal main As GAccountMain, ByVal button As ToolStripButton) As T
        button.PerformClick()
        Application.DoEvents()
        Return main.MdiChildren.OfType(Of T)().Single()
    End Function

    Friend Shared Function Copy(ByVal list As StringCollection) As String()
        Return list.Cast(Of String).ToArray()
    End Function

    Friend Shared Sub Restore(ByVal list As StringCollection, ByVal items As String())
        list.Clear()
        list.AddRange(items)
    End Sub

    ' Types one checking entry as a user does and presses Enter.
    Friend Shared Sub Entry(ByVal uc As FreeCheckingUserControl, ByVal kind As RadioButton, ByVal description As String, ByVal category As String, ByVal amount As String, Optional ByVal yearsAgo As Integer = 0)
        kind.PerformClick()
        ' With a yearsAgo of 0 the entry is dated today; a value of 2 would date it two years
        ' before Today.
        uc.txtDate.Value = Today.AddYears(-yearsAgo)
        uc.CbDescription.Text = description
        uc.cbCategory.Text = category
        uc.txtAmount.Text = amount
        uc.btnEnter.PerformClick()
        Application.DoEvents()
    End Sub

    ' Fills every section of a new book as a user does.
    Private Shared Sub FillBook(ByVal main As GAccountMain)
        ' The checking section is expected to be open already after the first Show, so it is read
        ' directly rather than through Section.
        Dim ck = main.MdiChildren.OfType(Of checking)().Single().userControl(0)
        ck.txtBB.Text = "1000"
        ' A deposit of 250 and a withdrawal of 40 from a 1000 start give the 1210 balance checked
        ' after reopening. The 40 in Groceries also counts toward that category's goal.
        Entry(ck, ck.RDeposit, "Salary", "Uncategorized", "250")
        Entry(ck, ck.RWithdraw, "Market", "Groceries", "40")

        Dim sv = Section(Of RegularSaving)(main, main.ToolStripSaving).UserControl(0)
        sv.txtBeginningBalance.Text = "500"
        sv.RDeposit.Checked = True
        sv.CbbDescription.Text = "Bonus"
        sv.txtAmount.Text = "100"
        sv.btnEnter.PerformClick()

        Dim cc = Section(Of CCard)(main, main.ToolStripCreditCard).userControl(0)
        ' Focus moves along the fields as Tab would, so the credit and cash lines are taken in
        ' before the purchase is entered.
        cc.txtTotalCreditLine.Focus()
        cc.txtTotalCreditLine.Text = "5000"
        cc.txtCashAccessLine.Focus()
        cc.txtCashAccessLine.Text = "1000"
        cc.txtBeginingDebt.Focus()
        cc.txtDataEntryDescription.Text = "Books"
        cc.txtDataEntryAmount.Text = "80"
        cc.btnEnter.PerformClick()

        Dim bill = Section(Of BillSchedule)(main, main.ToolStripBill).userControl(0)
        bill.txtBillName.Text = "Phone"
        bill.txtDueDate.Value = Today.AddDays(20)
        bill.txtAmount.Text = "45.50"
        bill.btnEnter.PerformClick()

        ' A goal of 300 on Groceries, which after the 40 withdrawal is expected back as 300 set,
        ' 40 spent and 260 remaining.
        Dim goal = Section(Of GoalSetup)(main, main.ToolStripGoal)
        goal.CBCategory.Text = "Groceries"
        goal.txtAmount.Text = "300"
        goal.btnEnter.PerformClick()

        Dim cal = Section(Of AppointmentFrm)(main, main.ToolStripCalendar)
        cal.TabControl1.SelectedIndex = 1
        ' btnNew opens the NewAppointment dialog, which Answer fills in and closes with Add and
        ' close.
        cal.btnNew.PerformClick()

        main.btnOption.PerformClick()
        Application.DoEvents()
        ' btnAddCat opens the AddCategory dialog, which Answer uses to add Garden.
        main.MdiChildren.OfType(Of GOptionForm)().Single().btnAddCat.PerformClick()
        Application.DoEvents()
    End Sub

    ' Answers the file dialogs with path, the new appointment and the new category of FillBook.
    Private Shared Function Answer(ByVal path As String) As Func(Of Form, Boolean)
        ' Dialogs calls this once for each dialog shown; a True result skips its default OK, No or
        ' Cancel.
        Return Function(f)
                   If TypeOf f Is NewAppointment Then
                       Dim n = CType(f, NewAppointment)
                       n.txtsubject.Text = "Dentist"
                       n.txtLocation.Text = "Main St"
                       n.StartDate.Value = Today.AddDays(2)
                       n.StartTime.Value = Today.AddDays(2).AddHours(9)
                       n.EndDate.Value = Today.AddDays(2)
                       n.EndTime.Value = Today.AddDays(2).AddHours(10)
                       n.cbReminder.Text = "Nope"
                       Return Dialogs.Press(n, "Add and close")
                   End If
                   If TypeOf f Is AddCategory Then
                       Dim a = CType(f, AddCategory)
                       ' BeginInvoke defers the steps until the Tick handler returns and the
                       ' dialog's own message loop picks them up; True is returned at once so no
                       ' default button is pressed meanwhile.
                       a.BeginInvoke(Sub()
                                         a.txtCategory.Text = "Garden"
                                         a.txtAdd.PerformClick()
                                         a.btnSave.PerformClick()
                                     End Sub)
                       Return True
                   End If
                   ' Any other dialog is taken as a file dialog; FileBox returns False when it
                   ' finds no editable path box, leaving the default answer.
                   Return Dialogs.FileBox(f, path)
               End Function
    End Function

    <Fact>
    Public Sub SaveAsThenOpenBringsBackEverySection()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "filetests1.bacc")
        ' Deleting the file first makes the Exists check prove that this run wrote it.
        IO.File.Delete(path)
        ' Entries and categories are written into these settings lists, so the lists are copied
        ' now and put back, with Alert, in Finally.
        Dim categories = Copy(Settings.CategoryCollection), deposits = Copy(Settings.DDescriptionCollection), withdrawals = Copy(Settings.WDescriptionCollection)
        Dim alert = Settings.Alert
        Dim main As New GAccountMain
        Using d As New Dialogs(Answer(path))
            Try
                Dialogs.WithArguments(AddressOf main.Show)
                Application.DoEvents()
                FillBook(main)
                ' The book has no file yet, so Save As shows a file dialog, which Answer fills
                ' with path.
                main.SaveAsToolStripMenuItem.PerformClick()
                Application.DoEvents()
                Assert.True(IO.File.Exists(path))
                main.Close()

                ' File Open starts a new window on the file, as the command line does.
                main = New GAccountMain
                Dialogs.WithArguments(AddressOf main.Show, path)
                Application.DoEvents()
                Assert.Contains("filetests1.bacc", main.Text)

                Dim ck = main.MdiChildren.OfType(Of checking)().Single().userControl(0)
                Assert.Equal(1000D, CDec(ck.txtBB.Text))
                Assert.Equal({"Salary|250"}, ck.DepositDataEnties.Select(Function(x) x.Description & "|" & x.Amount))
                Assert.Equal({"Market|Groceries|40"}, ck.WithdrawDataeEnties.Select(Function(x) x.Description & "|" & x.Category & "|" & x.Amount))
                Assert.Equal(1, ck.DepositDataGrid.RowCount)
                Assert.Equal(1, ck.WithdrawDataGrid.RowCount)
                Assert.Equal(250D, CDec(ck.txtTotalDeposit.Text))
                Assert.Equal(40D, CDec(ck.txtTotalWithdraw.Text))
                ' 1000 + 250 - 40 = 1210.
                Assert.Equal(1210D, CDec(ck.txtYourCheckingBalance.Text))

                Dim sv = Section(Of RegularSaving)(main, main.ToolStripSaving).UserControl(0)
                Assert.Equal(500D, CDec(sv.txtBeginningBalance.Text))
                Assert.Equal({"Bonus|100"}, sv.DepositList.Select(Function(x) x.Description & "|" & x.Amount))
                ' 500 + 100 = 600.
                Assert.Equal(600D, CDec(sv.txttotalsaving.Text))

                Dim cc = Section(Of CCard)(main, main.ToolStripCreditCard).userControl(0)
                Assert.Equal({"Books|80"}, cc.DataEnties.Select(Function(x) x.Description & "|" & x.Amount))
                ' 5000 - 80 = 4920.
                Assert.Equal(4920D, CDec(cc.txtAvailableCredit.Text))

                Dim bill = Section(Of BillSchedule)(main, main.ToolStripBill).userControl(0)
                ' The due date is compared through its string form, so it must come back exactly
                ' as Today.AddDays(20).
                Assert.Equal({"Phone|45.5|" & Today.AddDays(20)}, bill.Bill.Select(Function(b) b.BillName & "|" & b.Amount & "|" & b.DueDate))
                Assert.Equal(45.5D, CDec(bill.txtTotal.Text))

                Dim goal = Section(Of GoalSetup)(main, main.ToolStripGoal)
                Assert.Equal({"Groceries|300|40|260"}, goal.GoalSetupList.Select(Function(x) x.Get_Category & "|" & x.Get_SetGoalAmount & "|" & x.Get_GoalAmount & "|" & x.Get_SetRemainGoalAmount))

                Dim cal = Section(Of AppointmentFrm)(main, main.ToolStripCalendar)
                Assert.Equal({"Dentist|Main St"}, cal.AppointmentL.Select(Function(a) a.Subject & "|" & a.Location))

                Assert.Contains("Garden", Copy(Settings.CategoryCollection))
                Assert.Contains("Salary", Copy(Settings.DDescriptionCollection))
                Assert.Contains("Market", Copy(Settings.WDescriptionCollection))
            Finally
                main.Close()
                Restore(Settings.CategoryCollection, categories)
                Restore(Settings.DDescriptionCollection, deposits)
                Restore(Settings.WDescriptionCollection, withdrawals)
                Settings.Alert = alert
                Settings.Save()
            End Try
        End Using
    End Sub

    ' Keys typed into a box reach it as the display would deliver them (SendKeys needs a window manager).
    Friend Shared Sub TypeKeys(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        ' WndProc is protected, so it is reached by reflection. Reading box.Handle creates the
        ' handle if it doesn't exist yet. Each character goes in separately and in order, with its
        ' code as wParam.
        Dim wndProc = GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each ch In text
            wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(ch)), IntPtr.Zero)})
        Next
        Application.DoEvents()
    End Sub

    Friend Shared Function Deposits(ByVal main As GAccountMain) As Decimal()
        ' Single throws unless the window has exactly one checking section; the amounts come from
        ' its first user control.
        Return main.MdiChildren.OfType(Of checking)().Single().userControl(0).DepositDataEnties.Select(Function(x) x.Amount).ToArray()
    End Function

    <Fact>
    Public Sub ANamedFileThatDoesNotExistGivesAnEmptyBookThatSaveWritesThereAndFileOpenShowsItInANewWindow()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "filetests2.bacc")
        IO.File.Delete(path)
        Dim categories = Copy(Settings.CategoryCollection), depositNames = Copy(Settings.DDescriptionCollection), withdrawals = Copy(Settings.WDescriptionCollection)
        Using d As New Dialogs()
            Dim main As New GAccountMain
            Try
                ' A path that doesn't exist still opens, as an empty book titled with that file's
                ' name.
                Dialogs.WithArguments(AddressOf main.Show, path)
                Application.DoEvents()
                Assert.Contains("filetests2.bacc", main.Text)
                ' A new book takes the categories from the settings, and Save writes them.
                Assert.Contains("Transfer", Copy(Settings.CategoryCollection))
                Assert.Empty(Deposits(main))
                Dim ck = main.MdiChildren.OfType(Of checking)().Single().userControl(0)
                ' A deposit with an empty description and an amount of 75 is still entered.
                Entry(ck, ck.RDeposit, "", "Income", "75")
                main.SaveToolStripMenuItem.PerformClick()
                Application.DoEvents()
                Assert.True(IO.File.Exists(path))
                ' The book already has a file name, so Save writes to it without any dialog and
                ' Seen stays empty.
                Assert.Empty(d.Seen)
                Assert.Contains("Transfer", Projectserializer.Deserialize(path).CategoryList)
            Finally
                main.Close()
                Restore(Settings.CategoryCollection, categories)
                Restore(Settings.DDescriptionCollection, depositNames)
                Restore(Settings.WDescriptionCollection, withdrawals)
                Settings.Save()
            End Try

        End Using

        ' File Open, with a section open, shows the chosen book in a new window of this program.
        ' The first window keeps its own categories and saves them, whatever the second one's book holds.
        Dim first = IO.Path.Combine(IO.Path.GetTempPath(), "filetests4.bacc")
        IO.File.Delete(first)
        Dim opened As GAccountMain = Nothing
        ' A dialog titled Save gets the filetests4 path; any other file dialog, here Open, gets
        ' the filetests2 book written above.
        Using New Dialogs(Function(f) Dialogs.FileBox(f, If(f.Text.StartsWith("Save"), first, path)))
            Dim main As New GAccountMain
            Try
                Dialogs.WithArguments(AddressOf main.Show)
                Application.DoEvents()
                ' This category is added after the first window opens, so the settings hold it but
                ' the filetests2 book does not.
                Settings.CategoryCollection.Add("Zoo Tickets")
                main.btnOpen.PerformClick()
                Application.DoEvents()
                ' Single also proves that the Open click made exactly one new window.
                opened = Application.OpenForms.OfType(Of GAccountMain)().Single(Function(f) f IsNot main)
                Assert.Contains("filetests2.bacc", opened.Text)
                Assert.Equal({75D}, Deposits(opened))
                ' The user goes back to the first window; the test display has no window manager to send its WM_ACTIVATE.
                GetType(GAccountMain).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {Message.Create(main.Handle, 6, New IntPtr(1), IntPtr.Zero)})
                Application.DoEvents()
                ' The first window has no file name, so Save asks for one and gets first; its
                ' category list must then hold Zoo Tickets.
                main.SaveToolStripMenuItem.PerformClick()
                Application.DoEvents()
                Assert.Contains("Zoo Tickets", Projectserializer.Deserialize(first).CategoryList)
            Finally
                main.Close()
                ' opened stays Nothing if the test fails before the second window is found.
                If opened IsNot Nothing Then opened.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TypingAnEntryMakesCloseAskCancelKeepsTheWindowYesSavesToTheChosenFile()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "filetests3.bacc")
        IO.File.Delete(path)
        ' The first AccountsBook prompt gets Cancel and the second gets Yes; once the queue is
        ' empty, dialogs go to FileBox.
        Dim prompts As New Queue(Of String)({"Cancel", "Yes"})
        Dim main As New GAccountMain
        Using d As New Dialogs(Function(f)
                                   If f.Text = "AccountsBook" AndAlso prompts.Count > 0 Then Return Dialogs.Press(f, prompts.Dequeue())
                                   Return Dialogs.FileBox(f, path)
                               End Function)
            Dialogs.WithArguments(AddressOf main.Show)
            Application.DoEvents()
            Dim ck = main.MdiChildren.OfType(Of checking)().Single().userControl(0)
            ck.RDeposit.PerformClick()
            ' The amount arrives through the box's message path as typed input, not by setting
            ' Text.
            TypeKeys(ck.txtAmount, "60")
            ck.btnEnter.PerformClick()
            ' The first Close is met by the save prompt and Cancel, so the window stays and no
            ' file is written.
            main.Close()
            Application.DoEvents()
            Assert.False(main.IsDisposed)
            Assert.False(IO.File.Exists(path))
            ' The second Close gets Yes and then the file dialog with path, so the book is saved
            ' and the window disposed.
            main.Close()
            Application.DoEvents()
            Assert.True(main.IsDisposed)
            ' Each Close asked once, so two save prompts were recorded.
            Assert.Equal(2, d.Seen.Where(Function(s) s.StartsWith("AccountsBook: Do you want to save")).Count())

            main = New GAccountMain
            Try
                ' Reopening the saved file must show the 60 deposit typed before the close.
                Dialogs.WithArguments(AddressOf main.Show, path)
                Application.DoEvents()
                Assert.Equal({60D}, Deposits(main))
            Finally
                main.Close()
            End Try
        End Using
    End Sub
End Class
