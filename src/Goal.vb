''' <summary>
''' Holds one goal record (a posting date, a category and three decimal amounts) in private fields
''' exposed through read/write properties; the Serializable attribute lets runtime serializers
''' persist those fields.
''' </summary>
<Serializable()> _
Public Class Goal
    Private d_PostedDate As DateTime
    Private d_Category As String
    Private D_GoalAmount, D_SetGoalAmount, D_RemainGoalAmount As Decimal

    ''' <summary>
    ''' Leaves the date at DateTime.MinValue, the category Nothing and all three amounts at zero.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Only the category is set; the other fields keep the same defaults as above.
    ''' </summary>
    Public Sub New(ByVal Category As String)
        d_Category = Category
    End Sub

    ''' <summary>
    ''' Values are stored as given, unchecked, so the remaining amount need not equal goal minus
    ''' set.
    ''' </summary>
    Public Sub New(ByVal postedDate As DateTime, ByVal Category As String, ByVal GoalAmount As Decimal, ByVal SetGoalAmount As Decimal, ByVal RemainGoalAmount As Decimal)
        d_PostedDate = postedDate
        d_Category = Category
        D_GoalAmount = GoalAmount
        D_SetGoalAmount = SetGoalAmount
        D_RemainGoalAmount = RemainGoalAmount
    End Sub

    ''' <summary>
    ''' Despite the Get_ prefix, each property also has a setter.
    ''' </summary>
    Public Property Get_PostedDate As DateTime
        Get
            Return d_PostedDate
        End Get
        Set(value As DateTime)
            d_PostedDate = value
        End Set
    End Property


    Public Property Get_Category As String
        Get
            Return d_Category
        End Get
        Set(value As String)
            d_Category = value
        End Set
    End Property

    Public Property Get_GoalAmount As Decimal
        Get
            Return D_GoalAmount
        End Get
        Set(value As Decimal)
            D_GoalAmount = value
        End Set
    End Property

    Public Property Get_SetGoalAmount As Decimal
        Get
            Return D_SetGoalAmount
        End Get
        Set(value As Decimal)
            D_SetGoalAmount = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes D_RemainGoalAmount.
    ''' </summary>
    Public Property Get_SetRemainGoalAmount As Decimal
        Get
            Return D_RemainGoalAmount
        End Get
        Set(value As Decimal)
            D_RemainGoalAmount = value
        End Set
    End Property
End Class
