''' <summary>
''' Keeps two lists of appointments, current and past, and shows them in two grids with a detail
''' panel and two month calendars. CalculateDueAppointment stamps each current item with its time
''' left as text in "Days.Hours:Minutes:Seconds" form. RemMovePastApp, the grid's cell colouring and
''' the reminder words all parse that text. RemMovePastApp moves items that are three or more days
''' past into the history list. A timer repeats the sequence of recalculating, moving, redrawing and
''' raising reminder alerts. selectNum and selectedIndex hold the selected row of each grid, and
''' every display, next, previous and delete handler reads and clamps them.
''' </summary>
Public Class AppointmentFrm
    Public AppointmentL As New List(Of AppointmentList)
    Public HistoryApp As New List(Of AppointmentList)
    Dim tempAppointment As AppointmentList
    Dim selectNum As Integer = 0
    Dim selectedIndex As Integer = 0
    Dim AppExist As Boolean = False
    Dim options As String = ""
    ''' <summary>
    ''' The order is needed: RemMovePastApp splits RemaindDate, so CalculateDueAppointment must fill
    ''' that text before it runs.
    ''' </summary>
    Private Sub AppointmentFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AppointmentListBindingSource.DataSource = AppointmentL

        AppointmentListBindingSource1.DataSource = HistoryApp
        Call CalculateDueAppointment()

        Call RemMovePastApp()

        Call DisplayContactInfo(True)
    End Sub

    ''' <summary>
    ''' cal1or2 picks which calendar's selected date seeds the dialog. options carries the mode: "N"
    ''' adds an item and "E" edits the item at selectNum. The dialog gets the current list and hands
    ''' a list back, and that list replaces AppointmentL.
    ''' </summary>
    Public Sub NewApp(ByVal cal1or2 As Boolean)
        Dim NewAppointment As New NewAppointment
        If cal1or2 = True Then
            NewAppointment.StartD = MonthCalendar1.SelectionStart.ToShortDateString
        Else
            NewAppointment.StartD = MonthCalendar2.SelectionStart.ToShortDateString
        End If
        NewAppointment.AppointmentL = AppointmentL
        NewAppointment.options = options
        If options = "E" Then
            NewAppointment.DisplayIndex = selectNum
        End If
        NewAppointment.ShowDialog()
        Me.AppointmentL = NewAppointment.AppointmentL
        ' Clearing the source first makes the grid rebind, even when the dialog returns the same
        ' list instance.
        AppointmentListBindingSource.DataSource = Nothing
        AppointmentListBindingSource.DataSource = AppointmentL
        Call DisplayContactInfo(True)
    End Sub
    ''' <summary>
    ''' Tab 1 shows current items and tab 2 shows history. For an empty list, Count - 1 is -1, so
    ''' the first branch already pins selectNum to 0.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 1 Then

            AppDataGridView1_Click(sender, e)
            If selectNum <= 0 Then
                selectNum = 0
            ElseIf selectNum >= AppointmentL.Count - 1 Then
                selectNum = AppointmentL.Count - 1
            End If

            Call callAllInfo()
        ElseIf TabControl1.SelectedIndex = 2 Then
            AppointmentListBindingSource1.DataSource = Nothing
            AppointmentListBindingSource1.DataSource = HistoryApp
            DataGridView1_Click(sender, e)

        End If
    End Sub
    ''' <summary>
    ''' Finds the selected item by counting through the list up to selectNum + 1 (or selectedIndex +
    ''' 1 for history). When the index is past the end, nothing is filled. It first refreshes the
    ''' remaining times, so the reminder box is current. Exceptions are swallowed, so a bad row
    ''' index leaves the panel partly updated.
    ''' </summary>
    Public Sub DisplayContactInfo(ByVal IsCurrecnt As Boolean)
        Try
            Call CalculateDueAppointment()
            Dim count As Integer = 0
            Dim temp As String = ""
            If IsCurrecnt = True Then
                For Each i As AppointmentList In AppointmentL
                    count = count + 1
                    If count = selectNum + 1 Then

                        txtSubject.Text = i.Subject
                        txtLocation.Text = i.Location
                        txtStartTime.Text = i.StartDate
                        txtEndTime.Text = i.EndDate
                        ' ChangeRemainingTimeToWords reads this text box, so the raw RemaindDate
                        ' text must be put here before the call. Its wording then overwrites the
                        ' box.
                        txtreminder.Text = i.RemaindDate
                        Call ChangeRemainingTimeToWords(temp)
                        txtreminder.Text = temp
                        txtDetails.Text = i.Details

                        Exit For

                    End If
                Next

                If AppointmentL.Count > 0 Then
                    AppDataGridView1.Rows(selectNum).Selected = True
                    Call StayAtSelectCell(True)

                End If
                If AppointmentL.Count <= 0 Then
                    Call ClearDetails(True)
                End If
            Else
                For Each i As AppointmentList In HistoryApp
                    count = count + 1
                    If count = selectedIndex + 1 Then

                        txtHSubject.Text = i.Subject
                        txtHLocation.Text = i.Location
                        txtHStartTime.Text = i.StartDate
                        txtHEndTime.Text = i.EndDate
                        txtHDetails.Text = i.Details

                        Exit For

                    End If
                Next

                If HistoryApp.Count > 0 Then
                    DataGridView1.Rows(selectedIndex).Selected = True
                    Call StayAtSelectCell(False)

                End If
                If HistoryApp.Count <= 0 Then
                    Call ClearDetails(False)
                End If
            End If
            Call BoldDate()
        Catch ex As Exception


        End Try
    End Sub

    Private Sub AppDataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AppDataGridView1.CellClick


    End Sub

    ''' <summary>
    ''' Stops at the last row. Any exception from the row access is swallowed.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            If selectNum <> AppointmentL.Count - 1 Then
                selectNum = selectNum + 1
                AppDataGridView1.ClearSelection()
                AppDataGridView1.Rows(selectNum).Selected = True
                Call DisplayContactInfo(True)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        Try
            If selectNum <> 0 Then
                selectNum = selectNum - 1
                AppDataGridView1.ClearSelection()
                AppDataGridView1.Rows(selectNum).Selected = True
                Call DisplayContactInfo(True)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Setting CurrentCell moves the grid's focus and scroll to the selected row. A stale index
    ''' throws, and the Catch ignores it.
    ''' </summary>
    Public Sub StayAtSelectCell(ByVal IsCurrent As Boolean)
        Try
            If IsCurrent = True Then
                AppDataGridView1.CurrentCell = AppDataGridView1.Item(0, selectNum)
            Else
                DataGridView1.CurrentCell = DataGridView1.Item(0, selectedIndex)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Call DoubleclickNewApp(e, True)

    End Sub
    Dim CurrentDate As Date
    Dim CurrentTime As Date
    ''' <summary>
    ''' The calendar raises DateSelected on single clicks, so a double click is detected here. The
    ''' first selection stores the date and the clock time. A second selection on the same date
    ''' whose Now.Second equals the stored second counts as a double click. For example, clicks at
    ''' 10:00:05.2 and 10:00:05.8 match, while 10:00:05.9 and 10:00:06.1 do not.
    ''' </summary>
    Private Sub DoubleclickNewApp(ByVal e As System.Windows.Forms.DateRangeEventArgs, ByVal Cal1Or2 As Boolean)
        If CurrentDate.Equals(e.Start) And CurrentTime.Second = Now.Second Then

            If Cal1Or2 = True Then
                Call CheckAppointmentExist(True)
            Else
                Call CheckAppointmentExist(False)
            End If
            ' If the day already has an appointment, AppOption lets the user pick a mode, and "C"
            ' ends without opening the editor. An empty day goes straight to "N".
            If AppExist = True Then
                Dim AppOption As New AppOption
                AppOption.options = options
                AppOption.ShowDialog()
                options = AppOption.options
                If options <> "C" Then
                    If Cal1Or2 = True Then
                        Call NewApp(True)
                    Else
                        Call NewApp(False)
                    End If
                End If

            Else
                options = "N"
                If Cal1Or2 = True Then
                    Call NewApp(True)
                Else
                    Call NewApp(False)
                End If

            End If
            Call BoldDate()

        Else
            CurrentDate = e.Start
            CurrentTime = Now
        End If
        ' options and AppExist are cleared on every call, so no mode carries into the next
        ' selection.
        options = ""
        AppExist = False
    End Sub

    ''' <summary>
    ''' Every current item's StartDate is bolded on both calendars. The old bolds are removed first,
    ''' so deleted or moved items lose their mark.
    ''' </summary>
    Private Sub BoldDate()
        MonthCalendar1.RemoveAllBoldedDates()
        MonthCalendar2.RemoveAllBoldedDates()
        For Each a As AppointmentList In AppointmentL

            MonthCalendar1.AddBoldedDate(a.StartDate)
            MonthCalendar2.AddBoldedDate(a.StartDate)

        Next
        MonthCalendar1.UpdateBoldedDates()
        MonthCalendar2.UpdateBoldedDates()
    End Sub

    ''' <summary>
    ''' Keeps selectNum inside the list after a delete. For example, with 3 items and row 2
    ''' selected, deleting leaves Count 2. selectNum 2 is not below 2, so it drops to 1. With row 0
    ''' selected, it stays 0 and shows the row that moved up.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If deleteDatagrid(Me.AppDataGridView1, False) = True Then
            If AppointmentL.Count = 1 Then

                selectNum = 0
            ElseIf AppointmentL.Count > 1 And selectNum < AppointmentL.Count Then

                selectNum = selectNum
            ElseIf AppointmentL.Count <= 0 Then

                selectNum = 0

            Else

                selectNum = selectNum - 1
            End If
            Call DisplayContactInfo(True)
            Call BoldDate()
        End If


    End Sub
    Private Sub ClearDetails(ByVal isCurrent As Boolean)
        If isCurrent Then
            txtSubject.Text = ""
            txtLocation.Text = ""
            txtDetails.Text = ""
            txtStartTime.Text = ""
            txtEndTime.Text = ""
            txtreminder.Text = ""
        Else
            txtHSubject.Text = ""
            txtHLocation.Text = ""
            txtHDetails.Text = ""
            txtHStartTime.Text = ""
            txtHEndTime.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Dates are compared as short date strings, so the time of day is ignored. An item at 14:00
    ''' matches any selection of that day. The method only ever sets AppExist to True, and
    ''' DoubleclickNewApp resets it.
    ''' </summary>
    Private Sub CheckAppointmentExist(ByVal Cal1Or2 As Boolean)
        If AppointmentL.Count > 0 Then
            For Each i As AppointmentList In AppointmentL
                If Cal1Or2 = True Then

                    If i.StartDate.ToShortDateString = MonthCalendar1.SelectionStart.ToShortDateString Then
                        AppExist = True
                    End If
                Else
                    If i.StartDate.ToShortDateString = MonthCalendar2.SelectionStart.ToShortDateString Then
                        AppExist = True
                    End If
                End If
            Next
        End If

    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        options = "N"
        NewApp(False)
        Call DisplayContactInfo(True)
    End Sub

    ''' <summary>
    ''' With no items there is nothing to edit, so the click falls back to creating a new
    ''' appointment.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If AppointmentL.Count > 0 Then
            options = "E"
            NewApp(False)
            Call DisplayContactInfo(True)
        Else
            btnNew_Click(sender, e)
        End If

    End Sub

    Private Sub MonthCalendar2_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar2.DateSelected
        Call DoubleclickNewApp(e, False)
    End Sub
    ''' <summary>
    ''' Also stamps TodayDate, which CheckAppointment later subtracts from StartDate. That is why
    ''' this must run before CheckAppointment in callAllInfo.
    ''' </summary>
    Private Sub CalculateDueAppointment()
        Dim tempTimeSpan As New TimeSpan
        Dim value As Integer = -1


        If AppointmentL IsNot Nothing Then
            For Each i As AppointmentList In AppointmentL
                value = value + 1
                i.TodayDate = Now
                tempTimeSpan = i.StartDate.Subtract(i.TodayDate)
                ' Layout is Days.Hours:Minutes:Seconds with no padding. For example, 2 days 3 h 4
                ' min 5 s ahead gives "2.3:4:5", and 1 h 10 min past gives "0.-1:-10:0".
                ' CellFormatting, RemMovePastApp and ChangeRemainingTimeToWords
                ' all split this text, so its layout must not change.
                i.RemaindDate = String.Format("{0}.{1}:{2}:{3}", tempTimeSpan.Days, tempTimeSpan.Hours, tempTimeSpan.Minutes, tempTimeSpan.Seconds)

            Next
        End If
        ' The grid is refreshed so the rewritten RemaindDate text appears.
        AppointmentListBindingSource.ResetBindings(1)
    End Sub
    ''' <summary>
    ''' Takes the days part before the first "." of the RemaindDate text and paints the cell red
    ''' below 5. For example, "2.3:4:5" gives 2, which is red, and "7.0:0:0" gives 7, which is not.
    ''' Past items such as "0.-1:-10:0" give 0 and are also red.
    ''' </summary>
    Private Sub AppDataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles AppDataGridView1.CellFormatting
        If AppDataGridView1.Columns(e.ColumnIndex).Name = "RemaindDate" Then
            If e.Value Is Nothing = False Then
                Dim index As Integer = InStr(e.Value, ".")
                Dim temp As String = e.Value
                temp = temp.Substring(0, index - 1)
                If CInt(temp) < 5 Then
                    e.CellStyle.BackColor = Color.Red
                End If

            End If

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call callAllInfo()

    End Sub
    ''' <summary>
    ''' The order matters: remaining times are refreshed, old items are moved out, the panel is
    ''' redrawn with the shortened list, then reminders are checked against the fresh TodayDate.
    ''' </summary>
    Private Sub callAllInfo()
        Call CalculateDueAppointment()
        Call RemMovePastApp()
        Call DisplayContactInfo(True)
        Call CheckAppointment()

    End Sub
    ''' <summary>
    ''' Turns each reminder label into TimeSpan text that TimeSpan.Parse reads, for example
    ''' "0.0:15:00" as 15 minutes and "1.0:0:00" as one day. A label not in the table leaves
    ''' tempReminder equal to the label, so the check below skips it and no alert is raised.
    ''' </summary>
    Public Sub CheckAppointment()
        For Each i As AppointmentList In AppointmentL
            Dim tempReminder As String
            If i.Reminder = "5 Minutes" Then
                tempReminder = "0.0:5:00"
            ElseIf i.Reminder = "10 Minutes" Then
                tempReminder = "0.0:10:00"
            ElseIf i.Reminder = "15 Minutes" Then
                tempReminder = "0.0:15:00"
            ElseIf i.Reminder = "30 Minutes" Then
                tempReminder = "0.0:30:00"
            ElseIf i.Reminder = "45 Minutes" Then
                tempReminder = "0.0:45:00"
            ElseIf i.Reminder = "1 Hour" Then
                tempReminder = "0.1:0:00"
            ElseIf i.Reminder = "2 Hours" Then
                tempReminder = "0.2:0:00"
            ElseIf i.Reminder = "3 Hours" Then
                tempReminder = "0.3:0:00"
            ElseIf i.Reminder = "4 Hours" Then
                tempReminder = "0.4:0:00"
            ElseIf i.Reminder = "5 Hours" Then
                tempReminder = "0.5:0:00"
            ElseIf i.Reminder = "6 Hours" Then
                tempReminder = "0.6:0:00"
            ElseIf i.Reminder = "7 Hours" Then
                tempReminder = "0.7:0:00"
            ElseIf i.Reminder = "8 Hours" Then
                tempReminder = "0.8:0:00"
            ElseIf i.Reminder = "9 Hours" Then
                tempReminder = "0.9:0:00"
            ElseIf i.Reminder = "10 Hours" Then
                tempReminder = "0.10:0:00"
            ElseIf i.Reminder = "11 Hours" Then
                tempReminder = "0.11:0:00"
            ElseIf i.Reminder = "12 Hours" Then
                tempReminder = "0.12:0:00"
            ElseIf i.Reminder = "1 Day" Then
                tempReminder = "1.0:0:00"
            ElseIf i.Reminder = "2 Days" Then
                tempReminder = "2.0:0:00"
            ElseIf i.Reminder = "3 Days" Then
                tempReminder = "3.0:0:00"
            ElseIf i.Reminder = "4 Days" Then
                tempReminder = "4.0:0:00"
            ElseIf i.Reminder = "5 Days" Then
                tempReminder = "5.0:0:00"
            Else
                tempReminder = i.Reminder
            End If

            ' For example, a start 12 minutes away with "15 Minutes" gives 12 min <= 15 min, so
            ' the alert shows. Whatever reminder value the alert returns is stored back on the
            ' item, and it decides whether the next tick alerts again.
            If i.Reminder <> tempReminder Then
                ' Compared as time spans: as text, "0.0:2:59" came after "0.0:15:00".
                If i.StartDate.Subtract(i.TodayDate) <= TimeSpan.Parse(tempReminder) Then
                    Dim NewAlert As New Appointment_Alert
                    NewAlert.NameApp = i.Subject
                    NewAlert.LocationApp = i.Location
                    NewAlert.StartTime = i.StartDate
                    NewAlert.reminder = i.Reminder
                    NewAlert.ShowDialog()
                    i.Reminder = NewAlert.reminder

                End If
            End If
        Next


    End Sub


    ''' <summary>
    ''' An item whose days part is -3 or lower is copied into history with RemaindDate set to
    ''' "Pasted Appointment". It is inserted at index 0, so the newest moves come first.
    ''' TimeSpan.Days truncates toward zero, so -3 means at least three full days past.
    ''' </summary>
    Private Sub RemMovePastApp()
        Dim value As Integer = -1
        If AppointmentL IsNot Nothing Then
            For Each i As AppointmentList In AppointmentL
                value = value + 1
                Dim index As Integer = 0
                Dim temp1 As String = ""
                index = InStr(i.RemaindDate, ".")
                temp1 = i.RemaindDate.Substring(0, index - 1)

                If CDbl(temp1) <= -3 Then
                    tempAppointment = New AppointmentList(i.Subject, i.Location, i.Details, i.StartDate, i.EndDate, i.StartTime, i.EndTime, i.Reminder, Now)
                    tempAppointment.RemaindDate = "Pasted Appointment"
                    HistoryApp.Insert(0, tempAppointment)
                    ' Removing through the binding source changes AppointmentL during the For
                    ' Each, which a List does not allow to continue. So the scan exits and
                    ' restarts through the recursive call until no item qualifies.
                    AppointmentListBindingSource.RemoveAt(value)
                    Call RemMovePastApp()
                    Exit For
                End If

            Next
            ' As after Delete, selectNum stays within 0..Count-1 of the shortened list.
            selectNum = Math.Max(0, Math.Min(selectNum, AppointmentL.Count - 1))
        End If
        AppointmentListBindingSource.ResetBindings(1)

    End Sub

    ''' <summary>
    ''' Reads the clicked row from CurrentCell. With no current cell, the exception is swallowed and
    ''' the selection stays as it was.
    ''' </summary>
    Private Sub AppDataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AppDataGridView1.Click
        Try
            selectNum = AppDataGridView1.CurrentCell.RowIndex
            AppDataGridView1.Rows(selectNum).Selected = True
            DisplayContactInfo(True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        Try
            selectedIndex = DataGridView1.CurrentCell.RowIndex
            DataGridView1.Rows(selectedIndex).Selected = True
            DisplayContactInfo(False)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same index adjustment as btnDelete_Click, applied to the history list and
    ''' selectedIndex.
    ''' </summary>
    Private Sub btnHDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHDelete.Click
        If deleteDatagrid(Me.DataGridView1, False) = True Then
            If HistoryApp.Count = 1 Then

                selectedIndex = 0
            ElseIf HistoryApp.Count > 1 And selectedIndex < HistoryApp.Count Then

                selectedIndex = selectedIndex
            ElseIf HistoryApp.Count <= 0 Then

                selectedIndex = 0

            Else

                selectedIndex = selectedIndex - 1
            End If
            DisplayContactInfo(False)

        End If

    End Sub

    ''' <summary>
    ''' Works like btnPrevious_Click, applied to the history grid.
    ''' </summary>
    Private Sub btnHPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHPrev.Click
        Try
            If selectedIndex <> 0 Then
                selectedIndex = selectedIndex - 1
                DataGridView1.ClearSelection()
                DataGridView1.Rows(selectedIndex).Selected = True
                Call DisplayContactInfo(False)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works like btnNext_Click, applied to the history grid and its count.
    ''' </summary>
    Private Sub btnHnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHnext.Click
        Try
            If selectedIndex <> HistoryApp.Count - 1 Then
                selectedIndex = selectedIndex + 1
                DataGridView1.ClearSelection()
                DataGridView1.Rows(selectedIndex).Selected = True
                Call DisplayContactInfo(False)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        Call btnDelete_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Call btnHDelete_Click(sender, e)
    End Sub
    ''' <summary>
    ''' The tab decides the data: tab 2 prints history and tab 1 prints current items. Any other tab
    ''' opens nothing.
    ''' </summary>
    Public Sub PPrint()
        Dim Preview As New MReportViewer
        If TabControl1.SelectedIndex = 2 Then
            Preview.PrintOnly = True
            Call Me.Preview(Preview, True)
            Preview.Show()
        ElseIf TabControl1.SelectedIndex = 1 Then
            Preview.PrintOnly = True
            Call Me.Preview(Preview, False)
            Preview.Show()

        End If
    End Sub
    ''' <summary>
    ''' Same tab choice as PPrint, but it sets a window title instead of PrintOnly.
    ''' </summary>
    Public Sub PPreview()
        Dim Preview As New MReportViewer
        If TabControl1.SelectedIndex = 2 Then
            Preview.Text = "Apportment History - Print Preview"
            Call Me.Preview(Preview, True)
            Preview.Show()
        ElseIf TabControl1.SelectedIndex = 1 Then
            Preview.Text = "Apportment - Print Preview"
            Call Me.Preview(Preview, False)
            Preview.Show()

        End If

    End Sub
    ''' <summary>
    ''' The report reads the viewer's BindingSource, so its DataSource is assigned after the data
    ''' source is registered. The name "AppointmentList" must match the dataset in the embedded
    ''' report. The "Title" parameter is the only difference between the two branches, apart from
    ''' the list bound.
    ''' </summary>
    Private Sub Preview(ByVal Viewreport As MReportViewer, ByVal History As Boolean)
        Dim datasource As New Microsoft.Reporting.WinForms.ReportDataSource
        datasource.Name = "AppointmentList" 'Name of the report dataset in our .RDLC file
        datasource.Value = Viewreport.BindingSource
        Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
        Viewreport.ReportViewer1.LocalReport.DataSources.Add(datasource)
        Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.AppReport.rdlc"
        If History = False Then
            Dim r_param(0) As Microsoft.Reporting.WinForms.ReportParameter
            r_param(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", "Apportment Report")
            Viewreport.ReportViewer1.LocalReport.SetParameters(r_param)
            Viewreport.BindingSource.DataSource = AppointmentL
        Else
            Dim r_param(0) As Microsoft.Reporting.WinForms.ReportParameter
            r_param(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", "Apportment History Report")
            Viewreport.ReportViewer1.LocalReport.SetParameters(r_param)
            Viewreport.BindingSource.DataSource = HistoryApp
        End If
    End Sub

    ''' <summary>
    ''' The hover handlers below tint a button with the ActiveBorder colour and restore the form's
    ''' BackColor when the pointer leaves.
    ''' </summary>
    Private Sub btnNew_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.MouseEnter
        btnNew.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)

    End Sub

    Private Sub btnNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.MouseLeave
        btnNew.BackColor = Me.BackColor

    End Sub

    Private Sub btnEdit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.MouseEnter
        btnEdit.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)

    End Sub

    Private Sub btnEdit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.MouseLeave
        btnEdit.BackColor = Me.BackColor
    End Sub

    Private Sub btnDelete_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.MouseEnter
        btnDelete.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnDelete_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackColor = Me.BackColor
    End Sub

    Private Sub btnHDelete_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHDelete.MouseEnter
        btnHDelete.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnHDelete_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHDelete.MouseLeave
        btnHDelete.BackColor = Me.BackColor
    End Sub
    ''' <summary>
    ''' Splits txtreminder's "Days.Hours:Minutes:Seconds" text at the first "." and then at the next
    ''' two ":" marks. For example, "2.3:4:5" becomes "2 Day 3 Hours 4 Minutes 5 Seconds", and
    ''' "0.-1:-10:0" becomes "0 Day -1 Hours -10 Minutes 0 Seconds". When the box is empty,
    ''' tempRemaining is left as the caller passed it.
    ''' </summary>
    Private Sub ChangeRemainingTimeToWords(ByRef tempRemaining As String)

        If txtreminder.Text <> "" Then
            Dim RemainingTime As String = txtreminder.Text
            Dim Days As String = ""
            Dim Hours As String = ""
            Dim Minutes As String = ""
            Dim Seconds As String = ""

            Dim index As Integer = 0
            index = RemainingTime.IndexOf(".")
            Days = RemainingTime.Substring(0, index)
            RemainingTime = RemainingTime.Remove(0, index + 1)

            index = RemainingTime.IndexOf(":")
            Hours = RemainingTime.Substring(0, index)
            RemainingTime = RemainingTime.Remove(0, index + 1)

            index = RemainingTime.IndexOf(":")
            Minutes = RemainingTime.Substring(0, index)
            RemainingTime = RemainingTime.Remove(0, index + 1)

            Seconds = RemainingTime
            tempRemaining = Days & " Day " & Hours & " Hours " & Minutes & " Minutes " & Seconds & " Seconds"
        End If
    End Sub
End Class
