' Declares the controls and stored state of a Windows Forms user control. The controls are a
' chart, data grid views with text, combo box and check box columns, a binding source, text boxes,
' labels, panels and a button. The state is lists of entries, goals, history records and nested
' user controls, plus Decimal totals. Dispose releases the designer's component container and then
' always hands off to the base UserControl. Controls declared WithEvents let Handles clauses
' attach event handlers to them.
Imports System.ComponentModel
Imports BookAccounts.UIShare
Imports BookAccounts.RepeatEntryEditFrm


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CCardUserControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects must
            ' not be touched. The container stays Nothing when no component on the control needed
            ' one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class releases the window handle and disposes child controls. It must run
            ' last so the container is emptied before the control goes away.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The chart type lives in the System.Windows.Forms.DataVisualization namespace, so the project
    ''' must reference that charting assembly.
    ''' </summary>
    Friend WithEvents CategoryChat1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents CbTotalsSpending As System.Windows.Forms.TextBox
    Friend WithEvents GoalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetCategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetGoalAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ChartViews As System.Windows.Forms.ComboBox
    Friend WithEvents txtPTax As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtAtax As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents DatesDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A check box column holds Boolean cell values, or a CheckState when the column is set to
    ''' three states.
    ''' </summary>
    Friend WithEvents CheckDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A combo box column raises the grid's DataError event when a cell's value is not in the
    ''' column's item list. Values put into this column must match one of its items.
    ''' </summary>
    Friend WithEvents Category As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RightPanel As System.Windows.Forms.Panel
    Friend WithEvents LeftPanel As System.Windows.Forms.Panel
    Friend WithEvents btnShowNHide As System.Windows.Forms.Button
    Friend WithEvents StringDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StringDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StringAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StringWithdrawDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tax As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Declare Variables"
    'create other objects that are needed to store info!!!
    Public FreeCheckinguserControl As List(Of FreeCheckingUserControl)
    Public SavingUserControl As List(Of RegularSavingUserControl)
    Public HistoryQueue As List(Of Queue)

    ''' <summary>
    ''' Goal lists share the element type, so monthly and history goals can be handled by the same
    ''' code.
    ''' </summary>
    Public MonthlyCategory As List(Of Goal)
    Public HistoryCategory As List(Of Goal)

    ''' <summary>
    ''' Three of these lists hold the same DataEntry type, so entries can move between them without
    ''' conversion.
    ''' </summary>
    Public DataEnties As List(Of DataEntry)
    Public FeeEntries As List(Of DataEntry)
    Public HistoryList As List(Of PostedHistory)
    Public CreditCardData As List(Of DataEntry)

    ''' <summary>
    ''' A class-level Dim is Private, the same as the fields declared Private below.
    ''' </summary>
    Dim DataEntry As DataEntry
    Dim DataHistoryPost As PostedHistory

    ''' <summary>
    ''' Decimal keeps money amounts exact in base ten, so a total like 0.10 plus 0.20 is exactly
    ''' 0.30. Every one of these totals starts at zero.
    ''' </summary>
    Private TotalDataEntry As Decimal
    Private FeeTotal As Decimal
    Private TotalCreditLine As Decimal
    Private AvailableCredit As Decimal
    Private CashAccessLine As Decimal
    Private CashAvailable As Decimal
    Private BeginingDebt As Decimal
    Private TotalDebt As Decimal
    Private CheckItemAmount As Decimal
    Private CheckFeeAmount As Decimal

    Private TotalBalanceFromBook As Decimal
    Private TotalBalanceFromCredit As Decimal

    Private YearTotalPurchaseCash As Decimal
    Private YearTotalCharges As Decimal

    ''' <summary>
    ''' Boolean fields start False, so this flag reads False until code sets it.
    ''' </summary>
    Private FirstTime As Boolean

    ''' <summary>
    ''' A String field starts as Nothing, not an empty string.
    ''' </summary>
    Public AcceptB As String
    Private previewTabIndex As Integer

    Public Title As String
    ''' <summary>
    ''' Public and initially False, so code outside the control can read or reset it.
    ''' </summary>
    Public datachange As Boolean
    Private tempAvailableCredit As Decimal
    Private TempTotalCategory As Decimal
    Private DeleteRow As Boolean

    Private tempPurchase As Decimal
    Private tempFees As Decimal

    ''' <summary>
    ''' These running amounts are Public Decimal fields starting at zero, readable and writable from
    ''' outside the control.
    ''' </summary>
    Public WithdrawAmountTillNow As Decimal
    Public DepositAmountTillNow As Decimal

    Public lastyearWithdrawTilNow As Decimal
    Public lastyearDepositTillNow As Decimal
    Public WithdrawTax As Decimal
    Public LastYearTax As Decimal

    ''' <summary>
    ''' Integer fields start at 0, which is also a valid row and column index. A zero here does not
    ''' by itself mean no cell was stored.
    ''' </summary>
    Private tempColumnIndex As Integer
    Private temprowindex As Integer
    Private TaxEdit As Decimal
    Private AmountEdit As Decimal
    ''' <summary>
    ''' A Date field starts at Date.MinValue until it is assigned.
    ''' </summary>
    Private OriginalDate As Date


    ''' <summary>
    ''' Position and size are kept as Decimal. They need converting to Integer before being used as
    ''' control coordinates, which are Integer.
    ''' </summary>
    Private LocationX As Decimal
    Private LocationY As Decimal
    Private LWidth As Decimal
    Private LHeight As Decimal


#End Region

End Class
