' Stands in for Microsoft.Reporting.WinForms.SubreportProcessingEventArgs: the handler adds the subreport's data sources.
Namespace Microsoft.Reporting.WinForms
    Public Class SubreportProcessingEventArgs
        Inherits EventArgs
        Public ReadOnly Property DataSources As List(Of ReportDataSource)

        Friend Sub New(ByVal dataSources As List(Of ReportDataSource))
            Me.DataSources = dataSources
        End Sub
    End Class
End Namespace
