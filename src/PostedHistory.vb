''' <summary>
''' One row of a credit card or saving account history, kept as display text.
''' </summary>
<Serializable()> _
Public Class PostedHistory
    Private d_Check As Boolean
    Public Property StringDate As String
    Public Property Category As String
    Public Property StringDescription As String
    Public Property StringCheckN As String
    Public Property StringDeposit As String
    Public Property StringAmount As String
    Public Property StringWithdraw As String
    Public Property Tax As String
    Public Property OCDeposit As String
    Public Property OCInterest As String
    Public Property OCWithdraw As String
    Public Property OCTax As String

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Credit card row: the transaction text goes to StringWithdraw (its number is OCDeposit), the
    ''' adjustment text to StringAmount (its number is OCWithdraw), as the history grid shows them.
    ''' </summary>
    Public Sub New(ByVal StringDate As String, ByVal StringDescription As String, ByVal Transaction As String, ByVal Adjustment As String, ByVal Check As Boolean)
        Me.StringDate = StringDate
        Me.StringDescription = StringDescription
        StringWithdraw = Transaction
        StringAmount = Adjustment
        d_Check = Check
    End Sub

    ''' <summary>
    ''' Saving account row: StringAmount is the interest text.
    ''' </summary>
    Public Sub New(ByVal Check As Boolean, ByVal StringDate As String, ByVal StringDescription As String, ByVal StringCheckN As String, ByVal StringDeposit As String, ByVal StringAmount As String, ByVal StringWithdraw As String)
        d_Check = Check
        Me.StringDate = StringDate
        Me.StringDescription = StringDescription
        Me.StringCheckN = StringCheckN
        Me.StringDeposit = StringDeposit
        Me.StringAmount = StringAmount
        Me.StringWithdraw = StringWithdraw
    End Sub
End Class
