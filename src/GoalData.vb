''' <summary>
''' The budgets of a book: the goals, the alert amount and whether the alert is on.
''' </summary>
<Serializable()> _
Public Class GoalData
    Public GoalsList As List(Of Goal)
    Public AlertAmount As Decimal
    Public AlertBoolean As Boolean
End Class
