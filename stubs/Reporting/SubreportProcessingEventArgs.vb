Namespace Microsoft.Reporting.WinForms
    Public Class SubreportProcessingEventArgs
    End Class
End Namespace
