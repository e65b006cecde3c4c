''' <summary>
''' Lets the user edit a user name, password, security question and answer that are held in public
''' fields. Load fills the boxes from the fields. OK validates the boxes, copies any changed values
''' back into the fields and sets dataChange before closing. Cancel closes and leaves the fields as
''' they were.
''' </summary>
Public Class CreateLogin
    Public userName, Password, question, answer As String
    Public dataChange As Boolean = False

    Private Sub CreateLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtUserName.Text = userName
        txtPassword.Text = Password
        txtConfirm.Text = Password
        txtQuestion.Text = question
        txtAnswer.Text = answer
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtUserName.Text = "" Then
            MessageBox.Show("User name can not be blank.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf txtPassword.Text <> txtConfirm.Text Then
            MessageBox.Show("The two passwords do not match, please re-entry.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' If no box differs, dataChange stays False, so pressing OK without edits closes the
            ' form like Cancel.
            If txtUserName.Text <> userName Or txtPassword.Text <> Password Or txtQuestion.Text <> question Or txtAnswer.Text <> answer Then
                userName = txtUserName.Text
                Password = txtPassword.Text
                question = txtQuestion.Text
                answer = txtAnswer.Text
                dataChange = True
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
