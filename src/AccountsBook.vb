''' <summary>
''' Everything one .bacc file holds. The user name, password, question and answer are stored as
''' GAccountMain.EncryptString gives them.
''' </summary>
<Serializable()> _
Public Class AccountsBook
    Public CheckingList As New List(Of CheckingData)
    Public SavingList As New List(Of CheckingData)
    Public CreditCard As New List(Of CreditCardData)
    Public BillList As New List(Of BillScheduleData)
    Public GoalList As New GoalData
    Public AppointmentList As New List(Of AppointmentList)
    Public HistAppointment As New List(Of AppointmentList)
    Public TaxList As New List(Of DataEntry)
    Public CategoryList As List(Of String)
    Public DepositDecriptionList As List(Of String)
    Public WithdrawDescriptionList As List(Of String)
    Public userName As String
    Public password As String
    Public question As String
    Public answer As String
    Public CreateAccount As Boolean
    Public LastYearDate As DateTime
    Public AlreadySetDate As Boolean
    Public SaveDate As DateTime
End Class
