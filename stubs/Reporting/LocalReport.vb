' Stands in for Microsoft.Reporting.WinForms.LocalReport: reads an embedded .rdlc layout and renders its parameters and rows as text.
Imports System.ComponentModel
Imports System.Text
Imports System.Xml

Namespace Microsoft.Reporting.WinForms
    Public Class LocalReport
        Private ReadOnly Viewer As ReportViewer
        Private ReadOnly Values As New Dictionary(Of String, String)
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Event SubreportProcessing(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)

        Friend Sub New(ByVal viewer As ReportViewer)
            Me.Viewer = viewer
        End Sub

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Dim layout As XmlDocument = Load()
            For Each p As ReportParameter In parameters
                If layout.SelectSingleNode("//*[local-name()='ReportParameter'][@Name='" & p.Name & "']") Is Nothing Then
                    Throw New ArgumentException("An attempt was made to set a report parameter '" & p.Name & "' that is not defined in this report.")
                End If
                Values(p.Name) = p.Value
            Next
        End Sub

        Public Sub Refresh()
            If Viewer IsNot Nothing Then Viewer.RefreshReport()
        End Sub

        ' The layout is taken from whichever loaded assembly embeds it (the program's own).
        Private Function Load() As XmlDocument
            For Each a As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If ReportEmbeddedResource Is Nothing OrElse a.IsDynamic Then Continue For
                Using s As IO.Stream = a.GetManifestResourceStream(ReportEmbeddedResource)
                    If s IsNot Nothing Then
                        Dim layout As New XmlDocument()
                        layout.Load(s)
                        Return layout
                    End If
                End Using
            Next
            Throw New InvalidOperationException("The report definition for report '" & ReportEmbeddedResource & "' has not been specified.")
        End Function

        ''' <summary>
        ''' Parameters come out as "name: value" lines and each data set as tab-separated field
        ''' names and raw row values, with subreports appended. The real LocalReport instead
        ''' evaluates the layout's expressions, formats and report items.
        ''' </summary>
        Friend Function Render() As String
            Dim layout As XmlDocument = Load()
            Dim text As New StringBuilder(ReportEmbeddedResource & Environment.NewLine)
            For Each p As XmlElement In layout.GetElementsByTagName("ReportParameter")
                Dim value As String = Nothing
                Values.TryGetValue(p.GetAttribute("Name"), value)
                text.AppendLine(p.GetAttribute("Name") & ": " & value)
            Next
            For Each ds As XmlElement In layout.GetElementsByTagName("DataSet")
                Dim source As ReportDataSource = DataSources.Find(Function(d) d.Name = ds.GetAttribute("Name"))
                If source Is Nothing Then Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & ds.GetAttribute("Name") & "'.")
                Dim fields As List(Of XmlElement) = ds.GetElementsByTagName("Field").Cast(Of XmlElement).ToList()
                text.AppendLine().AppendLine(String.Join(vbTab, fields.Select(Function(f) f.GetAttribute("Name"))))
                Dim rows As Object = source.Value
                If TypeOf rows Is IListSource Then rows = CType(rows, IListSource).GetList()
                If rows Is Nothing Then Continue For
                For Each row As Object In CType(rows, IEnumerable)
                    Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(row)
                    text.AppendLine(String.Join(vbTab, fields.Select(Function(f) FieldText(props, row, f))))
                Next
            Next
            For Each name As XmlElement In layout.GetElementsByTagName("ReportName")
                Dim path As String = ReportEmbeddedResource.Remove(ReportEmbeddedResource.Length - ".rdlc".Length)
                Dim subreport As New LocalReport(Nothing)
                subreport.ReportEmbeddedResource = path.Remove(path.LastIndexOf(".") + 1) & name.InnerText & ".rdlc"
                ' The args carry only the data source list, while the real args also give the
                ' subreport's path and parameters. No parameter values reach the subreport here,
                ' so its parameter lines end blank.
                RaiseEvent SubreportProcessing(Me, New SubreportProcessingEventArgs(subreport.DataSources))
                ' As in the real viewer, a failed subreport leaves an error in its place, not a failed report.
                Try
                    text.AppendLine().Append(subreport.Render())
                Catch ex As InvalidOperationException
                    text.AppendLine("Error: Subreport could not be shown. " & ex.Message)
                End Try
            Next
            Return text.ToString()
        End Function

        Private Shared Function FieldText(ByVal props As PropertyDescriptorCollection, ByVal row As Object, ByVal field As XmlElement) As String
            Dim prop As PropertyDescriptor = props.Find(field.Item("DataField").InnerText, False)
            If prop Is Nothing Then Return ""
            Return Convert.ToString(prop.GetValue(row))
        End Function
    End Class
End Namespace
