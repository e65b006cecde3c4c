''' <summary>
''' Shows the stored question and, when the typed answer matches the stored answer ignoring letter
''' case, displays the stored user name and password. Set the public fields before showing, since
''' Load reads question.
''' </summary>
Public Class RecoveryID
    Public username, password, question, answer As String

    Private Sub RecoveryID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbQuestion.Text = question
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' UCase on both sides lets "blue" match "BLUE".
        If UCase(txtAnswer.Text) = UCase(answer) Then
            lbResult.Text = "User name: " & username & vbCrLf & "Password: " & password
        Else
            lbResult.Text = "Your answer is not correct."
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
