' Stands in for Microsoft.Reporting.WinForms.ReportParameter: a named value for a parameter the layout declares.
Namespace Microsoft.Reporting.WinForms
    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Friend ReadOnly Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class
End Namespace
