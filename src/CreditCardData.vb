''' <summary>
''' One credit card tab as saved in a book: the amounts and the texts of its boxes.
''' </summary>
<Serializable()> _
Public Class CreditCardData
    Public Title As String
    Public date1 As String
    Public TotalCreditLine, CashAceesLine, PreviousBalance, TotalPurchase, TotalCharge, AvialableCredit As Decimal
    Public TxtTotalCreditLine, TxtCashAccessLine, TxtPreviousBalance, TxtTotalPurchase, TxtTotalCharge, txtAvialableCredit As String
    Public DataEntries As List(Of DataEntry)
    Public FeeEntries As List(Of DataEntry)
    Public PostHistory As List(Of PostedHistory)
    Public HistoryCategory As List(Of Goal)
    Public HistoryQueue As List(Of Queue)
    Public Tax, LastYearTax As Decimal
    Public TotalDepositTillNow, TotalWithdrawTilNow As Decimal
End Class
