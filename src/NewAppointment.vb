''' <summary>
''' Adds appointments to a list kept in order of start date and time, or shows and edits the
''' existing ones for one day, depending on the mode string in options. In "N" mode each saved entry
''' is placed by FindInsertIndex. In "V" mode the day's entries, found by matching StartD, are
''' browsed with Previous and Next, and DoneEdit writes changes back and re-sorts them. "E" shows
''' the entry at DisplayIndex and then switches to "V". options, StartD, AppointmentL and, for "E",
''' DisplayIndex must be set before the form loads, because Load reads them.
''' </summary>
Public Class NewAppointment
    'when the user open this new appointment
    Public AppointmentL As New List(Of AppointmentList) 'store the inserted appointment
    Dim tempAppointment As AppointmentList 'store temporary appointment
    ''' <summary>
    ''' Only "N", "V" and "E" are handled; any other value makes both save buttons do nothing.
    ''' </summary>
    Public options As String = "" 'tell the form is from view to edit or from empty

    ''' <summary>
    ''' Filled by FindIndexAppointment with AppointmentL indexes in ascending order; NP is a
    ''' position in this list, not in AppointmentL.
    ''' </summary>
    Dim IndexList As New List(Of Integer) 'store the index for the selected date
    Public DisplayIndex As Integer = 0
    Private NP As Integer = 0

    ''' <summary>
    ''' A short date string, compared with ToShortDateString and also written straight into the date
    ''' pickers' Text.
    ''' </summary>
    Public StartD As String = ""

    ''' <summary>
    ''' Each moment joins the date of one picker with the time of another; equal start and end still
    ''' return True.
    ''' </summary>
    Function CheckDate() As Boolean 'make sure your date is earlier than your end date
        Dim S, E As DateTime
        S = StartDate.Value.Date + StartTime.Value.TimeOfDay
        E = EndDate.Value.Date + EndTime.Value.TimeOfDay
        'Check to make sure the selected end date & time is after the start date& time
        If E < S Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Counts entries that start strictly before the chosen start; in a sorted list that count is
    ''' the slot that keeps the order. For example, with starts 9:00, 11:00 and 11:00, a new 11:00
    ''' gets index 1 and goes ahead of both 11:00 entries.
    ''' </summary>
    Function FindInsertIndex() As Integer
        Dim Index As Integer = 0
        Dim S As DateTime
        S = StartDate.Value.Date + StartTime.Value.TimeOfDay
        For i = 0 To AppointmentL.Count - 1
            If AppointmentL(i).StartDate < S Then
                Index += 1
            End If
        Next
        Return Index
    End Function

    
    Private Sub btnAddClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddClose.Click
        If options = "N" Then 'From Empty Day Double Click 
            If txtsubject.Text <> "" And txtLocation.Text <> "" Then
                If CheckDate() Then
                    ' The constructor gets the date parts parsed from the pickers' text, so the
                    ' next two lines overwrite them with full date plus time, which
                    ' FindInsertIndex compares.
                    tempAppointment = New AppointmentList(txtsubject.Text, txtLocation.Text, txtDetails.Text, CDate(StartDate.Text), CDate(EndDate.Text), CDate(StartTime.Text), CDate(EndTime.Text), cbReminder.Text, Now)
                    tempAppointment.StartDate = StartDate.Value.Date + StartTime.Value.TimeOfDay
                    tempAppointment.EndDate = EndDate.Value.Date + EndTime.Value.TimeOfDay
                    Dim Index As Integer = 0
                    ' The index is taken before Insert, so the new entry never counts itself.
                    Index = FindInsertIndex()
                    AppointmentL.Insert(Index, tempAppointment)
                    Me.Close()
                Else
                    MessageBox.Show("Please check your appointment time, your end time is early than your start time. ", "Add Appointment", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Please enter a subject and a location of your appointment. Subject and location cannot be left blank. ", "Add Appointment", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf options = "V" Then 'From Appointment of the selected date
            ' This path writes the fields back directly and skips the blank and date checks that
            ' the add path runs.
            DoneEdit()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same as the add and close button, but the form stays open: "N" clears the fields for another
    ''' entry, and "V" keeps browsing.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        If options = "N" Then 'From Empty Day Double Click 
            If txtsubject.Text <> "" And txtLocation.Text <> "" Then
                If CheckDate() Then
                    tempAppointment = New AppointmentList(txtsubject.Text, txtLocation.Text, txtDetails.Text, CDate(StartDate.Text), CDate(EndDate.Text), CDate(StartTime.Text), CDate(EndTime.Text), cbReminder.Text, Now)
                    tempAppointment.StartDate = StartDate.Value.Date + StartTime.Value.TimeOfDay
                    tempAppointment.EndDate = EndDate.Value.Date + EndTime.Value.TimeOfDay
                    Dim Index As Integer = 0
                    Index = FindInsertIndex()
                    AppointmentL.Insert(Index, tempAppointment)
                    ClearDetails()
                Else
                    MessageBox.Show("Please check your appointment time, your end time is early than your start time.", "Add Appointment", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("Please enter a subject and a location of your appointment. Subject and location cannot be left blank. ", "Add Appointment", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf options = "V" Then
            DoneEdit()
        End If
    End Sub

    ''' <summary>
    ''' Writes back into the entry at DisplayIndex, then moves it so the list stays sorted by
    ''' start.
    ''' </summary>
    Private Sub DoneEdit()
        AppointmentL(DisplayIndex).Subject = txtsubject.Text
        AppointmentL(DisplayIndex).Location = txtLocation.Text
        AppointmentL(DisplayIndex).Details = txtDetails.Text
        AppointmentL(DisplayIndex).StartDate = StartDate.Value.Date + StartTime.Value.TimeOfDay
        AppointmentL(DisplayIndex).StartTime = CDate(StartTime.Text)
        AppointmentL(DisplayIndex).EndDate = EndDate.Value.Date + EndTime.Value.TimeOfDay
        AppointmentL(DisplayIndex).EndTime = CDate(EndTime.Text)
        AppointmentL(DisplayIndex).Reminder = cbReminder.Text
        ' The entry is removed before FindInsertIndex runs so it is not counted against its own
        ' new start. For example, with 9:00, 10:00 and 12:00, editing 10:00 to 13:00 gives the
        ' list 9:00, 12:00, then index 2, so it is appended.
        Dim Edited As AppointmentList = AppointmentL(DisplayIndex)
        AppointmentL.RemoveAt(DisplayIndex)
        DisplayIndex = FindInsertIndex()
        AppointmentL.Insert(DisplayIndex, Edited)
        ' The move shifts positions, so IndexList is rebuilt. If the new start falls on a day
        ' other than StartD, IndexOf returns -1 for NP.
        FindIndexAppointment()
        NP = IndexList.IndexOf(DisplayIndex)
    End Sub

    Private Sub ClearDetails()
        txtsubject.Text = ""
        txtLocation.Text = ""
        txtDetails.Text = ""

        ' Same default item as Load; the combo box needs at least 21 items or Items(20) throws.
        cbReminder.Text = cbReminder.Items(20).ToString
        ' Both dates and both times reset to the current moment, so a fresh entry starts and ends
        ' now.
        StartDate.Value = Now
        EndDate.Value = Now
        StartTime.Value = Now
        EndTime.Value = Now
    End Sub

    Private Sub NewAppointment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both dates start on the day the form was opened for.
        StartDate.Text = StartD
        EndDate.Text = StartD
        cbReminder.Text = cbReminder.Items(20).ToString
        If options = "V" Then 'From Appointment View Form
            ' NP is still 0 here, so the day's earliest entry is shown first. IndexList(NP) throws
            ' if no entry matches StartD.
            FindIndexAppointment()
            DisplayIndex = IndexList(NP)
            DisplayInfo()
            lbTitle.Text = "View Appointment Details"

            btnAddClose.Text = "Done and close"
            btnAddNew.Text = "Done"
        ElseIf options = "N" Then
            ' There is nothing to browse when adding, so navigation is hidden.
            btnPrevious.Hide()
            btnNext.Hide()
        ElseIf options = "E" Then 'From Appointment Double Click
            ' Uses the DisplayIndex given by the caller. IndexList is never built in this mode,
            ' which is why navigation is hidden. Switching to "V" makes both buttons save edits.
            DisplayInfo()
            btnPrevious.Hide()
            btnNext.Hide()
            lbTitle.Text = "View Appointment Details"

            btnAddClose.Text = "Done and close"
            btnAddNew.Text = "Done"
            options = "V"
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Matches on the short date text of each start, so entries on the same day at any time are
    ''' included, in the list's sorted order.
    ''' </summary>
    Private Sub FindIndexAppointment()
        IndexList.Clear()
        Dim index As Integer = -1
        For Each app In AppointmentL
            index += 1
            If StartD = app.StartDate.ToShortDateString Then
                IndexList.Add(index)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Times are set through Text, which the picker parses, and dates through Value.
    ''' </summary>
    Private Sub DisplayInfo()
        txtsubject.Text = AppointmentL(DisplayIndex).Subject
        txtLocation.Text = AppointmentL(DisplayIndex).Location
        txtDetails.Text = AppointmentL(DisplayIndex).Details
        StartDate.Value = AppointmentL(DisplayIndex).StartDate
        StartTime.Text = AppointmentL(DisplayIndex).StartTime
        EndDate.Value = AppointmentL(DisplayIndex).EndDate
        EndTime.Text = AppointmentL(DisplayIndex).EndTime
        cbReminder.Text = AppointmentL(DisplayIndex).Reminder
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Stops at the day's last entry; DisplayInfo still redraws when NP did not move.
        If NP < IndexList.Count - 1 Then
            NP += 1
            DisplayIndex = IndexList(NP)
        End If
        DisplayInfo()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' Stops at the day's first entry, mirroring Next.
        If NP > 0 Then
            NP -= 1
            DisplayIndex = IndexList(NP)
        End If
        DisplayInfo()
    End Sub

    Private Sub cbReminder_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbReminder.KeyPress
        ' Each keystroke in the reminder box is passed to the shared AllFunction helper with the
        ' flag True.
        AllFunction.AutoComplete(cbReminder, e, True)
    End Sub

    Private Sub btnAddNew_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddNew.MouseEnter
        ' The hover highlight on each button is undone on leave by restoring the form's own
        ' BackColor.
        btnAddNew.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnAddNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddNew.MouseLeave
        btnAddNew.BackColor = BackColor
    End Sub

    Private Sub btnAddClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddClose.MouseEnter
        btnAddClose.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnAddClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddClose.MouseLeave
        btnAddClose.BackColor = BackColor
    End Sub

    Private Sub btnCancel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseEnter
        btnCancel.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseLeave
        btnCancel.BackColor = BackColor
    End Sub
End Class
