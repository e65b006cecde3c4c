Public Class MReportViewer
    ''' <summary>
    ''' Set before Show: the report is printed as soon as it is shown and the form closes.
    ''' </summary>
    Public PrintOnly As Boolean

    Private Sub MReportViewer_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.ReportViewer1.RefreshReport()
        If PrintOnly Then
            Me.ReportViewer1.PrintDialog()
            Me.Close()
        End If
    End Sub
End Class
