Partial Class CashFlow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim CustomLabel1 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim CustomLabel2 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0!, 100.0!)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0!, 50.0!)
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0!, 90.0!)
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim CustomLabel3 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim CustomLabel4 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0!, 50.0!)
        Dim DataPoint5 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0!, 90.0!)
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.tabBalance = New System.Windows.Forms.TabPage
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtEndingBalance = New System.Windows.Forms.TextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.SavingChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtSEnding = New System.Windows.Forms.TextBox
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BeginingBalanceDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me._WithdrawAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MyCashFlowClassBindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.CheckingChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtCEnding = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BeginingBalanceDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WithdrawAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me._EndingBalance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MyCashFlowClassBindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyCashFlow = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.CashVsDebtChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.TxtTotalEndingBalance = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTotalDeposit = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtTotalLvingExpense = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCreditCardLivingExpense = New System.Windows.Forms.TextBox
        Me.LivingExpenseCreditDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalBalanceDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MyCashFlowClassBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtRegularSavingLivingExpense = New System.Windows.Forms.TextBox
        Me.LivingExpenseSavingDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalBalanceDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MyCashFlowClassBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.LivingExpenseCheckingDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalBalanceDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MyCashFlowClassBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtFreeCheckingLivingExpenes = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTotalRegularSavingDeposit = New System.Windows.Forms.TextBox
        Me.IncomeSavingDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BeginingBalanceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalBalanceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MyCashFlowClassBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtTotalFreeCheckingDeposit = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.IncomeCheckingDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BeginingBalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalBalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MyCashFlowClassBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyDepositVsLivingExpense = New System.Windows.Forms.TabPage
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.DepositVsWtihdrawChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.txtEB = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TxtTB = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtTotalWD = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtCreditDebt = New System.Windows.Forms.TextBox
        Me.CCLEDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me._Amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtSavingWithdrawDections = New System.Windows.Forms.TextBox
        Me.SLEDataGridView9 = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalBalanceDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtCheckingwithdrawdeductions = New System.Windows.Forms.TextBox
        Me.CLEDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalBalanceDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSavingDepositInterestEarned = New System.Windows.Forms.TextBox
        Me.RSDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.txtCheckingDepositAdditon = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.FCDataGridView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryTab = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.ChartViews = New System.Windows.Forms.ComboBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.txtTotalSpending = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.CatDataGridView = New System.Windows.Forms.DataGridView
        Me.GetCategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetGoalAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GoalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.cbCategoryView = New System.Windows.Forms.ComboBox
        Me.Taxtab = New System.Windows.Forms.TabPage
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.TilNowGroup = New System.Windows.Forms.GroupBox
        Me.txtWithdraw = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtDeposit = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TaxDataGridView = New System.Windows.Forms.DataGridView
        Me.DatesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalMonthlyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataEntryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.lbCurrentYear = New System.Windows.Forms.Label
        Me.txtCurrentWithdraw = New System.Windows.Forms.TextBox
        Me.lbWithdrawAmount = New System.Windows.Forms.Label
        Me.txtCurrentDeposit = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txttaxAmount = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl2.SuspendLayout()
        Me.tabBalance.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.SavingChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyCashFlowClassBindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.CheckingChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyCashFlowClassBindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MyCashFlow.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.CashVsDebtChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.LivingExpenseCreditDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyCashFlowClassBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.LivingExpenseSavingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyCashFlowClassBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.LivingExpenseCheckingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyCashFlowClassBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.IncomeSavingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyCashFlowClassBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.IncomeCheckingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyCashFlowClassBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MyDepositVsLivingExpense.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.DepositVsWtihdrawChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.CCLEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.SLEDataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.CLEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.RSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.FCDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CategoryTab.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.CatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        Me.Taxtab.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TilNowGroup.SuspendLayout()
        CType(Me.TaxDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.tabBalance)
        Me.TabControl2.Controls.Add(Me.MyCashFlow)
        Me.TabControl2.Controls.Add(Me.MyDepositVsLivingExpense)
        Me.TabControl2.Controls.Add(Me.CategoryTab)
        Me.TabControl2.Controls.Add(Me.Taxtab)
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(0, 5)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1000, 734)
        Me.TabControl2.TabIndex = 1
        '
        'tabBalance
        '
        Me.tabBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabBalance.Controls.Add(Me.Label20)
        Me.tabBalance.Controls.Add(Me.txtEndingBalance)
        Me.tabBalance.Controls.Add(Me.GroupBox16)
        Me.tabBalance.Controls.Add(Me.GroupBox15)
        Me.tabBalance.Location = New System.Drawing.Point(4, 25)
        Me.tabBalance.Name = "tabBalance"
        Me.tabBalance.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBalance.Size = New System.Drawing.Size(992, 705)
        Me.tabBalance.TabIndex = 4
        Me.tabBalance.Text = "My Balance     "
        Me.tabBalance.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label20.Location = New System.Drawing.Point(338, 634)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(181, 16)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "My Total Ending Balance"
        '
        'txtEndingBalance
        '
        Me.txtEndingBalance.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtEndingBalance.Location = New System.Drawing.Point(525, 633)
        Me.txtEndingBalance.Multiline = True
        Me.txtEndingBalance.Name = "txtEndingBalance"
        Me.txtEndingBalance.ReadOnly = True
        Me.txtEndingBalance.Size = New System.Drawing.Size(100, 20)
        Me.txtEndingBalance.TabIndex = 2
        Me.txtEndingBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.SavingChart)
        Me.GroupBox16.Controls.Add(Me.Label19)
        Me.GroupBox16.Controls.Add(Me.txtSEnding)
        Me.GroupBox16.Controls.Add(Me.DataGridView2)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox16.Location = New System.Drawing.Point(6, 327)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(981, 300)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "From Savings"
        '
        'SavingChart
        '
        Me.SavingChart.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.Name = "ChartArea1"
        Me.SavingChart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.SavingChart.Legends.Add(Legend1)
        Me.SavingChart.Location = New System.Drawing.Point(625, 19)
        Me.SavingChart.Name = "SavingChart"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Me.SavingChart.Series.Add(Series2)
        Me.SavingChart.Size = New System.Drawing.Size(356, 268)
        Me.SavingChart.TabIndex = 4
        Me.SavingChart.Text = "SavingChart"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(404, 277)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Total Saving Balance"
        '
        'txtSEnding
        '
        Me.txtSEnding.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtSEnding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSEnding.Location = New System.Drawing.Point(519, 274)
        Me.txtSEnding.Name = "txtSEnding"
        Me.txtSEnding.ReadOnly = True
        Me.txtSEnding.Size = New System.Drawing.Size(100, 20)
        Me.txtSEnding.TabIndex = 2
        Me.txtSEnding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn11, Me.BeginingBalanceDataGridViewTextBoxColumn3, Me.AmountDataGridViewTextBoxColumn5, Me._WithdrawAmount, Me.DataGridViewTextBoxColumn1})
        Me.DataGridView2.DataSource = Me.MyCashFlowClassBindingSource6
        Me.DataGridView2.Location = New System.Drawing.Point(6, 19)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(613, 249)
        Me.DataGridView2.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn11
        '
        Me.NameDataGridViewTextBoxColumn11.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn11.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn11.Name = "NameDataGridViewTextBoxColumn11"
        Me.NameDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'BeginingBalanceDataGridViewTextBoxColumn3
        '
        Me.BeginingBalanceDataGridViewTextBoxColumn3.DataPropertyName = "_BeginingBalance"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "c2"
        Me.BeginingBalanceDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.BeginingBalanceDataGridViewTextBoxColumn3.HeaderText = "Beginning Balance"
        Me.BeginingBalanceDataGridViewTextBoxColumn3.Name = "BeginingBalanceDataGridViewTextBoxColumn3"
        Me.BeginingBalanceDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn5
        '
        Me.AmountDataGridViewTextBoxColumn5.DataPropertyName = "_Amount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmountDataGridViewTextBoxColumn5.HeaderText = "Deposits and Other Additions"
        Me.AmountDataGridViewTextBoxColumn5.Name = "AmountDataGridViewTextBoxColumn5"
        Me.AmountDataGridViewTextBoxColumn5.ReadOnly = True
        '
        '_WithdrawAmount
        '
        Me._WithdrawAmount.DataPropertyName = "_WithdrawAmount"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "c2"
        Me._WithdrawAmount.DefaultCellStyle = DataGridViewCellStyle4
        Me._WithdrawAmount.HeaderText = "Withdrawals and Other Deductions"
        Me._WithdrawAmount.Name = "_WithdrawAmount"
        Me._WithdrawAmount.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "_EndingBalance"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "c2"
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.HeaderText = "Total Balance"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MyCashFlowClassBindingSource6
        '
        Me.MyCashFlowClassBindingSource6.DataSource = GetType(BookAccounts.MyCashFlowClass)
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CheckingChart)
        Me.GroupBox15.Controls.Add(Me.Label18)
        Me.GroupBox15.Controls.Add(Me.txtCEnding)
        Me.GroupBox15.Controls.Add(Me.DataGridView1)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox15.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(981, 300)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "From Checking"
        '
        'CheckingChart
        '
        Me.CheckingChart.BackColor = System.Drawing.Color.Transparent
        ChartArea4.Area3DStyle.Enable3D = True
        ChartArea4.BackColor = System.Drawing.SystemColors.Control
        ChartArea4.Name = "ChartArea1"
        Me.CheckingChart.ChartAreas.Add(ChartArea4)
        Legend2.Name = "Legend1"
        Me.CheckingChart.Legends.Add(Legend2)
        Me.CheckingChart.Location = New System.Drawing.Point(625, 19)
        Me.CheckingChart.Name = "CheckingChart"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series3.Legend = "Legend1"
        Series3.Name = "Series1"
        Me.CheckingChart.Series.Add(Series3)
        Me.CheckingChart.Size = New System.Drawing.Size(356, 268)
        Me.CheckingChart.TabIndex = 3
        Me.CheckingChart.Text = "CheckingChart"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(392, 277)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(121, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Total Checking Balance"
        '
        'txtCEnding
        '
        Me.txtCEnding.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtCEnding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCEnding.Location = New System.Drawing.Point(519, 274)
        Me.txtCEnding.Name = "txtCEnding"
        Me.txtCEnding.ReadOnly = True
        Me.txtCEnding.Size = New System.Drawing.Size(100, 20)
        Me.txtCEnding.TabIndex = 1
        Me.txtCEnding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn10, Me.BeginingBalanceDataGridViewTextBoxColumn2, Me.AmountDataGridViewTextBoxColumn4, Me.WithdrawAmountDataGridViewTextBoxColumn, Me._EndingBalance})
        Me.DataGridView1.DataSource = Me.MyCashFlowClassBindingSource5
        Me.DataGridView1.Location = New System.Drawing.Point(6, 19)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(613, 249)
        Me.DataGridView1.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn10
        '
        Me.NameDataGridViewTextBoxColumn10.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn10.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn10.Name = "NameDataGridViewTextBoxColumn10"
        Me.NameDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'BeginingBalanceDataGridViewTextBoxColumn2
        '
        Me.BeginingBalanceDataGridViewTextBoxColumn2.DataPropertyName = "_BeginingBalance"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.BeginingBalanceDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle7
        Me.BeginingBalanceDataGridViewTextBoxColumn2.HeaderText = "Beginning Balance"
        Me.BeginingBalanceDataGridViewTextBoxColumn2.Name = "BeginingBalanceDataGridViewTextBoxColumn2"
        Me.BeginingBalanceDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn4
        '
        Me.AmountDataGridViewTextBoxColumn4.DataPropertyName = "_Amount"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle8
        Me.AmountDataGridViewTextBoxColumn4.HeaderText = "Deposits and Other Additions"
        Me.AmountDataGridViewTextBoxColumn4.Name = "AmountDataGridViewTextBoxColumn4"
        Me.AmountDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'WithdrawAmountDataGridViewTextBoxColumn
        '
        Me.WithdrawAmountDataGridViewTextBoxColumn.DataPropertyName = "_WithdrawAmount"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "c2"
        Me.WithdrawAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.WithdrawAmountDataGridViewTextBoxColumn.HeaderText = "Withdrawals and Other Deductions"
        Me.WithdrawAmountDataGridViewTextBoxColumn.Name = "WithdrawAmountDataGridViewTextBoxColumn"
        Me.WithdrawAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        '_EndingBalance
        '
        Me._EndingBalance.DataPropertyName = "_EndingBalance"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "c2"
        Me._EndingBalance.DefaultCellStyle = DataGridViewCellStyle10
        Me._EndingBalance.HeaderText = "Total Balance"
        Me._EndingBalance.Name = "_EndingBalance"
        Me._EndingBalance.ReadOnly = True
        '
        'MyCashFlowClassBindingSource5
        '
        Me.MyCashFlowClassBindingSource5.DataSource = GetType(BookAccounts.MyCashFlowClass)
        '
        'MyCashFlow
        '
        Me.MyCashFlow.BackColor = System.Drawing.SystemColors.Control
        Me.MyCashFlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MyCashFlow.Controls.Add(Me.GroupBox21)
        Me.MyCashFlow.Controls.Add(Me.TxtTotalEndingBalance)
        Me.MyCashFlow.Controls.Add(Me.Label7)
        Me.MyCashFlow.Controls.Add(Me.txtTotalDeposit)
        Me.MyCashFlow.Controls.Add(Me.Label9)
        Me.MyCashFlow.Controls.Add(Me.Label8)
        Me.MyCashFlow.Controls.Add(Me.TxtTotalLvingExpense)
        Me.MyCashFlow.Controls.Add(Me.GroupBox2)
        Me.MyCashFlow.Controls.Add(Me.GroupBox1)
        Me.MyCashFlow.Location = New System.Drawing.Point(4, 25)
        Me.MyCashFlow.Name = "MyCashFlow"
        Me.MyCashFlow.Padding = New System.Windows.Forms.Padding(3)
        Me.MyCashFlow.Size = New System.Drawing.Size(992, 705)
        Me.MyCashFlow.TabIndex = 0
        Me.MyCashFlow.Text = "My Balance After Credit Card Debt     "
        Me.MyCashFlow.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label24)
        Me.GroupBox21.Controls.Add(Me.Label23)
        Me.GroupBox21.Controls.Add(Me.Label22)
        Me.GroupBox21.Controls.Add(Me.CashVsDebtChart)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(980, 120)
        Me.GroupBox21.TabIndex = 8
        Me.GroupBox21.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(16, 75)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 13)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "Net Worth"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(16, 51)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(101, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Credit Card Debt"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(16, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 13)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "My Balance"
        '
        'CashVsDebtChart
        '
        Me.CashVsDebtChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel1)
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea2.AxisX.MajorGrid.Enabled = False
        ChartArea2.AxisX.MajorTickMark.Enabled = False
        ChartArea2.AxisY.CustomLabels.Add(CustomLabel2)
        ChartArea2.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea2.AxisY.MajorGrid.Enabled = False
        ChartArea2.AxisY.MajorTickMark.Enabled = False
        ChartArea2.BackColor = System.Drawing.SystemColors.Control
        ChartArea2.Name = "ChartArea1"
        Me.CashVsDebtChart.ChartAreas.Add(ChartArea2)
        Me.CashVsDebtChart.Location = New System.Drawing.Point(123, 12)
        Me.CashVsDebtChart.Name = "CashVsDebtChart"
        Series1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Bar
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        DataPoint1.AxisLabel = "Net Worth"
        DataPoint1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataPoint1.IsValueShownAsLabel = True
        DataPoint1.Label = "#VAL{C2}"
        DataPoint1.LegendText = ""
        DataPoint2.AxisLabel = "Credit Card Debt"
        DataPoint2.Color = System.Drawing.Color.Red
        DataPoint2.IsValueShownAsLabel = True
        DataPoint2.Label = "#VAL{C2}"
        DataPoint3.AxisLabel = "My Cash"
        DataPoint3.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataPoint3.IsValueShownAsLabel = True
        DataPoint3.Label = "#VAL{C2}"
        Series1.Points.Add(DataPoint1)
        Series1.Points.Add(DataPoint2)
        Series1.Points.Add(DataPoint3)
        Me.CashVsDebtChart.Series.Add(Series1)
        Me.CashVsDebtChart.Size = New System.Drawing.Size(848, 102)
        Me.CashVsDebtChart.TabIndex = 12
        Me.CashVsDebtChart.Text = "Chart1"
        '
        'TxtTotalEndingBalance
        '
        Me.TxtTotalEndingBalance.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TxtTotalEndingBalance.Location = New System.Drawing.Point(868, 678)
        Me.TxtTotalEndingBalance.Name = "TxtTotalEndingBalance"
        Me.TxtTotalEndingBalance.ReadOnly = True
        Me.TxtTotalEndingBalance.Size = New System.Drawing.Size(100, 20)
        Me.TxtTotalEndingBalance.TabIndex = 7
        Me.TxtTotalEndingBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(240, 656)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(193, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Total Deposit and Other Addition"
        '
        'txtTotalDeposit
        '
        Me.txtTotalDeposit.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalDeposit.Location = New System.Drawing.Point(439, 653)
        Me.txtTotalDeposit.Name = "txtTotalDeposit"
        Me.txtTotalDeposit.ReadOnly = True
        Me.txtTotalDeposit.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalDeposit.TabIndex = 3
        Me.txtTotalDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(603, 679)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(259, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Total Balance after Credit Card Debt"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(637, 656)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(225, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Total Withdrawal and Other Deduction"
        '
        'TxtTotalLvingExpense
        '
        Me.TxtTotalLvingExpense.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TxtTotalLvingExpense.Location = New System.Drawing.Point(868, 653)
        Me.TxtTotalLvingExpense.Name = "TxtTotalLvingExpense"
        Me.TxtTotalLvingExpense.ReadOnly = True
        Me.TxtTotalLvingExpense.Size = New System.Drawing.Size(100, 20)
        Me.TxtTotalLvingExpense.TabIndex = 4
        Me.TxtTotalLvingExpense.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(566, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(420, 515)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Withdrawal"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.txtCreditCardLivingExpense)
        Me.GroupBox7.Controls.Add(Me.LivingExpenseCreditDataGridView)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(6, 347)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(405, 160)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "From Credit Cards"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(178, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Total Credit Card Debt"
        '
        'txtCreditCardLivingExpense
        '
        Me.txtCreditCardLivingExpense.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtCreditCardLivingExpense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditCardLivingExpense.Location = New System.Drawing.Point(296, 130)
        Me.txtCreditCardLivingExpense.Name = "txtCreditCardLivingExpense"
        Me.txtCreditCardLivingExpense.ReadOnly = True
        Me.txtCreditCardLivingExpense.Size = New System.Drawing.Size(100, 20)
        Me.txtCreditCardLivingExpense.TabIndex = 1
        Me.txtCreditCardLivingExpense.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LivingExpenseCreditDataGridView
        '
        Me.LivingExpenseCreditDataGridView.AllowUserToAddRows = False
        Me.LivingExpenseCreditDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LivingExpenseCreditDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.LivingExpenseCreditDataGridView.AutoGenerateColumns = False
        Me.LivingExpenseCreditDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.LivingExpenseCreditDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LivingExpenseCreditDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn4, Me.TotalBalanceDataGridViewTextBoxColumn4})
        Me.LivingExpenseCreditDataGridView.DataSource = Me.MyCashFlowClassBindingSource4
        Me.LivingExpenseCreditDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.LivingExpenseCreditDataGridView.Name = "LivingExpenseCreditDataGridView"
        Me.LivingExpenseCreditDataGridView.ReadOnly = True
        Me.LivingExpenseCreditDataGridView.Size = New System.Drawing.Size(390, 105)
        Me.LivingExpenseCreditDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn4
        '
        Me.NameDataGridViewTextBoxColumn4.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn4.HeaderText = "Credit Card Name's"
        Me.NameDataGridViewTextBoxColumn4.Name = "NameDataGridViewTextBoxColumn4"
        Me.NameDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'TotalBalanceDataGridViewTextBoxColumn4
        '
        Me.TotalBalanceDataGridViewTextBoxColumn4.DataPropertyName = "_TotalBalance"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "c2"
        Me.TotalBalanceDataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle12
        Me.TotalBalanceDataGridViewTextBoxColumn4.HeaderText = "Puchases/Service Changes"
        Me.TotalBalanceDataGridViewTextBoxColumn4.Name = "TotalBalanceDataGridViewTextBoxColumn4"
        Me.TotalBalanceDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'MyCashFlowClassBindingSource4
        '
        Me.MyCashFlowClassBindingSource4.DataSource = GetType(BookAccounts.MyCashFlowClass)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.txtRegularSavingLivingExpense)
        Me.GroupBox6.Controls.Add(Me.LivingExpenseSavingDataGridView)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 185)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(405, 156)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "From Savings"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(101, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Total Withdrawal and Other Deduction"
        '
        'txtRegularSavingLivingExpense
        '
        Me.txtRegularSavingLivingExpense.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtRegularSavingLivingExpense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegularSavingLivingExpense.Location = New System.Drawing.Point(296, 131)
        Me.txtRegularSavingLivingExpense.Name = "txtRegularSavingLivingExpense"
        Me.txtRegularSavingLivingExpense.ReadOnly = True
        Me.txtRegularSavingLivingExpense.Size = New System.Drawing.Size(100, 20)
        Me.txtRegularSavingLivingExpense.TabIndex = 1
        Me.txtRegularSavingLivingExpense.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LivingExpenseSavingDataGridView
        '
        Me.LivingExpenseSavingDataGridView.AllowUserToAddRows = False
        Me.LivingExpenseSavingDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LivingExpenseSavingDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.LivingExpenseSavingDataGridView.AutoGenerateColumns = False
        Me.LivingExpenseSavingDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.LivingExpenseSavingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LivingExpenseSavingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn3, Me.TotalBalanceDataGridViewTextBoxColumn3})
        Me.LivingExpenseSavingDataGridView.DataSource = Me.MyCashFlowClassBindingSource3
        Me.LivingExpenseSavingDataGridView.Location = New System.Drawing.Point(9, 19)
        Me.LivingExpenseSavingDataGridView.Name = "LivingExpenseSavingDataGridView"
        Me.LivingExpenseSavingDataGridView.ReadOnly = True
        Me.LivingExpenseSavingDataGridView.Size = New System.Drawing.Size(387, 105)
        Me.LivingExpenseSavingDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn3
        '
        Me.NameDataGridViewTextBoxColumn3.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn3.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn3.Name = "NameDataGridViewTextBoxColumn3"
        Me.NameDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'TotalBalanceDataGridViewTextBoxColumn3
        '
        Me.TotalBalanceDataGridViewTextBoxColumn3.DataPropertyName = "_TotalBalance"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "c2"
        Me.TotalBalanceDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle14
        Me.TotalBalanceDataGridViewTextBoxColumn3.HeaderText = "Withdrawals/Deductions"
        Me.TotalBalanceDataGridViewTextBoxColumn3.Name = "TotalBalanceDataGridViewTextBoxColumn3"
        Me.TotalBalanceDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'MyCashFlowClassBindingSource3
        '
        Me.MyCashFlowClassBindingSource3.DataSource = GetType(BookAccounts.MyCashFlowClass)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.LivingExpenseCheckingDataGridView)
        Me.GroupBox5.Controls.Add(Me.txtFreeCheckingLivingExpenes)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(405, 160)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "From Checking"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(101, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(189, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Total Withdrawal and Other Deduction"
        '
        'LivingExpenseCheckingDataGridView
        '
        Me.LivingExpenseCheckingDataGridView.AllowUserToAddRows = False
        Me.LivingExpenseCheckingDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LivingExpenseCheckingDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.LivingExpenseCheckingDataGridView.AutoGenerateColumns = False
        Me.LivingExpenseCheckingDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.LivingExpenseCheckingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LivingExpenseCheckingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn2, Me.TotalBalanceDataGridViewTextBoxColumn2})
        Me.LivingExpenseCheckingDataGridView.DataSource = Me.MyCashFlowClassBindingSource2
        Me.LivingExpenseCheckingDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.LivingExpenseCheckingDataGridView.Name = "LivingExpenseCheckingDataGridView"
        Me.LivingExpenseCheckingDataGridView.ReadOnly = True
        Me.LivingExpenseCheckingDataGridView.Size = New System.Drawing.Size(390, 105)
        Me.LivingExpenseCheckingDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn2
        '
        Me.NameDataGridViewTextBoxColumn2.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn2.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn2.Name = "NameDataGridViewTextBoxColumn2"
        Me.NameDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TotalBalanceDataGridViewTextBoxColumn2
        '
        Me.TotalBalanceDataGridViewTextBoxColumn2.DataPropertyName = "_TotalBalance"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "c2"
        Me.TotalBalanceDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle16
        Me.TotalBalanceDataGridViewTextBoxColumn2.HeaderText = "Withdrawals/Deductions"
        Me.TotalBalanceDataGridViewTextBoxColumn2.Name = "TotalBalanceDataGridViewTextBoxColumn2"
        Me.TotalBalanceDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'MyCashFlowClassBindingSource2
        '
        Me.MyCashFlowClassBindingSource2.DataSource = GetType(BookAccounts.MyCashFlowClass)
        '
        'txtFreeCheckingLivingExpenes
        '
        Me.txtFreeCheckingLivingExpenes.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtFreeCheckingLivingExpenes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreeCheckingLivingExpenes.Location = New System.Drawing.Point(296, 130)
        Me.txtFreeCheckingLivingExpenes.Name = "txtFreeCheckingLivingExpenes"
        Me.txtFreeCheckingLivingExpenes.ReadOnly = True
        Me.txtFreeCheckingLivingExpenes.Size = New System.Drawing.Size(100, 20)
        Me.txtFreeCheckingLivingExpenes.TabIndex = 1
        Me.txtFreeCheckingLivingExpenes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(8, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(552, 515)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Deposit"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.txtTotalRegularSavingDeposit)
        Me.GroupBox4.Controls.Add(Me.IncomeSavingDataGridView)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 273)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(536, 240)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "From Savings"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(248, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(166, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Total Deposit and Interest Earned"
        '
        'txtTotalRegularSavingDeposit
        '
        Me.txtTotalRegularSavingDeposit.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalRegularSavingDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalRegularSavingDeposit.Location = New System.Drawing.Point(425, 214)
        Me.txtTotalRegularSavingDeposit.Name = "txtTotalRegularSavingDeposit"
        Me.txtTotalRegularSavingDeposit.ReadOnly = True
        Me.txtTotalRegularSavingDeposit.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalRegularSavingDeposit.TabIndex = 1
        Me.txtTotalRegularSavingDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IncomeSavingDataGridView
        '
        Me.IncomeSavingDataGridView.AllowUserToAddRows = False
        Me.IncomeSavingDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.IncomeSavingDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.IncomeSavingDataGridView.AutoGenerateColumns = False
        Me.IncomeSavingDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.IncomeSavingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IncomeSavingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn1, Me.BeginingBalanceDataGridViewTextBoxColumn1, Me.AmountDataGridViewTextBoxColumn1, Me.TotalBalanceDataGridViewTextBoxColumn1})
        Me.IncomeSavingDataGridView.DataSource = Me.MyCashFlowClassBindingSource1
        Me.IncomeSavingDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.IncomeSavingDataGridView.Name = "IncomeSavingDataGridView"
        Me.IncomeSavingDataGridView.ReadOnly = True
        Me.IncomeSavingDataGridView.Size = New System.Drawing.Size(519, 189)
        Me.IncomeSavingDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn1
        '
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn1.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
        Me.NameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BeginingBalanceDataGridViewTextBoxColumn1
        '
        Me.BeginingBalanceDataGridViewTextBoxColumn1.DataPropertyName = "_BeginingBalance"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "c2"
        Me.BeginingBalanceDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle18
        Me.BeginingBalanceDataGridViewTextBoxColumn1.HeaderText = "Begining Balance"
        Me.BeginingBalanceDataGridViewTextBoxColumn1.Name = "BeginingBalanceDataGridViewTextBoxColumn1"
        Me.BeginingBalanceDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn1
        '
        Me.AmountDataGridViewTextBoxColumn1.DataPropertyName = "_Amount"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle19
        Me.AmountDataGridViewTextBoxColumn1.HeaderText = "Deposits/Additions"
        Me.AmountDataGridViewTextBoxColumn1.Name = "AmountDataGridViewTextBoxColumn1"
        Me.AmountDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TotalBalanceDataGridViewTextBoxColumn1
        '
        Me.TotalBalanceDataGridViewTextBoxColumn1.DataPropertyName = "_TotalBalance"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "c2"
        Me.TotalBalanceDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle20
        Me.TotalBalanceDataGridViewTextBoxColumn1.HeaderText = "Total Balance"
        Me.TotalBalanceDataGridViewTextBoxColumn1.Name = "TotalBalanceDataGridViewTextBoxColumn1"
        Me.TotalBalanceDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MyCashFlowClassBindingSource1
        '
        Me.MyCashFlowClassBindingSource1.DataSource = GetType(BookAccounts.MyCashFlowClass)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtTotalFreeCheckingDeposit)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.IncomeCheckingDataGridView)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(536, 249)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "From Checking"
        '
        'txtTotalFreeCheckingDeposit
        '
        Me.txtTotalFreeCheckingDeposit.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalFreeCheckingDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalFreeCheckingDeposit.Location = New System.Drawing.Point(425, 223)
        Me.txtTotalFreeCheckingDeposit.Name = "txtTotalFreeCheckingDeposit"
        Me.txtTotalFreeCheckingDeposit.ReadOnly = True
        Me.txtTotalFreeCheckingDeposit.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalFreeCheckingDeposit.TabIndex = 2
        Me.txtTotalFreeCheckingDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(258, 226)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Total Deposit and Other Addition"
        '
        'IncomeCheckingDataGridView
        '
        Me.IncomeCheckingDataGridView.AllowUserToAddRows = False
        Me.IncomeCheckingDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.IncomeCheckingDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.IncomeCheckingDataGridView.AutoGenerateColumns = False
        Me.IncomeCheckingDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.IncomeCheckingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IncomeCheckingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.BeginingBalanceDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.TotalBalanceDataGridViewTextBoxColumn})
        Me.IncomeCheckingDataGridView.DataSource = Me.MyCashFlowClassBindingSource
        Me.IncomeCheckingDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.IncomeCheckingDataGridView.Name = "IncomeCheckingDataGridView"
        Me.IncomeCheckingDataGridView.ReadOnly = True
        Me.IncomeCheckingDataGridView.Size = New System.Drawing.Size(519, 198)
        Me.IncomeCheckingDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BeginingBalanceDataGridViewTextBoxColumn
        '
        Me.BeginingBalanceDataGridViewTextBoxColumn.DataPropertyName = "_BeginingBalance"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "c2"
        Me.BeginingBalanceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.BeginingBalanceDataGridViewTextBoxColumn.HeaderText = "Begining Balance"
        Me.BeginingBalanceDataGridViewTextBoxColumn.Name = "BeginingBalanceDataGridViewTextBoxColumn"
        Me.BeginingBalanceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "_Amount"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Deposits/Additions"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalBalanceDataGridViewTextBoxColumn
        '
        Me.TotalBalanceDataGridViewTextBoxColumn.DataPropertyName = "_TotalBalance"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "c2"
        Me.TotalBalanceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.TotalBalanceDataGridViewTextBoxColumn.HeaderText = "Total Balance"
        Me.TotalBalanceDataGridViewTextBoxColumn.Name = "TotalBalanceDataGridViewTextBoxColumn"
        Me.TotalBalanceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MyCashFlowClassBindingSource
        '
        Me.MyCashFlowClassBindingSource.DataSource = GetType(BookAccounts.MyCashFlowClass)
        '
        'MyDepositVsLivingExpense
        '
        Me.MyDepositVsLivingExpense.BackColor = System.Drawing.SystemColors.Control
        Me.MyDepositVsLivingExpense.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MyDepositVsLivingExpense.Controls.Add(Me.GroupBox22)
        Me.MyDepositVsLivingExpense.Controls.Add(Me.txtEB)
        Me.MyDepositVsLivingExpense.Controls.Add(Me.Label17)
        Me.MyDepositVsLivingExpense.Controls.Add(Me.TxtTB)
        Me.MyDepositVsLivingExpense.Controls.Add(Me.Label16)
        Me.MyDepositVsLivingExpense.Controls.Add(Me.txtTotalWD)
        Me.MyDepositVsLivingExpense.Controls.Add(Me.Label15)
        Me.MyDepositVsLivingExpense.Controls.Add(Me.GroupBox11)
        Me.MyDepositVsLivingExpense.Controls.Add(Me.GroupBox8)
        Me.MyDepositVsLivingExpense.Location = New System.Drawing.Point(4, 25)
        Me.MyDepositVsLivingExpense.Name = "MyDepositVsLivingExpense"
        Me.MyDepositVsLivingExpense.Padding = New System.Windows.Forms.Padding(3)
        Me.MyDepositVsLivingExpense.Size = New System.Drawing.Size(992, 705)
        Me.MyDepositVsLivingExpense.TabIndex = 1
        Me.MyDepositVsLivingExpense.Text = "Deposit VS Withdrawal     "
        Me.MyDepositVsLivingExpense.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label26)
        Me.GroupBox22.Controls.Add(Me.Label27)
        Me.GroupBox22.Controls.Add(Me.DepositVsWtihdrawChart)
        Me.GroupBox22.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(970, 99)
        Me.GroupBox22.TabIndex = 12
        Me.GroupBox22.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(12, 60)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(70, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "Withdrawal"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 37)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(50, 13)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Deposit"
        '
        'DepositVsWtihdrawChart
        '
        Me.DepositVsWtihdrawChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea5.AxisX.CustomLabels.Add(CustomLabel3)
        ChartArea5.AxisX.IsLabelAutoFit = False
        ChartArea5.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea5.AxisX.MajorGrid.Enabled = False
        ChartArea5.AxisX.MajorTickMark.Enabled = False
        ChartArea5.AxisY.CustomLabels.Add(CustomLabel4)
        ChartArea5.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea5.AxisY.MajorGrid.Enabled = False
        ChartArea5.AxisY.MajorTickMark.Enabled = False
        ChartArea5.BackColor = System.Drawing.SystemColors.Control
        ChartArea5.Name = "ChartArea1"
        Me.DepositVsWtihdrawChart.ChartAreas.Add(ChartArea5)
        Me.DepositVsWtihdrawChart.Location = New System.Drawing.Point(123, 12)
        Me.DepositVsWtihdrawChart.Name = "DepositVsWtihdrawChart"
        Series4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Bar
        Series4.Legend = "Legend1"
        Series4.Name = "Series1"
        DataPoint4.AxisLabel = "Credit Card Debt"
        DataPoint4.Color = System.Drawing.Color.Red
        DataPoint4.IsValueShownAsLabel = True
        DataPoint4.Label = "#VAL{C2}"
        DataPoint5.AxisLabel = "My Cash"
        DataPoint5.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataPoint5.IsValueShownAsLabel = True
        DataPoint5.Label = "#VAL{C2}"
        Series4.Points.Add(DataPoint4)
        Series4.Points.Add(DataPoint5)
        Me.DepositVsWtihdrawChart.Series.Add(Series4)
        Me.DepositVsWtihdrawChart.Size = New System.Drawing.Size(840, 81)
        Me.DepositVsWtihdrawChart.TabIndex = 12
        Me.DepositVsWtihdrawChart.Text = "Chart1"
        '
        'txtEB
        '
        Me.txtEB.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtEB.Location = New System.Drawing.Point(864, 677)
        Me.txtEB.Name = "txtEB"
        Me.txtEB.ReadOnly = True
        Me.txtEB.Size = New System.Drawing.Size(100, 20)
        Me.txtEB.TabIndex = 11
        Me.txtEB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label17.Location = New System.Drawing.Point(748, 678)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 16)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "The Difference"
        '
        'TxtTB
        '
        Me.TxtTB.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TxtTB.Location = New System.Drawing.Point(445, 644)
        Me.TxtTB.Name = "TxtTB"
        Me.TxtTB.ReadOnly = True
        Me.TxtTB.Size = New System.Drawing.Size(100, 20)
        Me.TxtTB.TabIndex = 9
        Me.TxtTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(246, 647)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(193, 13)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Total Deposit and Other Addition"
        '
        'txtTotalWD
        '
        Me.txtTotalWD.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtTotalWD.Location = New System.Drawing.Point(864, 644)
        Me.txtTotalWD.Name = "txtTotalWD"
        Me.txtTotalWD.ReadOnly = True
        Me.txtTotalWD.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalWD.TabIndex = 7
        Me.txtTotalWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(633, 647)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(225, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Total Withdrawal and Other Deduction"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.GroupBox13)
        Me.GroupBox11.Controls.Add(Me.GroupBox14)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox11.Location = New System.Drawing.Point(563, 111)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(418, 527)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Withdrawal"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label12)
        Me.GroupBox12.Controls.Add(Me.txtCreditDebt)
        Me.GroupBox12.Controls.Add(Me.CCLEDataGridView)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(6, 362)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(405, 159)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "From Credit Card"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(116, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(173, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Total Puchase and Service Charge"
        '
        'txtCreditDebt
        '
        Me.txtCreditDebt.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtCreditDebt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditDebt.Location = New System.Drawing.Point(296, 130)
        Me.txtCreditDebt.Name = "txtCreditDebt"
        Me.txtCreditDebt.ReadOnly = True
        Me.txtCreditDebt.Size = New System.Drawing.Size(100, 20)
        Me.txtCreditDebt.TabIndex = 1
        Me.txtCreditDebt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CCLEDataGridView
        '
        Me.CCLEDataGridView.AllowUserToAddRows = False
        Me.CCLEDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CCLEDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.CCLEDataGridView.AutoGenerateColumns = False
        Me.CCLEDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CCLEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CCLEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn9, Me._Amount})
        Me.CCLEDataGridView.DataSource = Me.MyCashFlowClassBindingSource4
        Me.CCLEDataGridView.Location = New System.Drawing.Point(9, 19)
        Me.CCLEDataGridView.Name = "CCLEDataGridView"
        Me.CCLEDataGridView.ReadOnly = True
        Me.CCLEDataGridView.Size = New System.Drawing.Size(390, 105)
        Me.CCLEDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn9
        '
        Me.NameDataGridViewTextBoxColumn9.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn9.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn9.Name = "NameDataGridViewTextBoxColumn9"
        Me.NameDataGridViewTextBoxColumn9.ReadOnly = True
        '
        '_Amount
        '
        Me._Amount.DataPropertyName = "_Amount"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "c2"
        Me._Amount.DefaultCellStyle = DataGridViewCellStyle26
        Me._Amount.HeaderText = "Puchases/Service Charges"
        Me._Amount.Name = "_Amount"
        Me._Amount.ReadOnly = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.txtSavingWithdrawDections)
        Me.GroupBox13.Controls.Add(Me.SLEDataGridView9)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(6, 191)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(405, 160)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "From Regular Saving"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(97, 133)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(192, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Total Withdrawal and Other Deduction "
        '
        'txtSavingWithdrawDections
        '
        Me.txtSavingWithdrawDections.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtSavingWithdrawDections.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSavingWithdrawDections.Location = New System.Drawing.Point(295, 130)
        Me.txtSavingWithdrawDections.Name = "txtSavingWithdrawDections"
        Me.txtSavingWithdrawDections.ReadOnly = True
        Me.txtSavingWithdrawDections.Size = New System.Drawing.Size(100, 20)
        Me.txtSavingWithdrawDections.TabIndex = 1
        Me.txtSavingWithdrawDections.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SLEDataGridView9
        '
        Me.SLEDataGridView9.AllowUserToAddRows = False
        Me.SLEDataGridView9.AllowUserToDeleteRows = False
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SLEDataGridView9.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle27
        Me.SLEDataGridView9.AutoGenerateColumns = False
        Me.SLEDataGridView9.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SLEDataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SLEDataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn8, Me.TotalBalanceDataGridViewTextBoxColumn6})
        Me.SLEDataGridView9.DataSource = Me.MyCashFlowClassBindingSource3
        Me.SLEDataGridView9.Location = New System.Drawing.Point(9, 19)
        Me.SLEDataGridView9.Name = "SLEDataGridView9"
        Me.SLEDataGridView9.ReadOnly = True
        Me.SLEDataGridView9.Size = New System.Drawing.Size(387, 105)
        Me.SLEDataGridView9.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn8
        '
        Me.NameDataGridViewTextBoxColumn8.DataPropertyName = "_Name"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.Format = "c2"
        Me.NameDataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle28
        Me.NameDataGridViewTextBoxColumn8.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn8.Name = "NameDataGridViewTextBoxColumn8"
        Me.NameDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'TotalBalanceDataGridViewTextBoxColumn6
        '
        Me.TotalBalanceDataGridViewTextBoxColumn6.DataPropertyName = "_TotalBalance"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "c2"
        Me.TotalBalanceDataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle29
        Me.TotalBalanceDataGridViewTextBoxColumn6.HeaderText = "Withdrawals/Deductions"
        Me.TotalBalanceDataGridViewTextBoxColumn6.Name = "TotalBalanceDataGridViewTextBoxColumn6"
        Me.TotalBalanceDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label14)
        Me.GroupBox14.Controls.Add(Me.txtCheckingwithdrawdeductions)
        Me.GroupBox14.Controls.Add(Me.CLEDataGridView)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(405, 157)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "From Free Checking"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(101, 133)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(189, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Total Withdrawal and Other Deduction"
        '
        'txtCheckingwithdrawdeductions
        '
        Me.txtCheckingwithdrawdeductions.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtCheckingwithdrawdeductions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheckingwithdrawdeductions.Location = New System.Drawing.Point(296, 130)
        Me.txtCheckingwithdrawdeductions.Name = "txtCheckingwithdrawdeductions"
        Me.txtCheckingwithdrawdeductions.ReadOnly = True
        Me.txtCheckingwithdrawdeductions.Size = New System.Drawing.Size(100, 20)
        Me.txtCheckingwithdrawdeductions.TabIndex = 1
        Me.txtCheckingwithdrawdeductions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CLEDataGridView
        '
        Me.CLEDataGridView.AllowUserToAddRows = False
        Me.CLEDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CLEDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.CLEDataGridView.AutoGenerateColumns = False
        Me.CLEDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CLEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CLEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn7, Me.TotalBalanceDataGridViewTextBoxColumn5})
        Me.CLEDataGridView.DataSource = Me.MyCashFlowClassBindingSource2
        Me.CLEDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.CLEDataGridView.Name = "CLEDataGridView"
        Me.CLEDataGridView.ReadOnly = True
        Me.CLEDataGridView.Size = New System.Drawing.Size(390, 105)
        Me.CLEDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn7
        '
        Me.NameDataGridViewTextBoxColumn7.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn7.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn7.Name = "NameDataGridViewTextBoxColumn7"
        Me.NameDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'TotalBalanceDataGridViewTextBoxColumn5
        '
        Me.TotalBalanceDataGridViewTextBoxColumn5.DataPropertyName = "_TotalBalance"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "c2"
        Me.TotalBalanceDataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle31
        Me.TotalBalanceDataGridViewTextBoxColumn5.HeaderText = "Withdrawals/Deductions"
        Me.TotalBalanceDataGridViewTextBoxColumn5.Name = "TotalBalanceDataGridViewTextBoxColumn5"
        Me.TotalBalanceDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.GroupBox10)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox8.Location = New System.Drawing.Point(11, 112)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(546, 525)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Deposit"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Controls.Add(Me.txtSavingDepositInterestEarned)
        Me.GroupBox9.Controls.Add(Me.RSDataGridView)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(534, 241)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "From Regular Saving"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(256, 217)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(166, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Total Deposit and Interest Earned"
        '
        'txtSavingDepositInterestEarned
        '
        Me.txtSavingDepositInterestEarned.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtSavingDepositInterestEarned.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSavingDepositInterestEarned.Location = New System.Drawing.Point(428, 214)
        Me.txtSavingDepositInterestEarned.Name = "txtSavingDepositInterestEarned"
        Me.txtSavingDepositInterestEarned.ReadOnly = True
        Me.txtSavingDepositInterestEarned.Size = New System.Drawing.Size(100, 20)
        Me.txtSavingDepositInterestEarned.TabIndex = 1
        Me.txtSavingDepositInterestEarned.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RSDataGridView
        '
        Me.RSDataGridView.AllowUserToAddRows = False
        Me.RSDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RSDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle32
        Me.RSDataGridView.AutoGenerateColumns = False
        Me.RSDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.RSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn6, Me.AmountDataGridViewTextBoxColumn3})
        Me.RSDataGridView.DataSource = Me.MyCashFlowClassBindingSource1
        Me.RSDataGridView.Location = New System.Drawing.Point(9, 19)
        Me.RSDataGridView.Name = "RSDataGridView"
        Me.RSDataGridView.ReadOnly = True
        Me.RSDataGridView.Size = New System.Drawing.Size(519, 189)
        Me.RSDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn6
        '
        Me.NameDataGridViewTextBoxColumn6.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn6.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn6.Name = "NameDataGridViewTextBoxColumn6"
        Me.NameDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn3
        '
        Me.AmountDataGridViewTextBoxColumn3.DataPropertyName = "_Amount"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle33
        Me.AmountDataGridViewTextBoxColumn3.HeaderText = "Deposits/Additions"
        Me.AmountDataGridViewTextBoxColumn3.Name = "AmountDataGridViewTextBoxColumn3"
        Me.AmountDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtCheckingDepositAdditon)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.FCDataGridView)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(534, 252)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "From Free Checking"
        '
        'txtCheckingDepositAdditon
        '
        Me.txtCheckingDepositAdditon.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtCheckingDepositAdditon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheckingDepositAdditon.Location = New System.Drawing.Point(425, 223)
        Me.txtCheckingDepositAdditon.Name = "txtCheckingDepositAdditon"
        Me.txtCheckingDepositAdditon.ReadOnly = True
        Me.txtCheckingDepositAdditon.Size = New System.Drawing.Size(100, 20)
        Me.txtCheckingDepositAdditon.TabIndex = 2
        Me.txtCheckingDepositAdditon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(261, 226)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(161, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Total Deposit and Other Addition"
        '
        'FCDataGridView
        '
        Me.FCDataGridView.AllowUserToAddRows = False
        Me.FCDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FCDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle34
        Me.FCDataGridView.AutoGenerateColumns = False
        Me.FCDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.FCDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FCDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn5, Me.AmountDataGridViewTextBoxColumn2})
        Me.FCDataGridView.DataSource = Me.MyCashFlowClassBindingSource
        Me.FCDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.FCDataGridView.Name = "FCDataGridView"
        Me.FCDataGridView.ReadOnly = True
        Me.FCDataGridView.Size = New System.Drawing.Size(519, 198)
        Me.FCDataGridView.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn5
        '
        Me.NameDataGridViewTextBoxColumn5.DataPropertyName = "_Name"
        Me.NameDataGridViewTextBoxColumn5.HeaderText = "Bank Name's"
        Me.NameDataGridViewTextBoxColumn5.Name = "NameDataGridViewTextBoxColumn5"
        Me.NameDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn2
        '
        Me.AmountDataGridViewTextBoxColumn2.DataPropertyName = "_Amount"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle35
        Me.AmountDataGridViewTextBoxColumn2.HeaderText = "Deposits/Additions"
        Me.AmountDataGridViewTextBoxColumn2.Name = "AmountDataGridViewTextBoxColumn2"
        Me.AmountDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CategoryTab
        '
        Me.CategoryTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategoryTab.Controls.Add(Me.GroupBox20)
        Me.CategoryTab.Controls.Add(Me.GroupBox18)
        Me.CategoryTab.Controls.Add(Me.GroupBox17)
        Me.CategoryTab.Location = New System.Drawing.Point(4, 25)
        Me.CategoryTab.Name = "CategoryTab"
        Me.CategoryTab.Size = New System.Drawing.Size(992, 705)
        Me.CategoryTab.TabIndex = 5
        Me.CategoryTab.Text = "Categories Spending   "
        Me.CategoryTab.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.ChartViews)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox20.Location = New System.Drawing.Point(213, 3)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox20.TabIndex = 8
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Chart Views"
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
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.txtTotalSpending)
        Me.GroupBox18.Controls.Add(Me.Label21)
        Me.GroupBox18.Controls.Add(Me.CatDataGridView)
        Me.GroupBox18.Controls.Add(Me.CategoryChart)
        Me.GroupBox18.Controls.Add(Me.Label1)
        Me.GroupBox18.Location = New System.Drawing.Point(7, 64)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(976, 633)
        Me.GroupBox18.TabIndex = 3
        Me.GroupBox18.TabStop = False
        '
        'txtTotalSpending
        '
        Me.txtTotalSpending.BackColor = System.Drawing.SystemColors.Control
        Me.txtTotalSpending.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalSpending.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSpending.Location = New System.Drawing.Point(845, 597)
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
        Me.Label21.Location = New System.Drawing.Point(746, 604)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Total Spending"
        '
        'CatDataGridView
        '
        Me.CatDataGridView.AllowUserToAddRows = False
        Me.CatDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CatDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle36
        Me.CatDataGridView.AutoGenerateColumns = False
        Me.CatDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CatDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.CatDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GetCategoryDataGridViewTextBoxColumn, Me.GetGoalAmountDataGridViewTextBoxColumn})
        Me.CatDataGridView.DataSource = Me.GoalBindingSource
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CatDataGridView.DefaultCellStyle = DataGridViewCellStyle38
        Me.CatDataGridView.Location = New System.Drawing.Point(8, 300)
        Me.CatDataGridView.Name = "CatDataGridView"
        Me.CatDataGridView.ReadOnly = True
        Me.CatDataGridView.RightToLeft = System.Windows.Forms.RightToLeft.No
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CatDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.CatDataGridView.Size = New System.Drawing.Size(962, 291)
        Me.CatDataGridView.TabIndex = 11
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
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "c2"
        Me.GetGoalAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle40
        Me.GetGoalAmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.GetGoalAmountDataGridViewTextBoxColumn.Name = "GetGoalAmountDataGridViewTextBoxColumn"
        Me.GetGoalAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GoalBindingSource
        '
        Me.GoalBindingSource.DataSource = GetType(BookAccounts.Goal)
        '
        'CategoryChart
        '
        ChartArea3.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisX.MajorGrid.Enabled = False
        ChartArea3.AxisY.LabelStyle.Format = "c0"
        ChartArea3.AxisY.MajorTickMark.Enabled = False
        ChartArea3.Name = "ChartArea1"
        Me.CategoryChart.ChartAreas.Add(ChartArea3)
        Legend3.BackColor = System.Drawing.SystemColors.Control
        Legend3.Name = "Legend1"
        Me.CategoryChart.Legends.Add(Legend3)
        Me.CategoryChart.Location = New System.Drawing.Point(6, 19)
        Me.CategoryChart.Name = "CategoryChart"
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
        Me.CategoryChart.Series.Add(Series5)
        Me.CategoryChart.Size = New System.Drawing.Size(963, 275)
        Me.CategoryChart.TabIndex = 10
        Me.CategoryChart.Text = "CategoryChart"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(6, -4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(591, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "See where you spend most of your money on checking, savings and credit cards"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.cbCategoryView)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox17.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(200, 55)
        Me.GroupBox17.TabIndex = 2
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Category Views"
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
        'Taxtab
        '
        Me.Taxtab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Taxtab.Controls.Add(Me.GroupBox24)
        Me.Taxtab.Controls.Add(Me.GroupBox23)
        Me.Taxtab.Location = New System.Drawing.Point(4, 25)
        Me.Taxtab.Name = "Taxtab"
        Me.Taxtab.Padding = New System.Windows.Forms.Padding(3)
        Me.Taxtab.Size = New System.Drawing.Size(992, 705)
        Me.Taxtab.TabIndex = 6
        Me.Taxtab.Text = "Sale Tax   "
        Me.Taxtab.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.TilNowGroup)
        Me.GroupBox24.Controls.Add(Me.TaxDataGridView)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox24.Location = New System.Drawing.Point(8, 138)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(976, 560)
        Me.GroupBox24.TabIndex = 2
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "History Details"
        '
        'TilNowGroup
        '
        Me.TilNowGroup.Controls.Add(Me.txtWithdraw)
        Me.TilNowGroup.Controls.Add(Me.Label30)
        Me.TilNowGroup.Controls.Add(Me.txtDeposit)
        Me.TilNowGroup.Controls.Add(Me.Label29)
        Me.TilNowGroup.Controls.Add(Me.txtTax)
        Me.TilNowGroup.Controls.Add(Me.Label28)
        Me.TilNowGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TilNowGroup.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TilNowGroup.Location = New System.Drawing.Point(16, 442)
        Me.TilNowGroup.Name = "TilNowGroup"
        Me.TilNowGroup.Size = New System.Drawing.Size(945, 100)
        Me.TilNowGroup.TabIndex = 3
        Me.TilNowGroup.TabStop = False
        Me.TilNowGroup.Text = "Beginning To Now"
        '
        'txtWithdraw
        '
        Me.txtWithdraw.BackColor = System.Drawing.SystemColors.Control
        Me.txtWithdraw.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWithdraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWithdraw.Location = New System.Drawing.Point(509, 51)
        Me.txtWithdraw.Multiline = True
        Me.txtWithdraw.Name = "txtWithdraw"
        Me.txtWithdraw.Size = New System.Drawing.Size(188, 30)
        Me.txtWithdraw.TabIndex = 8
        Me.txtWithdraw.Text = "$2000.00"
        Me.txtWithdraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(547, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(116, 13)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Withdrawal Amount"
        '
        'txtDeposit
        '
        Me.txtDeposit.BackColor = System.Drawing.SystemColors.Control
        Me.txtDeposit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeposit.Location = New System.Drawing.Point(272, 51)
        Me.txtDeposit.Multiline = True
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Size = New System.Drawing.Size(188, 30)
        Me.txtDeposit.TabIndex = 6
        Me.txtDeposit.Text = "$2000.00"
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(322, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 13)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "Deposit Amount"
        '
        'txtTax
        '
        Me.txtTax.BackColor = System.Drawing.SystemColors.Control
        Me.txtTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax.Location = New System.Drawing.Point(747, 51)
        Me.txtTax.Multiline = True
        Me.txtTax.Name = "txtTax"
        Me.txtTax.Size = New System.Drawing.Size(188, 30)
        Me.txtTax.TabIndex = 4
        Me.txtTax.Text = "$2000.00"
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(786, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(103, 13)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Sale Tax Amount"
        '
        'TaxDataGridView
        '
        Me.TaxDataGridView.AllowUserToAddRows = False
        Me.TaxDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle41
        Me.TaxDataGridView.AutoGenerateColumns = False
        Me.TaxDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TaxDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaxDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatesDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn6, Me.TotalMonthlyDataGridViewTextBoxColumn, Me.TaxDataGridViewTextBoxColumn})
        Me.TaxDataGridView.DataSource = Me.DataEntryBindingSource
        Me.TaxDataGridView.Location = New System.Drawing.Point(16, 28)
        Me.TaxDataGridView.Name = "TaxDataGridView"
        Me.TaxDataGridView.ReadOnly = True
        Me.TaxDataGridView.Size = New System.Drawing.Size(945, 398)
        Me.TaxDataGridView.TabIndex = 0
        '
        'DatesDataGridViewTextBoxColumn
        '
        Me.DatesDataGridViewTextBoxColumn.DataPropertyName = "DeleteIndex"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DatesDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle42
        Me.DatesDataGridViewTextBoxColumn.FillWeight = 44.3459!
        Me.DatesDataGridViewTextBoxColumn.HeaderText = "Year"
        Me.DatesDataGridViewTextBoxColumn.Name = "DatesDataGridViewTextBoxColumn"
        Me.DatesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn6
        '
        Me.AmountDataGridViewTextBoxColumn6.DataPropertyName = "Amount"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "c2"
        Me.AmountDataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle43
        Me.AmountDataGridViewTextBoxColumn6.FillWeight = 140.4066!
        Me.AmountDataGridViewTextBoxColumn6.HeaderText = "Deposit "
        Me.AmountDataGridViewTextBoxColumn6.Name = "AmountDataGridViewTextBoxColumn6"
        Me.AmountDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TotalMonthlyDataGridViewTextBoxColumn
        '
        Me.TotalMonthlyDataGridViewTextBoxColumn.DataPropertyName = "TotalBalance"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "c2"
        Me.TotalMonthlyDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle44
        Me.TotalMonthlyDataGridViewTextBoxColumn.FillWeight = 115.8263!
        Me.TotalMonthlyDataGridViewTextBoxColumn.HeaderText = "Withdrawal"
        Me.TotalMonthlyDataGridViewTextBoxColumn.Name = "TotalMonthlyDataGridViewTextBoxColumn"
        Me.TotalMonthlyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TaxDataGridViewTextBoxColumn
        '
        Me.TaxDataGridViewTextBoxColumn.DataPropertyName = "Tax"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "c2"
        Me.TaxDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle45
        Me.TaxDataGridViewTextBoxColumn.FillWeight = 99.42123!
        Me.TaxDataGridViewTextBoxColumn.HeaderText = "Tax"
        Me.TaxDataGridViewTextBoxColumn.Name = "TaxDataGridViewTextBoxColumn"
        Me.TaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataEntryBindingSource
        '
        Me.DataEntryBindingSource.DataSource = GetType(BookAccounts.DataEntry)
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label33)
        Me.GroupBox23.Controls.Add(Me.lbCurrentYear)
        Me.GroupBox23.Controls.Add(Me.txtCurrentWithdraw)
        Me.GroupBox23.Controls.Add(Me.lbWithdrawAmount)
        Me.GroupBox23.Controls.Add(Me.txtCurrentDeposit)
        Me.GroupBox23.Controls.Add(Me.Label31)
        Me.GroupBox23.Controls.Add(Me.txttaxAmount)
        Me.GroupBox23.Controls.Add(Me.Label25)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox23.Location = New System.Drawing.Point(8, 22)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(976, 100)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Current Year"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(136, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 13)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "Year"
        '
        'lbCurrentYear
        '
        Me.lbCurrentYear.AutoSize = True
        Me.lbCurrentYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCurrentYear.Location = New System.Drawing.Point(111, 50)
        Me.lbCurrentYear.Name = "lbCurrentYear"
        Me.lbCurrentYear.Size = New System.Drawing.Size(89, 37)
        Me.lbCurrentYear.TabIndex = 8
        Me.lbCurrentYear.Text = "2011"
        '
        'txtCurrentWithdraw
        '
        Me.txtCurrentWithdraw.BackColor = System.Drawing.SystemColors.Control
        Me.txtCurrentWithdraw.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCurrentWithdraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentWithdraw.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtCurrentWithdraw.Location = New System.Drawing.Point(525, 57)
        Me.txtCurrentWithdraw.Multiline = True
        Me.txtCurrentWithdraw.Name = "txtCurrentWithdraw"
        Me.txtCurrentWithdraw.Size = New System.Drawing.Size(188, 30)
        Me.txtCurrentWithdraw.TabIndex = 6
        Me.txtCurrentWithdraw.Text = "$2000.00"
        Me.txtCurrentWithdraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbWithdrawAmount
        '
        Me.lbWithdrawAmount.AutoSize = True
        Me.lbWithdrawAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbWithdrawAmount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbWithdrawAmount.Location = New System.Drawing.Point(563, 32)
        Me.lbWithdrawAmount.Name = "lbWithdrawAmount"
        Me.lbWithdrawAmount.Size = New System.Drawing.Size(116, 13)
        Me.lbWithdrawAmount.TabIndex = 7
        Me.lbWithdrawAmount.Text = "Withdrawal Amount"
        '
        'txtCurrentDeposit
        '
        Me.txtCurrentDeposit.BackColor = System.Drawing.SystemColors.Control
        Me.txtCurrentDeposit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCurrentDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentDeposit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtCurrentDeposit.Location = New System.Drawing.Point(304, 57)
        Me.txtCurrentDeposit.Multiline = True
        Me.txtCurrentDeposit.Name = "txtCurrentDeposit"
        Me.txtCurrentDeposit.Size = New System.Drawing.Size(188, 30)
        Me.txtCurrentDeposit.TabIndex = 4
        Me.txtCurrentDeposit.Text = "$2000.00"
        Me.txtCurrentDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(355, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(96, 13)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "Deposit Amount"
        '
        'txttaxAmount
        '
        Me.txttaxAmount.BackColor = System.Drawing.SystemColors.Control
        Me.txttaxAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttaxAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttaxAmount.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txttaxAmount.Location = New System.Drawing.Point(763, 57)
        Me.txttaxAmount.Multiline = True
        Me.txttaxAmount.Name = "txttaxAmount"
        Me.txttaxAmount.Size = New System.Drawing.Size(188, 30)
        Me.txttaxAmount.TabIndex = 2
        Me.txttaxAmount.Text = "$2000.00"
        Me.txttaxAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(802, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(103, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Sale Tax Amount"
        '
        'CashFlow
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1000, 740)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl2)
        Me.Name = "CashFlow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Overview"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl2.ResumeLayout(False)
        Me.tabBalance.ResumeLayout(False)
        Me.tabBalance.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.SavingChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyCashFlowClassBindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.CheckingChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyCashFlowClassBindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MyCashFlow.ResumeLayout(False)
        Me.MyCashFlow.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.CashVsDebtChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.LivingExpenseCreditDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyCashFlowClassBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.LivingExpenseSavingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyCashFlowClassBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.LivingExpenseCheckingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyCashFlowClassBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.IncomeSavingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyCashFlowClassBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.IncomeCheckingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyCashFlowClassBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MyDepositVsLivingExpense.ResumeLayout(False)
        Me.MyDepositVsLivingExpense.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.DepositVsWtihdrawChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.CCLEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.SLEDataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.CLEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.RSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.FCDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CategoryTab.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.CatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.Taxtab.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.TilNowGroup.ResumeLayout(False)
        Me.TilNowGroup.PerformLayout()
        CType(Me.TaxDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
