Partial Class FreeCheckingUserControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0, 0)
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0, 0)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0, 0)
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FreeCheckingUserControl))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreeCheckingTab = New System.Windows.Forms.TabPage
        Me.LeftPanel = New System.Windows.Forms.Panel
        Me.btnShowNHide = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbCategory = New System.Windows.Forms.ComboBox
        Me.txtDate = New System.Windows.Forms.DateTimePicker
        Me.RWithdraw = New System.Windows.Forms.RadioButton
        Me.RDeposit = New System.Windows.Forms.RadioButton
        Me.btnEnter = New System.Windows.Forms.Button
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtCheckN = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.CbDescription = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnDLarge = New System.Windows.Forms.Button
        Me.CheckBoxNoneDeposit = New System.Windows.Forms.CheckBox
        Me.CheckBoxAllDeposit = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.DepositDataGrid = New System.Windows.Forms.DataGridView
        Me.CheckDataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNoDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataEntryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTotalDeposit = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnDDeposit = New System.Windows.Forms.Button
        Me.txtBB = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.btnWLarge = New System.Windows.Forms.Button
        Me.CheckBoxWithdrawNone = New System.Windows.Forms.CheckBox
        Me.CheckBoxWithdrawAll = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.WithdrawDataGrid = New System.Windows.Forms.DataGridView
        Me.CheckDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DataEntryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtTotalWithdraw = New System.Windows.Forms.TextBox
        Me.btnWDelete = New System.Windows.Forms.Button
        Me.txtYourCheckingBalance = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.BeginDate = New System.Windows.Forms.DateTimePicker
        Me.RightPanel = New System.Windows.Forms.Panel
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtBookBankStatement = New System.Windows.Forms.TextBox
        Me.btnPosted = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtTotalWithdrawUntilNow = New System.Windows.Forms.TextBox
        Me.txttotalDepositUntilNow = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtBookBalance = New System.Windows.Forms.TextBox
        Me.txtTotalExpense = New System.Windows.Forms.TextBox
        Me.txtTDFB = New System.Windows.Forms.TextBox
        Me.txtBookBB = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckingChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtBankEndingBalance = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.CategoryT = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ChartViews = New System.Windows.Forms.ComboBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.cbCategoryView = New System.Windows.Forms.ComboBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtTotalSpending = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CatDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GoalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.History = New System.Windows.Forms.TabPage
        Me.HistoryChart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DatesDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalMonthlyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringTax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataEntryBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatesDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNoDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckDataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TotalMonthlyDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalBalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InterestRateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaymentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeleteIndexDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Category = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FreeCheckingTab.SuspendLayout()
        Me.LeftPanel.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DepositDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.WithdrawDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.DataEntryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightPanel.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CheckingChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.CategoryT.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.CatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.History.SuspendLayout()
        CType(Me.HistoryChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataEntryBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.PrintToolStripMenuItem.MergeIndex = 9
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.PrintPreviewToolStripMenuItem.MergeIndex = 8
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'FreeCheckingTab
        '
        Me.FreeCheckingTab.BackColor = System.Drawing.SystemColors.Control
        Me.FreeCheckingTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FreeCheckingTab.Controls.Add(Me.LeftPanel)
        Me.FreeCheckingTab.Controls.Add(Me.RightPanel)
        Me.FreeCheckingTab.Location = New System.Drawing.Point(4, 25)
        Me.FreeCheckingTab.Name = "FreeCheckingTab"
        Me.FreeCheckingTab.Size = New System.Drawing.Size(992, 670)
        Me.FreeCheckingTab.TabIndex = 0
        Me.FreeCheckingTab.Text = "Checking   "
        '
        'LeftPanel
        '
        Me.LeftPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LeftPanel.Controls.Add(Me.btnShowNHide)
        Me.LeftPanel.Controls.Add(Me.GroupBox3)
        Me.LeftPanel.Controls.Add(Me.GroupBox4)
        Me.LeftPanel.Controls.Add(Me.txtBB)
        Me.LeftPanel.Controls.Add(Me.GroupBox6)
        Me.LeftPanel.Controls.Add(Me.txtYourCheckingBalance)
        Me.LeftPanel.Controls.Add(Me.Label19)
        Me.LeftPanel.Controls.Add(Me.Label12)
        Me.LeftPanel.Controls.Add(Me.Label11)
        Me.LeftPanel.Controls.Add(Me.BeginDate)
        Me.LeftPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftPanel.Name = "LeftPanel"
        Me.LeftPanel.Size = New System.Drawing.Size(636, 668)
        Me.LeftPanel.TabIndex = 59
        '
        'btnShowNHide
        '
        Me.btnShowNHide.Image = My.Resources.Resources._1297742356_arrow_right
        Me.btnShowNHide.Location = New System.Drawing.Point(12, 635)
        Me.btnShowNHide.Name = "btnShowNHide"
        Me.btnShowNHide.Size = New System.Drawing.Size(34, 23)
        Me.btnShowNHide.TabIndex = 47
        Me.btnShowNHide.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.txtTax)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.cbCategory)
        Me.GroupBox3.Controls.Add(Me.txtDate)
        Me.GroupBox3.Controls.Add(Me.RWithdraw)
        Me.GroupBox3.Controls.Add(Me.RDeposit)
        Me.GroupBox3.Controls.Add(Me.btnEnter)
        Me.GroupBox3.Controls.Add(Me.txtAmount)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.txtCheckN)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.CbDescription)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox3.Location = New System.Drawing.Point(3, 47)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(629, 87)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Data Entry"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(435, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 13)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Tax"
        '
        'txtTax
        '
        Me.txtTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax.Location = New System.Drawing.Point(438, 32)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.Size = New System.Drawing.Size(68, 20)
        Me.txtTax.TabIndex = 6
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(97, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Category"
        '
        'cbCategory
        '
        Me.cbCategory.DropDownWidth = 200
        Me.cbCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategory.FormattingEnabled = True
        Me.cbCategory.Location = New System.Drawing.Point(100, 32)
        Me.cbCategory.Name = "cbCategory"
        Me.cbCategory.Size = New System.Drawing.Size(91, 21)
        Me.cbCategory.TabIndex = 2
        '
        'txtDate
        '
        Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDate.Location = New System.Drawing.Point(9, 33)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(85, 20)
        Me.txtDate.TabIndex = 1
        '
        'RWithdraw
        '
        Me.RWithdraw.AutoSize = True
        Me.RWithdraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RWithdraw.Location = New System.Drawing.Point(245, -1)
        Me.RWithdraw.Name = "RWithdraw"
        Me.RWithdraw.Size = New System.Drawing.Size(190, 17)
        Me.RWithdraw.TabIndex = 11
        Me.RWithdraw.TabStop = True
        Me.RWithdraw.Text = "Withdrawals and Other Deductions"
        Me.RWithdraw.UseVisualStyleBackColor = True
        '
        'RDeposit
        '
        Me.RDeposit.AutoSize = True
        Me.RDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDeposit.Location = New System.Drawing.Point(78, 0)
        Me.RDeposit.Name = "RDeposit"
        Me.RDeposit.Size = New System.Drawing.Size(162, 17)
        Me.RDeposit.TabIndex = 10
        Me.RDeposit.TabStop = True
        Me.RDeposit.Text = "Deposits and Other Additions"
        Me.RDeposit.UseVisualStyleBackColor = True
        '
        'btnEnter
        '
        Me.btnEnter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnter.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnEnter.FlatAppearance.BorderColor = System.Drawing.SystemColors.HotTrack
        Me.btnEnter.FlatAppearance.BorderSize = 2
        Me.btnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnEnter.Location = New System.Drawing.Point(537, 58)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(75, 23)
        Me.btnEnter.TabIndex = 8
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'txtAmount
        '
        Me.txtAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAmount.Location = New System.Drawing.Point(512, 32)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtAmount.TabIndex = 7
        Me.txtAmount.Tag = "Amount"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(510, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Amount"
        '
        'txtCheckN
        '
        Me.txtCheckN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCheckN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheckN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCheckN.Location = New System.Drawing.Point(382, 32)
        Me.txtCheckN.Name = "txtCheckN"
        Me.txtCheckN.Size = New System.Drawing.Size(50, 20)
        Me.txtCheckN.TabIndex = 5
        Me.txtCheckN.Tag = "Check#"
        Me.txtCheckN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(379, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Check#"
        '
        'CbDescription
        '
        Me.CbDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CbDescription.DropDownWidth = 200
        Me.CbDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbDescription.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CbDescription.FormattingEnabled = True
        Me.CbDescription.Location = New System.Drawing.Point(197, 33)
        Me.CbDescription.Name = "CbDescription"
        Me.CbDescription.Size = New System.Drawing.Size(179, 21)
        Me.CbDescription.TabIndex = 4
        Me.CbDescription.Tag = "Description"
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(194, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Description"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Date"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.btnDLarge)
        Me.GroupBox4.Controls.Add(Me.CheckBoxNoneDeposit)
        Me.GroupBox4.Controls.Add(Me.CheckBoxAllDeposit)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.DepositDataGrid)
        Me.GroupBox4.Controls.Add(Me.txtTotalDeposit)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.btnDDeposit)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox4.Location = New System.Drawing.Point(3, 145)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(629, 191)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Deposits and Other Additions"
        '
        'btnDLarge
        '
        Me.btnDLarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDLarge.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnDLarge.Location = New System.Drawing.Point(88, 157)
        Me.btnDLarge.Name = "btnDLarge"
        Me.btnDLarge.Size = New System.Drawing.Size(75, 23)
        Me.btnDLarge.TabIndex = 23
        Me.btnDLarge.Text = "Large"
        Me.btnDLarge.UseVisualStyleBackColor = True
        '
        'CheckBoxNoneDeposit
        '
        Me.CheckBoxNoneDeposit.AutoSize = True
        Me.CheckBoxNoneDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxNoneDeposit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.CheckBoxNoneDeposit.Location = New System.Drawing.Point(271, -1)
        Me.CheckBoxNoneDeposit.Name = "CheckBoxNoneDeposit"
        Me.CheckBoxNoneDeposit.Size = New System.Drawing.Size(52, 17)
        Me.CheckBoxNoneDeposit.TabIndex = 22
        Me.CheckBoxNoneDeposit.Text = "None"
        Me.CheckBoxNoneDeposit.UseVisualStyleBackColor = True
        '
        'CheckBoxAllDeposit
        '
        Me.CheckBoxAllDeposit.AutoSize = True
        Me.CheckBoxAllDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAllDeposit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.CheckBoxAllDeposit.Location = New System.Drawing.Point(228, -1)
        Me.CheckBoxAllDeposit.Name = "CheckBoxAllDeposit"
        Me.CheckBoxAllDeposit.Size = New System.Drawing.Size(37, 17)
        Me.CheckBoxAllDeposit.TabIndex = 21
        Me.CheckBoxAllDeposit.Text = "All"
        Me.CheckBoxAllDeposit.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.Location = New System.Drawing.Point(182, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Select:"
        '
        'DepositDataGrid
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DepositDataGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DepositDataGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DepositDataGrid.AutoGenerateColumns = False
        Me.DepositDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DepositDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DepositDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckDataGridViewCheckBoxColumn3, Me.DatesDataGridViewTextBoxColumn4, Me.CategoryDataGridViewTextBoxColumn1, Me.DescriptionDataGridViewTextBoxColumn4, Me.CheckNoDataGridViewTextBoxColumn4, Me.TaxDataGridViewTextBoxColumn1, Me.AmountDataGridViewTextBoxColumn})
        Me.DepositDataGrid.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DepositDataGrid.AllowUserToAddRows = False
        Me.DepositDataGrid.DataSource = Me.DataEntryBindingSource
        Me.DepositDataGrid.Location = New System.Drawing.Point(6, 19)
        Me.DepositDataGrid.Name = "DepositDataGrid"
        Me.DepositDataGrid.Size = New System.Drawing.Size(606, 131)
        Me.DepositDataGrid.TabIndex = 16
        '
        'CheckDataGridViewCheckBoxColumn3
        '
        Me.CheckDataGridViewCheckBoxColumn3.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn3.FillWeight = 62.16696!
        Me.CheckDataGridViewCheckBoxColumn3.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn3.Name = "CheckDataGridViewCheckBoxColumn3"
        '
        'DatesDataGridViewTextBoxColumn4
        '
        Me.DatesDataGridViewTextBoxColumn4.DataPropertyName = "Dates"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DatesDataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DatesDataGridViewTextBoxColumn4.FillWeight = 86.99825!
        Me.DatesDataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn4.Name = "DatesDataGridViewTextBoxColumn4"
        '
        'CategoryDataGridViewTextBoxColumn1
        '
        Me.CategoryDataGridViewTextBoxColumn1.FillWeight = 111.2407!
        Me.CategoryDataGridViewTextBoxColumn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategoryDataGridViewTextBoxColumn1.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn1.Name = "CategoryDataGridViewTextBoxColumn1"
        Me.CategoryDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoryDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DescriptionDataGridViewTextBoxColumn4
        '
        Me.DescriptionDataGridViewTextBoxColumn4.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn4.FillWeight = 195.8982!
        Me.DescriptionDataGridViewTextBoxColumn4.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn4.Name = "DescriptionDataGridViewTextBoxColumn4"
        '
        'CheckNoDataGridViewTextBoxColumn4
        '
        Me.CheckNoDataGridViewTextBoxColumn4.DataPropertyName = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn4.FillWeight = 84.64912!
        Me.CheckNoDataGridViewTextBoxColumn4.HeaderText = "Check#"
        Me.CheckNoDataGridViewTextBoxColumn4.Name = "CheckNoDataGridViewTextBoxColumn4"
        '
        'TaxDataGridViewTextBoxColumn1
        '
        Me.TaxDataGridViewTextBoxColumn1.DataPropertyName = "Tax"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "c2"
        Me.TaxDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.TaxDataGridViewTextBoxColumn1.FillWeight = 55.92603!
        Me.TaxDataGridViewTextBoxColumn1.HeaderText = "Tax"
        Me.TaxDataGridViewTextBoxColumn1.Name = "TaxDataGridViewTextBoxColumn1"
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.AmountDataGridViewTextBoxColumn.FillWeight = 103.1207!
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(108, 26)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Image = CType(resources.GetObject("DeleteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'DataEntryBindingSource
        '
        Me.DataEntryBindingSource.DataSource = GetType(BookAccounts.DataEntry)
        '
        'txtTotalDeposit
        '
        Me.txtTotalDeposit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDeposit.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDeposit.Location = New System.Drawing.Point(513, 160)
        Me.txtTotalDeposit.Name = "txtTotalDeposit"
        Me.txtTotalDeposit.ReadOnly = True
        Me.txtTotalDeposit.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalDeposit.TabIndex = 11
        Me.txtTotalDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(247, 161)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(233, 15)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Total Deposits and  Other Additions"
        '
        'btnDDeposit
        '
        Me.btnDDeposit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDDeposit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnDDeposit.Location = New System.Drawing.Point(6, 157)
        Me.btnDDeposit.Name = "btnDDeposit"
        Me.btnDDeposit.Size = New System.Drawing.Size(75, 23)
        Me.btnDDeposit.TabIndex = 10
        Me.btnDDeposit.Text = "Delete"
        Me.btnDDeposit.UseVisualStyleBackColor = True
        '
        'txtBB
        '
        Me.txtBB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBB.Location = New System.Drawing.Point(515, 10)
        Me.txtBB.Name = "txtBB"
        Me.txtBB.Size = New System.Drawing.Size(100, 21)
        Me.txtBB.TabIndex = 37
        Me.txtBB.Tag = "Beginning Balance"
        Me.txtBB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.btnWLarge)
        Me.GroupBox6.Controls.Add(Me.CheckBoxWithdrawNone)
        Me.GroupBox6.Controls.Add(Me.CheckBoxWithdrawAll)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.WithdrawDataGrid)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.txtTotalWithdraw)
        Me.GroupBox6.Controls.Add(Me.btnWDelete)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox6.Location = New System.Drawing.Point(3, 343)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(629, 286)
        Me.GroupBox6.TabIndex = 41
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Withdrawals and Other Deductions"
        '
        'btnWLarge
        '
        Me.btnWLarge.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnWLarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWLarge.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnWLarge.Location = New System.Drawing.Point(88, 258)
        Me.btnWLarge.Name = "btnWLarge"
        Me.btnWLarge.Size = New System.Drawing.Size(75, 23)
        Me.btnWLarge.TabIndex = 22
        Me.btnWLarge.Text = "Large"
        Me.btnWLarge.UseVisualStyleBackColor = True
        '
        'CheckBoxWithdrawNone
        '
        Me.CheckBoxWithdrawNone.AutoSize = True
        Me.CheckBoxWithdrawNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxWithdrawNone.Location = New System.Drawing.Point(303, -1)
        Me.CheckBoxWithdrawNone.Name = "CheckBoxWithdrawNone"
        Me.CheckBoxWithdrawNone.Size = New System.Drawing.Size(52, 17)
        Me.CheckBoxWithdrawNone.TabIndex = 13
        Me.CheckBoxWithdrawNone.Text = "None"
        Me.CheckBoxWithdrawNone.UseVisualStyleBackColor = True
        '
        'CheckBoxWithdrawAll
        '
        Me.CheckBoxWithdrawAll.AutoSize = True
        Me.CheckBoxWithdrawAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxWithdrawAll.Location = New System.Drawing.Point(260, -1)
        Me.CheckBoxWithdrawAll.Name = "CheckBoxWithdrawAll"
        Me.CheckBoxWithdrawAll.Size = New System.Drawing.Size(37, 17)
        Me.CheckBoxWithdrawAll.TabIndex = 12
        Me.CheckBoxWithdrawAll.Text = "All"
        Me.CheckBoxWithdrawAll.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(214, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Select:"
        '
        'WithdrawDataGrid
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WithdrawDataGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.WithdrawDataGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WithdrawDataGrid.AutoGenerateColumns = False
        Me.WithdrawDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.WithdrawDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WithdrawDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckDataGridViewCheckBoxColumn1, Me.DatesDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.DescriptionDataGridViewTextBoxColumn1, Me.CheckNoDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.AmountDataGridViewTextBoxColumn1})
        Me.WithdrawDataGrid.ContextMenuStrip = Me.ContextMenuStrip2
        Me.WithdrawDataGrid.AllowUserToAddRows = False
        Me.WithdrawDataGrid.DataSource = Me.DataEntryBindingSource1
        Me.WithdrawDataGrid.GridColor = System.Drawing.SystemColors.ActiveBorder
        Me.WithdrawDataGrid.Location = New System.Drawing.Point(8, 17)
        Me.WithdrawDataGrid.Name = "WithdrawDataGrid"
        Me.WithdrawDataGrid.Size = New System.Drawing.Size(605, 235)
        Me.WithdrawDataGrid.TabIndex = 17
        '
        'CheckDataGridViewCheckBoxColumn1
        '
        Me.CheckDataGridViewCheckBoxColumn1.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn1.FillWeight = 62.2776!
        Me.CheckDataGridViewCheckBoxColumn1.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn1.Name = "CheckDataGridViewCheckBoxColumn1"
        '
        'DatesDataGridViewTextBoxColumn1
        '
        Me.DatesDataGridViewTextBoxColumn1.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn1.FillWeight = 87.394!
        Me.DatesDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn1.Name = "DatesDataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn1.FillWeight = 110.2719!
        Me.DataGridViewTextBoxColumn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn1.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DescriptionDataGridViewTextBoxColumn1
        '
        Me.DescriptionDataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.FillWeight = 195.8313!
        Me.DescriptionDataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.Name = "DescriptionDataGridViewTextBoxColumn1"
        '
        'CheckNoDataGridViewTextBoxColumn1
        '
        Me.CheckNoDataGridViewTextBoxColumn1.DataPropertyName = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn1.FillWeight = 84.4112!
        Me.CheckNoDataGridViewTextBoxColumn1.HeaderText = "Check#"
        Me.CheckNoDataGridViewTextBoxColumn1.Name = "CheckNoDataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Tax"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn5.FillWeight = 56.76868!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Tax"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'AmountDataGridViewTextBoxColumn1
        '
        Me.AmountDataGridViewTextBoxColumn1.DataPropertyName = "Amount"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.AmountDataGridViewTextBoxColumn1.FillWeight = 103.0453!
        Me.AmountDataGridViewTextBoxColumn1.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn1.Name = "AmountDataGridViewTextBoxColumn1"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(108, 26)
        '
        'DeleteToolStripMenuItem1
        '
        Me.DeleteToolStripMenuItem1.Image = CType(resources.GetObject("DeleteToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DeleteToolStripMenuItem1.Name = "DeleteToolStripMenuItem1"
        Me.DeleteToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem1.Text = "Delete"
        '
        'DataEntryBindingSource1
        '
        Me.DataEntryBindingSource1.DataSource = GetType(BookAccounts.DataEntry)
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(243, 261)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(237, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Total Withdrawals and Other Deductions"
        '
        'txtTotalWithdraw
        '
        Me.txtTotalWithdraw.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalWithdraw.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalWithdraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalWithdraw.Location = New System.Drawing.Point(513, 258)
        Me.txtTotalWithdraw.Name = "txtTotalWithdraw"
        Me.txtTotalWithdraw.ReadOnly = True
        Me.txtTotalWithdraw.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalWithdraw.TabIndex = 15
        Me.txtTotalWithdraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnWDelete
        '
        Me.btnWDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnWDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWDelete.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnWDelete.Location = New System.Drawing.Point(8, 258)
        Me.btnWDelete.Name = "btnWDelete"
        Me.btnWDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnWDelete.TabIndex = 14
        Me.btnWDelete.Text = "Delete"
        Me.btnWDelete.UseVisualStyleBackColor = True
        '
        'txtYourCheckingBalance
        '
        Me.txtYourCheckingBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYourCheckingBalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtYourCheckingBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYourCheckingBalance.Location = New System.Drawing.Point(516, 635)
        Me.txtYourCheckingBalance.Name = "txtYourCheckingBalance"
        Me.txtYourCheckingBalance.ReadOnly = True
        Me.txtYourCheckingBalance.Size = New System.Drawing.Size(100, 21)
        Me.txtYourCheckingBalance.TabIndex = 42
        Me.txtYourCheckingBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(325, 638)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(158, 15)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "Total Checking Balance"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(410, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 13)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "Beginning Balance:"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(207, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 13)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "Beginning Date:"
        '
        'BeginDate
        '
        Me.BeginDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BeginDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeginDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BeginDate.Location = New System.Drawing.Point(296, 12)
        Me.BeginDate.Name = "BeginDate"
        Me.BeginDate.Size = New System.Drawing.Size(100, 21)
        Me.BeginDate.TabIndex = 38
        '
        'RightPanel
        '
        Me.RightPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RightPanel.BackColor = System.Drawing.Color.Transparent
        Me.RightPanel.Controls.Add(Me.GroupBox13)
        Me.RightPanel.Controls.Add(Me.GroupBox5)
        Me.RightPanel.Controls.Add(Me.GroupBox1)
        Me.RightPanel.Controls.Add(Me.CheckingChart)
        Me.RightPanel.Controls.Add(Me.GroupBox2)
        Me.RightPanel.Controls.Add(Me.GroupBox8)
        Me.RightPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightPanel.Location = New System.Drawing.Point(633, 0)
        Me.RightPanel.Name = "RightPanel"
        Me.RightPanel.Size = New System.Drawing.Size(357, 668)
        Me.RightPanel.TabIndex = 58
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label30)
        Me.GroupBox13.Controls.Add(Me.txtBookBankStatement)
        Me.GroupBox13.Controls.Add(Me.btnPosted)
        Me.GroupBox13.Controls.Add(Me.Label31)
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 302)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(346, 73)
        Me.GroupBox13.TabIndex = 58
        Me.GroupBox13.TabStop = False
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Chocolate
        Me.Label30.Location = New System.Drawing.Point(51, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(155, 37)
        Me.Label30.TabIndex = 54
        Me.Label30.Text = "It should be zero for posting. For more information go to  ""Checking Vairance Ins" & _
            "truction"" on help."
        '
        'txtBookBankStatement
        '
        Me.txtBookBankStatement.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtBookBankStatement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBookBankStatement.Location = New System.Drawing.Point(241, 12)
        Me.txtBookBankStatement.Name = "txtBookBankStatement"
        Me.txtBookBankStatement.ReadOnly = True
        Me.txtBookBankStatement.Size = New System.Drawing.Size(100, 22)
        Me.txtBookBankStatement.TabIndex = 48
        Me.txtBookBankStatement.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnPosted
        '
        Me.btnPosted.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPosted.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnPosted.Location = New System.Drawing.Point(255, 40)
        Me.btnPosted.Name = "btnPosted"
        Me.btnPosted.Size = New System.Drawing.Size(75, 23)
        Me.btnPosted.TabIndex = 49
        Me.btnPosted.Text = "&Post"
        Me.btnPosted.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(12, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 12)
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "Note:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(119, 13)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "No Variance for Posting"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.txtTotalWithdrawUntilNow)
        Me.GroupBox5.Controls.Add(Me.txttotalDepositUntilNow)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox5.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(346, 64)
        Me.GroupBox5.TabIndex = 53
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Beginning to Now"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(8, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(189, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Total Withdrawal and Other Deduction"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(161, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Total Deposit and Other Addition"
        '
        'txtTotalWithdrawUntilNow
        '
        Me.txtTotalWithdrawUntilNow.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalWithdrawUntilNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalWithdrawUntilNow.Location = New System.Drawing.Point(240, 37)
        Me.txtTotalWithdrawUntilNow.Name = "txtTotalWithdrawUntilNow"
        Me.txtTotalWithdrawUntilNow.ReadOnly = True
        Me.txtTotalWithdrawUntilNow.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalWithdrawUntilNow.TabIndex = 1
        Me.txtTotalWithdrawUntilNow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotalDepositUntilNow
        '
        Me.txttotalDepositUntilNow.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txttotalDepositUntilNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalDepositUntilNow.Location = New System.Drawing.Point(240, 14)
        Me.txttotalDepositUntilNow.Name = "txttotalDepositUntilNow"
        Me.txttotalDepositUntilNow.ReadOnly = True
        Me.txttotalDepositUntilNow.Size = New System.Drawing.Size(100, 20)
        Me.txttotalDepositUntilNow.TabIndex = 0
        Me.txttotalDepositUntilNow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.txtBookBalance)
        Me.GroupBox1.Controls.Add(Me.txtTotalExpense)
        Me.GroupBox1.Controls.Add(Me.txtTDFB)
        Me.GroupBox1.Controls.Add(Me.txtBookBB)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(346, 119)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "From Your Tracking / Book"
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(240, 80)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(100, 10)
        Me.GroupBox7.TabIndex = 21
        Me.GroupBox7.TabStop = False
        '
        'txtBookBalance
        '
        Me.txtBookBalance.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtBookBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBookBalance.Location = New System.Drawing.Point(240, 96)
        Me.txtBookBalance.Name = "txtBookBalance"
        Me.txtBookBalance.ReadOnly = True
        Me.txtBookBalance.Size = New System.Drawing.Size(100, 20)
        Me.txtBookBalance.TabIndex = 20
        Me.txtBookBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalExpense
        '
        Me.txtTotalExpense.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalExpense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalExpense.Location = New System.Drawing.Point(240, 60)
        Me.txtTotalExpense.Name = "txtTotalExpense"
        Me.txtTotalExpense.ReadOnly = True
        Me.txtTotalExpense.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalExpense.TabIndex = 19
        Me.txtTotalExpense.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTDFB
        '
        Me.txtTDFB.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTDFB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTDFB.Location = New System.Drawing.Point(240, 39)
        Me.txtTDFB.Name = "txtTDFB"
        Me.txtTDFB.ReadOnly = True
        Me.txtTDFB.Size = New System.Drawing.Size(100, 20)
        Me.txtTDFB.TabIndex = 18
        Me.txtTDFB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBookBB
        '
        Me.txtBookBB.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtBookBB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBookBB.Location = New System.Drawing.Point(240, 18)
        Me.txtBookBB.Name = "txtBookBB"
        Me.txtBookBB.ReadOnly = True
        Me.txtBookBB.Size = New System.Drawing.Size(100, 20)
        Me.txtBookBB.TabIndex = 17
        Me.txtBookBB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Total Balance"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(202, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Total Withdrawals and Other Deductions "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(174, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Total Deposits and Other Additions "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Beginning Balance"
        '
        'CheckingChart
        '
        Me.CheckingChart.BackColor = System.Drawing.Color.Transparent
        ChartArea3.Area3DStyle.Enable3D = True
        ChartArea3.BackColor = System.Drawing.Color.Transparent
        ChartArea3.Name = "ChartArea1"
        Me.CheckingChart.ChartAreas.Add(ChartArea3)
        Legend3.Name = "Legend1"
        Me.CheckingChart.Legends.Add(Legend3)
        Me.CheckingChart.Location = New System.Drawing.Point(11, 381)
        Me.CheckingChart.Name = "CheckingChart"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        DataPoint2.Color = System.Drawing.Color.Green
        DataPoint2.LegendText = "Total Balance"
        DataPoint3.Color = System.Drawing.Color.Red
        DataPoint3.LegendText = "Total Withdraw"
        DataPoint4.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataPoint4.LegendText = "Over Balance"
        Series1.Points.Add(DataPoint2)
        Series1.Points.Add(DataPoint3)
        Series1.Points.Add(DataPoint4)
        Me.CheckingChart.Series.Add(Series1)
        Me.CheckingChart.Size = New System.Drawing.Size(335, 282)
        Me.CheckingChart.TabIndex = 57
        Me.CheckingChart.Text = "Chart1"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title2.Name = "CheckingInfo"
        Title2.Text = "Checking Balance"
        Me.CheckingChart.Titles.Add(Title2)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtBankEndingBalance)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(6, 243)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(346, 57)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "From Bank Statement"
        '
        'txtBankEndingBalance
        '
        Me.txtBankEndingBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankEndingBalance.Location = New System.Drawing.Point(240, 19)
        Me.txtBankEndingBalance.Name = "txtBankEndingBalance"
        Me.txtBankEndingBalance.Size = New System.Drawing.Size(100, 20)
        Me.txtBankEndingBalance.TabIndex = 25
        Me.txtBankEndingBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(11, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Ending Balance"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 75)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(347, 37)
        Me.GroupBox8.TabIndex = 56
        Me.GroupBox8.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(110, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 18)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Reconciliation"
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.FreeCheckingTab)
        Me.TabControl2.Controls.Add(Me.CategoryT)
        Me.TabControl2.Controls.Add(Me.History)
        Me.TabControl2.Location = New System.Drawing.Point(-1, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1000, 699)
        Me.TabControl2.TabIndex = 25
        '
        'CategoryT
        '
        Me.CategoryT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategoryT.Controls.Add(Me.GroupBox12)
        Me.CategoryT.Controls.Add(Me.GroupBox11)
        Me.CategoryT.Controls.Add(Me.GroupBox9)
        Me.CategoryT.Location = New System.Drawing.Point(4, 25)
        Me.CategoryT.Name = "CategoryT"
        Me.CategoryT.Size = New System.Drawing.Size(992, 670)
        Me.CategoryT.TabIndex = 5
        Me.CategoryT.Text = "Categories Spending   "
        Me.CategoryT.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ChartViews)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox12.Location = New System.Drawing.Point(212, 5)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Chart Views"
        '
        'ChartViews
        '
        Me.ChartViews.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ChartViews.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChartViews.FormattingEnabled = True
        Me.ChartViews.Items.AddRange(New Object() {"Bar", "Pie"})
        Me.ChartViews.Location = New System.Drawing.Point(7, 23)
        Me.ChartViews.Name = "ChartViews"
        Me.ChartViews.Size = New System.Drawing.Size(187, 21)
        Me.ChartViews.TabIndex = 0
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.cbCategoryView)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox11.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Category Views"
        '
        'cbCategoryView
        '
        Me.cbCategoryView.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCategoryView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategoryView.FormattingEnabled = True
        Me.cbCategoryView.Items.AddRange(New Object() {"This Month", "Beginning To Now"})
        Me.cbCategoryView.Location = New System.Drawing.Point(7, 23)
        Me.cbCategoryView.Name = "cbCategoryView"
        Me.cbCategoryView.Size = New System.Drawing.Size(187, 21)
        Me.cbCategoryView.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtTotalSpending)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.CatDataGridView)
        Me.GroupBox9.Controls.Add(Me.CategoryChart)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(6, 66)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(979, 599)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'txtTotalSpending
        '
        Me.txtTotalSpending.BackColor = System.Drawing.SystemColors.Control
        Me.txtTotalSpending.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalSpending.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSpending.Location = New System.Drawing.Point(845, 559)
        Me.txtTotalSpending.Multiline = True
        Me.txtTotalSpending.Name = "txtTotalSpending"
        Me.txtTotalSpending.Size = New System.Drawing.Size(124, 30)
        Me.txtTotalSpending.TabIndex = 0
        Me.txtTotalSpending.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(746, 568)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Total Spending"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label6.Location = New System.Drawing.Point(8, -4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(465, 17)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "See where you spend most of your money on checking account"
        '
        'CatDataGridView
        '
        Me.CatDataGridView.AllowUserToAddRows = False
        Me.CatDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CatDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.CatDataGridView.AutoGenerateColumns = False
        Me.CatDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CatDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.CatDataGridView.DataSource = Me.GoalBindingSource
        Me.CatDataGridView.Location = New System.Drawing.Point(7, 300)
        Me.CatDataGridView.Name = "CatDataGridView"
        Me.CatDataGridView.ReadOnly = True
        Me.CatDataGridView.Size = New System.Drawing.Size(962, 253)
        Me.CatDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Get_Category"
        Me.DataGridViewTextBoxColumn2.FillWeight = 142.3533!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Get_GoalAmount"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "c2"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn3.FillWeight = 142.3561!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'GoalBindingSource
        '
        Me.GoalBindingSource.DataSource = GetType(BookAccounts.Goal)
        '
        'CategoryChart
        '
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.MajorGrid.Enabled = False
        ChartArea1.AxisY.LabelStyle.Format = "c0"
        ChartArea1.AxisY.MajorTickMark.Enabled = False
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.Name = "ChartArea1"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 94.0!
        ChartArea1.Position.Width = 30.0!
        ChartArea1.Position.X = 3.0!
        ChartArea1.Position.Y = 3.0!
        Me.CategoryChart.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.SystemColors.Control
        Legend1.Name = "Legend1"
        Me.CategoryChart.Legends.Add(Legend1)
        Me.CategoryChart.Location = New System.Drawing.Point(6, 19)
        Me.CategoryChart.Name = "CategoryChart"
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series6.Color = System.Drawing.Color.Red
        Series6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Series6.Legend = "Legend1"
        Series6.LegendText = "Monthly Categories Spending"
        Series6.Name = "Series1"
        Series6.SmartLabelStyle.CalloutLineColor = System.Drawing.Color.Empty
        Series6.ToolTip = "#VAL{C}"
        Me.CategoryChart.Series.Add(Series6)
        Me.CategoryChart.Size = New System.Drawing.Size(963, 275)
        Me.CategoryChart.TabIndex = 5
        Me.CategoryChart.Text = "CategoryChart"
        '
        'History
        '
        Me.History.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.History.Controls.Add(Me.HistoryChart1)
        Me.History.Controls.Add(Me.DataGridView1)
        Me.History.Location = New System.Drawing.Point(4, 25)
        Me.History.Name = "History"
        Me.History.Size = New System.Drawing.Size(992, 670)
        Me.History.TabIndex = 3
        Me.History.Text = "History   "
        Me.History.UseVisualStyleBackColor = True
        '
        'HistoryChart1
        '
        Me.HistoryChart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea2.AxisX.MajorGrid.Enabled = False
        ChartArea2.AxisY.LabelStyle.Format = "c0"
        ChartArea2.AxisY.MajorTickMark.Enabled = False
        ChartArea2.Name = "ChartArea1"
        ChartArea2.Position.Auto = False
        ChartArea2.Position.Height = 94.0!
        ChartArea2.Position.Width = 85.0!
        ChartArea2.Position.Y = 3.0!
        Me.HistoryChart1.ChartAreas.Add(ChartArea2)
        Legend2.BackColor = System.Drawing.SystemColors.Control
        Legend2.Name = "Legend1"
        Legend2.Position.Auto = False
        Legend2.Position.Height = 18.53658!
        Legend2.Position.Width = 14.03866!
        Legend2.Position.X = 85.0!
        Legend2.Position.Y = 3.0!
        Me.HistoryChart1.Legends.Add(Legend2)
        Me.HistoryChart1.Location = New System.Drawing.Point(2, 2)
        Me.HistoryChart1.Name = "HistoryChart1"
        Series7.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        Series7.BorderColor = System.Drawing.Color.Green
        Series7.ChartArea = "ChartArea1"
        Series7.Color = System.Drawing.Color.Green
        Series7.Legend = "Legend1"
        Series7.LegendText = "Monthly Deposit"
        Series7.Name = "Series1"
        Series7.ToolTip = "#VAL{C}"
        Series7.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series8.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        Series8.BorderColor = System.Drawing.Color.Red
        Series8.ChartArea = "ChartArea1"
        Series8.Color = System.Drawing.Color.Red
        Series8.LabelFormat = """"""
        Series8.Legend = "Legend1"
        Series8.LegendText = "Monthly Withdrawal"
        Series8.Name = "Series2"
        Series8.ToolTip = "#VAL{C}"
        Series8.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.HistoryChart1.Series.Add(Series7)
        Me.HistoryChart1.Series.Add(Series8)
        Me.HistoryChart1.Size = New System.Drawing.Size(984, 206)
        Me.HistoryChart1.TabIndex = 5
        Me.HistoryChart1.Text = "Chart1"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatesDataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DescriptionDataGridViewTextBoxColumn2, Me.CheckNoDataGridViewTextBoxColumn2, Me.TotalMonthlyDataGridViewTextBoxColumn, Me.StringDDataGridViewTextBoxColumn, Me.StringTax})
        Me.DataGridView1.DataSource = Me.DataEntryBindingSource2
        Me.DataGridView1.Location = New System.Drawing.Point(3, 211)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(980, 444)
        Me.DataGridView1.TabIndex = 1
        '
        'DatesDataGridViewTextBoxColumn2
        '
        Me.DatesDataGridViewTextBoxColumn2.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn2.FillWeight = 53.04162!
        Me.DatesDataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn2.Name = "DatesDataGridViewTextBoxColumn2"
        Me.DatesDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Category"
        Me.DataGridViewTextBoxColumn4.FillWeight = 112.8823!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn2
        '
        Me.DescriptionDataGridViewTextBoxColumn2.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.FillWeight = 147.4418!
        Me.DescriptionDataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.Name = "DescriptionDataGridViewTextBoxColumn2"
        Me.DescriptionDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CheckNoDataGridViewTextBoxColumn2
        '
        Me.CheckNoDataGridViewTextBoxColumn2.DataPropertyName = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn2.FillWeight = 85.3527!
        Me.CheckNoDataGridViewTextBoxColumn2.HeaderText = "Check #"
        Me.CheckNoDataGridViewTextBoxColumn2.Name = "CheckNoDataGridViewTextBoxColumn2"
        Me.CheckNoDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TotalMonthlyDataGridViewTextBoxColumn
        '
        Me.TotalMonthlyDataGridViewTextBoxColumn.DataPropertyName = "TotalMonthly"
        Me.TotalMonthlyDataGridViewTextBoxColumn.FillWeight = 102.9481!
        Me.TotalMonthlyDataGridViewTextBoxColumn.HeaderText = "Deposit"
        Me.TotalMonthlyDataGridViewTextBoxColumn.Name = "TotalMonthlyDataGridViewTextBoxColumn"
        Me.TotalMonthlyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StringDDataGridViewTextBoxColumn
        '
        Me.StringDDataGridViewTextBoxColumn.DataPropertyName = "StringD"
        Me.StringDDataGridViewTextBoxColumn.FillWeight = 120.1768!
        Me.StringDDataGridViewTextBoxColumn.HeaderText = "Withdrawal"
        Me.StringDDataGridViewTextBoxColumn.Name = "StringDDataGridViewTextBoxColumn"
        Me.StringDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StringTax
        '
        Me.StringTax.DataPropertyName = "StringTax"
        Me.StringTax.FillWeight = 78.15663!
        Me.StringTax.HeaderText = "Tax"
        Me.StringTax.Name = "StringTax"
        Me.StringTax.ReadOnly = True
        '
        'DataEntryBindingSource2
        '
        Me.DataEntryBindingSource2.DataSource = GetType(BookAccounts.DataEntry)
        '
        'DatesDataGridViewTextBoxColumn3
        '
        Me.DatesDataGridViewTextBoxColumn3.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn3.HeaderText = "Dates"
        Me.DatesDataGridViewTextBoxColumn3.Name = "DatesDataGridViewTextBoxColumn3"
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.DataPropertyName = "Category"
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn3
        '
        Me.DescriptionDataGridViewTextBoxColumn3.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn3.Name = "DescriptionDataGridViewTextBoxColumn3"
        '
        'CheckNoDataGridViewTextBoxColumn3
        '
        Me.CheckNoDataGridViewTextBoxColumn3.DataPropertyName = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn3.HeaderText = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn3.Name = "CheckNoDataGridViewTextBoxColumn3"
        '
        'TaxDataGridViewTextBoxColumn
        '
        Me.TaxDataGridViewTextBoxColumn.DataPropertyName = "Tax"
        Me.TaxDataGridViewTextBoxColumn.HeaderText = "Tax"
        Me.TaxDataGridViewTextBoxColumn.Name = "TaxDataGridViewTextBoxColumn"
        '
        'CheckDataGridViewCheckBoxColumn2
        '
        Me.CheckDataGridViewCheckBoxColumn2.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn2.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn2.Name = "CheckDataGridViewCheckBoxColumn2"
        '
        'TotalMonthlyDataGridViewTextBoxColumn1
        '
        Me.TotalMonthlyDataGridViewTextBoxColumn1.DataPropertyName = "TotalMonthly"
        Me.TotalMonthlyDataGridViewTextBoxColumn1.HeaderText = "TotalMonthly"
        Me.TotalMonthlyDataGridViewTextBoxColumn1.Name = "TotalMonthlyDataGridViewTextBoxColumn1"
        '
        'TotalBalanceDataGridViewTextBoxColumn
        '
        Me.TotalBalanceDataGridViewTextBoxColumn.DataPropertyName = "TotalBalance"
        Me.TotalBalanceDataGridViewTextBoxColumn.HeaderText = "TotalBalance"
        Me.TotalBalanceDataGridViewTextBoxColumn.Name = "TotalBalanceDataGridViewTextBoxColumn"
        '
        'InterestRateDataGridViewTextBoxColumn
        '
        Me.InterestRateDataGridViewTextBoxColumn.DataPropertyName = "InterestRate"
        Me.InterestRateDataGridViewTextBoxColumn.HeaderText = "InterestRate"
        Me.InterestRateDataGridViewTextBoxColumn.Name = "InterestRateDataGridViewTextBoxColumn"
        '
        'PaidDataGridViewTextBoxColumn
        '
        Me.PaidDataGridViewTextBoxColumn.DataPropertyName = "Paid"
        Me.PaidDataGridViewTextBoxColumn.HeaderText = "Paid"
        Me.PaidDataGridViewTextBoxColumn.Name = "PaidDataGridViewTextBoxColumn"
        '
        'PaymentDateDataGridViewTextBoxColumn
        '
        Me.PaymentDateDataGridViewTextBoxColumn.DataPropertyName = "PaymentDate"
        Me.PaymentDateDataGridViewTextBoxColumn.HeaderText = "PaymentDate"
        Me.PaymentDateDataGridViewTextBoxColumn.Name = "PaymentDateDataGridViewTextBoxColumn"
        '
        'DeleteIndexDataGridViewTextBoxColumn
        '
        Me.DeleteIndexDataGridViewTextBoxColumn.DataPropertyName = "DeleteIndex"
        Me.DeleteIndexDataGridViewTextBoxColumn.HeaderText = "DeleteIndex"
        Me.DeleteIndexDataGridViewTextBoxColumn.Name = "DeleteIndexDataGridViewTextBoxColumn"
        '
        'StringDDataGridViewTextBoxColumn1
        '
        Me.StringDDataGridViewTextBoxColumn1.DataPropertyName = "StringD"
        Me.StringDDataGridViewTextBoxColumn1.HeaderText = "StringD"
        Me.StringDDataGridViewTextBoxColumn1.Name = "StringDDataGridViewTextBoxColumn1"
        '
        'CheckDataGridViewCheckBoxColumn
        '
        Me.CheckDataGridViewCheckBoxColumn.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn.FillWeight = 79.47107!
        Me.CheckDataGridViewCheckBoxColumn.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn.Name = "CheckDataGridViewCheckBoxColumn"
        Me.CheckDataGridViewCheckBoxColumn.Width = 22
        '
        'DatesDataGridViewTextBoxColumn
        '
        Me.DatesDataGridViewTextBoxColumn.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn.FillWeight = 155.3365!
        Me.DatesDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn.Name = "DatesDataGridViewTextBoxColumn"
        Me.DatesDataGridViewTextBoxColumn.Width = 44
        '
        'Category
        '
        Me.Category.DropDownWidth = 200
        Me.Category.FillWeight = 298.4771!
        Me.Category.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Category.HeaderText = "Category"
        Me.Category.Items.AddRange(New Object() {"Auto Payment"})
        Me.Category.Name = "Category"
        Me.Category.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Category.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Category.Width = 84
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.FillWeight = 68.33328!
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.Width = 19
        '
        'CheckNoDataGridViewTextBoxColumn
        '
        Me.CheckNoDataGridViewTextBoxColumn.DataPropertyName = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn.FillWeight = 28.02793!
        Me.CheckNoDataGridViewTextBoxColumn.HeaderText = "Check #"
        Me.CheckNoDataGridViewTextBoxColumn.Name = "CheckNoDataGridViewTextBoxColumn"
        Me.CheckNoDataGridViewTextBoxColumn.Width = 8
        '
        'FreeCheckingUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.TabControl2)
        Me.Name = "FreeCheckingUserControl"
        Me.Size = New System.Drawing.Size(1000, 699)
        Me.FreeCheckingTab.ResumeLayout(False)
        Me.LeftPanel.ResumeLayout(False)
        Me.LeftPanel.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DepositDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.WithdrawDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.DataEntryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightPanel.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CheckingChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.CategoryT.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.CatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.History.ResumeLayout(False)
        CType(Me.HistoryChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataEntryBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
