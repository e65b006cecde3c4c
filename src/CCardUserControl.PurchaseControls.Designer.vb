Partial Class CCardUserControl
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDataEntryTotal As System.Windows.Forms.TextBox
    Friend WithEvents DataEntryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDataEntryAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtDataEntryDescription As System.Windows.Forms.ComboBox
    Friend WithEvents txtDataEntryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents LbDebt As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtBeginingDebt As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalDebt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBeginDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtAvailableCash As System.Windows.Forms.TextBox
    Friend WithEvents txtCashAccessLine As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAvailableCredit As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalCreditLine As System.Windows.Forms.TextBox
    Friend WithEvents History As System.Windows.Forms.TabPage
    Friend WithEvents HistoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataEntryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataEntryBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents PostedHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CreditCardChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CbCategory1 As System.Windows.Forms.ComboBox
    Friend WithEvents HistoryChart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CategoriesTab As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents cbCategoriesview As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label

End Class
