' Declares the designer-generated part of the CashFlow form: its disposal routine, the controls it
' exposes with events, and the lists and totals it keeps as fields. Cash-flow entries are split by
' account and by direction, with credit card holding only expenses. Four further lists are
' declared together for printing and bank balances. All Decimal totals start at zero, while
' TaxList and CashFlow1 stay Nothing until something assigns them.
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CashFlow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on the finalizer path, so components are released only on an
            ' explicit Dispose; components is Nothing when the designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes the base form dispose even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txttaxAmount As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents TaxDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataEntryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TilNowGroup As System.Windows.Forms.GroupBox
    Friend WithEvents txtWithdraw As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtDeposit As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtCurrentWithdraw As System.Windows.Forms.TextBox
    Friend WithEvents lbWithdrawAmount As System.Windows.Forms.Label
    Friend WithEvents txtCurrentDeposit As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lbCurrentYear As System.Windows.Forms.Label
    Friend WithEvents DatesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalMonthlyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Declared without New, so this list is Nothing until assigned, unlike the lists below that
    ''' are created with the form.
    ''' </summary>
    Public TaxList As List(Of DataEntry)
    ''' <summary>
    ''' Checking and saving have both income and expense lists, while credit card only has an
    ''' expense list.
    ''' </summary>
    Dim IncomeCheckingCashFlow As New List(Of MyCashFlowClass)
    Dim ExpenseCheckingCashFlow As New List(Of MyCashFlowClass)
    Dim IncomeSavingCashFlow As New List(Of MyCashFlowClass)
    Dim ExpenseSavingCashFlow As New List(Of MyCashFlowClass)
    Dim ExpenseCreditCardCashFlow As New List(Of MyCashFlowClass)
    ''' <summary>
    ''' One As New clause gives each of the four names its own new list.
    ''' </summary>
    Private PrintMyCashflow, PrintDesposit, PrintMyBalance, TotalBalanceFromBank As New List(Of MyCashFlowClass)
    ''' <summary>
    ''' This is a single entry rather than a list, and it is Nothing until assigned.
    ''' </summary>
    Dim CashFlow1 As MyCashFlowClass
    ''' <summary>
    ''' These Decimal totals default to 0 when the form is constructed.
    ''' </summary>
    Dim CheckingTotal As Decimal
    Dim SavingTotal As Decimal
    Dim CheckingLivingTotal As Decimal
    Dim SavingLivingTotal As Decimal
    Dim CreditLivingTotal As Decimal
    Public previewTabIndex As Integer
    ''' <summary>
    ''' One As clause gives all six names the Decimal type, so each starts at 0.
    ''' </summary>
    Dim locationX, LWidth, LHeight, TotalCheckingEndingBalance, TotalSavingEndingBalance, tempnope As Decimal
End Class
