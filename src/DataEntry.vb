''' <summary>
''' One account entry. Serialization stores the fields by name, so renaming one changes the stored
''' form of a book.
''' </summary>
<Serializable()> _
Public Class DataEntry
    Public Property Check As Boolean
    Public Property Dates As Date
    Public Property Category As String
    Public Property Description As String
    Public Property CheckNo As String
    Public Property Amount As Decimal
    Public Property Tax As Decimal
    Public Property TotalBalance As Decimal
    Public Property DeleteIndex As Integer
    ' Display texts of a history row, stored as the caller formatted them.
    Public Property TotalMonthly As String
    Public Property StringD As String
    Public Property StringTax As String
    Public Property OCDeposit As String
    Public Property OCWithdraw As String
    Public Property OCTax As String

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Takes the date and amount as the callers' box texts or numbers; String and Object keep
    ''' these calls from competing with the check-number form below.
    ''' </summary>
    Public Sub New(ByVal Dates As String, ByVal Description As String, ByVal Amount As Object, Optional ByVal Check As Boolean = False)
        Me.Dates = Dates
        Me.Description = Description
        Me.Amount = Amount
        Me.Check = Check
    End Sub

    Public Sub New(ByVal Dates As Date, ByVal Description As String, Optional ByVal CheckNo As String = Nothing, Optional ByVal Amount As Decimal = 0, Optional ByVal Check As Boolean = False)
        Me.Dates = Dates
        Me.Description = Description
        Me.CheckNo = CheckNo
        Me.Amount = Amount
        Me.Check = Check
    End Sub

    ''' <summary>
    ''' A history row: TotalMonthly is the deposit text and StringD the withdrawal text.
    ''' </summary>
    Public Sub New(ByVal Dates As Date, ByVal Description As String, ByVal CheckNo As String, ByVal TotalMonthly As String, ByVal Check As Boolean, ByVal StringD As String)
        Me.Dates = Dates
        Me.Description = Description
        Me.CheckNo = CheckNo
        Me.TotalMonthly = TotalMonthly
        Me.Check = Check
        Me.StringD = StringD
    End Sub
End Class
