Public Class AppOption
    ''' <summary>
    ''' Handed back: "N" new appointment, "V" view and edit the date's appointments, "C" cancel.
    ''' </summary>
    Public options As String = ""

    Private Sub AppOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closing from the title bar counts as Cancel.
        options = "C"
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        options = "N"
        Me.Close()
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        options = "V"
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        options = "C"
        Me.Close()
    End Sub
End Class
