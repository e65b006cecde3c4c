Partial Class RegularSavingUserControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim dataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim chartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim dataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim dataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim dataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        Dim dataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim chartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim chartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegularSavingUserControl))
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.Saving = New System.Windows.Forms.TabPage
        Me.LeftPanel = New System.Windows.Forms.Panel
        Me.btnShowNHide = New System.Windows.Forms.Button
        Me.txttotalsaving = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbCategory = New System.Windows.Forms.ComboBox
        Me.RWithdraw = New System.Windows.Forms.RadioButton
        Me.RDeposit = New System.Windows.Forms.RadioButton
        Me.RInterest = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnEnter = New System.Windows.Forms.Button
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.txtCheckNo = New System.Windows.Forms.TextBox
        Me.CbbDescription = New System.Windows.Forms.ComboBox
        Me.DataEntryDate = New System.Windows.Forms.DateTimePicker
        Me.txtBeginningBalance = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Bdate = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnWLarge = New System.Windows.Forms.Button
        Me.WithdrawNone = New System.Windows.Forms.CheckBox
        Me.WithdrawAll = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.btnDelete3 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtTotalWithdraw = New System.Windows.Forms.TextBox
        Me.WithdrawDataGridView = New System.Windows.Forms.DataGridView
        Me.CheckDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DataEntryBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnInterestLarge = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.InterestNone = New System.Windows.Forms.CheckBox
        Me.InterestAll = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.DepositNone = New System.Windows.Forms.CheckBox
        Me.DepositAll = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.InterestEarnedDataGridView = New System.Windows.Forms.DataGridView
        Me.Check = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataEntryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnDelete2 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtTotalDeposit = New System.Windows.Forms.TextBox
        Me.DepositDataGridView = New System.Windows.Forms.DataGridView
        Me.CheckDataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataEntryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RightPanel = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtYearToDateWithdraw = New System.Windows.Forms.TextBox
        Me.txtYearToDateInterest = New System.Windows.Forms.TextBox
        Me.txtYearToDateDeposit = New System.Windows.Forms.TextBox
        Me.SavingChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.btnPosted = New System.Windows.Forms.Button
        Me.txtViariance = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtEndingBalanceFromBook = New System.Windows.Forms.TextBox
        Me.txtTotalWithdrawFromBook = New System.Windows.Forms.TextBox
        Me.txtTotalDepositFromBook = New System.Windows.Forms.TextBox
        Me.txtBeginningBalanceFromBook = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtEndingBalanceFromBank = New System.Windows.Forms.TextBox
        Me.CatagoriesTab = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ChartViews = New System.Windows.Forms.ComboBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.cbCategoriesview = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CbTotalsSpending = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.CatDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GoalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryChat1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Label29 = New System.Windows.Forms.Label
        Me.History = New System.Windows.Forms.TabPage
        Me.HistoryChart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.HistDataGridView = New System.Windows.Forms.DataGridView
        Me.StringDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringCheckNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringDepositDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringWithdrawDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostedHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label20 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.GetGoalAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetCategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.CheckDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Category = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl2.SuspendLayout()
        Me.Saving.SuspendLayout()
        Me.LeftPanel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.WithdrawDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.DataEntryBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.InterestEarnedDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepositDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataEntryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightPanel.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.SavingChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.CatagoriesTab.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryChat1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.History.SuspendLayout()
        CType(Me.HistoryChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostedHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.Saving)
        Me.TabControl2.Controls.Add(Me.CatagoriesTab)
        Me.TabControl2.Controls.Add(Me.History)
        Me.TabControl2.Location = New System.Drawing.Point(1, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1000, 699)
        Me.TabControl2.TabIndex = 2
        '
        'Saving
        '
        Me.Saving.BackColor = System.Drawing.SystemColors.Control
        Me.Saving.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Saving.Controls.Add(Me.LeftPanel)
        Me.Saving.Controls.Add(Me.RightPanel)
        Me.Saving.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Saving.Location = New System.Drawing.Point(4, 25)
        Me.Saving.Name = "Saving"
        Me.Saving.Padding = New System.Windows.Forms.Padding(3)
        Me.Saving.Size = New System.Drawing.Size(992, 670)
        Me.Saving.TabIndex = 0
        Me.Saving.Text = "Saving   "
        '
        'LeftPanel
        '
        Me.LeftPanel.BackColor = System.Drawing.Color.Transparent
        Me.LeftPanel.Controls.Add(Me.btnShowNHide)
        Me.LeftPanel.Controls.Add(Me.txttotalsaving)
        Me.LeftPanel.Controls.Add(Me.GroupBox1)
        Me.LeftPanel.Controls.Add(Me.txtBeginningBalance)
        Me.LeftPanel.Controls.Add(Me.Label11)
        Me.LeftPanel.Controls.Add(Me.Bdate)
        Me.LeftPanel.Controls.Add(Me.Label2)
        Me.LeftPanel.Controls.Add(Me.GroupBox4)
        Me.LeftPanel.Controls.Add(Me.Label3)
        Me.LeftPanel.Controls.Add(Me.GroupBox3)
        Me.LeftPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftPanel.Location = New System.Drawing.Point(3, 3)
        Me.LeftPanel.Name = "LeftPanel"
        Me.LeftPanel.Size = New System.Drawing.Size(636, 662)
        Me.LeftPanel.TabIndex = 19
        '
        'btnShowNHide
        '
        Me.btnShowNHide.Image = Global.BookAccounts.My.Resources.Resources._1297742356_arrow_right
        Me.btnShowNHide.Location = New System.Drawing.Point(15, 633)
        Me.btnShowNHide.Name = "btnShowNHide"
        Me.btnShowNHide.Size = New System.Drawing.Size(34, 23)
        Me.btnShowNHide.TabIndex = 48
        Me.btnShowNHide.UseVisualStyleBackColor = True
        '
        'txttotalsaving
        '
        Me.txttotalsaving.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txttotalsaving.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txttotalsaving.Location = New System.Drawing.Point(521, 635)
        Me.txttotalsaving.Name = "txttotalsaving"
        Me.txttotalsaving.Size = New System.Drawing.Size(100, 20)
        Me.txttotalsaving.TabIndex = 12
        Me.txttotalsaving.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtTax)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cbCategory)
        Me.GroupBox1.Controls.Add(Me.RWithdraw)
        Me.GroupBox1.Controls.Add(Me.RDeposit)
        Me.GroupBox1.Controls.Add(Me.RInterest)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.btnEnter)
        Me.GroupBox1.Controls.Add(Me.txtAmount)
        Me.GroupBox1.Controls.Add(Me.txtCheckNo)
        Me.GroupBox1.Controls.Add(Me.CbbDescription)
        Me.GroupBox1.Controls.Add(Me.DataEntryDate)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(3, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(628, 87)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Entry"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(443, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Tax"
        '
        'txtTax
        '
        Me.txtTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax.Location = New System.Drawing.Point(446, 32)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.Size = New System.Drawing.Size(68, 20)
        Me.txtTax.TabIndex = 4
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(97, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Category"
        '
        'cbCategory
        '
        Me.cbCategory.DropDownWidth = 200
        Me.cbCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategory.FormattingEnabled = True
        Me.cbCategory.Location = New System.Drawing.Point(100, 32)
        Me.cbCategory.Name = "cbCategory"
        Me.cbCategory.Size = New System.Drawing.Size(90, 21)
        Me.cbCategory.TabIndex = 1
        '
        'RWithdraw
        '
        Me.RWithdraw.AutoSize = True
        Me.RWithdraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RWithdraw.Location = New System.Drawing.Point(260, -2)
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
        Me.RDeposit.Location = New System.Drawing.Point(85, -2)
        Me.RDeposit.Name = "RDeposit"
        Me.RDeposit.Size = New System.Drawing.Size(66, 17)
        Me.RDeposit.TabIndex = 10
        Me.RDeposit.TabStop = True
        Me.RDeposit.Text = "Deposits"
        Me.RDeposit.UseVisualStyleBackColor = True
        '
        'RInterest
        '
        Me.RInterest.AutoSize = True
        Me.RInterest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RInterest.Location = New System.Drawing.Point(157, -2)
        Me.RInterest.Name = "RInterest"
        Me.RInterest.Size = New System.Drawing.Size(97, 17)
        Me.RInterest.TabIndex = 9
        Me.RInterest.TabStop = True
        Me.RInterest.Text = "Interest Earned"
        Me.RInterest.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(515, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Amount"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(392, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Check#"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(194, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Description"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Date"
        '
        'btnEnter
        '
        Me.btnEnter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnEnter.Location = New System.Drawing.Point(543, 58)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(75, 23)
        Me.btnEnter.TabIndex = 10
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'txtAmount
        '
        Me.txtAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(518, 33)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtAmount.TabIndex = 5
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCheckNo
        '
        Me.txtCheckNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCheckNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheckNo.Location = New System.Drawing.Point(390, 33)
        Me.txtCheckNo.Name = "txtCheckNo"
        Me.txtCheckNo.Size = New System.Drawing.Size(50, 20)
        Me.txtCheckNo.TabIndex = 3
        '
        'CbbDescription
        '
        Me.CbbDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CbbDescription.DropDownWidth = 200
        Me.CbbDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbbDescription.FormattingEnabled = True
        Me.CbbDescription.Location = New System.Drawing.Point(196, 32)
        Me.CbbDescription.Name = "CbbDescription"
        Me.CbbDescription.Size = New System.Drawing.Size(188, 21)
        Me.CbbDescription.TabIndex = 2
        '
        'DataEntryDate
        '
        Me.DataEntryDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataEntryDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataEntryDate.Location = New System.Drawing.Point(9, 33)
        Me.DataEntryDate.Name = "DataEntryDate"
        Me.DataEntryDate.Size = New System.Drawing.Size(85, 20)
        Me.DataEntryDate.TabIndex = 0
        '
        'txtBeginningBalance
        '
        Me.txtBeginningBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBeginningBalance.Location = New System.Drawing.Point(521, 11)
        Me.txtBeginningBalance.Name = "txtBeginningBalance"
        Me.txtBeginningBalance.Size = New System.Drawing.Size(100, 20)
        Me.txtBeginningBalance.TabIndex = 3
        Me.txtBeginningBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(386, 638)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(129, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Total Saving Balance"
        '
        'Bdate
        '
        Me.Bdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Bdate.Location = New System.Drawing.Point(305, 11)
        Me.Bdate.Name = "Bdate"
        Me.Bdate.Size = New System.Drawing.Size(100, 20)
        Me.Bdate.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(414, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Beginning Balance"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.btnWLarge)
        Me.GroupBox4.Controls.Add(Me.WithdrawNone)
        Me.GroupBox4.Controls.Add(Me.WithdrawAll)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.btnDelete3)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.txtTotalWithdraw)
        Me.GroupBox4.Controls.Add(Me.WithdrawDataGridView)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox4.Location = New System.Drawing.Point(3, 389)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(628, 240)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Withdrawals and Other Deductions"
        '
        'btnWLarge
        '
        Me.btnWLarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWLarge.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnWLarge.Location = New System.Drawing.Point(94, 209)
        Me.btnWLarge.Name = "btnWLarge"
        Me.btnWLarge.Size = New System.Drawing.Size(75, 23)
        Me.btnWLarge.TabIndex = 12
        Me.btnWLarge.Text = "Large"
        Me.btnWLarge.UseVisualStyleBackColor = True
        '
        'WithdrawNone
        '
        Me.WithdrawNone.AutoSize = True
        Me.WithdrawNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WithdrawNone.Location = New System.Drawing.Point(303, -1)
        Me.WithdrawNone.Name = "WithdrawNone"
        Me.WithdrawNone.Size = New System.Drawing.Size(52, 17)
        Me.WithdrawNone.TabIndex = 11
        Me.WithdrawNone.Text = "None"
        Me.WithdrawNone.UseVisualStyleBackColor = True
        '
        'WithdrawAll
        '
        Me.WithdrawAll.AutoSize = True
        Me.WithdrawAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WithdrawAll.Location = New System.Drawing.Point(260, -1)
        Me.WithdrawAll.Name = "WithdrawAll"
        Me.WithdrawAll.Size = New System.Drawing.Size(37, 17)
        Me.WithdrawAll.TabIndex = 10
        Me.WithdrawAll.Text = "All"
        Me.WithdrawAll.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(214, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Select:"
        '
        'btnDelete3
        '
        Me.btnDelete3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnDelete3.Location = New System.Drawing.Point(12, 208)
        Me.btnDelete3.Name = "btnDelete3"
        Me.btnDelete3.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete3.TabIndex = 3
        Me.btnDelete3.Text = "Delete"
        Me.btnDelete3.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(276, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(237, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Total Withdrawals and Other Deductions"
        '
        'txtTotalWithdraw
        '
        Me.txtTotalWithdraw.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalWithdraw.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalWithdraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalWithdraw.Location = New System.Drawing.Point(518, 211)
        Me.txtTotalWithdraw.Name = "txtTotalWithdraw"
        Me.txtTotalWithdraw.ReadOnly = True
        Me.txtTotalWithdraw.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalWithdraw.TabIndex = 1
        Me.txtTotalWithdraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WithdrawDataGridView
        '
        dataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WithdrawDataGridView.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle1
        Me.WithdrawDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WithdrawDataGridView.AutoGenerateColumns = False
        Me.WithdrawDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.WithdrawDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WithdrawDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckDataGridViewCheckBoxColumn1, Me.DatesDataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn2, Me.DescriptionDataGridViewTextBoxColumn2, Me.CheckNoDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn7, Me.AmountDataGridViewTextBoxColumn2})
        Me.WithdrawDataGridView.ContextMenuStrip = Me.ContextMenuStrip2
        Me.WithdrawDataGridView.AllowUserToAddRows = False
        Me.WithdrawDataGridView.DataSource = Me.DataEntryBindingSource2
        Me.WithdrawDataGridView.Location = New System.Drawing.Point(12, 18)
        Me.WithdrawDataGridView.Name = "WithdrawDataGridView"
        Me.WithdrawDataGridView.Size = New System.Drawing.Size(606, 187)
        Me.WithdrawDataGridView.TabIndex = 0
        '
        'CheckDataGridViewCheckBoxColumn1
        '
        Me.CheckDataGridViewCheckBoxColumn1.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn1.FillWeight = 62.16696!
        Me.CheckDataGridViewCheckBoxColumn1.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn1.Name = "CheckDataGridViewCheckBoxColumn1"
        '
        'DatesDataGridViewTextBoxColumn2
        '
        Me.DatesDataGridViewTextBoxColumn2.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn2.FillWeight = 88.32888!
        Me.DatesDataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn2.Name = "DatesDataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn2.FillWeight = 109.0089!
        Me.DataGridViewTextBoxColumn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn2.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DescriptionDataGridViewTextBoxColumn2
        '
        Me.DescriptionDataGridViewTextBoxColumn2.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.FillWeight = 193.7433!
        Me.DescriptionDataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.Name = "DescriptionDataGridViewTextBoxColumn2"
        '
        'CheckNoDataGridViewTextBoxColumn1
        '
        Me.CheckNoDataGridViewTextBoxColumn1.DataPropertyName = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn1.FillWeight = 84.67174!
        Me.CheckNoDataGridViewTextBoxColumn1.HeaderText = "Check#"
        Me.CheckNoDataGridViewTextBoxColumn1.Name = "CheckNoDataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Tax"
        dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle2.Format = "C2"
        dataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = dataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn7.FillWeight = 54.82804!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Tax"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'AmountDataGridViewTextBoxColumn2
        '
        Me.AmountDataGridViewTextBoxColumn2.DataPropertyName = "Amount"
        dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle3.Format = "C2"
        dataGridViewCellStyle3.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn2.DefaultCellStyle = dataGridViewCellStyle3
        Me.AmountDataGridViewTextBoxColumn2.FillWeight = 107.2522!
        Me.AmountDataGridViewTextBoxColumn2.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn2.Name = "AmountDataGridViewTextBoxColumn2"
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
        'DataEntryBindingSource2
        '
        Me.DataEntryBindingSource2.DataSource = GetType(BookAccounts.DataEntry)
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(217, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Beginning Date"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.btnInterestLarge)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.InterestNone)
        Me.GroupBox3.Controls.Add(Me.InterestAll)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.DepositNone)
        Me.GroupBox3.Controls.Add(Me.DepositAll)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.InterestEarnedDataGridView)
        Me.GroupBox3.Controls.Add(Me.btnDelete2)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtTotalDeposit)
        Me.GroupBox3.Controls.Add(Me.DepositDataGridView)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox3.Location = New System.Drawing.Point(2, 137)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(629, 251)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Deposits"
        '
        'btnInterestLarge
        '
        Me.btnInterestLarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInterestLarge.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnInterestLarge.Location = New System.Drawing.Point(189, 222)
        Me.btnInterestLarge.Name = "btnInterestLarge"
        Me.btnInterestLarge.Size = New System.Drawing.Size(88, 23)
        Me.btnInterestLarge.TabIndex = 13
        Me.btnInterestLarge.Text = "Interest Large"
        Me.btnInterestLarge.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Button1.Location = New System.Drawing.Point(94, 222)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Deposit Large"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'InterestNone
        '
        Me.InterestNone.AutoSize = True
        Me.InterestNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestNone.Location = New System.Drawing.Point(420, 132)
        Me.InterestNone.Name = "InterestNone"
        Me.InterestNone.Size = New System.Drawing.Size(52, 17)
        Me.InterestNone.TabIndex = 11
        Me.InterestNone.Text = "None"
        Me.InterestNone.UseVisualStyleBackColor = True
        '
        'InterestAll
        '
        Me.InterestAll.AutoSize = True
        Me.InterestAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestAll.Location = New System.Drawing.Point(377, 133)
        Me.InterestAll.Name = "InterestAll"
        Me.InterestAll.Size = New System.Drawing.Size(37, 17)
        Me.InterestAll.TabIndex = 10
        Me.InterestAll.Text = "All"
        Me.InterestAll.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(331, 133)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 13)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Select:"
        '
        'DepositNone
        '
        Me.DepositNone.AutoSize = True
        Me.DepositNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepositNone.Location = New System.Drawing.Point(152, -1)
        Me.DepositNone.Name = "DepositNone"
        Me.DepositNone.Size = New System.Drawing.Size(52, 17)
        Me.DepositNone.TabIndex = 8
        Me.DepositNone.Text = "None"
        Me.DepositNone.UseVisualStyleBackColor = True
        '
        'DepositAll
        '
        Me.DepositAll.AutoSize = True
        Me.DepositAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepositAll.Location = New System.Drawing.Point(109, -1)
        Me.DepositAll.Name = "DepositAll"
        Me.DepositAll.Size = New System.Drawing.Size(37, 17)
        Me.DepositAll.TabIndex = 7
        Me.DepositAll.Text = "All"
        Me.DepositAll.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(68, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Select:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 133)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(315, 13)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Interest Earned or Interest Credit from Bank Statement"
        '
        'InterestEarnedDataGridView
        '
        dataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.InterestEarnedDataGridView.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle4
        Me.InterestEarnedDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InterestEarnedDataGridView.AutoGenerateColumns = False
        Me.InterestEarnedDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.InterestEarnedDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InterestEarnedDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Check, Me.DatesDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.DescriptionDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.InterestEarnedDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.InterestEarnedDataGridView.AllowUserToAddRows = False
        Me.InterestEarnedDataGridView.DataSource = Me.DataEntryBindingSource
        Me.InterestEarnedDataGridView.Location = New System.Drawing.Point(13, 152)
        Me.InterestEarnedDataGridView.Name = "InterestEarnedDataGridView"
        Me.InterestEarnedDataGridView.Size = New System.Drawing.Size(606, 64)
        Me.InterestEarnedDataGridView.TabIndex = 4
        '
        'Check
        '
        Me.Check.DataPropertyName = "Check"
        Me.Check.FillWeight = 37.30018!
        Me.Check.HeaderText = "Check"
        Me.Check.Name = "Check"
        '
        'DatesDataGridViewTextBoxColumn
        '
        Me.DatesDataGridViewTextBoxColumn.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn.FillWeight = 72.50797!
        Me.DatesDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn.Name = "DatesDataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn1.FillWeight = 100.737!
        Me.DataGridViewTextBoxColumn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn1.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.FillWeight = 206.1116!
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle5.Format = "C2"
        dataGridViewCellStyle5.NullValue = Nothing
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = dataGridViewCellStyle5
        Me.AmountDataGridViewTextBoxColumn.FillWeight = 83.3433!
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
        'btnDelete2
        '
        Me.btnDelete2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnDelete2.Location = New System.Drawing.Point(13, 222)
        Me.btnDelete2.Name = "btnDelete2"
        Me.btnDelete2.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete2.TabIndex = 3
        Me.btnDelete2.Text = "Delete"
        Me.btnDelete2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(308, 225)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(205, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Total Deposits and Other Additions"
        '
        'txtTotalDeposit
        '
        Me.txtTotalDeposit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDeposit.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDeposit.Location = New System.Drawing.Point(519, 222)
        Me.txtTotalDeposit.Name = "txtTotalDeposit"
        Me.txtTotalDeposit.ReadOnly = True
        Me.txtTotalDeposit.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalDeposit.TabIndex = 1
        Me.txtTotalDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DepositDataGridView
        '
        dataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DepositDataGridView.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle6
        Me.DepositDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DepositDataGridView.AutoGenerateColumns = False
        Me.DepositDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DepositDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DepositDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckDataGridViewCheckBoxColumn2, Me.DatesDataGridViewTextBoxColumn3, Me.CategoryDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn3, Me.CheckNoDataGridViewTextBoxColumn2, Me.TaxDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn1})
        Me.DepositDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DepositDataGridView.AllowUserToAddRows = False
        Me.DepositDataGridView.DataSource = Me.DataEntryBindingSource1
        Me.DepositDataGridView.Location = New System.Drawing.Point(13, 19)
        Me.DepositDataGridView.Name = "DepositDataGridView"
        Me.DepositDataGridView.Size = New System.Drawing.Size(606, 108)
        Me.DepositDataGridView.TabIndex = 0
        '
        'CheckDataGridViewCheckBoxColumn2
        '
        Me.CheckDataGridViewCheckBoxColumn2.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn2.FillWeight = 62.16696!
        Me.CheckDataGridViewCheckBoxColumn2.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn2.Name = "CheckDataGridViewCheckBoxColumn2"
        '
        'DatesDataGridViewTextBoxColumn3
        '
        Me.DatesDataGridViewTextBoxColumn3.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn3.FillWeight = 88.65899!
        Me.DatesDataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn3.Name = "DatesDataGridViewTextBoxColumn3"
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.DataPropertyName = "Category"
        Me.CategoryDataGridViewTextBoxColumn.FillWeight = 109.3295!
        Me.CategoryDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        Me.CategoryDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoryDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DescriptionDataGridViewTextBoxColumn3
        '
        Me.DescriptionDataGridViewTextBoxColumn3.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn3.FillWeight = 194.0884!
        Me.DescriptionDataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn3.Name = "DescriptionDataGridViewTextBoxColumn3"
        '
        'CheckNoDataGridViewTextBoxColumn2
        '
        Me.CheckNoDataGridViewTextBoxColumn2.DataPropertyName = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn2.FillWeight = 84.0055!
        Me.CheckNoDataGridViewTextBoxColumn2.HeaderText = "Check#"
        Me.CheckNoDataGridViewTextBoxColumn2.Name = "CheckNoDataGridViewTextBoxColumn2"
        '
        'TaxDataGridViewTextBoxColumn
        '
        Me.TaxDataGridViewTextBoxColumn.DataPropertyName = "Tax"
        dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle7.Format = "c2"
        Me.TaxDataGridViewTextBoxColumn.DefaultCellStyle = dataGridViewCellStyle7
        Me.TaxDataGridViewTextBoxColumn.FillWeight = 54.80415!
        Me.TaxDataGridViewTextBoxColumn.HeaderText = "Tax"
        Me.TaxDataGridViewTextBoxColumn.Name = "TaxDataGridViewTextBoxColumn"
        '
        'AmountDataGridViewTextBoxColumn1
        '
        Me.AmountDataGridViewTextBoxColumn1.DataPropertyName = "Amount"
        dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle8.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn1.DefaultCellStyle = dataGridViewCellStyle8
        Me.AmountDataGridViewTextBoxColumn1.FillWeight = 106.9465!
        Me.AmountDataGridViewTextBoxColumn1.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn1.Name = "AmountDataGridViewTextBoxColumn1"
        '
        'DataEntryBindingSource1
        '
        Me.DataEntryBindingSource1.DataSource = GetType(BookAccounts.DataEntry)
        '
        'RightPanel
        '
        Me.RightPanel.BackColor = System.Drawing.Color.Transparent
        Me.RightPanel.Controls.Add(Me.GroupBox5)
        Me.RightPanel.Controls.Add(Me.SavingChart)
        Me.RightPanel.Controls.Add(Me.GroupBox6)
        Me.RightPanel.Controls.Add(Me.GroupBox9)
        Me.RightPanel.Controls.Add(Me.GroupBox7)
        Me.RightPanel.Controls.Add(Me.GroupBox8)
        Me.RightPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightPanel.Location = New System.Drawing.Point(641, 3)
        Me.RightPanel.Name = "RightPanel"
        Me.RightPanel.Size = New System.Drawing.Size(346, 662)
        Me.RightPanel.TabIndex = 18
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.txtYearToDateWithdraw)
        Me.GroupBox5.Controls.Add(Me.txtYearToDateInterest)
        Me.GroupBox5.Controls.Add(Me.txtYearToDateDeposit)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox5.Location = New System.Drawing.Point(3, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(339, 89)
        Me.GroupBox5.TabIndex = 12
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Beginning to Now"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(12, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(199, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Total Withdrawals and Other Deductions"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(12, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Total Deposits"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(12, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Total Interest Earned"
        '
        'txtYearToDateWithdraw
        '
        Me.txtYearToDateWithdraw.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtYearToDateWithdraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYearToDateWithdraw.Location = New System.Drawing.Point(229, 62)
        Me.txtYearToDateWithdraw.Name = "txtYearToDateWithdraw"
        Me.txtYearToDateWithdraw.ReadOnly = True
        Me.txtYearToDateWithdraw.Size = New System.Drawing.Size(100, 20)
        Me.txtYearToDateWithdraw.TabIndex = 2
        Me.txtYearToDateWithdraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYearToDateInterest
        '
        Me.txtYearToDateInterest.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtYearToDateInterest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYearToDateInterest.Location = New System.Drawing.Point(229, 40)
        Me.txtYearToDateInterest.Name = "txtYearToDateInterest"
        Me.txtYearToDateInterest.ReadOnly = True
        Me.txtYearToDateInterest.Size = New System.Drawing.Size(100, 20)
        Me.txtYearToDateInterest.TabIndex = 1
        Me.txtYearToDateInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYearToDateDeposit
        '
        Me.txtYearToDateDeposit.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtYearToDateDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYearToDateDeposit.Location = New System.Drawing.Point(229, 19)
        Me.txtYearToDateDeposit.Name = "txtYearToDateDeposit"
        Me.txtYearToDateDeposit.ReadOnly = True
        Me.txtYearToDateDeposit.Size = New System.Drawing.Size(100, 20)
        Me.txtYearToDateDeposit.TabIndex = 0
        Me.txtYearToDateDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SavingChart
        '
        Me.SavingChart.BackColor = System.Drawing.Color.Transparent
        chartArea1.Area3DStyle.Enable3D = True
        chartArea1.BackColor = System.Drawing.Color.Transparent
        chartArea1.Name = "ChartArea1"
        Me.SavingChart.ChartAreas.Add(chartArea1)
        legend1.Name = "Legend1"
        Me.SavingChart.Legends.Add(legend1)
        Me.SavingChart.Location = New System.Drawing.Point(3, 395)
        Me.SavingChart.Name = "SavingChart"
        series1.ChartArea = "ChartArea1"
        series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        series1.Legend = "Legend1"
        series1.Name = "Series1"
        dataPoint1.Color = System.Drawing.Color.Green
        dataPoint1.LegendText = "Total Balance"
        dataPoint2.Color = System.Drawing.Color.Red
        dataPoint2.LegendText = "Total Withdraw"
        dataPoint3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        dataPoint3.LegendText = "Over Balance"
        series1.Points.Add(dataPoint1)
        series1.Points.Add(dataPoint2)
        series1.Points.Add(dataPoint3)
        Me.SavingChart.Series.Add(series1)
        Me.SavingChart.Size = New System.Drawing.Size(339, 264)
        Me.SavingChart.TabIndex = 17
        Me.SavingChart.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "SavingInfo"
        Title1.Text = "Saving Balance"
        Me.SavingChart.Titles.Add(Title1)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 100)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(339, 36)
        Me.GroupBox6.TabIndex = 13
        Me.GroupBox6.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(104, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Reconciliation"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label31)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.btnPosted)
        Me.GroupBox9.Controls.Add(Me.txtViariance)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 316)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(339, 76)
        Me.GroupBox9.TabIndex = 16
        Me.GroupBox9.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(13, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 12)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Note:"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Chocolate
        Me.Label30.Location = New System.Drawing.Point(43, 40)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(168, 33)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "It should be zero for posting. For more information go to  ""Saving Vairance Inst" & _
            "ruction"" on help."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 21)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(119, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "No Variance for Posting"
        '
        'btnPosted
        '
        Me.btnPosted.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnPosted.Location = New System.Drawing.Point(245, 40)
        Me.btnPosted.Name = "btnPosted"
        Me.btnPosted.Size = New System.Drawing.Size(75, 23)
        Me.btnPosted.TabIndex = 1
        Me.btnPosted.Text = "Post"
        Me.btnPosted.UseVisualStyleBackColor = True
        '
        'txtViariance
        '
        Me.txtViariance.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtViariance.Location = New System.Drawing.Point(229, 14)
        Me.txtViariance.Name = "txtViariance"
        Me.txtViariance.ReadOnly = True
        Me.txtViariance.Size = New System.Drawing.Size(100, 20)
        Me.txtViariance.TabIndex = 0
        Me.txtViariance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.GroupBox14)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.txtEndingBalanceFromBook)
        Me.GroupBox7.Controls.Add(Me.txtTotalWithdrawFromBook)
        Me.GroupBox7.Controls.Add(Me.txtTotalDepositFromBook)
        Me.GroupBox7.Controls.Add(Me.txtBeginningBalanceFromBook)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox7.Location = New System.Drawing.Point(3, 138)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(339, 124)
        Me.GroupBox7.TabIndex = 14
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "From Your Tracking / Book"
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(216, 81)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(120, 10)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(14, 100)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 13)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Total Balance"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(12, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(199, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Total Withdrawals and Other Deductions"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(12, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(171, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Total Deposits and Other Additions"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(14, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Beginning Balance"
        '
        'txtEndingBalanceFromBook
        '
        Me.txtEndingBalanceFromBook.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtEndingBalanceFromBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEndingBalanceFromBook.Location = New System.Drawing.Point(229, 94)
        Me.txtEndingBalanceFromBook.Name = "txtEndingBalanceFromBook"
        Me.txtEndingBalanceFromBook.ReadOnly = True
        Me.txtEndingBalanceFromBook.Size = New System.Drawing.Size(100, 20)
        Me.txtEndingBalanceFromBook.TabIndex = 3
        Me.txtEndingBalanceFromBook.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalWithdrawFromBook
        '
        Me.txtTotalWithdrawFromBook.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalWithdrawFromBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalWithdrawFromBook.Location = New System.Drawing.Point(229, 61)
        Me.txtTotalWithdrawFromBook.Name = "txtTotalWithdrawFromBook"
        Me.txtTotalWithdrawFromBook.ReadOnly = True
        Me.txtTotalWithdrawFromBook.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalWithdrawFromBook.TabIndex = 2
        Me.txtTotalWithdrawFromBook.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalDepositFromBook
        '
        Me.txtTotalDepositFromBook.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalDepositFromBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDepositFromBook.Location = New System.Drawing.Point(229, 38)
        Me.txtTotalDepositFromBook.Name = "txtTotalDepositFromBook"
        Me.txtTotalDepositFromBook.ReadOnly = True
        Me.txtTotalDepositFromBook.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalDepositFromBook.TabIndex = 1
        Me.txtTotalDepositFromBook.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBeginningBalanceFromBook
        '
        Me.txtBeginningBalanceFromBook.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtBeginningBalanceFromBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeginningBalanceFromBook.Location = New System.Drawing.Point(229, 16)
        Me.txtBeginningBalanceFromBook.Name = "txtBeginningBalanceFromBook"
        Me.txtBeginningBalanceFromBook.ReadOnly = True
        Me.txtBeginningBalanceFromBook.Size = New System.Drawing.Size(100, 20)
        Me.txtBeginningBalanceFromBook.TabIndex = 0
        Me.txtBeginningBalanceFromBook.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.txtEndingBalanceFromBank)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox8.Location = New System.Drawing.Point(3, 264)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(339, 50)
        Me.GroupBox8.TabIndex = 15
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "From Bank Statement"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(12, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 13)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "Ending Balance "
        '
        'txtEndingBalanceFromBank
        '
        Me.txtEndingBalanceFromBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEndingBalanceFromBank.Location = New System.Drawing.Point(229, 18)
        Me.txtEndingBalanceFromBank.Name = "txtEndingBalanceFromBank"
        Me.txtEndingBalanceFromBank.Size = New System.Drawing.Size(100, 20)
        Me.txtEndingBalanceFromBank.TabIndex = 4
        Me.txtEndingBalanceFromBank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CatagoriesTab
        '
        Me.CatagoriesTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CatagoriesTab.Controls.Add(Me.GroupBox15)
        Me.CatagoriesTab.Controls.Add(Me.GroupBox11)
        Me.CatagoriesTab.Controls.Add(Me.GroupBox2)
        Me.CatagoriesTab.Location = New System.Drawing.Point(4, 25)
        Me.CatagoriesTab.Name = "CatagoriesTab"
        Me.CatagoriesTab.Size = New System.Drawing.Size(992, 670)
        Me.CatagoriesTab.TabIndex = 2
        Me.CatagoriesTab.Text = "Categories Spending   "
        Me.CatagoriesTab.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ChartViews)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox15.Location = New System.Drawing.Point(209, 3)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox15.TabIndex = 5
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Chart Views"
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
        Me.GroupBox11.Controls.Add(Me.cbCategoriesview)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox11.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Category Views"
        '
        'cbCategoriesview
        '
        Me.cbCategoriesview.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCategoriesview.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategoriesview.FormattingEnabled = True
        Me.cbCategoriesview.Items.AddRange(New Object() {"This Month", "Beginning To Now"})
        Me.cbCategoriesview.Location = New System.Drawing.Point(7, 23)
        Me.cbCategoriesview.Name = "cbCategoriesview"
        Me.cbCategoriesview.Size = New System.Drawing.Size(187, 21)
        Me.cbCategoriesview.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CbTotalsSpending)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.CatDataGridView)
        Me.GroupBox2.Controls.Add(Me.CategoryChat1)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(984, 601)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'CbTotalsSpending
        '
        Me.CbTotalsSpending.BackColor = System.Drawing.SystemColors.Control
        Me.CbTotalsSpending.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbTotalsSpending.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbTotalsSpending.Location = New System.Drawing.Point(854, 565)
        Me.CbTotalsSpending.Multiline = True
        Me.CbTotalsSpending.Name = "CbTotalsSpending"
        Me.CbTotalsSpending.Size = New System.Drawing.Size(124, 30)
        Me.CbTotalsSpending.TabIndex = 0
        Me.CbTotalsSpending.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(755, 572)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(93, 13)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Total Spending"
        '
        'CatDataGridView
        '
        Me.CatDataGridView.AllowUserToAddRows = False
        Me.CatDataGridView.AllowUserToDeleteRows = False
        dataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CatDataGridView.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle9
        Me.CatDataGridView.AutoGenerateColumns = False
        Me.CatDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CatDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.CatDataGridView.DataSource = Me.GoalBindingSource
        Me.CatDataGridView.Location = New System.Drawing.Point(7, 300)
        Me.CatDataGridView.Name = "CatDataGridView"
        Me.CatDataGridView.ReadOnly = True
        Me.CatDataGridView.Size = New System.Drawing.Size(971, 259)
        Me.CatDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Get_Category"
        Me.DataGridViewTextBoxColumn5.FillWeight = 142.3533!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Get_GoalAmount"
        dataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle10.Format = "c2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = dataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn6.FillWeight = 142.3561!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'GoalBindingSource
        '
        Me.GoalBindingSource.DataSource = GetType(BookAccounts.Goal)
        '
        'CategoryChat1
        '
        chartArea2.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        chartArea2.AxisX.MajorGrid.Enabled = False
        chartArea2.AxisY.LabelStyle.Format = "c0"
        chartArea2.AxisY.MajorTickMark.Enabled = False
        chartArea2.Name = "ChartArea1"
        Me.CategoryChat1.ChartAreas.Add(chartArea2)
        legend2.BackColor = System.Drawing.SystemColors.Control
        legend2.Name = "Legend1"
        Me.CategoryChat1.Legends.Add(legend2)
        Me.CategoryChat1.Location = New System.Drawing.Point(7, 19)
        Me.CategoryChat1.Name = "CategoryChat1"
        series2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        series2.BorderColor = System.Drawing.Color.Red
        series2.ChartArea = "ChartArea1"
        series2.Color = System.Drawing.Color.Red
        series2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        series2.Legend = "Legend1"
        series2.LegendText = "Monthly Categories Spending"
        series2.Name = "Series1"
        series2.SmartLabelStyle.CalloutLineColor = System.Drawing.Color.Empty
        series2.ToolTip = "#VAL{C}"
        Me.CategoryChat1.Series.Add(series2)
        Me.CategoryChat1.Size = New System.Drawing.Size(971, 275)
        Me.CategoryChat1.TabIndex = 10
        Me.CategoryChat1.Text = "Chart1"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label29.Location = New System.Drawing.Point(4, -3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(448, 17)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "See where you spend most of your money on saving account"
        '
        'History
        '
        Me.History.BackColor = System.Drawing.SystemColors.Control
        Me.History.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.History.Controls.Add(Me.HistoryChart1)
        Me.History.Controls.Add(Me.HistDataGridView)
        Me.History.Location = New System.Drawing.Point(4, 25)
        Me.History.Name = "History"
        Me.History.Padding = New System.Windows.Forms.Padding(3)
        Me.History.Size = New System.Drawing.Size(992, 670)
        Me.History.TabIndex = 1
        Me.History.Text = "History   "
        Me.History.UseVisualStyleBackColor = True
        '
        'HistoryChart1
        '
        Me.HistoryChart1.BackColor = System.Drawing.SystemColors.Control
        chartArea3.AxisX.MajorGrid.Enabled = False
        chartArea3.AxisY.LabelStyle.Format = "c0"
        chartArea3.AxisY.MajorTickMark.Enabled = False
        chartArea3.Name = "ChartArea1"
        chartArea3.Position.Auto = False
        chartArea3.Position.Height = 94.0!
        chartArea3.Position.Width = 85.0!
        chartArea3.Position.Y = 3.0!
        Me.HistoryChart1.ChartAreas.Add(chartArea3)
        legend3.BackColor = System.Drawing.SystemColors.Control
        legend3.Name = "Legend1"
        legend3.Position.Auto = False
        legend3.Position.Height = 18.53658!
        legend3.Position.Width = 14.03866!
        legend3.Position.X = 85.0!
        legend3.Position.Y = 3.0!
        Me.HistoryChart1.Legends.Add(legend3)
        Me.HistoryChart1.Location = New System.Drawing.Point(4, 4)
        Me.HistoryChart1.Name = "HistoryChart1"
        series3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        series3.BorderColor = System.Drawing.Color.Green
        series3.ChartArea = "ChartArea1"
        series3.Color = System.Drawing.Color.Green
        series3.Legend = "Legend1"
        series3.LegendText = "Monthly Deposit"
        series3.Name = "Series2"
        series3.ToolTip = "#VAL{C}"
        series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        series4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        series4.BorderColor = System.Drawing.Color.Red
        series4.ChartArea = "ChartArea1"
        series4.Color = System.Drawing.Color.Red
        series4.Legend = "Legend1"
        series4.LegendText = "Monthly Withdrawal"
        series4.Name = "Series1"
        series4.ToolTip = "#VAL{C}"
        series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.HistoryChart1.Series.Add(series3)
        Me.HistoryChart1.Series.Add(series4)
        Me.HistoryChart1.Size = New System.Drawing.Size(984, 206)
        Me.HistoryChart1.TabIndex = 4
        Me.HistoryChart1.Text = "Chart1"
        '
        'HistDataGridView
        '
        Me.HistDataGridView.AllowUserToAddRows = False
        Me.HistDataGridView.AllowUserToDeleteRows = False
        Me.HistDataGridView.AutoGenerateColumns = False
        Me.HistDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.HistDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StringDateDataGridViewTextBoxColumn, Me.Column1, Me.StringDescriptionDataGridViewTextBoxColumn, Me.StringCheckNDataGridViewTextBoxColumn, Me.StringDepositDataGridViewTextBoxColumn, Me.StringAmountDataGridViewTextBoxColumn, Me.StringWithdrawDataGridViewTextBoxColumn, Me.Tax})
        Me.HistDataGridView.DataSource = Me.PostedHistoryBindingSource
        Me.HistDataGridView.Location = New System.Drawing.Point(7, 213)
        Me.HistDataGridView.Name = "HistDataGridView"
        Me.HistDataGridView.ReadOnly = True
        Me.HistDataGridView.Size = New System.Drawing.Size(977, 449)
        Me.HistDataGridView.TabIndex = 2
        '
        'StringDateDataGridViewTextBoxColumn
        '
        Me.StringDateDataGridViewTextBoxColumn.DataPropertyName = "StringDate"
        Me.StringDateDataGridViewTextBoxColumn.FillWeight = 57.38758!
        Me.StringDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.StringDateDataGridViewTextBoxColumn.Name = "StringDateDataGridViewTextBoxColumn"
        Me.StringDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Category"
        Me.Column1.FillWeight = 111.5858!
        Me.Column1.HeaderText = "Category"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'StringDescriptionDataGridViewTextBoxColumn
        '
        Me.StringDescriptionDataGridViewTextBoxColumn.DataPropertyName = "StringDescription"
        Me.StringDescriptionDataGridViewTextBoxColumn.FillWeight = 185.2574!
        Me.StringDescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.StringDescriptionDataGridViewTextBoxColumn.Name = "StringDescriptionDataGridViewTextBoxColumn"
        Me.StringDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StringCheckNDataGridViewTextBoxColumn
        '
        Me.StringCheckNDataGridViewTextBoxColumn.DataPropertyName = "StringCheckN"
        Me.StringCheckNDataGridViewTextBoxColumn.FillWeight = 95.26323!
        Me.StringCheckNDataGridViewTextBoxColumn.HeaderText = "Check #"
        Me.StringCheckNDataGridViewTextBoxColumn.Name = "StringCheckNDataGridViewTextBoxColumn"
        Me.StringCheckNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StringDepositDataGridViewTextBoxColumn
        '
        Me.StringDepositDataGridViewTextBoxColumn.DataPropertyName = "StringDeposit"
        Me.StringDepositDataGridViewTextBoxColumn.FillWeight = 88.72092!
        Me.StringDepositDataGridViewTextBoxColumn.HeaderText = "Deposit"
        Me.StringDepositDataGridViewTextBoxColumn.Name = "StringDepositDataGridViewTextBoxColumn"
        Me.StringDepositDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StringAmountDataGridViewTextBoxColumn
        '
        Me.StringAmountDataGridViewTextBoxColumn.DataPropertyName = "StringAmount"
        Me.StringAmountDataGridViewTextBoxColumn.FillWeight = 86.41532!
        Me.StringAmountDataGridViewTextBoxColumn.HeaderText = "Interest Earned"
        Me.StringAmountDataGridViewTextBoxColumn.Name = "StringAmountDataGridViewTextBoxColumn"
        Me.StringAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StringWithdrawDataGridViewTextBoxColumn
        '
        Me.StringWithdrawDataGridViewTextBoxColumn.DataPropertyName = "StringWithdraw"
        Me.StringWithdrawDataGridViewTextBoxColumn.FillWeight = 88.41364!
        Me.StringWithdrawDataGridViewTextBoxColumn.HeaderText = "Withdrawal"
        Me.StringWithdrawDataGridViewTextBoxColumn.Name = "StringWithdrawDataGridViewTextBoxColumn"
        Me.StringWithdrawDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        Me.Tax.FillWeight = 86.95617!
        Me.Tax.HeaderText = "Tax"
        Me.Tax.Name = "Tax"
        Me.Tax.ReadOnly = True
        '
        'PostedHistoryBindingSource
        '
        Me.PostedHistoryBindingSource.DataSource = GetType(BookAccounts.PostedHistory)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, -4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(232, 17)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Know Where Your Money Goes"
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Get_Category"
        Me.DataGridViewTextBoxColumn3.FillWeight = 142.3533!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Get_GoalAmount"
        dataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle11.Format = "c2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = dataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn4.FillWeight = 142.3561!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, -4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(232, 17)
        Me.Label20.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.DataSource = Me.GoalBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(10, 231)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(962, 269)
        Me.DataGridView1.TabIndex = 11
        '
        'GetGoalAmountDataGridViewTextBoxColumn
        '
        Me.GetGoalAmountDataGridViewTextBoxColumn.DataPropertyName = "Get_GoalAmount"
        Me.GetGoalAmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.GetGoalAmountDataGridViewTextBoxColumn.Name = "GetGoalAmountDataGridViewTextBoxColumn"
        Me.GetGoalAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GetCategoryDataGridViewTextBoxColumn
        '
        Me.GetCategoryDataGridViewTextBoxColumn.DataPropertyName = "Get_Category"
        Me.GetCategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.GetCategoryDataGridViewTextBoxColumn.Name = "GetCategoryDataGridViewTextBoxColumn"
        Me.GetCategoryDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox12.Location = New System.Drawing.Point(836, 506)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(136, 84)
        Me.GroupBox12.TabIndex = 12
        Me.GroupBox12.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 38)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(124, 30)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(21, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(93, 13)
        Me.Label22.TabIndex = 1
        '
        'CheckDataGridViewCheckBoxColumn
        '
        Me.CheckDataGridViewCheckBoxColumn.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn.FillWeight = 44.76021!
        Me.CheckDataGridViewCheckBoxColumn.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn.Name = "CheckDataGridViewCheckBoxColumn"
        Me.CheckDataGridViewCheckBoxColumn.Width = 42
        '
        'DatesDataGridViewTextBoxColumn1
        '
        Me.DatesDataGridViewTextBoxColumn1.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn1.FillWeight = 87.06711!
        Me.DatesDataGridViewTextBoxColumn1.HeaderText = "Dates"
        Me.DatesDataGridViewTextBoxColumn1.Name = "DatesDataGridViewTextBoxColumn1"
        Me.DatesDataGridViewTextBoxColumn1.Width = 82
        '
        'Category
        '
        Me.Category.DropDownWidth = 200
        Me.Category.FillWeight = 100.7367!
        Me.Category.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Category.HeaderText = "Category"
        Me.Category.Name = "Category"
        Me.Category.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Category.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Category.Width = 94
        '
        'DescriptionDataGridViewTextBoxColumn1
        '
        Me.DescriptionDataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.FillWeight = 193.3969!
        Me.DescriptionDataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.Name = "DescriptionDataGridViewTextBoxColumn1"
        Me.DescriptionDataGridViewTextBoxColumn1.Width = 182
        '
        'CheckNoDataGridViewTextBoxColumn
        '
        Me.CheckNoDataGridViewTextBoxColumn.DataPropertyName = "CheckNo"
        Me.CheckNoDataGridViewTextBoxColumn.FillWeight = 78.22475!
        Me.CheckNoDataGridViewTextBoxColumn.HeaderText = "Check #"
        Me.CheckNoDataGridViewTextBoxColumn.Name = "CheckNoDataGridViewTextBoxColumn"
        Me.CheckNoDataGridViewTextBoxColumn.Width = 73
        '
        'RegularSavingUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.TabControl2)
        Me.Name = "RegularSavingUserControl"
        Me.Size = New System.Drawing.Size(1000, 699)
        Me.TabControl2.ResumeLayout(False)
        Me.Saving.ResumeLayout(False)
        Me.LeftPanel.ResumeLayout(False)
        Me.LeftPanel.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.WithdrawDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.DataEntryBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.InterestEarnedDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepositDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataEntryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightPanel.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.SavingChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.CatagoriesTab.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryChat1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.History.ResumeLayout(False)
        CType(Me.HistoryChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostedHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
