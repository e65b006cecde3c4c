''' <summary>
''' A login dialog where the caller sets the expected user name, password and recovery question and
''' answer through public fields, shows the form, then reads MatchPassword once it closes. OK closes
''' the form only on a match; Cancel closes it with MatchPassword still False. The forgot link
''' passes the same values to a RecoveryID dialog.
''' </summary>
Public Class LoginForm
    Public userName, password As String
    ''' <summary>
    ''' Stays False unless OK finds a match, so a cancelled or closed form reads as a failed login.
    ''' </summary>
    Public MatchPassword As Boolean = False
    Public question, answer As String

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' UCase makes only the name check case-insensitive ("admin" matches "ADMIN"), while the
        ' password must match exactly.
        If UCase(UsernameTextBox.Text) = UCase(userName) And PasswordTextBox.Text = password Then
            MatchPassword = True
            Me.Close()
        Else
            MessageBox.Show("Your user name and password does not match, please re-entry.", "Password", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub LbForgot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbForgot.Click
        Dim myItem As New RecoveryID
        myItem.BackColor = Me.BackColor
        myItem.username = userName
        myItem.password = password
        myItem.question = question
        myItem.answer = answer
        ' Shown modally, so the login form waits until the recovery dialog closes.
        myItem.ShowDialog()
    End Sub

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub LbForgot_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbForgot.MouseEnter
        LbForgot.ForeColor = Color.Green
    End Sub

    Private Sub LbForgot_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbForgot.MouseLeave
        ' Puts back the system HotTrack colour after the green hover colour.
        LbForgot.ForeColor = Color.FromKnownColor(KnownColor.HotTrack)
    End Sub
End Class
