''' <summary>
''' One bill schedule tab as saved in a book.
''' </summary>
<Serializable()> _
Public Class BillScheduleData
    Public Title As String
    Public BillSchedule As List(Of Bill)
End Class
