' Stands in for Microsoft.Reporting.WinForms.ReportViewer: shows the local report as text and prints it to a text file.
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms
    Public Class ReportViewer
        Inherits UserControl
        Private ReadOnly Box As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
        Public ReadOnly Property LocalReport As LocalReport

        Public Sub New()
            LocalReport = New LocalReport(Me)
            Controls.Add(Box)
        End Sub

        ' Like the real viewer, a processing error is shown in place of the report.
        Public Sub RefreshReport()
            Try
                Box.Text = LocalReport.Render()
            Catch ex As Exception
                Box.Text = ex.Message
            End Try
        End Sub

        ' The printer is a device: the shown text goes to a file in the temp folder.
        Public Sub PrintDialog()
            Dim file As String = Path.Combine(Path.GetTempPath(), Path.ChangeExtension(If(LocalReport.ReportEmbeddedResource, "Report"), ".txt"))
            System.IO.File.WriteAllText(file, Box.Text)
            MessageBox.Show("The report was printed to " & file, "Print")
        End Sub
    End Class
End Namespace
