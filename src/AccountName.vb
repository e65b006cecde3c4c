Public Class AccountName
    ''' <summary>
    ''' The name typed, read by the caller after the form closes; Cancel leaves it "".
    ''' </summary>
    Public a As String = ""

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        a = txtName.Text
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
