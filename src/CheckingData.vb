''' <summary>
''' One checking or saving account tab as saved in a book. The saving account uses
''' InterestList, TotalInterest and SavingHistory, the checking account HistoryList.
''' </summary>
<Serializable()> _
Public Class CheckingData
    Public Title As String
    Public BeginingBalance As Decimal
    Public Date1 As String
    Public DepositList As List(Of DataEntry)
    Public WithdrawList As List(Of DataEntry)
    Public InterestList As List(Of DataEntry)
    Public HistoryList As List(Of DataEntry)
    Public SavingHistory As List(Of PostedHistory)
    Public HistoryCategory As List(Of Goal)
    Public HistoryQueue As List(Of Queue)
    Public TotalDeposit, TotalWithdrawl, TotalInterest As Decimal
    Public Tax, LastYearTax As Decimal
    Public TotalDepositTillNow, TotalWithdrawTilNow As Decimal
End Class
