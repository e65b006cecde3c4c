Public Class MReportViewer
    Inherits System.Windows.Forms.Form
End Class
