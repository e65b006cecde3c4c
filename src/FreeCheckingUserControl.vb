' A designer-generated partial of a UserControl that releases its component container on dispose
' and holds all of the control's fields. Dispose frees the designer's components container and
' then always calls the base Dispose, even if that step throws. Grid columns, two panels, a group
' box, a balance text box and a button are declared WithEvents so that Handles clauses can attach
' to their events. Public lists link this control to other user controls, goal lists, queues and
' data entries. Private Decimal and Boolean fields hold running totals and flags used across the
' class's handlers.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FreeCheckingUserControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the call comes from finalization, so the managed container
            ' is left alone; components is Nothing when no component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, this runs even if components.Dispose throws, so the base control
            ' always releases its handle and child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StringDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is a combo box column, unlike its text box neighbours, so its cells take values from a
    ''' list rather than free text.
    ''' </summary>
    Friend WithEvents Category As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeftPanel As System.Windows.Forms.Panel
    Friend WithEvents RightPanel As System.Windows.Forms.Panel
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents txtYourCheckingBalance As System.Windows.Forms.TextBox
    Friend WithEvents btnShowNHide As System.Windows.Forms.Button
    Friend WithEvents CheckDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckNoDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatesDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckNoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalMonthlyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StringDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StringTax As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' No initializers are shown, so each of these public List fields is Nothing until something
    ''' assigns it, and any caller must check for that or assign first.
    ''' </summary>
    Public SavingUserControl As List(Of RegularSavingUserControl)
    Public CreditUserControl As List(Of CCardUserControl)

    Public HistoryCategory As List(Of Goal)
    Public MonthlyCategory As List(Of Goal)

    Public HistoryQueue As List(Of Queue)

    ''' <summary>
    ''' Money values are Decimal, which avoids the binary rounding errors of Double; each Decimal
    ''' field starts at zero.
    ''' </summary>
    Private Amount As Decimal

    Public DepositDataEnties As List(Of DataEntry)
    Public WithdrawDataeEnties As List(Of DataEntry)
    Public HistoryList As List(Of DataEntry)
    Public FreeCheckingDataEntry As List(Of DataEntry)
    Private DataEntry As DataEntry
    'Doing some calculation for both bank book
    Private TotalDeposit, TotalWithdraw As Decimal

    'Search & Delete
    Private check1 As Boolean
    ''' <summary>
    ''' These Boolean flags start as False until set.
    ''' </summary>
    Private SearchDone As Boolean
    Private DeleteData As Boolean

    'TotalBook balance - money in hand
    Private BookTotal, StatementTotal, BBalance, YourCheckingBalance As Decimal

    'Ending Balance
    Private EndingBalance As Decimal
    'BB Statement
    Private BankAndBookStatement As Decimal
    Private OkToPosted As Boolean
    Private PostedTotalDeposit As Decimal
    Public Title As String
    Private TotalDepositUntilNow, TotalWithdrawUntilNow As Decimal
    Public datachange As Boolean

    Public AcceptB As String
    Private TempTotalCategory As Decimal
    Private CategoryChange As Boolean
    Public DepositAmountTillNow, WithdrawAmountTillNow As Decimal
    Public lastyearWithdrawTilNow As Decimal
    Public lastyearDepositTillNow As Decimal
    Public WithdrawTax As Decimal
    Public LastYearTax As Decimal

    ''' <summary>
    ''' Integer fields default to 0, which is also a valid row or column index, so a zero here can't
    ''' be told apart from a stored first position.
    ''' </summary>
    Private tempColumnIndex As Integer
    Private temprowindex As Integer

    Private TaxEdit As Decimal
    ''' <summary>
    ''' With no assignment, this holds the default value of the Date type.
    ''' </summary>
    Private OriginalDate As Date
    Private AmountEdit As Decimal
    Private DeleteRow As Boolean

    ''' <summary>
    ''' Position and size are stored as Decimal, so they must be converted before they are used as
    ''' the Integer coordinates that Windows Forms controls expect.
    ''' </summary>
    Private LocationX, LocationY, LWidth, LHeight As Decimal

End Class
