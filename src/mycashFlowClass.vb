''' <summary>
''' Holds one row of cash-flow figures: a name, beginning balance, amount, withdrawal with its bank
''' name, a total and an ending balance. The constructors fill different subsets of these, and any
''' field a constructor skips keeps its default of 0 or Nothing. Each value is read and written
''' through a matching underscore-prefixed property.
''' </summary>
Public Class MyCashFlowClass
    Dim Name As String
    Dim BeginingBalance As Decimal

    Dim Amount As Decimal

    Dim TotalBalance As Decimal

    Dim WithdrawBankName As String
    Dim WithDrawAmount As Decimal
    Dim TotalEndingBalance As Decimal

    Public Sub New()

    End Sub
    ''' <summary>
    ''' The only overload that takes every figure explicitly, including the ending balance and the
    ''' withdrawal bank name.
    ''' </summary>
    Public Sub New(ByVal Name1 As String, ByVal BBalance As Decimal, ByVal Amount1 As Decimal, ByVal Withdraw As Decimal, ByVal Total As Decimal, ByVal EndingBalance As Decimal, ByVal WithdrawName As String)
        Name = Name1
        BeginingBalance = BBalance

        Amount = Amount1

        WithDrawAmount = Withdraw
        TotalBalance = Total
        TotalEndingBalance = EndingBalance
        WithdrawBankName = WithdrawName
    End Sub
    ''' <summary>
    ''' Fills the withdrawal bank name but leaves the ending balance at 0.
    ''' </summary>
    Public Sub New(ByVal Name1 As String, ByVal Name2 As String, ByVal BBalance As Decimal, ByVal Amount1 As Decimal, ByVal Withdraw As Decimal, ByVal Total As Decimal)
        Name = Name1
        WithdrawBankName = Name2
        BeginingBalance = BBalance

        Amount = Amount1

        WithDrawAmount = Withdraw
        TotalBalance = Total
   
    End Sub
    ''' <summary>
    ''' For the calls no other form takes. A text second argument is the withdrawal bank name, as
    ''' in the six-argument overload. Otherwise the row is a balance row: the arguments after the
    ''' name are the beginning balance, amount, withdrawal, total and ending balance. Name2 as
    ''' Object keeps two Nothings on the (String, Decimal) form and two strings off it.
    ''' </summary>
    Public Sub New(ByVal Name1 As String, Optional ByVal Name2 As Object = Nothing, Optional ByVal BBalance As Decimal = 0, Optional ByVal Amount1 As Decimal = 0, Optional ByVal Withdraw As Decimal = 0, Optional ByVal Total As Decimal = 0)
        Name = Name1
        If TypeOf Name2 Is String Then
            WithdrawBankName = Name2
            BeginingBalance = BBalance
            Amount = Amount1
            WithDrawAmount = Withdraw
            TotalBalance = Total
        Else
            ' A missing Name2 converts through CDec(Nothing) to 0. For example, New("Rent", 100D,
            ' 20D, 5D, 115D, 115D) binds here because Decimal widens to Object, giving a beginning
            ' balance of 100, amount 20, withdrawal 5, total 115 and ending balance 115.
            BeginingBalance = CDec(Name2)
            Amount = BBalance
            WithDrawAmount = Amount1
            TotalBalance = Withdraw
            TotalEndingBalance = Total
        End If
    End Sub
    ''' <summary>
    ''' Total-only row: every other figure stays 0 and the withdrawal bank name stays Nothing.
    ''' </summary>
    Public Sub New(ByVal Name1 As String, ByVal Total As Decimal)
        Name = Name1
        TotalBalance = Total

    End Sub
    Public Property _Name() As String
        Get
            Return Name
        End Get
        Set(ByVal value As String)
            Name = value
        End Set
    End Property
    Public Property _BeginingBalance() As Decimal
        Get
            Return BeginingBalance
        End Get
        Set(ByVal value As Decimal)
            BeginingBalance = value
        End Set
    End Property
    Public Property _Amount() As Decimal
        Get
            Return Amount
        End Get
        Set(ByVal value As Decimal)
            Amount = value
        End Set
    End Property
    
    Public Property _TotalBalance() As Decimal
        Get
            Return TotalBalance
        End Get
        Set(ByVal value As Decimal)
            TotalBalance = value
        End Set
    End Property
    Public Property _WithdrawBankName() As String
        Get
            Return WithdrawBankName
        End Get
        Set(ByVal value As String)
            WithdrawBankName = value
        End Set
    End Property
    Public Property _WithdrawAmount() As Decimal
        Get
            Return WithDrawAmount
        End Get
        Set(ByVal value As Decimal)
            WithDrawAmount = value
        End Set
    End Property
    ''' <summary>
    ''' Backed by TotalEndingBalance, which is set only by the seven-argument constructor and by the
    ''' balance-row branch of the optional overload.
    ''' </summary>
    Public Property _EndingBalance() As Decimal
        Get
            Return TotalEndingBalance
        End Get
        Set(ByVal value As Decimal)
            TotalEndingBalance = value
        End Set
    End Property
End Class
