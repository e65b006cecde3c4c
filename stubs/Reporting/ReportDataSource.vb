' Stands in for Microsoft.Reporting.WinForms.ReportDataSource: a named source of rows for a data set of the layout.
Namespace Microsoft.Reporting.WinForms
    Public Class ReportDataSource
        Public Property Name As String
        ' A BindingSource, a list or a DataTable.
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class
End Namespace
