''' <summary>
''' Holds one bill as a serializable record: its name, note, due date, amount, paid flag, a number,
''' a current date and a count of days remaining. Each property reads and writes its private field
''' directly, with no checks and no derived values, so DayRemain and CurrentDate hold only what a
''' caller stores. The Serializable attribute lets runtime serializers persist the private fields as
''' they stand.
''' </summary>
<Serializable()> Public Class Bill

    Private d_Num As Integer
    Private d_BillName As String
    Private d_DueDate As System.DateTime
    Private d_CurrentDate As System.DateTime
    Private d_DayRemain As Integer
    Private d_Amount As Double
    Private d_Note As String
    Private d_Paid As Boolean

    ''' <summary>
    ''' Leaves every field at its default (0, Nothing, False, DateTime.MinValue), so callers set the
    ''' properties afterward.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' The description ends up in d_Note and is read back through Note; Num, Paid, DayRemain and
    ''' CurrentDate keep their defaults.
    ''' </summary>
    Public Sub New(ByVal BillName As String, ByVal Description As String, ByVal DueDate As Date, ByVal amount As Double)
        d_BillName = BillName
        d_Note = Description
        d_DueDate = DueDate
        d_Amount = amount
    End Sub
    Public Property Paid As Boolean
        Get
            Return d_Paid
        End Get
        Set(ByVal value As Boolean)
            d_Paid = value
        End Set
    End Property
    Public Property Num As Integer
        Get
            Return d_Num
        End Get
        Set(ByVal value As Integer)
            d_Num = value
        End Set
    End Property
    ''' <summary>
    ''' Nothing here computes this from DueDate or CurrentDate, so it goes stale unless a caller
    ''' recomputes and sets it.
    ''' </summary>
    Public Property DayRemain As Integer
        Get
            Return d_DayRemain
        End Get
        Set(ByVal value As Integer)
            d_DayRemain = value
        End Set
    End Property
    Public Property BillName As String
        Get
            Return d_BillName
        End Get
        Set(ByVal value As String)
            d_BillName = value
        End Set
    End Property

    Public Property DueDate As Date
        Get
            Return d_DueDate
        End Get
        Set(ByVal value As Date)
            d_DueDate = value
        End Set
    End Property
    Public Property CurrentDate As Date
        Get
            Return d_CurrentDate
        End Get
        Set(ByVal value As Date)
            d_CurrentDate = value
        End Set
    End Property
    Public Property Amount As Double
        Get
            Return d_Amount
        End Get
        Set(ByVal value As Double)
            d_Amount = value
        End Set
    End Property
    Public Property Note As String
        Get
            Return d_Note
        End Get
        Set(ByVal value As String)
            d_Note = value
        End Set
    End Property
End Class
