Imports Xunit

''' <summary>
''' Tests share the fields below through Answer. Each test sets fill, optionButton or the queued
''' alert buttons before the click that shows the matching dialog.
''' </summary>
Public Class CalendarTests
    ' What the open NewAppointment dialog is given; the alerts seen and the buttons that answer them, in turn.
    Private fill As Action(Of NewAppointment)
    Private ReadOnly alerts As New List(Of String)
    Private ReadOnly alertButtons As New Queue(Of String)
    ''' <summary>
    ''' The button pressed on every AppOption form. optionsAsked counts those forms, so a test can
    ''' check how often the choice was offered.
    ''' </summary>
    Private optionButton As String
    Private optionsAsked As Integer

    ''' <summary>
    ''' Answers each shown form and returns True when it did. NewAppointment runs fill, AppOption
    ''' presses optionButton, and Appointment_Alert records its name and presses the next queued
    ''' button. Only a Confirm Delete box gets Yes; any other form returns False.
    ''' </summary>
    Private Function Answer(ByVal f As Form) As Boolean
        If TypeOf f Is NewAppointment Then
            fill(CType(f, NewAppointment))
            Return True
        End If
        If TypeOf f Is AppOption Then
            optionsAsked += 1
            Return Dialogs.Press(f, optionButton)
        End If
        If TypeOf f Is Appointment_Alert Then
            alerts.Add(CType(f, Appointment_Alert).lbName.Text)
            ' Dequeue throws on an empty queue, so a test must queue one button for each alert it
            ' expects. An unexpected alert therefore fails the test.
            Return Dialogs.Press(f, alertButtons.Dequeue())
        End If
        ' AndAlso keeps Press from running on forms with any other title.
        Return f.Text = "Confirm Delete" AndAlso Dialogs.Press(f, "Yes")
    End Function

    ' Fills a new appointment of one hour and presses Add and close.
    Private Shared Function NewOne(ByVal subject As String, ByVal start As Date, ByVal reminder As String) As Action(Of NewAppointment)
        Return Sub(n)
                   n.txtsubject.Text = subject
                   n.txtLocation.Text = "Main St"
                   ' Date and time pickers are set separately. The end date comes from start + 1
                   ' hour, so a 23:30 start ends on the next day's date.
                   n.StartDate.Value = start.Date
                   n.StartTime.Value = start
                   n.EndDate.Value = start.AddHours(1).Date
                   n.EndTime.Value = start.AddHours(1)
                   n.cbReminder.Text = reminder
                   Dialogs.Press(n, "Add and close")
               End Sub
    End Function

    Private Shared Function OpenCalendar(ByVal main As GAccountMain) As AppointmentFrm
        Dialogs.WithArguments(AddressOf main.Show)
        Application.DoEvents()
        main.ToolStripCalendar.PerformClick()
        Application.DoEvents()
        Dim cal = main.MdiChildren.OfType(Of AppointmentFrm)().Single()
        ' Tab 1 holds the appointments grid and details that the tests read. Tab 0 has the month
        ' calendar and tab 2 the history.
        cal.TabControl1.SelectedIndex = 1
        Application.DoEvents()
        Return cal
    End Function

    Private Sub AddNew(ByVal cal As AppointmentFrm, ByVal subject As String, ByVal start As Date, ByVal reminder As String)
        ' fill must be set before the click, because the dialog is shown during PerformClick and
        ' Answer calls fill at that moment.
        fill = NewOne(subject, start, reminder)
        cal.btnNew.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AnAppointmentIsAddedEditedAndDeleted()
        Dim main As New GAccountMain
        Using d As New Dialogs(AddressOf Answer)
            Try
                Dim cal = OpenCalendar(main)
                ' Two days ahead, the one-hour reminder is not due, so no alert appears; alerts is
                ' checked empty below.
                Dim start = Now.AddDays(2)
                AddNew(cal, "Dentist", start, "1 Hour")
                Assert.Equal(1, cal.AppDataGridView1.RowCount)
                Assert.Equal("Dentist", cal.txtSubject.Text)
                ' The "g" format drops seconds, so the stored start is compared to the minute.
                Assert.Equal(start.ToString("g"), cal.AppointmentL(0).StartDate.ToString("g"))

                ' Only the subject changes. The location and start kept from the first entry are
                ' checked below.
                fill = Sub(n)
                           n.txtsubject.Text = "Dentist check-up"
                           Dialogs.Press(n, "Done and close")
                       End Sub
                cal.btnEdit.PerformClick()
                Application.DoEvents()
                Assert.Equal("Dentist check-up", cal.AppointmentL(0).Subject)
                Assert.Equal(start.ToString("g"), cal.AppointmentL(0).StartDate.ToString("g"))
                Assert.Equal("Dentist check-up", cal.txtSubject.Text)
                Assert.Equal("Main St", cal.txtLocation.Text)

                ' The row must be selected for Delete. Answer confirms the Confirm Delete box with
                ' Yes.
                cal.AppDataGridView1.Rows(0).Selected = True
                cal.btnDelete.PerformClick()
                Application.DoEvents()
                Assert.Empty(cal.AppointmentL)
                Assert.Equal(0, cal.AppDataGridView1.RowCount)
                Assert.Equal("", cal.txtSubject.Text)
                ' Other messages may also be seen; only those starting with Confirm are compared.
                Assert.Equal({"Confirm Delete: Are you sure, you want to delete?"}, d.Seen.Where(Function(s) s.StartsWith("Confirm")))
                Assert.Empty(alerts)

                ' Moved past a later appointment, the edited one goes after it.
                AddNew(cal, "Dentist", start, "1 Hour")
                AddNew(cal, "Lunch", start.AddDays(1), "1 Hour")
                fill = Sub(n)
                           ' Dentist moves from start to start + 2 days, after Lunch at start + 1
                           ' day, so the list is reordered by start.
                           n.StartDate.Value = start.AddDays(2).Date
                           Dialogs.Press(n, "Done and close")
                       End Sub
                cal.btnEdit.PerformClick()
                Application.DoEvents()
                Assert.Equal({"Lunch", "Dentist"}, cal.AppointmentL.Select(Function(a) a.Subject))
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    ' The Appointments tab shows again: the appointments are checked as on each timer tick.
    Private Shared Sub Recheck(ByVal cal As AppointmentFrm)
        ' Selecting tab 0 first makes the move to tab 1 a real change of tab.
        cal.TabControl1.SelectedIndex = 0
        cal.TabControl1.SelectedIndex = 1
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ADueReminderAlertsASnoozedOneAlertsAgainADismissedOneNot()
        Dim main As New GAccountMain
        Using d As New Dialogs(AddressOf Answer)
            Try
                Dim cal = OpenCalendar(main)
                ' Call bank is 3 minutes away with a 15-minute reminder and Meeting 2 hours away
                ' with a 3-hour one, so both are due. Holiday is 12 days away with 3 days, so it
                ' is not due.
                AddNew(cal, "Call bank", Now.AddMinutes(3), "15 Minutes")
                AddNew(cal, "Meeting", Now.AddHours(2), "3 Hours")
                AddNew(cal, "Holiday", Now.AddDays(12), "3 Days")
                Assert.Empty(alerts)
                ' Alerts come in list order: Call bank gets Snooze and Meeting gets Dismiss.
                alertButtons.Enqueue("Snooze")
                alertButtons.Enqueue("Dismiss")
                Recheck(cal)
                Assert.Equal({"Call bank", "Meeting"}, alerts)
                ' Snooze sets Call bank to 5 Minutes and Dismiss sets Meeting to Nope; Holiday
                ' keeps its reminder.
                Assert.Equal({"5 Minutes", "Nope", "3 Days"}, cal.AppointmentL.Select(Function(a) a.Reminder))
                ' Snoozed for 5 minutes, the call 3 minutes ahead is due again.
                alertButtons.Enqueue("Dismiss")
                Recheck(cal)
                Assert.Equal({"Call bank", "Meeting", "Call bank"}, alerts)
                ' Once Call bank is dismissed too, no reminder is due. An extra alert would also
                ' throw on the empty queue.
                Recheck(cal)
                Assert.Equal(3, alerts.Count)
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnAppointmentThreeDaysPastMovesToHistory()
        Dim main As New GAccountMain
        Using d As New Dialogs(AddressOf Answer)
            Try
                Dim cal = OpenCalendar(main)
                ' Four days past, Old visit qualifies for History; one day past, Yesterday stays.
                ' Nope keeps both from alerting.
                AddNew(cal, "Old visit", Now.AddDays(-4), "Nope")
                AddNew(cal, "Yesterday", Now.AddDays(-1), "Nope")
                ' The last row is selected, as after editing it, when the row above it moves to History.
                cal.AppDataGridView1.CurrentCell = cal.AppDataGridView1.Rows(1).Cells(0)
                Recheck(cal)
                Assert.Equal({"Yesterday"}, cal.AppointmentL.Select(Function(a) a.Subject))
                Dim edited As String = Nothing
                fill = Sub(n)
                           edited = n.txtsubject.Text
                           Dialogs.Press(n, "Cancel")
                       End Sub
                ' The edit dialog must open on the row that remains. fill records its subject and
                ' cancels without changes.
                cal.btnEdit.PerformClick()
                Application.DoEvents()
                Assert.Equal("Yesterday", edited)
                Assert.Equal("Yesterday", cal.txtSubject.Text)
                ' Tab 2 shows History, with the moved appointment first and its details filled in.
                cal.TabControl1.SelectedIndex = 2
                Application.DoEvents()
                Assert.Equal(1, cal.DataGridView1.RowCount)
                Assert.Equal("Old visit", cal.HistoryApp(0).Subject)
                Assert.Equal("Old visit", cal.txtHSubject.Text)
            Finally
                main.Close()
            End Try
        End Using
    End Sub
    <Fact>
    Public Sub OverviewKeepsTheOpenCalendarWithItsAppointments()
        Dim main As New GAccountMain
        Using d As New Dialogs(AddressOf Answer)
            Try
                ' After switching to Cashflow, the same calendar form must still be the only one
                ' and keep its appointment.
                AddNew(OpenCalendar(main), "Dentist", Now.AddDays(2), "Nope")
                main.ToolStripCashflow.PerformClick()
                Application.DoEvents()
                Assert.Equal({"Dentist"}, main.MdiChildren.OfType(Of AppointmentFrm)().Single().AppointmentL.Select(Function(a) a.Subject))
            Finally
                main.Close()
            End Try
        End Using
    End Sub
    <Fact>
    Public Sub AnAppointmentWithoutSubjectOrEndingBeforeItStartsIsRefused()
        Dim main As New GAccountMain
        Using d As New Dialogs(AddressOf Answer)
            Try
                Dim cal = OpenCalendar(main)
                ' Tomorrow at 9:00, so the end moved to 8:00 below lies before the start.
                Dim start = Today.AddDays(1).AddHours(9)
                Dim cleared As String = Nothing
                ' Pressed from the dialog's own loop, so that the message boxes are answered.
                fill = Sub(n) n.BeginInvoke(Sub()
                                                ' A blank subject is refused first, then an end of
                                                ' 8:00 against a 9:00 start, and the dialog stays
                                                ' open after each refusal. An end of 10:00 then lets
                                                ' Add and new save Gym and clear the form; its
                                                ' subject is read before Cancel closes it.
                                                NewOne("", start, "Nope")(n)
                                                n.txtsubject.Text = "Gym"
                                                n.EndTime.Value = start.AddHours(-1)
                                                Dialogs.Press(n, "Add and close")
                                                n.EndTime.Value = start.AddHours(1)
                                                Dialogs.Press(n, "Add and new")
                                                cleared = n.txtsubject.Text
                                                Dialogs.Press(n, "Cancel")
                                            End Sub)
                cal.btnNew.PerformClick()
                Application.DoEvents()
                ' Only Gym was saved. The two refusals give the two messages below, in order.
                Assert.Equal({"Gym"}, cal.AppointmentL.Select(Function(a) a.Subject))
                Assert.Equal("", cleared)
                Assert.Equal({"Add Appointment: Please enter a subject and a location of your appointment. Subject and location cannot be left blank. ",
                              "Add Appointment: Please check your appointment time, your end time is early than your start time. "},
                             d.Seen.Where(Function(m) m.StartsWith("Add Appointment")))
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    ' Two selections of the same day within one second count as a double-click; a new second is
    ' awaited so that the one before does not count.
    Private Shared Sub DoubleClick(ByVal c As MonthCalendar, ByVal day As Date)
        ' OnDateSelected is protected; invoking it by reflection raises DateSelected as a click on
        ' a day would.
        Dim raise = GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        c.SetDate(day)
        Dim second = Now.Second
        ' Waits for a new second and its first half. At 12:00:07.800 the loop runs until
        ' 12:00:08.000, leaving at least 500 ms for both calls to fall in the same second.
        Do While Now.Second = second OrElse Now.Millisecond > 500
            Threading.Thread.Sleep(20)
        Loop
        ' Two selections of the same day in a row form the double-click.
        raise.Invoke(c, {New DateRangeEventArgs(day, day)})
        raise.Invoke(c, {New DateRangeEventArgs(day, day)})
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub DoubleClickOnADayWithAnAppointmentOffersViewEditOrNew()
        Dim main As New GAccountMain
        Using d As New Dialogs(AddressOf Answer)
            Try
                Dim cal = OpenCalendar(main)
                Dim start = Today.AddDays(2).AddHours(10)
                AddNew(cal, "Dentist", start, "Nope")
                ' The month calendar is on tab 0.
                cal.TabControl1.SelectedIndex = 0
                ' View / Edit opens the existing appointment, and fill renames it.
                optionButton = "View / Edit"
                fill = Sub(n)
                           n.txtsubject.Text = "Dentist check-up"
                           Dialogs.Press(n, "Done and close")
                       End Sub
                DoubleClick(cal.MonthCalendar1, start.Date)
                Assert.Equal({"Dentist check-up"}, cal.AppointmentL.Select(Function(a) a.Subject))
                ' New Appointment opens a blank dialog; fill adds Lunch at 13:00 on the same day.
                optionButton = "New Appointment"
                fill = NewOne("Lunch", start.AddHours(3), "Nope")
                DoubleClick(cal.MonthCalendar1, start.Date)
                Assert.Equal({"Dentist check-up", "Lunch"}, cal.AppointmentL.Select(Function(a) a.Subject))
                ' Cancel closes the choice with no change. Each of the three double-clicks asked
                ' once.
                optionButton = "Cancel"
                DoubleClick(cal.MonthCalendar1, start.Date)
                Assert.Equal(2, cal.AppointmentL.Count)
                Assert.Equal(3, optionsAsked)
            Finally
                main.Close()
            End Try
        End Using
    End Sub
End Class
