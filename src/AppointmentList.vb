''' <summary>
''' One appointment of the calendar.
''' </summary>
<Serializable()> _
Public Class AppointmentList
    Public Property Subject As String
    Public Property Location As String
    Public Property Details As String
    Public Property StartDate As Date
    Public Property EndDate As Date
    Public Property StartTime As Date
    Public Property EndTime As Date
    Public Property Reminder As String
    Public Property TodayDate As Date
    ''' <summary>
    ''' Remaining time as "Days.Hours:Minutes:Seconds", written by AppointmentFrm.
    ''' </summary>
    Public Property RemaindDate As String

    ''' <summary>
    ''' Sets every property except RemaindDate, which stays Nothing until it is assigned later. The
    ''' start and end dates and times are stored as four separate values exactly as passed, with no
    ''' check that the end comes after the start.
    ''' </summary>
    Public Sub New(ByVal Subject As String, ByVal Location As String, ByVal Details As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal StartTime As Date, ByVal EndTime As Date, ByVal Reminder As String, ByVal TodayDate As Date)
        Me.Subject = Subject
        Me.Location = Location
        Me.Details = Details
        Me.StartDate = StartDate
        Me.EndDate = EndDate
        Me.StartTime = StartTime
        Me.EndTime = EndTime
        ' Reminder is kept as free text, and the constructor neither parses nor validates it.
        Me.Reminder = Reminder
        Me.TodayDate = TodayDate
    End Sub
End Class
