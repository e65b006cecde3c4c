Partial Class CCardUserControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint39 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint40 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CCardUserControl))
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.CreditCard = New System.Windows.Forms.TabPage
        Me.LeftPanel = New System.Windows.Forms.Panel
        Me.btnShowNHide = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtPTax = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cbCategory = New System.Windows.Forms.ComboBox
        Me.NoneCheckBox = New System.Windows.Forms.CheckBox
        Me.AllCheckBox = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.btnDLarge = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtDataEntryTotal = New System.Windows.Forms.TextBox
        Me.DataEntryDataGridView = New System.Windows.Forms.DataGridView
        Me.CheckDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataEntryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnEnter = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtDataEntryAmount = New System.Windows.Forms.TextBox
        Me.txtDataEntryDescription = New System.Windows.Forms.ComboBox
        Me.txtDataEntryDate = New System.Windows.Forms.DateTimePicker
        Me.txtTotalCreditLine = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtAtax = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.FeeNoneCheckBox = New System.Windows.Forms.CheckBox
        Me.CbCategory1 = New System.Windows.Forms.ComboBox
        Me.FeeAllCheckBox = New System.Windows.Forms.CheckBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.btnLarge = New System.Windows.Forms.Button
        Me.btnFeeDelete = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtFeeTotal = New System.Windows.Forms.TextBox
        Me.FeeDataGridView = New System.Windows.Forms.DataGridView
        Me.CheckDataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DataEntryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnEnter2 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtFeeAmount = New System.Windows.Forms.TextBox
        Me.txtFeedate = New System.Windows.Forms.DateTimePicker
        Me.txtFeeDescription = New System.Windows.Forms.ComboBox
        Me.txtAvailableCredit = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LbDebt = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtBeginingDebt = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtTotalDebt = New System.Windows.Forms.TextBox
        Me.txtCashAccessLine = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAvailableCash = New System.Windows.Forms.TextBox
        Me.txtBeginDate = New System.Windows.Forms.DateTimePicker
        Me.RightPanel = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtServiceCharge = New System.Windows.Forms.TextBox
        Me.txtTotalPurchaseAndCash = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.CreditCardChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtTotalBalanceFromCreditCard = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtDBB = New System.Windows.Forms.TextBox
        Me.txtPurchaseCash = New System.Windows.Forms.TextBox
        Me.TotalPuchaseCash = New System.Windows.Forms.Label
        Me.txtCharges = New System.Windows.Forms.TextBox
        Me.txtTotalCharges = New System.Windows.Forms.Label
        Me.txtTotalBalanceFromBook = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtViariance = New System.Windows.Forms.TextBox
        Me.btnPosted = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.CategoriesTab = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ChartViews = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CbTotalsSpending = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.CatDataGridView = New System.Windows.Forms.DataGridView
        Me.GetCategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetGoalAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GoalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryChat1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.cbCategoriesview = New System.Windows.Forms.ComboBox
        Me.History = New System.Windows.Forms.TabPage
        Me.HistoryChart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.HistoryDataGridView = New System.Windows.Forms.DataGridView
        Me.StringDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StringWithdrawDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PostedHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Category = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Check = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl2.SuspendLayout()
        Me.CreditCard.SuspendLayout()
        Me.LeftPanel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataEntryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FeeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.DataEntryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightPanel.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.CreditCardChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.CategoriesTab.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.CatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryChat1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.History.SuspendLayout()
        CType(Me.HistoryChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip3.SuspendLayout()
        CType(Me.PostedHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.CreditCard)
        Me.TabControl2.Controls.Add(Me.CategoriesTab)
        Me.TabControl2.Controls.Add(Me.History)
        Me.TabControl2.Location = New System.Drawing.Point(-3, 1)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1000, 699)
        Me.TabControl2.TabIndex = 23
        '
        'CreditCard
        '
        Me.CreditCard.BackColor = System.Drawing.SystemColors.Control
        Me.CreditCard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditCard.Controls.Add(Me.LeftPanel)
        Me.CreditCard.Controls.Add(Me.RightPanel)
        Me.CreditCard.Location = New System.Drawing.Point(4, 25)
        Me.CreditCard.Name = "CreditCard"
        Me.CreditCard.Padding = New System.Windows.Forms.Padding(3)
        Me.CreditCard.Size = New System.Drawing.Size(992, 670)
        Me.CreditCard.TabIndex = 0
        Me.CreditCard.Text = "Credit Card  "
        Me.CreditCard.UseVisualStyleBackColor = True
        '
        'LeftPanel
        '
        Me.LeftPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LeftPanel.BackColor = System.Drawing.Color.Transparent
        Me.LeftPanel.Controls.Add(Me.btnShowNHide)
        Me.LeftPanel.Controls.Add(Me.GroupBox1)
        Me.LeftPanel.Controls.Add(Me.txtTotalCreditLine)
        Me.LeftPanel.Controls.Add(Me.GroupBox2)
        Me.LeftPanel.Controls.Add(Me.txtAvailableCredit)
        Me.LeftPanel.Controls.Add(Me.Label2)
        Me.LeftPanel.Controls.Add(Me.LbDebt)
        Me.LeftPanel.Controls.Add(Me.Label3)
        Me.LeftPanel.Controls.Add(Me.Label7)
        Me.LeftPanel.Controls.Add(Me.Label4)
        Me.LeftPanel.Controls.Add(Me.txtBeginingDebt)
        Me.LeftPanel.Controls.Add(Me.Label5)
        Me.LeftPanel.Controls.Add(Me.txtTotalDebt)
        Me.LeftPanel.Controls.Add(Me.txtCashAccessLine)
        Me.LeftPanel.Controls.Add(Me.Label6)
        Me.LeftPanel.Controls.Add(Me.txtAvailableCash)
        Me.LeftPanel.Controls.Add(Me.txtBeginDate)
        Me.LeftPanel.Location = New System.Drawing.Point(3, 3)
        Me.LeftPanel.Name = "LeftPanel"
        Me.LeftPanel.Size = New System.Drawing.Size(637, 662)
        Me.LeftPanel.TabIndex = 60
        '
        'btnShowNHide
        '
        Me.btnShowNHide.Image = My.Resources.Resources._1297742356_arrow_right
        Me.btnShowNHide.Location = New System.Drawing.Point(16, 636)
        Me.btnShowNHide.Name = "btnShowNHide"
        Me.btnShowNHide.Size = New System.Drawing.Size(34, 23)
        Me.btnShowNHide.TabIndex = 49
        Me.btnShowNHide.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txtPTax)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.cbCategory)
        Me.GroupBox1.Controls.Add(Me.NoneCheckBox)
        Me.GroupBox1.Controls.Add(Me.AllCheckBox)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.btnDLarge)
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtDataEntryTotal)
        Me.GroupBox1.Controls.Add(Me.DataEntryDataGridView)
        Me.GroupBox1.Controls.Add(Me.btnEnter)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtDataEntryAmount)
        Me.GroupBox1.Controls.Add(Me.txtDataEntryDescription)
        Me.GroupBox1.Controls.Add(Me.txtDataEntryDate)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(3, 99)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(629, 340)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Purchase, Cash,  and Service Charge Transactions"
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(379, 15)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 13)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Tax"
        '
        'txtPTax
        '
        Me.txtPTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPTax.Location = New System.Drawing.Point(382, 32)
        Me.txtPTax.Name = "txtPTax"
        Me.txtPTax.Size = New System.Drawing.Size(59, 20)
        Me.txtPTax.TabIndex = 2
        Me.txtPTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(97, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Category"
        '
        'cbCategory
        '
        Me.cbCategory.DropDownWidth = 200
        Me.cbCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategory.FormattingEnabled = True
        Me.cbCategory.Location = New System.Drawing.Point(100, 32)
        Me.cbCategory.Name = "cbCategory"
        Me.cbCategory.Size = New System.Drawing.Size(99, 21)
        Me.cbCategory.TabIndex = 15
        '
        'NoneCheckBox
        '
        Me.NoneCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoneCheckBox.AutoSize = True
        Me.NoneCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneCheckBox.Location = New System.Drawing.Point(562, -1)
        Me.NoneCheckBox.Name = "NoneCheckBox"
        Me.NoneCheckBox.Size = New System.Drawing.Size(52, 17)
        Me.NoneCheckBox.TabIndex = 14
        Me.NoneCheckBox.Text = "None"
        Me.NoneCheckBox.UseVisualStyleBackColor = True
        '
        'AllCheckBox
        '
        Me.AllCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AllCheckBox.AutoSize = True
        Me.AllCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllCheckBox.Location = New System.Drawing.Point(519, -1)
        Me.AllCheckBox.Name = "AllCheckBox"
        Me.AllCheckBox.Size = New System.Drawing.Size(37, 17)
        Me.AllCheckBox.TabIndex = 13
        Me.AllCheckBox.Text = "All"
        Me.AllCheckBox.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(473, -1)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "Select:"
        '
        'btnDLarge
        '
        Me.btnDLarge.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDLarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDLarge.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnDLarge.Location = New System.Drawing.Point(94, 311)
        Me.btnDLarge.Name = "btnDLarge"
        Me.btnDLarge.Size = New System.Drawing.Size(75, 23)
        Me.btnDLarge.TabIndex = 11
        Me.btnDLarge.Text = "Large"
        Me.btnDLarge.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnDelete.Location = New System.Drawing.Point(13, 311)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 10
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(290, 316)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(221, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Total Purchases and Service Charges"
        '
        'txtDataEntryTotal
        '
        Me.txtDataEntryTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDataEntryTotal.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtDataEntryTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataEntryTotal.Location = New System.Drawing.Point(519, 313)
        Me.txtDataEntryTotal.Name = "txtDataEntryTotal"
        Me.txtDataEntryTotal.ReadOnly = True
        Me.txtDataEntryTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtDataEntryTotal.TabIndex = 8
        Me.txtDataEntryTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataEntryDataGridView
        '
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataEntryDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle31
        Me.DataEntryDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataEntryDataGridView.AutoGenerateColumns = False
        Me.DataEntryDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataEntryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataEntryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckDataGridViewCheckBoxColumn1, Me.Column2, Me.CategoryDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn2, Me.TaxDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.DataEntryDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataEntryDataGridView.AllowUserToAddRows = False
        Me.DataEntryDataGridView.DataSource = Me.DataEntryBindingSource
        Me.DataEntryDataGridView.Location = New System.Drawing.Point(13, 66)
        Me.DataEntryDataGridView.Name = "DataEntryDataGridView"
        Me.DataEntryDataGridView.Size = New System.Drawing.Size(606, 241)
        Me.DataEntryDataGridView.TabIndex = 7
        '
        'CheckDataGridViewCheckBoxColumn1
        '
        Me.CheckDataGridViewCheckBoxColumn1.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn1.FillWeight = 52.97484!
        Me.CheckDataGridViewCheckBoxColumn1.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn1.Name = "CheckDataGridViewCheckBoxColumn1"
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "Dates"
        Me.Column2.FillWeight = 86.60812!
        Me.Column2.HeaderText = "Date"
        Me.Column2.Name = "Column2"
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.FillWeight = 117.4621!
        Me.CategoryDataGridViewTextBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        Me.CategoryDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoryDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DescriptionDataGridViewTextBoxColumn2
        '
        Me.DescriptionDataGridViewTextBoxColumn2.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.FillWeight = 176.9212!
        Me.DescriptionDataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.Name = "DescriptionDataGridViewTextBoxColumn2"
        '
        'TaxDataGridViewTextBoxColumn
        '
        Me.TaxDataGridViewTextBoxColumn.DataPropertyName = "Tax"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "c2"
        Me.TaxDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle32
        Me.TaxDataGridViewTextBoxColumn.FillWeight = 69.87738!
        Me.TaxDataGridViewTextBoxColumn.HeaderText = "Tax"
        Me.TaxDataGridViewTextBoxColumn.Name = "TaxDataGridViewTextBoxColumn"
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle33
        Me.AmountDataGridViewTextBoxColumn.FillWeight = 104.8264!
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
        'btnEnter
        '
        Me.btnEnter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnter.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnEnter.Location = New System.Drawing.Point(532, 30)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(75, 23)
        Me.btnEnter.TabIndex = 6
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(444, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Amount"
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(202, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Description"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(10, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Date"
        '
        'txtDataEntryAmount
        '
        Me.txtDataEntryAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDataEntryAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataEntryAmount.Location = New System.Drawing.Point(447, 33)
        Me.txtDataEntryAmount.Name = "txtDataEntryAmount"
        Me.txtDataEntryAmount.Size = New System.Drawing.Size(79, 20)
        Me.txtDataEntryAmount.TabIndex = 3
        Me.txtDataEntryAmount.Tag = "Amount"
        Me.txtDataEntryAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDataEntryDescription
        '
        Me.txtDataEntryDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDataEntryDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataEntryDescription.FormattingEnabled = True
        Me.txtDataEntryDescription.Location = New System.Drawing.Point(204, 32)
        Me.txtDataEntryDescription.Name = "txtDataEntryDescription"
        Me.txtDataEntryDescription.Size = New System.Drawing.Size(172, 21)
        Me.txtDataEntryDescription.TabIndex = 1
        '
        'txtDataEntryDate
        '
        Me.txtDataEntryDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataEntryDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDataEntryDate.Location = New System.Drawing.Point(13, 33)
        Me.txtDataEntryDate.Name = "txtDataEntryDate"
        Me.txtDataEntryDate.Size = New System.Drawing.Size(81, 20)
        Me.txtDataEntryDate.TabIndex = 0
        '
        'txtTotalCreditLine
        '
        Me.txtTotalCreditLine.Location = New System.Drawing.Point(134, 9)
        Me.txtTotalCreditLine.Name = "txtTotalCreditLine"
        Me.txtTotalCreditLine.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalCreditLine.TabIndex = 18
        Me.txtTotalCreditLine.Tag = "Total Credit Line"
        Me.txtTotalCreditLine.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.txtAtax)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.FeeNoneCheckBox)
        Me.GroupBox2.Controls.Add(Me.CbCategory1)
        Me.GroupBox2.Controls.Add(Me.FeeAllCheckBox)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.btnLarge)
        Me.GroupBox2.Controls.Add(Me.btnFeeDelete)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtFeeTotal)
        Me.GroupBox2.Controls.Add(Me.FeeDataGridView)
        Me.GroupBox2.Controls.Add(Me.btnEnter2)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtFeeAmount)
        Me.GroupBox2.Controls.Add(Me.txtFeedate)
        Me.GroupBox2.Controls.Add(Me.txtFeeDescription)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(3, 446)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(629, 185)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Payments, Credits Return, and Finacial Charge Reversal Adjustments"
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(379, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 13)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "Tax"
        '
        'txtAtax
        '
        Me.txtAtax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAtax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtax.Location = New System.Drawing.Point(382, 33)
        Me.txtAtax.Name = "txtAtax"
        Me.txtAtax.Size = New System.Drawing.Size(59, 20)
        Me.txtAtax.TabIndex = 2
        Me.txtAtax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(97, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 13)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "Category"
        '
        'FeeNoneCheckBox
        '
        Me.FeeNoneCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FeeNoneCheckBox.AutoSize = True
        Me.FeeNoneCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FeeNoneCheckBox.Location = New System.Drawing.Point(562, -1)
        Me.FeeNoneCheckBox.Name = "FeeNoneCheckBox"
        Me.FeeNoneCheckBox.Size = New System.Drawing.Size(52, 17)
        Me.FeeNoneCheckBox.TabIndex = 15
        Me.FeeNoneCheckBox.Text = "None"
        Me.FeeNoneCheckBox.UseVisualStyleBackColor = True
        '
        'CbCategory1
        '
        Me.CbCategory1.DropDownWidth = 200
        Me.CbCategory1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbCategory1.FormattingEnabled = True
        Me.CbCategory1.Location = New System.Drawing.Point(100, 32)
        Me.CbCategory1.Name = "CbCategory1"
        Me.CbCategory1.Size = New System.Drawing.Size(99, 21)
        Me.CbCategory1.TabIndex = 17
        '
        'FeeAllCheckBox
        '
        Me.FeeAllCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FeeAllCheckBox.AutoSize = True
        Me.FeeAllCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FeeAllCheckBox.Location = New System.Drawing.Point(519, -1)
        Me.FeeAllCheckBox.Name = "FeeAllCheckBox"
        Me.FeeAllCheckBox.Size = New System.Drawing.Size(37, 17)
        Me.FeeAllCheckBox.TabIndex = 14
        Me.FeeAllCheckBox.Text = "All"
        Me.FeeAllCheckBox.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(473, -2)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(40, 13)
        Me.Label81.TabIndex = 13
        Me.Label81.Text = "Select:"
        '
        'btnLarge
        '
        Me.btnLarge.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLarge.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnLarge.Location = New System.Drawing.Point(94, 158)
        Me.btnLarge.Name = "btnLarge"
        Me.btnLarge.Size = New System.Drawing.Size(75, 23)
        Me.btnLarge.TabIndex = 12
        Me.btnLarge.Text = "Large"
        Me.btnLarge.UseVisualStyleBackColor = True
        '
        'btnFeeDelete
        '
        Me.btnFeeDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnFeeDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFeeDelete.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnFeeDelete.Location = New System.Drawing.Point(13, 158)
        Me.btnFeeDelete.Name = "btnFeeDelete"
        Me.btnFeeDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnFeeDelete.TabIndex = 11
        Me.btnFeeDelete.Text = "Delete"
        Me.btnFeeDelete.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(273, 163)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(238, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Total Payments, Credits and Adjustments"
        '
        'txtFeeTotal
        '
        Me.txtFeeTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFeeTotal.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtFeeTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeTotal.Location = New System.Drawing.Point(519, 158)
        Me.txtFeeTotal.Name = "txtFeeTotal"
        Me.txtFeeTotal.ReadOnly = True
        Me.txtFeeTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtFeeTotal.TabIndex = 9
        Me.txtFeeTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FeeDataGridView
        '
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FeeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle34
        Me.FeeDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FeeDataGridView.AutoGenerateColumns = False
        Me.FeeDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.FeeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FeeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckDataGridViewCheckBoxColumn2, Me.DatesDataGridViewTextBoxColumn3, Me.CategoryDataGridViewTextBoxColumn1, Me.DescriptionDataGridViewTextBoxColumn3, Me.TaxDataGridViewTextBoxColumn1, Me.AmountDataGridViewTextBoxColumn1})
        Me.FeeDataGridView.ContextMenuStrip = Me.ContextMenuStrip2
        Me.FeeDataGridView.AllowUserToAddRows = False
        Me.FeeDataGridView.DataSource = Me.DataEntryBindingSource1
        Me.FeeDataGridView.Location = New System.Drawing.Point(13, 58)
        Me.FeeDataGridView.Name = "FeeDataGridView"
        Me.FeeDataGridView.Size = New System.Drawing.Size(606, 95)
        Me.FeeDataGridView.TabIndex = 8
        '
        'CheckDataGridViewCheckBoxColumn2
        '
        Me.CheckDataGridViewCheckBoxColumn2.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn2.FillWeight = 52.22025!
        Me.CheckDataGridViewCheckBoxColumn2.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn2.Name = "CheckDataGridViewCheckBoxColumn2"
        '
        'DatesDataGridViewTextBoxColumn3
        '
        Me.DatesDataGridViewTextBoxColumn3.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn3.FillWeight = 90.92245!
        Me.DatesDataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn3.Name = "DatesDataGridViewTextBoxColumn3"
        '
        'CategoryDataGridViewTextBoxColumn1
        '
        Me.CategoryDataGridViewTextBoxColumn1.FillWeight = 124.1073!
        Me.CategoryDataGridViewTextBoxColumn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategoryDataGridViewTextBoxColumn1.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn1.Items.AddRange(New Object() {"Credit Adjustments", "Credit Card Payment"})
        Me.CategoryDataGridViewTextBoxColumn1.Name = "CategoryDataGridViewTextBoxColumn1"
        Me.CategoryDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoryDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DescriptionDataGridViewTextBoxColumn3
        '
        Me.DescriptionDataGridViewTextBoxColumn3.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn3.FillWeight = 176.3212!
        Me.DescriptionDataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn3.Name = "DescriptionDataGridViewTextBoxColumn3"
        '
        'TaxDataGridViewTextBoxColumn1
        '
        Me.TaxDataGridViewTextBoxColumn1.DataPropertyName = "Tax"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "c2"
        Me.TaxDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle35
        Me.TaxDataGridViewTextBoxColumn1.FillWeight = 60.58705!
        Me.TaxDataGridViewTextBoxColumn1.HeaderText = "Tax"
        Me.TaxDataGridViewTextBoxColumn1.Name = "TaxDataGridViewTextBoxColumn1"
        '
        'AmountDataGridViewTextBoxColumn1
        '
        Me.AmountDataGridViewTextBoxColumn1.DataPropertyName = "Amount"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle36
        Me.AmountDataGridViewTextBoxColumn1.FillWeight = 95.84171!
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
        'btnEnter2
        '
        Me.btnEnter2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnter2.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnEnter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnEnter2.Location = New System.Drawing.Point(534, 29)
        Me.btnEnter2.Name = "btnEnter2"
        Me.btnEnter2.Size = New System.Drawing.Size(75, 23)
        Me.btnEnter2.TabIndex = 7
        Me.btnEnter2.Text = "Enter"
        Me.btnEnter2.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(444, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Amount"
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(201, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Description"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(10, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Date"
        '
        'txtFeeAmount
        '
        Me.txtFeeAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFeeAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeAmount.Location = New System.Drawing.Point(447, 32)
        Me.txtFeeAmount.Name = "txtFeeAmount"
        Me.txtFeeAmount.Size = New System.Drawing.Size(81, 20)
        Me.txtFeeAmount.TabIndex = 3
        Me.txtFeeAmount.Tag = "Amount"
        Me.txtFeeAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFeedate
        '
        Me.txtFeedate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeedate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtFeedate.Location = New System.Drawing.Point(13, 32)
        Me.txtFeedate.Name = "txtFeedate"
        Me.txtFeedate.Size = New System.Drawing.Size(81, 20)
        Me.txtFeedate.TabIndex = 2
        '
        'txtFeeDescription
        '
        Me.txtFeeDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFeeDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeDescription.FormattingEnabled = True
        Me.txtFeeDescription.Items.AddRange(New Object() {"Payment", "Purchase Return Credit", "Financial Charge Reversal ", "Other"})
        Me.txtFeeDescription.Location = New System.Drawing.Point(204, 32)
        Me.txtFeeDescription.Name = "txtFeeDescription"
        Me.txtFeeDescription.Size = New System.Drawing.Size(172, 21)
        Me.txtFeeDescription.TabIndex = 1
        '
        'txtAvailableCredit
        '
        Me.txtAvailableCredit.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtAvailableCredit.Location = New System.Drawing.Point(134, 34)
        Me.txtAvailableCredit.Name = "txtAvailableCredit"
        Me.txtAvailableCredit.ReadOnly = True
        Me.txtAvailableCredit.Size = New System.Drawing.Size(100, 20)
        Me.txtAvailableCredit.TabIndex = 20
        Me.txtAvailableCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Total Credit Line"
        '
        'LbDebt
        '
        Me.LbDebt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LbDebt.AutoSize = True
        Me.LbDebt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbDebt.Location = New System.Drawing.Point(447, 641)
        Me.LbDebt.Name = "LbDebt"
        Me.LbDebt.Size = New System.Drawing.Size(67, 13)
        Me.LbDebt.TabIndex = 18
        Me.LbDebt.Text = "Total Debt"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Available Credit"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(424, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Previous Balance"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(424, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Cash Access Line"
        '
        'txtBeginingDebt
        '
        Me.txtBeginingDebt.Location = New System.Drawing.Point(522, 60)
        Me.txtBeginingDebt.Name = "txtBeginingDebt"
        Me.txtBeginingDebt.Size = New System.Drawing.Size(100, 20)
        Me.txtBeginingDebt.TabIndex = 28
        Me.txtBeginingDebt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(424, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Available for Cash"
        '
        'txtTotalDebt
        '
        Me.txtTotalDebt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDebt.BackColor = System.Drawing.Color.Red
        Me.txtTotalDebt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTotalDebt.Location = New System.Drawing.Point(522, 638)
        Me.txtTotalDebt.Name = "txtTotalDebt"
        Me.txtTotalDebt.ReadOnly = True
        Me.txtTotalDebt.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalDebt.TabIndex = 17
        Me.txtTotalDebt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCashAccessLine
        '
        Me.txtCashAccessLine.Location = New System.Drawing.Point(522, 10)
        Me.txtCashAccessLine.Name = "txtCashAccessLine"
        Me.txtCashAccessLine.Size = New System.Drawing.Size(100, 20)
        Me.txtCashAccessLine.TabIndex = 19
        Me.txtCashAccessLine.Tag = "Cash Access Line"
        Me.txtCashAccessLine.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Previous End Date"
        '
        'txtAvailableCash
        '
        Me.txtAvailableCash.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtAvailableCash.Location = New System.Drawing.Point(522, 35)
        Me.txtAvailableCash.Name = "txtAvailableCash"
        Me.txtAvailableCash.ReadOnly = True
        Me.txtAvailableCash.Size = New System.Drawing.Size(100, 20)
        Me.txtAvailableCash.TabIndex = 25
        Me.txtAvailableCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBeginDate
        '
        Me.txtBeginDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtBeginDate.Location = New System.Drawing.Point(134, 61)
        Me.txtBeginDate.Name = "txtBeginDate"
        Me.txtBeginDate.Size = New System.Drawing.Size(100, 20)
        Me.txtBeginDate.TabIndex = 26
        '
        'RightPanel
        '
        Me.RightPanel.BackColor = System.Drawing.Color.Transparent
        Me.RightPanel.Controls.Add(Me.GroupBox5)
        Me.RightPanel.Controls.Add(Me.CreditCardChart)
        Me.RightPanel.Controls.Add(Me.GroupBox4)
        Me.RightPanel.Controls.Add(Me.GroupBox8)
        Me.RightPanel.Controls.Add(Me.GroupBox13)
        Me.RightPanel.Controls.Add(Me.GroupBox15)
        Me.RightPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightPanel.Location = New System.Drawing.Point(636, 3)
        Me.RightPanel.Name = "RightPanel"
        Me.RightPanel.Size = New System.Drawing.Size(351, 662)
        Me.RightPanel.TabIndex = 59
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.txtServiceCharge)
        Me.GroupBox5.Controls.Add(Me.txtTotalPurchaseAndCash)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox5.Location = New System.Drawing.Point(3, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(346, 65)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Beginning to Now"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(10, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 13)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Total Service Charges "
        '
        'txtServiceCharge
        '
        Me.txtServiceCharge.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtServiceCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServiceCharge.Location = New System.Drawing.Point(240, 37)
        Me.txtServiceCharge.Name = "txtServiceCharge"
        Me.txtServiceCharge.Size = New System.Drawing.Size(100, 20)
        Me.txtServiceCharge.TabIndex = 9
        Me.txtServiceCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalPurchaseAndCash
        '
        Me.txtTotalPurchaseAndCash.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalPurchaseAndCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPurchaseAndCash.Location = New System.Drawing.Point(240, 15)
        Me.txtTotalPurchaseAndCash.Name = "txtTotalPurchaseAndCash"
        Me.txtTotalPurchaseAndCash.ReadOnly = True
        Me.txtTotalPurchaseAndCash.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalPurchaseAndCash.TabIndex = 0
        Me.txtTotalPurchaseAndCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(10, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(146, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Total  Purchases and Cashes"
        '
        'CreditCardChart
        '
        Me.CreditCardChart.BackColor = System.Drawing.Color.Transparent
        ChartArea4.Area3DStyle.Enable3D = True
        ChartArea4.BackColor = System.Drawing.Color.Transparent
        ChartArea4.Name = "ChartArea1"
        Me.CreditCardChart.ChartAreas.Add(ChartArea4)
        Legend4.Name = "Legend1"
        Me.CreditCardChart.Legends.Add(Legend4)
        Me.CreditCardChart.Location = New System.Drawing.Point(3, 406)
        Me.CreditCardChart.Name = "CreditCardChart"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series4.Legend = "Legend1"
        Series4.Name = "Series1"
        DataPoint39.Color = System.Drawing.Color.Green
        DataPoint39.LegendText = "Available Credit"
        DataPoint40.Color = System.Drawing.Color.Red
        DataPoint40.LegendText = "Credit Used"
        Series4.Points.Add(DataPoint39)
        Series4.Points.Add(DataPoint40)
        Me.CreditCardChart.Series.Add(Series4)
        Me.CreditCardChart.Size = New System.Drawing.Size(347, 254)
        Me.CreditCardChart.TabIndex = 58
        Me.CreditCardChart.Text = "Chart1"
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title4.Name = "CreditCardInfo"
        Title4.Text = "Credit Card Available Balance"
        Me.CreditCardChart.Titles.Add(Title4)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.txtTotalBalanceFromCreditCard)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox4.Location = New System.Drawing.Point(3, 254)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(346, 55)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "From Credit Card Statement"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 13)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "New Balance"
        '
        'txtTotalBalanceFromCreditCard
        '
        Me.txtTotalBalanceFromCreditCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBalanceFromCreditCard.Location = New System.Drawing.Point(240, 19)
        Me.txtTotalBalanceFromCreditCard.Name = "txtTotalBalanceFromCreditCard"
        Me.txtTotalBalanceFromCreditCard.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalBalanceFromCreditCard.TabIndex = 6
        Me.txtTotalBalanceFromCreditCard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 76)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(347, 37)
        Me.GroupBox8.TabIndex = 57
        Me.GroupBox8.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(110, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 18)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Reconciliation"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Controls.Add(Me.Label19)
        Me.GroupBox13.Controls.Add(Me.txtDBB)
        Me.GroupBox13.Controls.Add(Me.txtPurchaseCash)
        Me.GroupBox13.Controls.Add(Me.TotalPuchaseCash)
        Me.GroupBox13.Controls.Add(Me.txtCharges)
        Me.GroupBox13.Controls.Add(Me.txtTotalCharges)
        Me.GroupBox13.Controls.Add(Me.txtTotalBalanceFromBook)
        Me.GroupBox13.Controls.Add(Me.Label22)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox13.Location = New System.Drawing.Point(3, 116)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(346, 132)
        Me.GroupBox13.TabIndex = 34
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "From Your Tracking / Book"
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(240, 88)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(100, 10)
        Me.GroupBox14.TabIndex = 13
        Me.GroupBox14.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(10, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Previous Balance"
        '
        'txtDBB
        '
        Me.txtDBB.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtDBB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDBB.Location = New System.Drawing.Point(240, 23)
        Me.txtDBB.Name = "txtDBB"
        Me.txtDBB.ReadOnly = True
        Me.txtDBB.Size = New System.Drawing.Size(100, 20)
        Me.txtDBB.TabIndex = 2
        Me.txtDBB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPurchaseCash
        '
        Me.txtPurchaseCash.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtPurchaseCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchaseCash.Location = New System.Drawing.Point(240, 45)
        Me.txtPurchaseCash.Name = "txtPurchaseCash"
        Me.txtPurchaseCash.ReadOnly = True
        Me.txtPurchaseCash.Size = New System.Drawing.Size(100, 20)
        Me.txtPurchaseCash.TabIndex = 3
        Me.txtPurchaseCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalPuchaseCash
        '
        Me.TotalPuchaseCash.AutoSize = True
        Me.TotalPuchaseCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPuchaseCash.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TotalPuchaseCash.Location = New System.Drawing.Point(10, 48)
        Me.TotalPuchaseCash.Name = "TotalPuchaseCash"
        Me.TotalPuchaseCash.Size = New System.Drawing.Size(233, 13)
        Me.TotalPuchaseCash.TabIndex = 10
        Me.TotalPuchaseCash.Text = "Total Purchases, Cashes, and Service Charges "
        '
        'txtCharges
        '
        Me.txtCharges.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtCharges.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCharges.Location = New System.Drawing.Point(240, 68)
        Me.txtCharges.Name = "txtCharges"
        Me.txtCharges.ReadOnly = True
        Me.txtCharges.Size = New System.Drawing.Size(100, 20)
        Me.txtCharges.TabIndex = 4
        Me.txtCharges.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalCharges
        '
        Me.txtTotalCharges.AutoSize = True
        Me.txtTotalCharges.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalCharges.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTotalCharges.Location = New System.Drawing.Point(10, 71)
        Me.txtTotalCharges.Name = "txtTotalCharges"
        Me.txtTotalCharges.Size = New System.Drawing.Size(194, 13)
        Me.txtTotalCharges.TabIndex = 11
        Me.txtTotalCharges.Text = "Total Payments and Credit Adjustments "
        '
        'txtTotalBalanceFromBook
        '
        Me.txtTotalBalanceFromBook.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalBalanceFromBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBalanceFromBook.Location = New System.Drawing.Point(240, 104)
        Me.txtTotalBalanceFromBook.Name = "txtTotalBalanceFromBook"
        Me.txtTotalBalanceFromBook.ReadOnly = True
        Me.txtTotalBalanceFromBook.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalBalanceFromBook.TabIndex = 5
        Me.txtTotalBalanceFromBook.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(10, 107)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(74, 13)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "New Balance "
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label82)
        Me.GroupBox15.Controls.Add(Me.Label83)
        Me.GroupBox15.Controls.Add(Me.txtViariance)
        Me.GroupBox15.Controls.Add(Me.btnPosted)
        Me.GroupBox15.Controls.Add(Me.Label24)
        Me.GroupBox15.Location = New System.Drawing.Point(3, 309)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(346, 92)
        Me.GroupBox15.TabIndex = 35
        Me.GroupBox15.TabStop = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Red
        Me.Label82.Location = New System.Drawing.Point(11, 44)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(33, 12)
        Me.Label82.TabIndex = 18
        Me.Label82.Text = "Note:"
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Chocolate
        Me.Label83.Location = New System.Drawing.Point(42, 44)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(162, 42)
        Me.Label83.TabIndex = 17
        Me.Label83.Text = "It should be zero for posting. For more information go to  ""Credit Card Vairance I" & _
            "nstruction"" on help."
        '
        'txtViariance
        '
        Me.txtViariance.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtViariance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtViariance.Location = New System.Drawing.Point(240, 15)
        Me.txtViariance.Name = "txtViariance"
        Me.txtViariance.ReadOnly = True
        Me.txtViariance.Size = New System.Drawing.Size(100, 20)
        Me.txtViariance.TabIndex = 14
        Me.txtViariance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnPosted
        '
        Me.btnPosted.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPosted.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPosted.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnPosted.Location = New System.Drawing.Point(252, 41)
        Me.btnPosted.Name = "btnPosted"
        Me.btnPosted.Size = New System.Drawing.Size(75, 23)
        Me.btnPosted.TabIndex = 15
        Me.btnPosted.Text = "Post"
        Me.btnPosted.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(114, 13)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "No Variance for Poting"
        '
        'CategoriesTab
        '
        Me.CategoriesTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategoriesTab.Controls.Add(Me.GroupBox7)
        Me.CategoriesTab.Controls.Add(Me.GroupBox3)
        Me.CategoriesTab.Controls.Add(Me.GroupBox11)
        Me.CategoriesTab.Location = New System.Drawing.Point(4, 25)
        Me.CategoriesTab.Name = "CategoriesTab"
        Me.CategoriesTab.Size = New System.Drawing.Size(992, 670)
        Me.CategoriesTab.TabIndex = 2
        Me.CategoriesTab.Text = "Categories Spending   "
        Me.CategoriesTab.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ChartViews)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox7.Location = New System.Drawing.Point(209, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Chart Views"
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CbTotalsSpending)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.CatDataGridView)
        Me.GroupBox3.Controls.Add(Me.CategoryChat1)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(984, 601)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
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
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CatDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle37
        Me.CatDataGridView.AutoGenerateColumns = False
        Me.CatDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CatDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GetCategoryDataGridViewTextBoxColumn, Me.GetGoalAmountDataGridViewTextBoxColumn})
        Me.CatDataGridView.DataSource = Me.GoalBindingSource
        Me.CatDataGridView.Location = New System.Drawing.Point(6, 300)
        Me.CatDataGridView.Name = "CatDataGridView"
        Me.CatDataGridView.ReadOnly = True
        Me.CatDataGridView.Size = New System.Drawing.Size(971, 259)
        Me.CatDataGridView.TabIndex = 12
        '
        'GetCategoryDataGridViewTextBoxColumn
        '
        Me.GetCategoryDataGridViewTextBoxColumn.DataPropertyName = "Get_Category"
        Me.GetCategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.GetCategoryDataGridViewTextBoxColumn.Name = "GetCategoryDataGridViewTextBoxColumn"
        Me.GetCategoryDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GetGoalAmountDataGridViewTextBoxColumn
        '
        Me.GetGoalAmountDataGridViewTextBoxColumn.DataPropertyName = "Get_GoalAmount"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "c2"
        Me.GetGoalAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle38
        Me.GetGoalAmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.GetGoalAmountDataGridViewTextBoxColumn.Name = "GetGoalAmountDataGridViewTextBoxColumn"
        Me.GetGoalAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GoalBindingSource
        '
        Me.GoalBindingSource.DataSource = GetType(BookAccounts.Goal)
        '
        'CategoryChat1
        '
        ChartArea5.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisX.MajorGrid.Enabled = False
        ChartArea5.AxisY.LabelStyle.Format = "c0"
        ChartArea5.AxisY.MajorTickMark.Enabled = False
        ChartArea5.Name = "ChartArea1"
        Me.CategoryChat1.ChartAreas.Add(ChartArea5)
        Legend5.BackColor = System.Drawing.SystemColors.Control
        Legend5.Name = "Legend1"
        Me.CategoryChat1.Legends.Add(Legend5)
        Me.CategoryChat1.Location = New System.Drawing.Point(6, 19)
        Me.CategoryChat1.Name = "CategoryChat1"
        Series5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        Series5.BorderColor = System.Drawing.Color.Red
        Series5.ChartArea = "ChartArea1"
        Series5.Color = System.Drawing.Color.Red
        Series5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Series5.Legend = "Legend1"
        Series5.LegendText = "Monthly Categories Spending"
        Series5.Name = "Series1"
        Series5.SmartLabelStyle.CalloutLineColor = System.Drawing.Color.Empty
        Series5.ToolTip = "#VAL{C}"
        Me.CategoryChat1.Series.Add(Series5)
        Me.CategoryChat1.Size = New System.Drawing.Size(971, 275)
        Me.CategoryChat1.TabIndex = 11
        Me.CategoryChat1.Text = "Chart1"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label29.Location = New System.Drawing.Point(6, -4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(417, 17)
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "See where you spend most of your money on credit card"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.cbCategoriesview)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox11.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox11.TabIndex = 5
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
        'History
        '
        Me.History.BackColor = System.Drawing.SystemColors.Control
        Me.History.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.History.Controls.Add(Me.HistoryChart1)
        Me.History.Controls.Add(Me.HistoryDataGridView)
        Me.History.Location = New System.Drawing.Point(4, 25)
        Me.History.Name = "History"
        Me.History.Padding = New System.Windows.Forms.Padding(3)
        Me.History.Size = New System.Drawing.Size(992, 670)
        Me.History.TabIndex = 1
        Me.History.Text = "History  "
        Me.History.UseVisualStyleBackColor = True
        '
        'HistoryChart1
        '
        Me.HistoryChart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea6.AxisX.MajorGrid.Enabled = False
        ChartArea6.AxisY.LabelStyle.Format = "c0"
        ChartArea6.AxisY.MajorTickMark.Enabled = False
        ChartArea6.Name = "ChartArea1"
        ChartArea6.Position.Auto = False
        ChartArea6.Position.Height = 94.0!
        ChartArea6.Position.Width = 85.0!
        ChartArea6.Position.Y = 3.0!
        Me.HistoryChart1.ChartAreas.Add(ChartArea6)
        Legend6.Name = "Legend1"
        Legend6.Position.Auto = False
        Legend6.Position.Height = 11.70732!
        Legend6.Position.Width = 14.03866!
        Legend6.Position.X = 85.0!
        Legend6.Position.Y = 3.0!
        Me.HistoryChart1.Legends.Add(Legend6)
        Me.HistoryChart1.Location = New System.Drawing.Point(4, 2)
        Me.HistoryChart1.Name = "HistoryChart1"
        Series6.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        Series6.BorderColor = System.Drawing.Color.Red
        Series6.ChartArea = "ChartArea1"
        Series6.Color = System.Drawing.Color.Red
        Series6.Legend = "Legend1"
        Series6.LegendText = "Monthly Withdrawal"
        Series6.Name = "Series1"
        Series6.ToolTip = "#VAL{C}"
        Series6.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.HistoryChart1.Series.Add(Series6)
        Me.HistoryChart1.Size = New System.Drawing.Size(984, 206)
        Me.HistoryChart1.TabIndex = 6
        Me.HistoryChart1.Text = "Chart1"
        '
        'HistoryDataGridView
        '
        Me.HistoryDataGridView.AllowUserToAddRows = False
        Me.HistoryDataGridView.AllowUserToDeleteRows = False
        Me.HistoryDataGridView.AutoGenerateColumns = False
        Me.HistoryDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.HistoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StringDateDataGridViewTextBoxColumn, Me.Column1, Me.StringDescriptionDataGridViewTextBoxColumn, Me.StringAmountDataGridViewTextBoxColumn, Me.StringWithdrawDataGridViewTextBoxColumn, Me.Tax})
        Me.HistoryDataGridView.ContextMenuStrip = Me.ContextMenuStrip3
        Me.HistoryDataGridView.DataSource = Me.PostedHistoryBindingSource
        Me.HistoryDataGridView.Location = New System.Drawing.Point(8, 213)
        Me.HistoryDataGridView.Name = "HistoryDataGridView"
        Me.HistoryDataGridView.ReadOnly = True
        Me.HistoryDataGridView.Size = New System.Drawing.Size(976, 449)
        Me.HistoryDataGridView.TabIndex = 0
        '
        'StringDateDataGridViewTextBoxColumn
        '
        Me.StringDateDataGridViewTextBoxColumn.DataPropertyName = "StringDate"
        Me.StringDateDataGridViewTextBoxColumn.FillWeight = 64.30867!
        Me.StringDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.StringDateDataGridViewTextBoxColumn.Name = "StringDateDataGridViewTextBoxColumn"
        Me.StringDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Category"
        Me.Column1.FillWeight = 98.40545!
        Me.Column1.HeaderText = "Category"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'StringDescriptionDataGridViewTextBoxColumn
        '
        Me.StringDescriptionDataGridViewTextBoxColumn.DataPropertyName = "StringDescription"
        Me.StringDescriptionDataGridViewTextBoxColumn.FillWeight = 190.1367!
        Me.StringDescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.StringDescriptionDataGridViewTextBoxColumn.Name = "StringDescriptionDataGridViewTextBoxColumn"
        Me.StringDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StringAmountDataGridViewTextBoxColumn
        '
        Me.StringAmountDataGridViewTextBoxColumn.DataPropertyName = "StringAmount"
        DataGridViewCellStyle39.Format = "C2"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.StringAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle39
        Me.StringAmountDataGridViewTextBoxColumn.FillWeight = 82.37445!
        Me.StringAmountDataGridViewTextBoxColumn.HeaderText = "Adjustment Amount"
        Me.StringAmountDataGridViewTextBoxColumn.Name = "StringAmountDataGridViewTextBoxColumn"
        Me.StringAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StringWithdrawDataGridViewTextBoxColumn
        '
        Me.StringWithdrawDataGridViewTextBoxColumn.DataPropertyName = "StringWithdraw"
        DataGridViewCellStyle40.Format = "C2"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.StringWithdrawDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle40
        Me.StringWithdrawDataGridViewTextBoxColumn.FillWeight = 83.01436!
        Me.StringWithdrawDataGridViewTextBoxColumn.HeaderText = "Transaction Amount"
        Me.StringWithdrawDataGridViewTextBoxColumn.Name = "StringWithdrawDataGridViewTextBoxColumn"
        Me.StringWithdrawDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        Me.Tax.FillWeight = 81.76036!
        Me.Tax.HeaderText = "Tax"
        Me.Tax.Name = "Tax"
        Me.Tax.ReadOnly = True
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem2})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(108, 26)
        '
        'DeleteToolStripMenuItem2
        '
        Me.DeleteToolStripMenuItem2.Image = CType(resources.GetObject("DeleteToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.DeleteToolStripMenuItem2.Name = "DeleteToolStripMenuItem2"
        Me.DeleteToolStripMenuItem2.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem2.Text = "Delete"
        '
        'PostedHistoryBindingSource
        '
        Me.PostedHistoryBindingSource.DataSource = GetType(BookAccounts.PostedHistory)
        '
        'CheckDataGridViewCheckBoxColumn
        '
        Me.CheckDataGridViewCheckBoxColumn.DataPropertyName = "Check"
        Me.CheckDataGridViewCheckBoxColumn.FillWeight = 36.16636!
        Me.CheckDataGridViewCheckBoxColumn.HeaderText = "Check"
        Me.CheckDataGridViewCheckBoxColumn.Name = "CheckDataGridViewCheckBoxColumn"
        Me.CheckDataGridViewCheckBoxColumn.Width = 41
        '
        'DatesDataGridViewTextBoxColumn
        '
        Me.DatesDataGridViewTextBoxColumn.DataPropertyName = "Dates"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.DatesDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle41
        Me.DatesDataGridViewTextBoxColumn.FillWeight = 75.19289!
        Me.DatesDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn.Name = "DatesDataGridViewTextBoxColumn"
        Me.DatesDataGridViewTextBoxColumn.Width = 84
        '
        'Category
        '
        Me.Category.DropDownWidth = 200
        Me.Category.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Category.HeaderText = "Category"
        Me.Category.Name = "Category"
        Me.Category.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Category.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Category.Width = 113
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.FillWeight = 191.0509!
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.Width = 215
        '
        'Check
        '
        Me.Check.DataPropertyName = "Check"
        Me.Check.FillWeight = 41.93795!
        Me.Check.HeaderText = "Check"
        Me.Check.Name = "Check"
        Me.Check.Width = 42
        '
        'DatesDataGridViewTextBoxColumn1
        '
        Me.DatesDataGridViewTextBoxColumn1.DataPropertyName = "Dates"
        Me.DatesDataGridViewTextBoxColumn1.FillWeight = 86.09427!
        Me.DatesDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DatesDataGridViewTextBoxColumn1.Name = "DatesDataGridViewTextBoxColumn1"
        Me.DatesDataGridViewTextBoxColumn1.Width = 86
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Category"
        Me.DataGridViewTextBoxColumn1.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn1.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DescriptionDataGridViewTextBoxColumn1
        '
        Me.DescriptionDataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.FillWeight = 233.5603!
        Me.DescriptionDataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.Name = "DescriptionDataGridViewTextBoxColumn1"
        Me.DescriptionDataGridViewTextBoxColumn1.Width = 233
        '
        'CCardUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.TabControl2)
        Me.Name = "CCardUserControl"
        Me.Size = New System.Drawing.Size(1000, 699)
        Me.TabControl2.ResumeLayout(False)
        Me.CreditCard.ResumeLayout(False)
        Me.LeftPanel.ResumeLayout(False)
        Me.LeftPanel.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataEntryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FeeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.DataEntryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightPanel.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.CreditCardChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.CategoriesTab.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.CatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryChat1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.History.ResumeLayout(False)
        CType(Me.HistoryChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip3.ResumeLayout(False)
        CType(Me.PostedHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
