''' <summary>
''' Shows an appointment's name, start time and location, and on each Timer1 tick refreshes the time
''' left until the start. NameApp, StartTime and LocationApp must be set before the form loads,
''' because Load copies them into the labels. Closing puts the user's choice in reminder: "Nope" on
''' dismiss, or the snooze box text on snooze.
''' </summary>
Public Class Appointment_Alert

    Public NameApp As String = ""
    Public StartTime As DateTime
    Public LocationApp As String = ""
    Dim Remainstring As String

    Public reminder As String = ""

    Private Sub Appointment_Alert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lbName.Text = NameApp
        lbStartTime.Text = StartTime
        lbLocation.Text = LocationApp
        ' Items(1) needs at least two snooze items and preselects the second one.
        ComboBoxSnooze.Text = ComboBoxSnooze.Items(1).ToString

    End Sub

    Private Sub CalculateRemaindingTime()
        ' Turns negative once the start has passed, so every part prints negative: 90 seconds late
        ' gives "0.0:-1:-30".
        Dim reamining As TimeSpan = StartTime.Subtract(Now)

        Remainstring = String.Format("{0}.{1}:{2}:{3}",
                reamining.Days, reamining.Hours,
                reamining.Minutes, reamining.Seconds)
        lbremainingTime.Text = Remainstring
    End Sub

    Private Sub btnDismiss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDismiss.Click
        reminder = "Nope"
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        CalculateRemaindingTime()
    End Sub

    Private Sub btnSnooze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnooze.Click
        reminder = ComboBoxSnooze.Text
        Me.Close()
    End Sub

    Private Sub ComboBoxSnooze_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxSnooze.KeyPress
        AutoComplete(ComboBoxSnooze, e, True)
    End Sub
End Class
