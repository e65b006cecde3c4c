<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GoalSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle()
        resources = New System.ComponentModel.ComponentResourceManager(GetType(GoalSetup))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CBCategory = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.LbCat = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GoalChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTotalSet = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTotalSpending = New System.Windows.Forms.TextBox()
        Me.GoalDataGridView = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRemains = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtAlertAmount = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadNoAlert = New System.Windows.Forms.RadioButton()
        Me.RadAlert = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lbdate = New System.Windows.Forms.Label()
        Me.GetCategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetSetGoalAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetGoalAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetSetRemainGoalAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GoalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GoalChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GoalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CBCategory)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnEnter)
        Me.GroupBox1.Controls.Add(Me.txtAmount)
        Me.GroupBox1.Controls.Add(Me.LbCat)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(169, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(485, 70)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Set Spending Goals"
        '
        'CBCategory
        '
        Me.CBCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBCategory.FormattingEnabled = True
        Me.CBCategory.Location = New System.Drawing.Point(18, 41)
        Me.CBCategory.Name = "CBCategory"
        Me.CBCategory.Size = New System.Drawing.Size(274, 21)
        Me.CBCategory.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(295, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Amount"
        '
        'btnEnter
        '
        Me.btnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.Location = New System.Drawing.Point(404, 39)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(75, 23)
        Me.btnEnter.TabIndex = 6
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(298, 42)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtAmount.TabIndex = 2
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbCat
        '
        Me.LbCat.AutoSize = True
        Me.LbCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbCat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LbCat.Location = New System.Drawing.Point(15, 20)
        Me.LbCat.Name = "LbCat"
        Me.LbCat.Size = New System.Drawing.Size(49, 13)
        Me.LbCat.TabIndex = 3
        Me.LbCat.Text = "Category"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.btnDelete)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.GoalChart)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GoalDataGridView)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 88)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(960, 567)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(6, -2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Track Spending Goals"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(788, 290)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 17)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "="
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(18, 223)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(628, 290)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "-"
        '
        'GoalChart
        '
        Me.GoalChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.MajorGrid.Enabled = False
        ChartArea1.AxisY.LabelStyle.Format = "c0"
        ChartArea1.AxisY.MajorTickMark.Enabled = False
        ChartArea1.Name = "ChartArea1"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 94.0!
        ChartArea1.Position.Width = 85.0!
        ChartArea1.Position.Y = 3.0!
        Me.GoalChart.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.SystemColors.Control
        Legend1.Name = "Legend1"
        Legend1.Position.Auto = False
        Legend1.Position.Height = 18.18182!
        Legend1.Position.Width = 15.09398!
        Legend1.Position.X = 84.90602!
        Legend1.Position.Y = 3.0!
        Me.GoalChart.Legends.Add(Legend1)
        Me.GoalChart.Location = New System.Drawing.Point(6, 313)
        Me.GoalChart.Name = "GoalChart"
        Series1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        Series1.BorderColor = System.Drawing.Color.Green
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.Green
        Series1.Legend = "Legend1"
        Series1.LegendText = "Goals"
        Series1.Name = "Series1"
        Series1.ToolTip = "#VAL{C}"
        Series2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        Series2.BorderColor = System.Drawing.Color.Red
        Series2.ChartArea = "ChartArea1"
        Series2.Color = System.Drawing.Color.Red
        Series2.Legend = "Legend1"
        Series2.LegendText = "Spending Goals"
        Series2.Name = "Series2"
        Series2.ToolTip = "#VAL{C}"
        Me.GoalChart.Series.Add(Series1)
        Me.GoalChart.Series.Add(Series2)
        Me.GoalChart.Size = New System.Drawing.Size(948, 248)
        Me.GoalChart.TabIndex = 1
        Me.GoalChart.Text = "GoalChart"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.txtTotalSet)
        Me.GroupBox5.Location = New System.Drawing.Point(487, 223)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(136, 84)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Total Goal"
        '
        'txtTotalSet
        '
        Me.txtTotalSet.BackColor = System.Drawing.SystemColors.Control
        Me.txtTotalSet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSet.Location = New System.Drawing.Point(6, 38)
        Me.txtTotalSet.Multiline = True
        Me.txtTotalSet.Name = "txtTotalSet"
        Me.txtTotalSet.Size = New System.Drawing.Size(124, 30)
        Me.txtTotalSet.TabIndex = 0
        Me.txtTotalSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.txtTotalSpending)
        Me.GroupBox4.Location = New System.Drawing.Point(648, 223)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(136, 84)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Total Spending Goal"
        '
        'txtTotalSpending
        '
        Me.txtTotalSpending.BackColor = System.Drawing.SystemColors.Control
        Me.txtTotalSpending.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalSpending.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSpending.Location = New System.Drawing.Point(6, 38)
        Me.txtTotalSpending.Multiline = True
        Me.txtTotalSpending.Name = "txtTotalSpending"
        Me.txtTotalSpending.Size = New System.Drawing.Size(124, 30)
        Me.txtTotalSpending.TabIndex = 0
        Me.txtTotalSpending.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GoalDataGridView
        '
        Me.GoalDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GoalDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GoalDataGridView.AutoGenerateColumns = False
        Me.GoalDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GoalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GoalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GetCategoryDataGridViewTextBoxColumn, Me.GetSetGoalAmountDataGridViewTextBoxColumn, Me.GetGoalAmountDataGridViewTextBoxColumn, Me.GetSetRemainGoalAmountDataGridViewTextBoxColumn})
        Me.GoalDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GoalDataGridView.DataSource = Me.GoalBindingSource
        Me.GoalDataGridView.Location = New System.Drawing.Point(18, 19)
        Me.GoalDataGridView.Name = "GoalDataGridView"
        Me.GoalDataGridView.Size = New System.Drawing.Size(928, 195)
        Me.GoalDataGridView.TabIndex = 0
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
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtRemains)
        Me.GroupBox3.Location = New System.Drawing.Point(810, 223)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(136, 84)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Total Remaining"
        '
        'txtRemains
        '
        Me.txtRemains.BackColor = System.Drawing.SystemColors.Control
        Me.txtRemains.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRemains.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemains.Location = New System.Drawing.Point(6, 38)
        Me.txtRemains.Multiline = True
        Me.txtRemains.Name = "txtRemains"
        Me.txtRemains.Size = New System.Drawing.Size(124, 30)
        Me.txtRemains.TabIndex = 0
        Me.txtRemains.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(39, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(239, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Alert Me When Total Remaining Is Below"
        '
        'txtAlertAmount
        '
        Me.txtAlertAmount.BackColor = System.Drawing.Color.White
        Me.txtAlertAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAlertAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlertAmount.ForeColor = System.Drawing.Color.Red
        Me.txtAlertAmount.Location = New System.Drawing.Point(70, 43)
        Me.txtAlertAmount.Multiline = True
        Me.txtAlertAmount.Name = "txtAlertAmount"
        Me.txtAlertAmount.Size = New System.Drawing.Size(179, 30)
        Me.txtAlertAmount.TabIndex = 0
        Me.txtAlertAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadNoAlert)
        Me.GroupBox6.Controls.Add(Me.RadAlert)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.txtAlertAmount)
        Me.GroupBox6.Location = New System.Drawing.Point(660, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(312, 87)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        '
        'RadNoAlert
        '
        Me.RadNoAlert.AutoSize = True
        Me.RadNoAlert.Location = New System.Drawing.Point(70, -2)
        Me.RadNoAlert.Name = "RadNoAlert"
        Me.RadNoAlert.Size = New System.Drawing.Size(59, 17)
        Me.RadNoAlert.TabIndex = 3
        Me.RadNoAlert.TabStop = True
        Me.RadNoAlert.Text = "Do Not"
        Me.RadNoAlert.UseVisualStyleBackColor = True
        '
        'RadAlert
        '
        Me.RadAlert.AutoSize = True
        Me.RadAlert.Location = New System.Drawing.Point(10, -2)
        Me.RadAlert.Name = "RadAlert"
        Me.RadAlert.Size = New System.Drawing.Size(46, 17)
        Me.RadAlert.TabIndex = 2
        Me.RadAlert.TabStop = True
        Me.RadAlert.Text = "Alert"
        Me.RadAlert.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lbdate)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox7.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(151, 70)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Goal Month"
        '
        'lbdate
        '
        Me.lbdate.AutoSize = True
        Me.lbdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbdate.Location = New System.Drawing.Point(30, 31)
        Me.lbdate.Name = "lbdate"
        Me.lbdate.Size = New System.Drawing.Size(82, 20)
        Me.lbdate.TabIndex = 0
        Me.lbdate.Text = "Oct 2010"
        '
        'GetCategoryDataGridViewTextBoxColumn
        '
        Me.GetCategoryDataGridViewTextBoxColumn.DataPropertyName = "Get_Category"
        Me.GetCategoryDataGridViewTextBoxColumn.FillWeight = 187.5898!
        Me.GetCategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.GetCategoryDataGridViewTextBoxColumn.Name = "GetCategoryDataGridViewTextBoxColumn"
        Me.GetCategoryDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GetSetGoalAmountDataGridViewTextBoxColumn
        '
        Me.GetSetGoalAmountDataGridViewTextBoxColumn.DataPropertyName = "Get_SetGoalAmount"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "c2"
        Me.GetSetGoalAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.GetSetGoalAmountDataGridViewTextBoxColumn.FillWeight = 80.62491!
        Me.GetSetGoalAmountDataGridViewTextBoxColumn.HeaderText = "Goal"
        Me.GetSetGoalAmountDataGridViewTextBoxColumn.Name = "GetSetGoalAmountDataGridViewTextBoxColumn"
        '
        'GetGoalAmountDataGridViewTextBoxColumn
        '
        Me.GetGoalAmountDataGridViewTextBoxColumn.DataPropertyName = "Get_GoalAmount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "c2"
        Me.GetGoalAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.GetGoalAmountDataGridViewTextBoxColumn.FillWeight = 85.58456!
        Me.GetGoalAmountDataGridViewTextBoxColumn.HeaderText = "Spending Goal "
        Me.GetGoalAmountDataGridViewTextBoxColumn.Name = "GetGoalAmountDataGridViewTextBoxColumn"
        Me.GetGoalAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GetSetRemainGoalAmountDataGridViewTextBoxColumn
        '
        Me.GetSetRemainGoalAmountDataGridViewTextBoxColumn.DataPropertyName = "Get_SetRemainGoalAmount"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "c2"
        Me.GetSetRemainGoalAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.GetSetRemainGoalAmountDataGridViewTextBoxColumn.FillWeight = 89.70361!
        Me.GetSetRemainGoalAmountDataGridViewTextBoxColumn.HeaderText = "Remaining"
        Me.GetSetRemainGoalAmountDataGridViewTextBoxColumn.Name = "GetSetRemainGoalAmountDataGridViewTextBoxColumn"
        Me.GetSetRemainGoalAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GoalBindingSource
        '
        Me.GoalBindingSource.DataSource = GetType(BookAccounts.Goal)
        '
        'GoalSetup
        '
        Me.AcceptButton = Me.btnEnter
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(979, 661)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "GoalSetup"
        Me.ShowIcon = False
        Me.Text = "My Budgets"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GoalChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.GoalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LbCat As System.Windows.Forms.Label
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GoalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GoalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents CBCategory As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRemains As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTotalSpending As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTotalSet As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GoalChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAlertAmount As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadNoAlert As System.Windows.Forms.RadioButton
    Friend WithEvents RadAlert As System.Windows.Forms.RadioButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lbdate As System.Windows.Forms.Label
    Friend WithEvents GetCategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetSetGoalAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetGoalAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetSetRemainGoalAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
