''' <summary>
''' One posted period for the history charts.
''' </summary>
<Serializable()> _
Public Class Queue
    Public Property Amount As Decimal
    Public Property WithdrawDate As Date
    Public Property DepositAmount As Decimal

    Public Sub New(ByVal Amount As Decimal, ByVal WithdrawDate As Date, ByVal DepositAmount As Decimal)
        Me.Amount = Amount
        Me.WithdrawDate = WithdrawDate
        Me.DepositAmount = DepositAmount
    End Sub
End Class
