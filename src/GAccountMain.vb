''' <summary>
''' Main window of an accounts book. It hosts child windows for checking, saving, credit cards,
''' bills, budgets, the calendar and an overview, and it loads and saves all of them as one
''' AccountsBook file. On open, DeserializeFile reads the file into ActBook. OpenEachFile then
''' reverses the XOR on the stored login, asks for the password and copies the category and
''' description lists into My.Settings. The Open routines build one tab per saved entry and copy its
''' values into that tab's user control. On save, SaveAsFiles walks the open children, rebuilds
''' ActBook's lists from their tabs, XORs the login fields again and serializes the book.
''' DataChange, gathered from the children by CheckDatachange, decides whether closing asks to save.
''' </summary>
Public Class GAccountMain
    ''' <summary>
    ''' The child windows are kept as fields so that the print, new-tab and currency handlers can
    ''' call whichever one is active. Each Open...Form routine replaces its field with a fresh
    ''' window.
    ''' </summary>
    Private RegularSaving As New RegularSaving
    Private CheckingForm As New checking
    Private CCardfrm As New CCard
    Private BillSchedule As New BillSchedule
    Private MyCashFlow1 As New CashFlow
    Private GoalS As New GoalSetup
    ''' <summary>
    ''' Load and Open call CheckAppointment on this field even when no calendar window was opened,
    ''' so the field is created here and is never Nothing.
    ''' </summary>
    Private Calendar As New AppointmentFrm
    ''' <summary>
    ''' Holds per-year tax and till-now totals. ShowTaxandBiginningToNow inserts each closed year at
    ''' index 0, so entry 0 is the most recently closed year. OpenEachFile replaces the list with
    ''' the book's list.
    ''' </summary>
    Public TaxList As New List(Of DataEntry)
    ''' <summary>
    ''' The user controls of the checking, saving and credit card tabs, one per tab after the first.
    ''' They are handed to every section window before Show and read back after it, so the budget
    ''' and overview windows see every section's accounts.
    ''' </summary>
    Public FreeCheckinguserControl As New List(Of FreeCheckingUserControl)
    Public SavingUserControl As New List(Of RegularSavingUserControl)
    Public CreditUserControl As New List(Of CCardUserControl)
    ''' <summary>
    ''' The budget list and alert amount are read back from the budget window each time it is opened
    ''' or refreshed.
    ''' </summary>
    Public GoalSetupList As List(Of Goal)
    Dim TempGoalRemain As Decimal = 0
    Dim UserGoalAlertAmount As Decimal = 0
    ''' <summary>
    ''' True once ActBook holds a book read from a file or just saved. The section buttons look at
    ''' ActBook's lists only when this is set, because ActBook is Nothing until then.
    ''' </summary>
    Dim CreatActBook As Boolean = False
    ''' <summary>
    ''' Marks unsaved changes. Key presses, the login dialog and CheckDatachange set it, and each
    ''' completed save clears it.
    ''' </summary>
    Dim DataChange As Boolean = False
    ''' <summary>
    ''' Set by the open dialogs only when a file was chosen. The callers test it and then reset it.
    ''' </summary>
    Dim OpenOkay As Boolean = False
    ''' <summary>
    ''' The file name without its folder, shown as the window title and in the closing prompt.
    ''' </summary>
    Dim Fname As String = ""
    ''' <summary>
    ''' Totals across all sections, computed by ShowTaxandBiginningToNow and handed to the overview
    ''' window.
    ''' </summary>
    Dim Tax As Decimal = 0
    Dim DepositTilNow As Decimal = 0
    Dim WithdrawTillNow As Decimal = 0
    ''' <summary>
    ''' The path chosen for opening a book in a new window. It is kept apart from SFilePath so that
    ''' this window's own book stays as it is.
    ''' </summary>
    Dim TempSFilePath As String = ""
    Dim TempFileLocation As String = ""
    ' This window's own categories and descriptions; the settings hold the active window's (WndProc).
    Dim CategoryCollection, DDescriptionCollection, WDescriptionCollection As New Collections.Specialized.StringCollection

    ''' <summary>
    ''' The path the book is read from and written to. FileLocation mirrors it and stays empty until
    ''' the book has a file, which is what the save and open code test.
    ''' </summary>
    Dim SFilePath As String = ""
    ''' <summary>
    ''' The book in memory. It is Nothing until a file is opened or the book is first saved.
    ''' </summary>
    Dim ActBook As AccountsBook
    ''' <summary>
    ''' Set before a save that may need a new AccountsBook. SaveAsFiles makes one only when
    ''' NewSaveAs is False, that is, when the book had no file before the dialog.
    ''' </summary>
    Dim FirstTimeSave As Boolean = False
    ''' <summary>
    ''' OpenSaveDialog sets this to True when FileLocation already held a path, which makes the
    ''' dialog a Save As of a loaded book.
    ''' </summary>
    Dim NewSaveAs As Boolean = False
    Dim FileLocation As String = ""
    ''' <summary>
    ''' The login fields in plain text. They are XORed only on their way into ActBook and are
    ''' reversed right after a book is read.
    ''' </summary>
    Dim UserName As String = ""
    Dim Password As String = ""
    Dim question As String = ""
    Dim answer As String = ""
    ''' <summary>
    ''' False after a refused login on open. Load and Open then stop before any section is shown.
    ''' </summary>
    Dim MatchPassword As Boolean = True
    
    ''' <summary>
    ''' Written into the book as CreateAccount and read back on open.
    ''' </summary>
    Dim CreateUserAccount As Boolean = True
    ''' <summary>
    ''' The date the year counters were first stamped or last reset. When the current year is later,
    ''' Load and Open close the year through ShowTaxandBiginningToNow(True).
    ''' </summary>
    Dim LastYearDate As DateTime
    Dim AlreadySetDate As Boolean = False

    ''' <summary>
    ''' Opens the checking window only when none is open; formIsOpen brings an open one to the
    ''' front. With saved checking accounts the tabs are rebuilt from the book, otherwise an empty
    ''' window is shown. The label, button colors and currency then follow the active child.
    ''' </summary>
    Private Sub ToolStripChecking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripChecking.Click
        If formIsOpen("Checking") = False Then
            If CreatActBook Then
                If ActBook.CheckingList.Count > 0 Then
                    OpenFreeChecking()
                Else
                    OpenCheckingForm()
                End If
            Else
                OpenCheckingForm()
            End If
        End If
        ToolStripName.Text = "My Checking Accounts"
        ChangeButtonColors()
        Call ChangeCurrency()
    End Sub
    ''' <summary>
    ''' Creates a fresh checking window and gives it the three control lists before Show, then takes
    ''' its checking list back so that later windows receive what this one holds. Errors are shown
    ''' with this window's title.
    ''' </summary>
    Sub OpenCheckingForm()

        Try
            CheckingForm = New checking
            CheckingForm.MdiParent = Me
            CheckingForm.Text = "My Checking Accounts"
            CheckingForm.SavingUserControl = SavingUserControl
            CheckingForm.CreditUserControl = CreditUserControl
            CheckingForm.userControl = FreeCheckinguserControl
            CheckingForm.Show()
            FreeCheckinguserControl = CheckingForm.userControl
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as the checking button, using the book's saving list.
    ''' </summary>
    Private Sub ToolStripSaving_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSaving.Click
        If formIsOpen("RegularSaving") = False Then
            If CreatActBook Then
                If ActBook.SavingList.Count > 0 Then
                    OpenRegularSaving()
                Else
                    OpenRegularSavingForm()
                End If
            Else
                OpenRegularSavingForm()
            End If
        End If
        ToolStripName.Text = "My Saving Accounts"
        ChangeButtonColors()
        Call ChangeCurrency()
    End Sub
    ''' <summary>
    ''' Same wiring as OpenCheckingForm. Here the saving list is the window's own UserControl and
    ''' the other two lists are passed alongside it.
    ''' </summary>
    Sub OpenRegularSavingForm()
        Try
            RegularSaving = New RegularSaving
            RegularSaving.MdiParent = Me
            RegularSaving.Text = "My Saving Accounts"
            RegularSaving.UserControl = SavingUserControl
            RegularSaving.FreeCheckinguserControl = FreeCheckinguserControl
            RegularSaving.CreditUserControl = CreditUserControl
            RegularSaving.Show()
            SavingUserControl = RegularSaving.UserControl
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the checking button, using the book's credit card list.
    ''' </summary>
    Private Sub ToolStripCreditCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripCreditCard.Click
        If formIsOpen("CCard") = False Then
            If CreatActBook Then
                If ActBook.CreditCard.Count > 0 Then
                    OpenCreditCard()
                Else
                    OpenCCard()
                End If
            Else
                OpenCCard()
            End If
        End If
        ToolStripName.Text = "My Credit Cards"
        ChangeButtonColors()
        Call ChangeCurrency()
    End Sub
    ''' <summary>
    ''' Same wiring as the other section windows, with the credit card list as the window's own
    ''' userControl.
    ''' </summary>
    Sub OpenCCard()
        Try
            CCardfrm = New CCard
            CCardfrm.MdiParent = Me
            CCardfrm.Text = "My Credit Cards"
            CCardfrm.userControl = CreditUserControl
            CCardfrm.FreeCheckinguserControl = FreeCheckinguserControl
            CCardfrm.SavingUserControl = SavingUserControl
            CCardfrm.Show()
            CreditUserControl = CCardfrm.userControl
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' The bill window is given none of the three control lists.
    ''' </summary>
    Sub OpenBillScheduleForm()
        Try
            BillSchedule = New BillSchedule
            BillSchedule.MdiParent = Me
            BillSchedule.Text = "MY Bill Schedules"
            BillSchedule.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)
        End Try

    End Sub

    Private Sub ToolStripBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBill.Click
        BillScheduleClick()
        ChangeButtonColors()
        Call ChangeCurrency()
    End Sub

    ''' <summary>
    ''' Same pattern as the other sections. Any exception while reading the saved bill list falls
    ''' back to an empty bill window.
    ''' </summary>
    Private Sub BillScheduleClick()
        If formIsOpen("BillSchedule") = False Then
            If CreatActBook Then
                Try
                    If ActBook.BillList.Count > 0 Then
                        OpenBillSchedule()
                    Else
                        OpenBillScheduleForm()
                    End If
                Catch

                    OpenBillScheduleForm()

                End Try
            Else
                OpenBillScheduleForm()
            End If
        End If
        ToolStripName.Text = "My Bill Schedules"
    End Sub
    ''' <summary>
    ''' Adding a tab from the toolbar is limited to the full edition. The lite edition is offered
    ''' the upgrade instead.
    ''' </summary>
    Private Sub ToolStripNewTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripNewTab.Click
        If My.Settings.Fullversion Then
            NewTab()
        Else
            AllFunction.UpgradeFullVersion()
        End If

    End Sub

    ''' <summary>
    ''' Adds a tab to whichever section window is active. The names are compared case-sensitively,
    ''' with the checking form's name in lower case. Any exception, including having no active
    ''' child, is swallowed.
    ''' </summary>
    Sub NewTab()
        Try
            Dim form As Form = Me.ActiveMdiChild
            If form.Name = "checking" Then
                CheckingForm.newTab()
            ElseIf form.Name = "RegularSaving" Then
                RegularSaving.SavingNewTab()

            ElseIf form.Name = "CCard" Then
                CCardfrm.CreditnewTab()
            ElseIf form.Name = "BillSchedule" Then
                BillSchedule.BillNewTab()
            End If
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Searches the MDI children by name without regard to case and brings a match to the front.
    ''' The result stays at its default of False when nothing matches, so the "= False" test in each
    ''' caller both checks for the window and activates it.
    ''' </summary>
    Private Function formIsOpen(ByVal fname As String) As Boolean
        Dim form As Form
        For Each form In Me.MdiChildren
            If UCase(fname) = UCase(form.Name) Then
                formIsOpen = True
                form.Activate()
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Before the first overview window opens, the saved sections, the calendar and the budget
    ''' window are opened, so the overview has every section's controls to read. The overview is
    ''' opened last and ends up active.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripCashflow.Click
        If formIsOpen("CashFlow") = False Then
            OpenSavedSections()
            If formIsOpen("AppointmentFrm") = False Then OpenAppointmentFrm()
            OpenSpendingGoalFrom()
            OpenCashFlowForm()
        End If

        ' Runs on every click, whether or not the overview was just opened, so the overview always
        ' gets the current control lists and fresh totals.
        MyCashFlow1.CheckinguserControl = FreeCheckinguserControl
        MyCashFlow1.SavingUserControl = SavingUserControl
        MyCashFlow1.CreditCardUserControl = CreditUserControl
        ' With False the routine only sums the totals and clears no year counters.
        ShowTaxandBiginningToNow(False)
        MyCashFlow1.Tax = Tax
        MyCashFlow1.CTotalDepositBN = DepositTilNow
        MyCashFlow1.CTotalWithdrawBN = WithdrawTillNow
        MyCashFlow1.TaxList = TaxList

        ' LoadALL runs again only when a checking, saving or credit card window is open. A newly
        ' created overview has already loaded once in OpenCashFlowForm.
        If CheckFrmExit() Then MyCashFlow1.LoadALL()
        ChangeButtonColors()
        ToolStripName.Text = "Overview"
        Call ChangeCurrency()
    End Sub
    ' Opens each section of the book that is saved and not open yet.
    Private Sub OpenSavedSections()
        ' Works only with a book loaded. ISFormOPen is used because, unlike formIsOpen, it does
        ' not activate the window it finds.
        If CreatActBook Then
            If ISFormOPen("Checking") = False Then
                If ActBook.CheckingList.Count > 0 Then
                    OpenFreeChecking()
                End If
            End If
            If ISFormOPen("RegularSaving") = False Then
                If ActBook.SavingList.Count > 0 Then
                    OpenRegularSaving()
                End If
            End If
            If ISFormOPen("CCard") = False Then
                If ActBook.CreditCard.Count > 0 Then
                    OpenCreditCard()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' True as soon as any checking, saving or credit card window is found among the children.
    ''' </summary>
    Private Function CheckFrmExit() As Boolean
        Dim form As Form
        For Each form In Me.MdiChildren
            If UCase("Checking") = UCase(form.Name) Then
                Return True
            End If
            If UCase("CCard") = UCase(form.Name) Then
                Return True
            End If
            If UCase("RegularSaving") = UCase(form.Name) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Compares names without regard to case, like formIsOpen, but leaves the found window where it
    ''' is.
    ''' </summary>
    Private Function ISFormOPen(ByVal FormName As String) As Boolean
        Dim form As Form
        For Each form In Me.MdiChildren
            If UCase(FormName) = UCase(form.Name) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' The new overview gets the three control lists before Show and then loads all sections once.
    ''' </summary>
    Sub OpenCashFlowForm()
        Try
            MyCashFlow1 = New CashFlow
            MyCashFlow1.MdiParent = Me
            MyCashFlow1.CheckinguserControl = FreeCheckinguserControl
            MyCashFlow1.SavingUserControl = SavingUserControl
            MyCashFlow1.CreditCardUserControl = CreditUserControl
            MyCashFlow1.Text = "Overview"
            MyCashFlow1.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)
        End Try
        MyCashFlow1.LoadALL()
    End Sub
    Private Sub PrintPreviewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem1.Click
        Dim form As Form = Me.ActiveMdiChild
        If form IsNot Nothing Then
            If form.Name = "checking" Then
                CheckingForm.userControl(CheckingForm.TabControl1.SelectedIndex - 1).PPreview()
            ElseIf form.Name = "RegularSaving" Then
                RegularSaving.UserControl(RegularSaving.TabControl1.SelectedIndex - 1).PPreview()
            ElseIf form.Name = "CCard" Then
                CCardfrm.userControl(CCardfrm.TabControl1.SelectedIndex - 1).PPreview()
            ElseIf form.Name = "BillSchedule" Then
                BillSchedule.userControl(BillSchedule.TabControl1.SelectedIndex - 1).PPreview()
            ElseIf form.Name = "CashFlow" Then
                MyCashFlow1.PPreview()
            ElseIf form.Name = "AppointmentFrm" Then
                Calendar.PPreview()
            ElseIf form.Name = "GoalSetup" Then
                GoalS.PPreview()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same dispatch and tab-to-control mapping as print preview, but this handler prints.
    ''' </summary>
    Private Sub PrintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        Dim form As Form = Me.ActiveMdiChild
        If form IsNot Nothing Then
            If form.Name = "checking" Then
                CheckingForm.userControl(CheckingForm.TabControl1.SelectedIndex - 1).PPrint()
            ElseIf form.Name = "RegularSaving" Then
                RegularSaving.UserControl(RegularSaving.TabControl1.SelectedIndex - 1).PPrint()
            ElseIf form.Name = "CCard" Then
                CCardfrm.userControl(CCardfrm.TabControl1.SelectedIndex - 1).PPrint()
            ElseIf form.Name = "BillSchedule" Then
                BillSchedule.userControl(BillSchedule.TabControl1.SelectedIndex - 1).PPrint()
            ElseIf form.Name = "CashFlow" Then
                MyCashFlow1.PPrint()
            ElseIf form.Name = "AppointmentFrm" Then
                Calendar.PPrint()
            ElseIf form.Name = "GoalSetup" Then
                GoalS.PPrint()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cuts off everything up to the last backslash, so C:\Books\home.bacc gives home.bacc. With no
    ''' backslash, LastIndexOf returns -1 and Remove(0, 0) leaves the path unchanged.
    ''' </summary>
    Private Sub ShowName()
        Fname = SFilePath
        Dim I As Integer = Fname.LastIndexOf("\")
        Fname = Fname.Remove(0, I + 1)
        Me.Text = Fname
        

    End Sub
    
    ''' <summary>
    ''' The children are polled only while no change has been seen yet. Cancel in the prompt keeps
    ''' the window open, No closes without saving, and Yes saves to the known file or asks for one
    ''' first.
    ''' </summary>
    Private Sub GAccountMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim a As DialogResult
        If DataChange = False Then
            CheckDatachange()
        End If

        If DataChange Then
            a = MessageBox.Show("Do you want to save " & Fname & " ?", "AccountsBook", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If a = DialogResult.Cancel Then
                e.Cancel = True

            ElseIf a = DialogResult.Yes Then
                If FileLocation <> "" Then
                    SaveAsFiles()
                    DataChange = False
                Else
                    ' Setting FirstTimeSave before the dialog lets SaveAsFiles create the book
                    ' object when this window has none. A cancelled dialog leaves FileLocation
                    ' empty and keeps the window open so nothing is lost.
                    FirstTimeSave = True
                    OpenSaveDialog()
                    If FileLocation = "" Then
                        e.Cancel = True
                    Else
                        SaveAsFiles()

                    End If
                End If
            End If

        End If
    End Sub 'end of form closing

    ' The active window's categories and descriptions go into the settings, on WM_ACTIVATE rather than Activated: Mono
    ' raises no Activated for the window that File Open showed a second book from, as it still counts it active.
    Protected Overrides Sub WndProc(ByRef m As Message)
        ' The low word of WParam is the activation state, and zero means the window is being
        ' deactivated. So only activation copies this window's lists into the settings, which
        ' every window of the process shares.
        If m.Msg = &H6 AndAlso (m.WParam.ToInt64 And &HFFFF) <> 0 Then
            My.Settings.CategoryCollection = CategoryCollection
            My.Settings.DDescriptionCollection = DDescriptionCollection
            My.Settings.WDescriptionCollection = WDescriptionCollection
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Any key press that reaches this window marks the book as changed. Edits inside the children
    ''' are found by CheckDatachange instead.
    ''' </summary>
    Private Sub GAccountMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        DataChange = True
    End Sub


    ''' <summary>
    ''' A new option window is built before the check and dropped if one is already open; formIsOpen
    ''' then brings the open one to the front.
    ''' </summary>
    Private Sub btnOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOption.Click
        Dim GoptionForm As New GOptionForm
        If formIsOpen("GOptionForm") Then Exit Sub
        GoptionForm.MdiParent = Me
        GoptionForm.Show()
    End Sub

    Private Sub ToolStripGoal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGoal.Click
        OpenSpendingGoalFrom()
        ChangeButtonColors()
        Call ChangeCurrency()
    End Sub
    ''' <summary>
    ''' The first branch builds the budget window, gives it the control lists, lets it gather the
    ''' sections' data and hands it the saved goals. When the window is already open, it refreshes
    ''' the lists, the data and the category box. Both branches read the goal list and alert amount
    ''' back and finish with Showall.
    ''' </summary>
    Private Sub OpenSpendingGoalFrom()
        If formIsOpen("GoalSetup") = False Then
            ' As in the full edition, Budgets count the saved sections, which the lite edition opens only on request.
            If My.Settings.Fullversion = False Then OpenSavedSections()
            GoalS = New GoalSetup
            GoalS.MdiParent = Me
            GoalS.FreeCheckinguserControl = FreeCheckinguserControl
            GoalS.SavingUserControl = SavingUserControl
            GoalS.CreditUserControl = CreditUserControl
            ' This call comes after the three list assignments in both branches, so it sees the
            ' current control lists.
            GoalS.GetDataFromCheckingSavingCreditCard()
            If CreatActBook Then
                ' A book whose goal list is Nothing leaves the window's defaults. The alert switch
                ' goes into the shared settings, and SaveAsFiles reads it back from there into the
                ' book.
                If ActBook.GoalList.GoalsList IsNot Nothing Then
                    GoalS.GoalSetupList = ActBook.GoalList.GoalsList
                    GoalS.AlertAmount = ActBook.GoalList.AlertAmount
                    My.Settings.Alert = ActBook.GoalList.AlertBoolean
                End If
            End If

            GoalS.Show()

            ' Read back after Show so that the main window holds the list the budget window uses.
            GoalSetupList = GoalS.GoalSetupList
            UserGoalAlertAmount = GoalS.AlertAmount
        Else
            GoalS.FreeCheckinguserControl = FreeCheckinguserControl
            GoalS.SavingUserControl = SavingUserControl
            GoalS.CreditUserControl = CreditUserControl
            GoalS.GetDataFromCheckingSavingCreditCard()

            With GoalS
                ' load Category CollectionN
                Dim CB As ComboBox = .CBCategory
                ' The window's category combo box is passed to AddCategoryCollectionToComboBox to
                ' be refilled and is then assigned back.
                AddCategoryCollectionToComboBox(CB)
                .CBCategory = CB
            End With
            GoalSetupList = GoalS.GoalSetupList
            UserGoalAlertAmount = GoalS.AlertAmount

        End If
        ToolStripName.Text = "My Budgets"
        GoalS.Showall()
    End Sub

    Private Sub ToolStripCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripCalendar.Click
        If formIsOpen("AppointmentFrm") = False Then
            OpenAppointmentFrm()
        End If
        ToolStripName.Text = "My Calendar"
        ChangeButtonColors()
    End Sub
    ''' <summary>
    ''' Saved appointments and their history are handed over only when the book has them.
    ''' CheckAppointment runs after Show, on the new window.
    ''' </summary>
    Sub OpenAppointmentFrm()
        Try
            Calendar = New AppointmentFrm
            Calendar.MdiParent = Me
            Calendar.Text = "My Calendar"
            If CreatActBook Then

                If ActBook.AppointmentList IsNot Nothing Then
                    Calendar.AppointmentL = ActBook.AppointmentList
                End If
                If ActBook.HistAppointment IsNot Nothing Then
                    Calendar.HistoryApp = ActBook.HistAppointment
                End If
            End If
            Calendar.Show()
            Calendar.CheckAppointment()


        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites a text file, replacing every requireAdministrator with asInvoker. The whole file is
    ''' read into zResult and the reader is closed before a writer opens the same path; the writer
    ''' could not open the file while the reader still held it.
    ''' </summary>
    Private Sub EditFile(ByVal FL As String)
        Dim Ecount As Integer
        Dim zResult() As String
        ReDim zResult(0 To 100)
        Dim Line As String
        Dim myFile As System.IO.StreamReader = System.IO.File.OpenText(FL)
        Ecount = 0
        Do While myFile.Peek <> -1 ' while not end of file
            Line = myFile.ReadLine()
            If Line.Contains("requireAdministrator") Then
                Line = Line.Replace("requireAdministrator", "asInvoker")
                zResult(Ecount) = Line
                Ecount += 1
            Else
                zResult(Ecount) = Line
                Ecount += 1
            End If
        Loop
        myFile.Close()


        Dim SW As New System.IO.StreamWriter(FL)
        Dim I As Integer
        For I = 0 To Ecount Step 1
            SW.WriteLine(zResult(I))
        Next
        SW.Flush()
        SW.Close()
    End Sub
    Private Sub GAccountMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' OpenWebpage is a one-time flag. The first start after it was set opens one page and runs
        ' UpgradeFullVersion, then clears and saves the flag, so later starts open the other page.
        If My.Settings.OpenWebpage Then
            Process.Start("http://software-vendor.example/ThanksBAL.php")
            UpgradeFullVersion()
            My.Settings.OpenWebpage = False
            My.Settings.Save()
        Else
            Process.Start("http://software-vendor.example")
        End If
        ' Fetches a notice text for lbAlert. Failures there are ignored.
        CustomerAlert()
        ' The currency menu shows the saved choice: Currency True ticks the US item, False ticks
        ' the other.
        If My.Settings.Currency = True Then
            USToolStripMenuItem.Checked = True
        Else
            OtherCountriesNoCurrencyToolStripMenuItem.Checked = True
        End If

        ' A window File Open starts has its file already; the command line is for the first one.
        If FileLocation = "" Then
            ' Each non-empty argument overwrites the one before it, so the last argument names the
            ' file.
            For Each arg As String In My.Application.CommandLineArgs
                Try
                    If arg <> "" Then
                        FileLocation = arg
                    End If
                Catch

                End Try
            Next
        End If

        ' The category list starts from this window's own collection. The settings now hold that
        ' collection, so these Adds extend this window's list with what AddCategoryToList
        ' supplies.
        Dim temList As New List(Of String)
        AddCategoryToList(temList)
        
        My.Settings.CategoryCollection = CategoryCollection
        
        For I As Integer = 0 To temList.Count - 1
            My.Settings.CategoryCollection.Add(temList(I))
        Next
        My.Settings.DDescriptionCollection = DDescriptionCollection
        My.Settings.WDescriptionCollection = WDescriptionCollection
        ' A file named on the command line, or set by the window that started this one, is read,
        ' unlocked and named in the title before any section opens.
        If FileLocation <> "" Then
            SFilePath = FileLocation
            DeserializeFile()
            OpenEachFile()
            ShowName()

        End If
        ' After a refused login the window stays empty, because OpenEachFile has already dropped
        ' the book.
        If MatchPassword = False Then


            Exit Sub
        End If

        ' The first overview call opens the saved sections, so the year close below finds their
        ' controls among the children. The second call, after the year check, recalculates the
        ' overview with the reset totals.
        If My.Settings.Fullversion Then ToolStripButton3_Click(sender, e)
        If AlreadySetDate Then
            Dim tempDate As Date = Now
            ' The year closes when the current year number is higher than the stored one, for
            ' example stored year N and current year N+1. The year counters are then totalled into
            ' TaxList and cleared.
            If tempDate.Year > LastYearDate.Year Then
                ' On a one-line If, all three calls after Then are conditional, so only the lite
                ' edition opens the sections here.
                If My.Settings.Fullversion = False Then OpenFreeChecking() : OpenRegularSaving() : OpenCreditCard()
                ShowTaxandBiginningToNow(True)
                ' Setting AlreadySetDate to False makes the next save stamp a new LastYearDate
                ' into the book.
                AlreadySetDate = False
                LastYearDate = Now
            End If
        End If
        If My.Settings.Fullversion Then ToolStripButton3_Click(sender, e)
        ' Bill reminders and the calendar check come last, after the sections have been loaded.
        CheckDueDate()
        Calendar.CheckAppointment()
        ' The lite edition starts on the checking window.
        If My.Settings.Fullversion = False Then
            ToolStripChecking_Click(sender, e)

        End If
    End Sub

    ''' <summary>
    ''' Without a file this asks for one first. OpenSaveDialog has already set NewSaveAs from the
    ''' empty FileLocation, so SaveAsFiles still makes a fresh book if the dialog returned a path.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If FileLocation = "" Then
            OpenSaveDialog()
            FirstTimeSave = True
        End If
        SaveAsFiles()
        If SFilePath <> "" Then
            ShowName()
        End If

    End Sub
    ''' <summary>
    ''' NewSaveAs records whether the book had a file before this dialog. A cancel or a dialog error
    ''' leaves SFilePath and FileLocation as they were.
    ''' </summary>
    Private Sub OpenSaveDialog()
        If FileLocation <> "" Then
            NewSaveAs = True
        Else
            NewSaveAs = False
        End If
        Try
            SaveFileDialog1.Title = "Save BookAccounts Document"
            SaveFileDialog1.Filter = "BookAccounts Documents (*.bacc)|*.bacc"
            If SaveFileDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
        Catch ex As Exception
            Exit Sub

        End Try
        SFilePath = SaveFileDialog1.FileName
        FileLocation = SFilePath
    End Sub
    Private Sub SaveAsFiles()
        ' With no path nothing is written; this is how a cancelled save dialog ends.
        If SFilePath = "" Then
            Exit Sub
        End If
        ' A new book object is made only when the window had no file before the dialog. Save As on
        ' a loaded book keeps ActBook and writes it to the new path.
        If FirstTimeSave Then
            If NewSaveAs = False Then
                ActBook = New AccountsBook
                FirstTimeSave = False
            Else

            End If
        End If

        ' The first save stamps the year start. After a year close AlreadySetDate is False again,
        ' so the next save moves the stamp to now.
        If AlreadySetDate = False Then
            LastYearDate = Now
            AlreadySetDate = True
            ActBook.LastYearDate = LastYearDate
            ActBook.AlreadySetDate = AlreadySetDate
            ActBook.SaveDate = Now

        End If

        ' Add CategoryCollection to ActBook
        If ActBook.CategoryList IsNot Nothing Then
            ' Each of the three string lists is cleared or created and then refilled from the
            ' settings, which hold the active window's collections.
            ActBook.CategoryList.Clear()
        Else
            Dim CategoryL As New List(Of String)
            ActBook.CategoryList = CategoryL
        End If
        ' Items are copied one by one. A Nothing settings collection leaves the book's list empty
        ' rather than Nothing.
        If My.Settings.CategoryCollection IsNot Nothing Then
            For I As Integer = 0 To My.Settings.CategoryCollection.Count - 1
                ActBook.CategoryList.Add(My.Settings.CategoryCollection.Item(I))
            Next
        End If

        'Add deposit descriptionto actbook 

        If ActBook.DepositDecriptionList IsNot Nothing Then
            ActBook.DepositDecriptionList.Clear()
        Else
            Dim DepositDescriptionL As New List(Of String)
            ActBook.DepositDecriptionList = DepositDescriptionL
        End If
        If My.Settings.DDescriptionCollection IsNot Nothing Then
            For I As Integer = 0 To My.Settings.DDescriptionCollection.Count - 1

                ActBook.DepositDecriptionList.Add(My.Settings.DDescriptionCollection.Item(I))

            Next
        End If


        If ActBook.WithdrawDescriptionList IsNot Nothing Then
            ActBook.WithdrawDescriptionList.Clear()
        Else
            Dim WithdrawDescriptionL As New List(Of String)
            ActBook.WithdrawDescriptionList = WithdrawDescriptionL
        End If
        If My.Settings.WDescriptionCollection IsNot Nothing Then
            For I As Integer = 0 To My.Settings.WDescriptionCollection.Count - 1
                ActBook.WithdrawDescriptionList.Add(My.Settings.WDescriptionCollection.Item(I))
            Next
        End If

        ' Each open child rewrites only its own part of the book. A section whose window is closed
        ' keeps what the book already held, so a file opened without showing every section loses
        ' nothing.
        Dim form As Form
        For Each form In Me.MdiChildren
            If UCase("CCard") = UCase(form.Name) Then ' A..Z
                Dim Ccardform As CCard
                Ccardform = form
                ' Tab Num+1 carries the title of control Num, because the first tab has no
                ' control.
                ActBook.CreditCard.Clear()
                For Num As Integer = 0 To Ccardform.userControl.Count - 1
                    Dim CCdata As New CreditCardData
                    CCdata.TotalCreditLine = Ccardform.userControl(Num).RTotalCreditLine
                    CCdata.CashAceesLine = Ccardform.userControl(Num).RCashAccessLine
                    CCdata.PreviousBalance = Ccardform.userControl(Num).PreviousBalance
                    CCdata.TotalPurchase = Ccardform.userControl(Num).TotalPurchase
                    CCdata.TotalCharge = Ccardform.userControl(Num).TotalCharge
                    CCdata.AvialableCredit = Ccardform.userControl(Num).RAvialableCredit
                    CCdata.Title = Ccardform.TabControl1.TabPages(Num + 1).Text
                    CCdata.date1 = Ccardform.userControl(Num).txtBeginDate.Text
                    CCdata.HistoryCategory = Ccardform.userControl(Num).HistoryCategory
                    CCdata.HistoryQueue = Ccardform.userControl(Num).HistoryQueue

                    CCdata.TxtTotalCreditLine = Ccardform.userControl(Num).txtTotalCreditLine.Text
                    CCdata.TxtCashAccessLine = Ccardform.userControl(Num).txtCashAccessLine.Text
                    CCdata.TxtPreviousBalance = Ccardform.userControl(Num).txtBeginingDebt.Text
                    CCdata.TxtTotalPurchase = Ccardform.userControl(Num).txtTotalPurchaseAndCash.Text
                    CCdata.TxtTotalCharge = Ccardform.userControl(Num).txtServiceCharge.Text
                    CCdata.date1 = Ccardform.userControl(Num).txtBeginDate.Text

                    'Add DataEntrier into CCdata.DataEntries 
                    CCdata.DataEntries = Ccardform.userControl(Num).DataEnties

                    'Add Fee entries into Fee List
                    CCdata.FeeEntries = Ccardform.userControl(Num).FeeEntries

                    'Add History into CCdata.PostHistory
                    CCdata.PostHistory = Ccardform.userControl(Num).HistoryList

                    CCdata.txtAvialableCredit = Ccardform.userControl(Num).txtAvailableCredit.Text
                    CCdata.Tax = Ccardform.userControl(Num).WithdrawTax
                    CCdata.LastYearTax = Ccardform.userControl(Num).LastYearTax
                    CCdata.TotalDepositTillNow = Ccardform.userControl(Num).DepositAmountTillNow
                    CCdata.TotalWithdrawTilNow = Ccardform.userControl(Num).WithdrawAmountTillNow
                    ' One CreditCardData is added per control, in tab order, matching the order
                    ' OpenCreditCard restores.
                    ActBook.CreditCard.Add(CCdata)

                Next

            End If

            If UCase("RegularSaving") = UCase(form.Name) Then ' A..Z
                Dim SavingForm As RegularSaving
                SavingForm = form
                ActBook.SavingList.Clear()
                For Num As Integer = 0 To SavingForm.UserControl.Count - 1
                    Dim SAVING As New CheckingData
                    ' An empty beginning balance is skipped, which keeps the value a new
                    ' CheckingData starts with.
                    If SavingForm.UserControl(Num).txtBeginningBalance.Text <> "" Then

                        SAVING.BeginingBalance = SavingForm.UserControl(Num).txtBeginningBalance.Text

                    End If
                    SAVING.Title = SavingForm.TabControl1.TabPages(Num + 1).Text
                    SAVING.DepositList = SavingForm.UserControl(Num).DepositList
                    SAVING.WithdrawList = SavingForm.UserControl(Num).WithdrawList
                    SAVING.SavingHistory = SavingForm.UserControl(Num).HistoryList
                    SAVING.HistoryCategory = SavingForm.UserControl(Num).HistoryCategory
                    SAVING.HistoryQueue = SavingForm.UserControl(Num).HistoryQueue
                    SAVING.InterestList = SavingForm.UserControl(Num).InterestEarnedList
                    SAVING.TotalWithdrawl = SavingForm.UserControl(Num).YeartoDateWithdraw
                    SAVING.TotalDeposit = SavingForm.UserControl(Num).YeartoDateDeposit
                    SAVING.TotalInterest = SavingForm.UserControl(Num).YeartoDateInterest
                    SAVING.Date1 = SavingForm.UserControl(Num).Bdate.Text
                    SAVING.Tax = SavingForm.UserControl(Num).WithdrawTax
                    SAVING.LastYearTax = SavingForm.UserControl(Num).LastYearTax
                    SAVING.TotalDepositTillNow = SavingForm.UserControl(Num).DepositAmountTillNow
                    SAVING.TotalWithdrawTilNow = SavingForm.UserControl(Num).WithdrawAmounttillNow
                    ActBook.SavingList.Add(SAVING)

                Next

            End If


            ' The checking accounts are stored with the same data type as the saving accounts,
            ' CheckingData, but use the checking control's own field names.
            If UCase("Checking") = UCase(form.Name) Then ' A..Z
                Dim CheckingForm As checking
                CheckingForm = form
                ActBook.CheckingList.Clear()
                For Num As Integer = 0 To CheckingForm.userControl.Count - 1
                    Dim CheckingData As New CheckingData
                    CheckingData.Title = CheckingForm.TabControl1.TabPages(Num + 1).Text
                    
                    If CheckingForm.userControl(Num).txtBB.Text <> "" Then
                        CheckingData.BeginingBalance = CheckingForm.userControl(Num).txtBB.Text
                    End If
                    CheckingData.HistoryCategory = CheckingForm.userControl(Num).HistoryCategory
                    CheckingData.HistoryQueue = CheckingForm.userControl(Num).HistoryQueue

                    CheckingData.DepositList = CheckingForm.userControl(Num).DepositDataEnties
                    CheckingData.WithdrawList = CheckingForm.userControl(Num).WithdrawDataeEnties
                    CheckingData.HistoryList = CheckingForm.userControl(Num).HistoryList
                    CheckingData.TotalWithdrawl = CheckingForm.userControl(Num)._TotalWithdraw
                    CheckingData.TotalDeposit = CheckingForm.userControl(Num)._TotalDeposit
                    CheckingData.Date1 = CheckingForm.userControl(Num).BeginDate.Text
                    CheckingData.Tax = CheckingForm.userControl(Num).WithdrawTax
                    CheckingData.LastYearTax = CheckingForm.userControl(Num).LastYearTax
                    CheckingData.TotalDepositTillNow = CheckingForm.userControl(Num).DepositAmountTillNow
                    CheckingData.TotalWithdrawTilNow = CheckingForm.userControl(Num).WithdrawAmountTillNow
                    ActBook.CheckingList.Add(CheckingData)

                Next

            End If

            If UCase("BillSchedule") = UCase(form.Name) Then ' A..Z
                Dim bill As BillSchedule

                bill = form
                ' For each tab, only the title and the control's bill list are kept.
                ActBook.BillList.Clear()
                For Num As Integer = 0 To bill.userControl.Count - 1
                    Dim billdata As New BillScheduleData
                    billdata.Title = bill.TabControl1.TabPages(Num + 1).Text
                    billdata.BillSchedule = bill.userControl(Num).Bill
                    ActBook.BillList.Add(billdata)
                Next

            End If
            ' The goal list and alert come from the open budget window. ActBook.GoalList is used
            ' as it is, so it has to exist before this point.
            If UCase("GoalSetup") = UCase(form.Name) Then ' A..Z
                Dim GoalList As GoalSetup
                GoalList = form
                ActBook.GoalList.GoalsList = GoalList.GoalSetupList
                ActBook.GoalList.AlertAmount = GoalList.AlertAmount
                ActBook.GoalList.AlertBoolean = My.Settings.Alert

            End If
            If UCase("AppointmentFrm") = UCase(form.Name) Then
                Dim AppointmentL As AppointmentFrm
                AppointmentL = form
                ActBook.AppointmentList = AppointmentL.AppointmentL
                ActBook.HistAppointment = AppointmentL.HistoryApp
            End If

        Next

        ' The login is XORed into local strings, so the plain values in the fields stay usable
        ' after the save.
        Dim EncUserName As String = ""
        Dim EncPassword As String = ""
        Dim EncQuestion As String = ""
        Dim EncAnswer As String = ""

        EncryptString(1, UserName, EncUserName)
        ActBook.userName = EncUserName

        EncryptString(1, Password, EncPassword)
        ActBook.password = EncPassword

        EncryptString(1, question, EncQuestion)
        ActBook.question = EncQuestion

        EncryptString(1, answer, EncAnswer)
        ActBook.answer = EncAnswer

        ActBook.CreateAccount = CreateUserAccount
      
        ' Serialize writes the whole book to SFilePath. Afterwards CreatActBook lets the section
        ' buttons read from the book, and DataChange is cleared.
        Projectserializer.Serialize(Me.SFilePath, ActBook)
        CreatActBook = True
        DataChange = False

    End Sub

    ''' <summary>
    ''' Opens into this window: the chosen path goes into SFilePath and FileLocation. A cancel
    ''' leaves OpenOkay as it was.
    ''' </summary>
    Private Sub OpenOpenDialog()
        OpenFileDialog1.Title = "Open BookAccounts Document"
        OpenFileDialog1.Filter = "BookAccounts Documents (*.bacc)|*.bacc"
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If
        SFilePath = OpenFileDialog1.FileName
        FileLocation = SFilePath
        OpenOkay = True
    End Sub
    ''' <summary>
    ''' Opens into a new window: only the Temp paths change, and this window's own book is left
    ''' alone.
    ''' </summary>
    Private Sub OpenOpenDialog1()
        OpenFileDialog1.Title = "Open BookAccounts Document"
        OpenFileDialog1.Filter = "BookAccounts Documents (*.bacc)|*.bacc"
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If
        TempSFilePath = OpenFileDialog1.FileName
        TempFileLocation = TempSFilePath
        OpenOkay = True
    End Sub
    ''' <summary>
    ''' An empty path does nothing. A path to a missing file leaves a fresh empty book and does not
    ''' set CreatActBook. Otherwise the file replaces ActBook and the book is marked as loaded.
    ''' </summary>
    Private Sub DeserializeFile()
        If SFilePath = "" Then
            Exit Sub
        End If

        ActBook = New AccountsBook
        If System.IO.File.Exists(SFilePath) = False Then
            Exit Sub
        End If

        ActBook = Projectserializer.Deserialize(Me.SFilePath)
        FileLocation = SFilePath
        CreatActBook = True
    End Sub

    Private Sub OpenEachFile()

        Dim form As Form
        ' The children of a previous book are closed before this one is shown.
        If SFilePath <> "" Then
            For Each form In Me.MdiChildren
                form.Close()

            Next
        End If

        ' EncryptString undoes itself, because its seed runs 1, 0, 2, 1, 5 by position whatever
        ' the text. XORing the stored text again therefore gives the plain login, which is also
        ' written back into ActBook.
        EncryptString(1, ActBook.userName, UserName)
        ActBook.userName = UserName
        EncryptString(1, ActBook.password, Password)
        ActBook.password = Password
        EncryptString(1, ActBook.question, question)
        ActBook.question = question
        EncryptString(1, ActBook.answer, answer)
        ActBook.answer = answer
        ' The password is asked for here, before any section of the book is shown.
        CheckLogin()
       
        ' A refused login drops the book, the paths and the login fields, leaving the window as if
        ' no file had been opened.
        If MatchPassword = False Then
            ActBook = New AccountsBook
            SFilePath = ""
            FileLocation = ""
            UserName = ""
            Password = ""
            question = ""
            answer = ""

            Exit Sub
        End If
        CreateUserAccount = ActBook.CreateAccount


        ' The save date, year stamp and tax history are taken from the book before any section
        ' opens, so the year check in Load and Open compares against the stored year.
        My.Settings.SaveDate = ActBook.SaveDate
        LastYearDate = ActBook.LastYearDate
        AlreadySetDate = ActBook.AlreadySetDate
        TaxList = ActBook.TaxList

        ' Each book list refills the matching settings collection in place, and that collection is
        ' this window's own. A Nothing list in the book leaves the current collection as it is.
        If ActBook.CategoryList IsNot Nothing Then
            My.Settings.CategoryCollection.Clear()
            For I As Integer = 0 To ActBook.CategoryList.Count - 1
                My.Settings.CategoryCollection.Add(ActBook.CategoryList(I))
            Next
        End If

        If ActBook.DepositDecriptionList IsNot Nothing Then
            My.Settings.DDescriptionCollection.Clear()
            For I As Integer = 0 To ActBook.DepositDecriptionList.Count - 1

                My.Settings.DDescriptionCollection.Add(ActBook.DepositDecriptionList(I))

            Next
        End If

        If ActBook.WithdrawDescriptionList IsNot Nothing Then
            My.Settings.WDescriptionCollection.Clear()
            For I As Integer = 0 To ActBook.WithdrawDescriptionList.Count - 1
                My.Settings.WDescriptionCollection.Add(ActBook.WithdrawDescriptionList(I))
            Next
        End If

    End Sub

    Private Sub OpenFreeChecking()

        If ActBook.CheckingList.Count > 0 Then

            If formIsOpen("Checking") = False Then OpenCheckingForm()
            ' The cast relies on the checking window being the active child, which formIsOpen or
            ' OpenCheckingForm has just made it.
            Dim form As Form = Me.ActiveMdiChild
            Dim CheckingForm As checking = form

            ' For example, 3 saved accounts need 4 tabs, so newTab runs until there are 4. Surplus
            ' tabs are removed one at a time from the selected tab while MouseOnTab is False, and
            ' the flag is restored afterwards.
            If CheckingForm.TabControl1.TabCount < ActBook.CheckingList.Count + 1 Then
                Do While CheckingForm.TabControl1.TabPages.Count < ActBook.CheckingList.Count + 1
                    CheckingForm.newTab()
                Loop
            Else
                CheckingForm.MouseOnTab = False
                Do While CheckingForm.TabControl1.TabCount > ActBook.CheckingList.Count + 1
                    CheckingForm.TabControl1.TabPages.RemoveAt(CheckingForm.TabControl1.SelectedIndex)
                    CheckingForm.TabControl1.SelectedIndex = CheckingForm.TabControl1.TabCount - 1
                Loop
                CheckingForm.MouseOnTab = True
            End If

            For I As Integer = 0 To ActBook.CheckingList.Count - 1

                ' The text boxes get currency-formatted amounts while the fields keep the raw
                ' values. ConnectDataGrid comes last, after every list has been set.
                CheckingForm.userControl(I).txtBB.Text = FormatCurrency(ActBook.CheckingList(I).BeginingBalance)
                CheckingForm.userControl(I).txttotalDepositUntilNow.Text = FormatCurrency(ActBook.CheckingList(I).TotalDeposit)
                CheckingForm.userControl(I).txtTotalWithdrawUntilNow.Text = FormatCurrency(ActBook.CheckingList(I).TotalWithdrawl)
                CheckingForm.userControl(I)._BBalance = ActBook.CheckingList(I).BeginingBalance
                CheckingForm.userControl(I).DepositDataEnties = ActBook.CheckingList(I).DepositList
                CheckingForm.userControl(I).WithdrawDataeEnties = ActBook.CheckingList(I).WithdrawList
                CheckingForm.userControl(I).HistoryList = ActBook.CheckingList(I).HistoryList
                CheckingForm.userControl(I).HistoryQueue = ActBook.CheckingList(I).HistoryQueue
                CheckingForm.userControl(I).HistoryCategory = ActBook.CheckingList(I).HistoryCategory
                CheckingForm.userControl(I).BeginDate.Text = ActBook.CheckingList(I).Date1
                CheckingForm.userControl(I)._TotalDeposit = ActBook.CheckingList(I).TotalDeposit
                CheckingForm.userControl(I)._TotalWithdraw = ActBook.CheckingList(I).TotalWithdrawl
                CheckingForm.TabControl1.TabPages(I + 1).Text = ActBook.CheckingList(I).Title
                CheckingForm.userControl(I).Title = ActBook.CheckingList(I).Title
                CheckingForm.userControl(I).WithdrawTax = ActBook.CheckingList(I).Tax
                CheckingForm.userControl(I).LastYearTax = ActBook.CheckingList(I).LastYearTax
                CheckingForm.userControl(I).WithdrawAmountTillNow = ActBook.CheckingList(I).TotalWithdrawTilNow
                CheckingForm.userControl(I).DepositAmountTillNow = ActBook.CheckingList(I).TotalDepositTillNow
                CheckingForm.userControl(I).ConnectDataGrid()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same tab-count matching as OpenFreeChecking, for the credit card window.
    ''' </summary>
    Private Sub OpenCreditCard()
        If ActBook.CreditCard.Count > 0 Then
            If formIsOpen("CCard") = False Then OpenCCard()

            Dim form As Form = Me.ActiveMdiChild
            Dim Ccardform As CCard = form

            If Ccardform.TabControl1.TabCount < ActBook.CreditCard.Count + 1 Then
                Do While Ccardform.TabControl1.TabPages.Count < ActBook.CreditCard.Count + 1
                    Ccardform.CreditnewTab()
                Loop
            Else
                Ccardform.MouseOnTab = False
                Do While Ccardform.TabControl1.TabCount > ActBook.CreditCard.Count + 1
                    Ccardform.TabControl1.TabPages.RemoveAt(Ccardform.TabControl1.SelectedIndex)
                    Ccardform.TabControl1.SelectedIndex = Ccardform.TabControl1.TabCount - 1
                Loop
                Ccardform.MouseOnTab = True

            End If
            For I As Integer = 0 To ActBook.CreditCard.Count - 1
                Ccardform.userControl(I).RTotalCreditLine = ActBook.CreditCard(I).TotalCreditLine
                Ccardform.userControl(I).RCashAccessLine = ActBook.CreditCard(I).CashAceesLine
                Ccardform.userControl(I).PreviousBalance = ActBook.CreditCard(I).PreviousBalance
                Ccardform.userControl(I).TotalPurchase = ActBook.CreditCard(I).TotalPurchase
                Ccardform.userControl(I).TotalCharge = ActBook.CreditCard(I).TotalCharge
                Ccardform.userControl(I).RAvialableCredit = ActBook.CreditCard(I).AvialableCredit
                Ccardform.userControl(I).txtTotalCreditLine.Text = ActBook.CreditCard(I).TxtTotalCreditLine
                Ccardform.userControl(I).txtCashAccessLine.Text = ActBook.CreditCard(I).TxtCashAccessLine
                Ccardform.userControl(I).txtBeginingDebt.Text = ActBook.CreditCard(I).TxtPreviousBalance
                Ccardform.userControl(I).txtTotalPurchaseAndCash.Text = ActBook.CreditCard(I).TxtTotalPurchase
                Ccardform.userControl(I).txtServiceCharge.Text = ActBook.CreditCard(I).TxtTotalCharge
                Ccardform.userControl(I).txtAvailableCredit.Text = ActBook.CreditCard(I).txtAvialableCredit
                Ccardform.userControl(I).txtBeginDate.Text = ActBook.CreditCard(I).date1
                Ccardform.userControl(I).HistoryQueue = ActBook.CreditCard(I).HistoryQueue
                Ccardform.userControl(I).HistoryCategory = ActBook.CreditCard(I).HistoryCategory
                Ccardform.userControl(I).DataEnties = ActBook.CreditCard(I).DataEntries
                Ccardform.userControl(I).FeeEntries = ActBook.CreditCard(I).FeeEntries
                Ccardform.userControl(I).HistoryList = ActBook.CreditCard(I).PostHistory
                Ccardform.TabControl1.TabPages(I + 1).Text = ActBook.CreditCard(I).Title
                Ccardform.userControl(I).Title = ActBook.CreditCard(I).Title
                ' CallAllFunction runs before the tax and till-now values below are set.
                ' ConnectDataGridView runs after all of them.
                Ccardform.userControl(I).CallAllFunction()
                Ccardform.userControl(I).WithdrawTax = ActBook.CreditCard(I).Tax
                Ccardform.userControl(I).LastYearTax = ActBook.CreditCard(I).LastYearTax
                Ccardform.userControl(I).WithdrawAmountTillNow = ActBook.CreditCard(I).TotalWithdrawTilNow
                Ccardform.userControl(I).DepositAmountTillNow = ActBook.CreditCard(I).TotalDepositTillNow


                Ccardform.userControl(I).ConnectDataGridView()


            Next
        End If
    End Sub

    ''' <summary>
    ''' Same tab-count matching as OpenFreeChecking. The year-to-date totals are shown formatted in
    ''' the text boxes and also kept raw in the control's fields.
    ''' </summary>
    Private Sub OpenRegularSaving()
        If ActBook.SavingList.Count > 0 Then
            If formIsOpen("RegularSaving") = False Then OpenRegularSavingForm()
            Dim form As Form = Me.ActiveMdiChild
            Dim Savingform As RegularSaving = form
            If Savingform.TabControl1.TabCount < ActBook.SavingList.Count + 1 Then
                Do While Savingform.TabControl1.TabPages.Count < ActBook.SavingList.Count + 1
                    Savingform.SavingNewTab()
                Loop
            Else
                Savingform.MouseOnTab = False
                Do While Savingform.TabControl1.TabCount > ActBook.SavingList.Count + 1
                    Savingform.TabControl1.TabPages.RemoveAt(Savingform.TabControl1.SelectedIndex)
                    Savingform.TabControl1.SelectedIndex = Savingform.TabControl1.TabCount - 1
                Loop
                Savingform.MouseOnTab = True

            End If
            For I As Integer = 0 To ActBook.SavingList.Count - 1

                Savingform.UserControl(I).txtBeginningBalance.Text = FormatCurrency(ActBook.SavingList(I).BeginingBalance)
                Savingform.UserControl(I).Bdate.Text = ActBook.SavingList(I).Date1
                Savingform.UserControl(I).txtYearToDateDeposit.Text = FormatCurrency(ActBook.SavingList(I).TotalDeposit)
                Savingform.UserControl(I).txtYearToDateInterest.Text = FormatCurrency(ActBook.SavingList(I).TotalInterest)
                Savingform.UserControl(I).txtYearToDateWithdraw.Text = FormatCurrency(ActBook.SavingList(I).TotalWithdrawl)
                Savingform.UserControl(I).YeartoDateDeposit = ActBook.SavingList(I).TotalDeposit
                Savingform.UserControl(I).YeartoDateInterest = ActBook.SavingList(I).TotalInterest
                Savingform.UserControl(I).YeartoDateWithdraw = ActBook.SavingList(I).TotalWithdrawl
                Savingform.UserControl(I).HistoryQueue = ActBook.SavingList(I).HistoryQueue
                Savingform.UserControl(I).HistoryCategory = ActBook.SavingList(I).HistoryCategory
                Savingform.TabControl1.TabPages(I + 1).Text = ActBook.SavingList(I).Title
                Savingform.UserControl(I).Title = ActBook.SavingList(I).Title
                Savingform.UserControl(I).DepositList = ActBook.SavingList(I).DepositList
                Savingform.UserControl(I).WithdrawList = ActBook.SavingList(I).WithdrawList
                Savingform.UserControl(I).InterestEarnedList = ActBook.SavingList(I).InterestList
                Savingform.UserControl(I).HistoryList = ActBook.SavingList(I).SavingHistory
                Savingform.UserControl(I).WithdrawTax = ActBook.SavingList(I).Tax
                Savingform.UserControl(I).LastYearTax = ActBook.SavingList(I).LastYearTax
                Savingform.UserControl(I).WithdrawAmounttillNow = ActBook.SavingList(I).TotalWithdrawTilNow
                Savingform.UserControl(I).DepositAmountTillNow = ActBook.SavingList(I).TotalDepositTillNow
                Savingform.UserControl(I).ConnectDataGrid()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each bill tab gets only its bill list and title before Connect.
    ''' </summary>
    Private Sub OpenBillSchedule()
        If ActBook.BillList.Count > 0 Then
            If formIsOpen("BillSchedule") = False Then OpenBillScheduleForm()
            Dim form As Form = Me.ActiveMdiChild
            Dim billschedule As BillSchedule = form

            If billschedule.TabControl1.TabCount < ActBook.BillList.Count + 1 Then
                Do While billschedule.TabControl1.TabPages.Count < ActBook.BillList.Count + 1
                    billschedule.BillNewTab()
                Loop
            Else
                billschedule.MouseOnTab = False
                Do While billschedule.TabControl1.TabCount > ActBook.BillList.Count + 1
                    billschedule.TabControl1.TabPages.RemoveAt(billschedule.TabControl1.SelectedIndex)
                    billschedule.TabControl1.SelectedIndex = billschedule.TabControl1.TabCount - 1
                Loop
                billschedule.MouseOnTab = True

            End If

            For I As Integer = 0 To ActBook.BillList.Count - 1
                billschedule.userControl(I).Bill = ActBook.BillList(I).BillSchedule
                billschedule.TabControl1.TabPages(I + 1).Text = ActBook.BillList(I).Title
                billschedule.userControl(I).Connect()

            Next
        End If
    End Sub
    ''' <summary>
    ''' A window that already has a file or any open child opens the chosen book in a new main
    ''' window. Only an empty, unchanged window loads the book into itself and then repeats Load's
    ''' steps.
    ''' </summary>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim form As Form = Me.ActiveMdiChild
        ' Any open child counts as a change here, which sends the open into a new window.
        If form IsNot Nothing Then DataChange = True
        If FileLocation <> "" Then

            openfunction()
        Else
            If DataChange Then
                openfunction()
            Else
                OpenOpenDialog()
                If OpenOkay Then
                    DeserializeFile()
                    OpenEachFile()

                    If MatchPassword = False Then

                        Exit Sub
                    End If
                    If My.Settings.Fullversion Then ToolStripButton3_Click(sender, e)
                    If AlreadySetDate Then

                        Dim tempDate As Date = Now
                        If tempDate.Year > LastYearDate.Year Then
                            If My.Settings.Fullversion = False Then OpenFreeChecking() : OpenRegularSaving() : OpenCreditCard()
                            ShowTaxandBiginningToNow(True)
                            AlreadySetDate = False
                            LastYearDate = Now
                        End If
                    End If

                    If My.Settings.Fullversion Then ToolStripButton3_Click(sender, e)
                    CheckDueDate()
                    Calendar.CheckAppointment()
                    ' OpenOkay is reset only after a successful in-place open.
                    OpenOkay = False
                End If
            End If
        End If

        ' The title and, in the lite edition, the checking window follow every open, whichever
        ' path it took.
        If SFilePath <> "" Then ShowName()
        If My.Settings.Fullversion = False Then
            ToolStripChecking_Click(sender, e)
        End If

    End Sub

    Private Sub openfunction()
        OpenOpenDialog1()
        If OpenOkay = True Then
            ' Under Mono no window is active yet when the dialog has just closed (Form.ActiveForm is Nothing
            ' until the window manager activates one), so this window, which the user opened from, is asked.
            If Me.Visible Then

                ' The new window runs on this UI thread: Mono's Windows Forms hangs with a second one.
                OpenNewFile()

            End If
        End If
        ' Reset whether or not the dialog succeeded, so the next open starts clean.
        OpenOkay = False
    End Sub
    ''' <summary>
    ''' The new window receives the path before Show, so its Load reads that file instead of the
    ''' command line.
    ''' </summary>
    Private Sub OpenNewFile()
        Dim NewForm As New GAccountMain
        NewForm.FileLocation = TempSFilePath

        NewForm.Show()
    End Sub
    ''' <summary>
    ''' Any exception ends the check without a message. With no book loaded, reading
    ''' ActBook.BillList is how the check ends.
    ''' </summary>
    Private Sub CheckDueDate()
        Try
            Dim Num As Integer = -1
            Dim DueDate As DateTime

            Dim CurrentDate As DateTime
            Dim DayReamin As Integer
            If ActBook.BillList.Count > 0 Then
                For I As Integer = 0 To ActBook.BillList.Count - 1
                    For Each Bill As Bill In ActBook.BillList(I).BillSchedule
                        Num += 1
                        CurrentDate = Now
                        Bill.CurrentDate = CurrentDate
                        DueDate = Bill.DueDate
                        ' TimeSpan.Days drops the fraction. A due date later today gives 0, and
                        ' the same-date test keeps it 0. A later date gets one more day, so 2.5
                        ' days ahead gives 3.
                        Dim TS As TimeSpan = DueDate.Subtract(Bill.CurrentDate)
                        DayReamin = TS.Days
                        If FormatDateTime(Bill.DueDate, DateFormat.ShortDate) = FormatDateTime(Bill.CurrentDate, DateFormat.ShortDate) Then
                            Bill.DayRemain = DayReamin
                        ElseIf DayReamin >= 0 Then
                            Bill.DayRemain = DayReamin + 1
                        Else
                            Bill.DayRemain = DayReamin
                        End If
                        ' Seven or fewer days, overdue bills included, shows a modal alert for
                        ' that bill. AlreadyPaid moves the due date one month on, View opens the
                        ' bill window, and Exit stops all further alerts.
                        If Bill.DayRemain <= 7 Then
                            Dim BA As New BillAlert
                            Dim Action = ""

                            BA.tempName = Bill.BillName
                            BA.tempRemindDate = Bill.DayRemain
                            BA.tempduedate = Bill.DueDate
                            BA.tempAmount = Bill.Amount
                            BA.ShowDialog()
                            Action = BA.answer

                            If Action = "AlreadyPaid" Then

                                Bill.DueDate = DateAdd("M", 1, Bill.DueDate)

                            ElseIf Action = "View" Then
                                BillScheduleClick()
                                Exit Sub
                            ElseIf Action = "Exit" Then
                                Exit Sub

                            End If
                        End If
                    Next


                Next
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' FirstTimeSave is set before the dialog, and SaveAsFiles then uses NewSaveAs to decide
    ''' whether a new book object is made.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        FirstTimeSave = True
        

        OpenSaveDialog()
        SaveAsFiles()
        If SFilePath <> "" Then
            ShowName()
        End If

    End Sub
    ''' <summary>
    ''' Adds each section window's own flag with Or and returns as soon as one user control reports
    ''' a change, since the answer is then known. Calendar, budget and overview windows are not
    ''' polled.
    ''' </summary>
    Private Sub CheckDatachange()
        Dim form As Form

        For Each form In Me.MdiChildren

            If UCase("Checking") = UCase(form.Name) Then
                Dim chform As checking
                chform = form
                DataChange = DataChange Or chform.DataChange
                If chform.userControl.Count > 0 Then
                    For I As Integer = 0 To chform.userControl.Count - 1
                        If chform.userControl(I).datachange Then
                            DataChange = chform.userControl(I).datachange
                            Exit Sub
                        End If
                    Next
                End If
            End If

            If UCase("CCard") = UCase(form.Name) Then
                Dim ccard As CCard
                ccard = form
                DataChange = DataChange Or ccard.DataChange
                If ccard.userControl.Count > 0 Then
                    For I As Integer = 0 To ccard.userControl.Count - 1
                        If ccard.userControl(I).datachange Then
                            DataChange = ccard.userControl(I).datachange
                            Exit Sub
                        End If
                    Next
                End If
            End If

            If UCase("RegularSaving") = UCase(form.Name) Then
                Dim Saving As RegularSaving
                Saving = form
                DataChange = DataChange Or Saving.DataChange
                If Saving.UserControl.Count > 0 Then
                    For I As Integer = 0 To Saving.UserControl.Count - 1
                        If Saving.UserControl(I).datachange Then
                            DataChange = Saving.UserControl(I).datachange
                            Exit Sub
                        End If
                    Next
                End If
            End If

            If UCase("BillSchedule") = UCase(form.Name) Then
                Dim BILL As BillSchedule
                BILL = form
                DataChange = DataChange Or BILL.datachange
                If BILL.userControl.Count > 0 Then
                    For I As Integer = 0 To BILL.userControl.Count - 1
                        If BILL.userControl(I).Datachange Then
                            DataChange = BILL.userControl(I).Datachange
                            Exit Sub
                        End If
                    Next
                End If
            End If


        Next


    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim A As New AboutBox
        A.ShowDialog()
    End Sub
    ''' <summary>
    ''' Sums withdraw tax, till-now deposits and withdrawals, and the last-year values, over every
    ''' tab of the open credit card, checking and saving windows; credit cards add only tax. With
    ''' IsEndOfTheYear the year counters are zeroed after they are summed.
    ''' </summary>
    Private Sub ShowTaxandBiginningToNow(ByVal IsEndOfTheYear As Boolean)
        Dim formdata As Form
        ' The local Tax hides the field of the same name; Me.Tax at the end is the field.
        Dim Tax As Decimal = 0
        Dim Dtilnow As Decimal = 0
        Dim Wtilnow As Decimal = 0
        Dim LastYearTax As Decimal = 0
        Dim LastYdeposit As Decimal = 0
        Dim LastYWithdraw As Decimal = 0
        For Each formdata In Me.MdiChildren
            If UCase("CCard") = UCase(formdata.Name) Then
                Dim form As CCard
                form = formdata
                For number As Integer = 0 To form.userControl.Count - 1
                    Tax += form.userControl(number).WithdrawTax
                    LastYearTax += form.userControl(number).LastYearTax
                    If IsEndOfTheYear Then form.userControl(number).WithdrawTax = 0
                    ' When TaxList already has entries, the last-year values are moved into entry
                    ' 0 below, so they are zeroed in every control here to avoid counting them
                    ' twice.
                    If TaxList.Count - 1 >= 0 Then
                        form.userControl(number).LastYearTax = 0
                        form.userControl(number).lastyearDepositTillNow = 0
                        form.userControl(number).lastyearWithdrawTilNow = 0
                    End If


                Next
            End If

            If UCase("Checking") = UCase(formdata.Name) Then
                Dim form As checking
                form = formdata
                For number As Integer = 0 To form.userControl.Count - 1
                    Tax += form.userControl(number).WithdrawTax
                    LastYearTax += form.userControl(number).LastYearTax
                    Wtilnow += form.userControl(number).WithdrawAmountTillNow
                    Dtilnow += form.userControl(number).DepositAmountTillNow
                    LastYdeposit += form.userControl(number).lastyearDepositTillNow
                    LastYWithdraw += form.userControl(number).lastyearWithdrawTilNow
                    If IsEndOfTheYear Then
                        form.userControl(number).WithdrawTax = 0
                        form.userControl(number).WithdrawAmountTillNow = 0
                        form.userControl(number).DepositAmountTillNow = 0
                    End If
                    If TaxList.Count - 1 >= 0 Then
                        form.userControl(number).LastYearTax = 0
                        form.userControl(number).lastyearDepositTillNow = 0
                        form.userControl(number).lastyearWithdrawTilNow = 0
                    End If

                Next
            End If

            If UCase("RegularSaving") = UCase(formdata.Name) Then
                Dim form As RegularSaving
                form = formdata
                For number As Integer = 0 To form.UserControl.Count - 1
                    Tax += form.UserControl(number).WithdrawTax
                    LastYearTax += form.UserControl(number).LastYearTax
                    Wtilnow += form.UserControl(number).WithdrawAmounttillNow
                    Dtilnow += form.UserControl(number).DepositAmountTillNow
                    LastYdeposit += form.UserControl(number).lastyearDepositTillNow
                    LastYWithdraw += form.UserControl(number).lastyearWithdrawTilNow
                    If IsEndOfTheYear Then
                        form.UserControl(number).WithdrawTax = 0
                        form.UserControl(number).WithdrawAmounttillNow = 0
                        form.UserControl(number).DepositAmountTillNow = 0
                    End If
                    If TaxList.Count - 1 >= 0 Then
                        form.UserControl(number).LastYearTax = 0
                        form.UserControl(number).lastyearDepositTillNow = 0
                        form.UserControl(number).lastyearWithdrawTilNow = 0
                    End If

                Next
            End If
        Next
        ' For example, checking tax 10 and saving tax 5 with last-year tax 3 and a non-empty
        ' TaxList: entry 0's Tax grows by 3 and Me.Tax becomes 15. With an empty TaxList, Me.Tax
        ' is 18.
        If TaxList.Count - 1 >= 0 Then

            TaxList(0).Tax += LastYearTax
            TaxList(0).Amount += LastYdeposit
            TaxList(0).TotalBalance += LastYWithdraw
        Else
            Tax += LastYearTax
            Dtilnow += LastYdeposit
            Wtilnow += LastYWithdraw

        End If
        

        ' At year end, a new entry for the closed year goes to the front only if some total is
        ' positive. It is keyed by LastYearDate's year in DeleteIndex, and the callers move
        ' LastYearDate to now only after this call.
        If IsEndOfTheYear Then
            If Tax > 0 Or Dtilnow > 0 Or Wtilnow > 0 Then
                Dim DEntry As New DataEntry
                DEntry.Tax = Tax
                DEntry.Amount = Dtilnow
                DEntry.TotalBalance = Wtilnow
                DEntry.DeleteIndex = LastYearDate.Year
                TaxList.Insert(0, DEntry)
            End If
        End If
          
        Me.Tax = Tax
        Me.DepositTilNow = Dtilnow
        Me.WithdrawTillNow = Wtilnow
        

    End Sub

    ''' <summary>
    ''' Without a login, one is created with no check. Otherwise the current password must be given
    ''' in LoginForm before the create dialog opens.
    ''' </summary>
    Private Sub ToolStripUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripUser.Click
        If (UserName = "" And Password = "") Then
            ShowLogin()
        Else
            Dim LoginForm As New LoginForm
            LoginForm.userName = UserName
            LoginForm.password = Password
            LoginForm.question = question
            LoginForm.answer = answer
            LoginForm.ShowDialog()
            MatchPassword = LoginForm.MatchPassword
            If MatchPassword Then
                ShowLogin()

            End If
        End If

    End Sub

    ''' <summary>
    ''' The dialog edits the four fields, which are copied back whatever the result. A change there
    ''' marks the book as unsaved.
    ''' </summary>
    Private Sub ShowLogin()
        Dim CreatLogin As New CreateLogin
        CreatLogin.userName = UserName
        CreatLogin.Password = Password
        CreatLogin.question = question
        CreatLogin.answer = answer
        CreatLogin.ShowDialog()
        UserName = CreatLogin.userName
        Password = CreatLogin.Password
        question = CreatLogin.question
        answer = CreatLogin.answer
        If CreatLogin.dataChange Then DataChange = True

    End Sub

    ''' <summary>
    ''' A book without a user name opens with no prompt and counts as a matched password.
    ''' </summary>
    Private Sub CheckLogin()
        If ActBook.userName <> "" Then
            Dim LoginForm As New LoginForm
            LoginForm.userName = ActBook.userName
            LoginForm.password = ActBook.password
            LoginForm.question = ActBook.question
            LoginForm.answer = ActBook.answer
            LoginForm.ShowDialog()
            MatchPassword = LoginForm.MatchPassword
            If MatchPassword Then
                UserName = LoginForm.userName
                Password = LoginForm.password
                question = LoginForm.question
                answer = LoginForm.answer
            End If
        Else
            MatchPassword = True
        End If
    End Sub
    ''' <summary>
    ''' XORs each character with a seed that starts at InSeed and is XORed with the position after
    ''' each character. The result is both returned and written to StringData. With InSeed 1, Mid
    ''' takes one character per step, so the length is kept, and empty text gives empty text.
    ''' </summary>
    Function EncryptString(ByVal InSeed As Integer, ByVal InString As String, ByRef StringData As String) As String

        Dim MySeed As Integer
        Dim MyChar As String
        Dim OutString As String = ""
        MySeed = InSeed
        For Loopx = 1 To Len(InString)
            MyChar = Mid(InString, Loopx, InSeed)
            MyChar = Chr(Asc(MyChar) Xor MySeed)
            MySeed = MySeed Xor Loopx
            OutString = OutString + MyChar
        Next Loopx

        EncryptString = OutString
        StringData = EncryptString
    End Function

    ''' <summary>
    ''' The active child's button turns lime green and every other section button dodger blue. With
    ''' no active child the colors stay as they are.
    ''' </summary>
    Private Sub ChangeButtonColors()
        Dim form As Form = Me.ActiveMdiChild
        If form IsNot Nothing Then
            If form.Name = "checking" Then
                Me.ToolStripChecking.BackColor = Color.FromKnownColor(KnownColor.LimeGreen)
            Else : Me.ToolStripChecking.BackColor = Color.FromKnownColor(KnownColor.DodgerBlue)
            End If
            If form.Name = "RegularSaving" Then
                Me.ToolStripSaving.BackColor = Color.FromKnownColor(KnownColor.LimeGreen)
            Else : Me.ToolStripSaving.BackColor = Color.FromKnownColor(KnownColor.DodgerBlue)
            End If
            If form.Name = "CCard" Then
                Me.ToolStripCreditCard.BackColor = Color.FromKnownColor(KnownColor.LimeGreen)
            Else : Me.ToolStripCreditCard.BackColor = Color.FromKnownColor(KnownColor.DodgerBlue)
            End If
            If form.Name = "GoalSetup" Then
                Me.ToolStripGoal.BackColor = Color.FromKnownColor(KnownColor.LimeGreen)
            Else : Me.ToolStripGoal.BackColor = Color.FromKnownColor(KnownColor.DodgerBlue)
            End If
            If form.Name = "BillSchedule" Then
                Me.ToolStripBill.BackColor = Color.FromKnownColor(KnownColor.LimeGreen)
            Else : Me.ToolStripBill.BackColor = Color.FromKnownColor(KnownColor.DodgerBlue)
            End If

            If form.Name = "CashFlow" Then
                Me.ToolStripCashflow.BackColor = Color.FromKnownColor(KnownColor.LimeGreen)
            Else : Me.ToolStripCashflow.BackColor = Color.FromKnownColor(KnownColor.DodgerBlue)
            End If

            If form.Name = "AppointmentFrm" Then
                Me.ToolStripCalendar.BackColor = Color.FromKnownColor(KnownColor.LimeGreen)
            Else : Me.ToolStripCalendar.BackColor = Color.FromKnownColor(KnownColor.DodgerBlue)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Compares the running version string with text fetched from the web. The comparison is exact,
    ''' so only identical text counts as current. A failed fetch shows the same message as being up
    ''' to date.
    ''' </summary>
    Private Sub CheckUpdate()
        Try
            Dim ver As String = String.Format("{0}", My.Application.Info.Version.ToString)
            Dim myStringWebResource As String = ReadOnlineTextFile("http://www.software-vendor.example/BookAccountsLiteupdate.txt")

            If myStringWebResource = ver Then
                MessageBox.Show("You have the lastest version of the Software.", "Update", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            Else
                Dim a = MessageBox.Show("An update is available, do you want to download the new version?", "Update", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If a = DialogResult.Yes Then
                    Process.Start("http://software-vendor.example")

                End If
            End If
        Catch ex As Exception
            MessageBox.Show("You have the lastest version of the Software or you are not connecting to the internet.", "Update", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Sends the request with the user's default credentials and returns the whole body. Errors
    ''' from GetResponse go to the caller, and both callers catch them.
    ''' </summary>
    Private Function ReadOnlineTextFile(ByVal URL As String) As String
        Dim webRequest As System.Net.WebRequest = System.Net.WebRequest.Create(URL)
        webRequest.Credentials = System.Net.CredentialCache.DefaultCredentials
        Dim webResponse As System.Net.HttpWebResponse = webRequest.GetResponse
        Dim objStream As System.IO.Stream = webResponse.GetResponseStream
        Dim objReader As System.IO.StreamReader = New System.IO.StreamReader(objStream)
        Dim str As String = objReader.ReadToEnd
        objReader.Close()
        objStream.Close()
        webResponse.Close()
        Return str

    End Function



    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        CheckUpdate()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Help.ShowHelp(Me, "help.chm", HelpNavigator.TableOfContents)
    End Sub

    ''' <summary>
    ''' The currency choice is saved at once and the active window is recalculated. The two menu
    ''' items always tick opposite to each other.
    ''' </summary>
    Private Sub USToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USToolStripMenuItem.Click
        My.Settings.Currency = True
        USToolStripMenuItem.Checked = True
        OtherCountriesNoCurrencyToolStripMenuItem.Checked = False
        My.Settings.Save()

        Call ChangeCurrency()

    End Sub

    Private Sub OtherCountriesNoCurrencyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherCountriesNoCurrencyToolStripMenuItem.Click
        My.Settings.Currency = False
        USToolStripMenuItem.Checked = False
        OtherCountriesNoCurrencyToolStripMenuItem.Checked = True
        My.Settings.Save()

        Call ChangeCurrency()

    End Sub
    ''' <summary>
    ''' Dispatches to the active child's currency routine through the field of that type. Any error,
    ''' such as having no active child, is ignored, and the calendar has no routine here.
    ''' </summary>
    Private Sub ChangeCurrency()
        Try
            Dim form As Form = Me.ActiveMdiChild
            If form.Name = "checking" Then
                CheckingForm.CalChangeCurrency()
            ElseIf form.Name = "RegularSaving" Then
                RegularSaving.CalChangeCurrency()

            ElseIf form.Name = "CCard" Then
                CCardfrm.CalChangeCurrency()
            ElseIf form.Name = "BillSchedule" Then
                BillSchedule.CalChangeCurrency()
            ElseIf form.Name = "GoalSetup" Then
                GoalS.ChangeCurrency()
            ElseIf form.Name = "CashFlow" Then
                MyCashFlow1.ChangeCurrency()
            End If
        Catch
        End Try

    End Sub

    Private Sub ToolStripSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSoftware.Click
        Process.Start("http://software-vendor.example")
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        btnOpen_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The New menu item adds a tab to the active section, without the full-version check the
    ''' toolbar button makes.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        NewTab()

    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        btnHelp_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The edition decides which notice is fetched. Non-empty text shows the label; empty text or a
    ''' failed fetch leaves the label as it was.
    ''' </summary>
    Private Sub CustomerAlert()
        Try
            Dim Temp As String = ""
            If My.Settings.Fullversion Then

                Temp = ReadOnlineTextFile("http://www.software-vendor.example/Fullversion.txt")

            Else
                Temp = ReadOnlineTextFile("http://www.software-vendor.example/Freeversion.txt")
            End If

            If Temp <> "" Then
                lbAlert.Visible = True
                lbAlert.Text = Temp
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lbAlert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbAlert.Click
        Process.Start("http://software-vendor.example")
    End Sub

    ''' <summary>
    ''' The notice turns green while the mouse is over it and blue once the mouse leaves.
    ''' </summary>
    Private Sub lbAlert_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbAlert.MouseHover
        lbAlert.BackColor = Color.Green
    End Sub

    Private Sub lbAlert_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbAlert.MouseLeave
        lbAlert.BackColor = Color.Blue
    End Sub
End Class
