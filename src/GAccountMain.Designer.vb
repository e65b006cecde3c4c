<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GAccountMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GAccountMain))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripNewTab = New System.Windows.Forms.ToolStripButton
        Me.btnOpen = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripDropDownButton
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnPrint = New System.Windows.Forms.ToolStripDropDownButton
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripUser = New System.Windows.Forms.ToolStripButton
        Me.ToolStripCurrency = New System.Windows.Forms.ToolStripDropDownButton
        Me.USToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherCountriesNoCurrencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnOption = New System.Windows.Forms.ToolStripButton
        Me.btnUpdate = New System.Windows.Forms.ToolStripButton
        Me.btnAbout = New System.Windows.Forms.ToolStripButton
        Me.btnHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripName = New System.Windows.Forms.ToolStripLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lbAlert = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripCashflow = New System.Windows.Forms.ToolStripButton
        Me.ToolStripChecking = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSaving = New System.Windows.Forms.ToolStripButton
        Me.ToolStripCreditCard = New System.Windows.Forms.ToolStripButton
        Me.ToolStripGoal = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBill = New System.Windows.Forms.ToolStripButton
        Me.ToolStripCalendar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSoftware = New System.Windows.Forms.ToolStripButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.Blue
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripNewTab, Me.btnOpen, Me.btnSave, Me.btnPrint, Me.ToolStripUser, Me.ToolStripCurrency, Me.btnOption, Me.btnUpdate, Me.btnAbout, Me.btnHelp, Me.ToolStripName})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip1.Size = New System.Drawing.Size(1083, 75)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripNewTab
        '
        Me.ToolStripNewTab.AutoSize = False
        Me.ToolStripNewTab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripNewTab.ForeColor = System.Drawing.Color.White
        Me.ToolStripNewTab.Image = CType(resources.GetObject("ToolStripNewTab.Image"), System.Drawing.Image)
        Me.ToolStripNewTab.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripNewTab.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripNewTab.Name = "ToolStripNewTab"
        Me.ToolStripNewTab.Size = New System.Drawing.Size(65, 73)
        Me.ToolStripNewTab.Text = "New Tab"
        Me.ToolStripNewTab.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripNewTab.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripNewTab.ToolTipText = "Open a New Tab"
        '
        'btnOpen
        '
        Me.btnOpen.AutoSize = False
        Me.btnOpen.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnOpen.ForeColor = System.Drawing.Color.White
        Me.btnOpen.Image = CType(resources.GetObject("btnOpen.Image"), System.Drawing.Image)
        Me.btnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(65, 73)
        Me.btnOpen.Text = "Open "
        Me.btnOpen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOpen.ToolTipText = "Open File"
        '
        'btnSave
        '
        Me.btnSave.AutoSize = False
        Me.btnSave.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem})
        Me.btnSave.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(65, 73)
        Me.btnSave.Text = "Save"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SaveAsToolStripMenuItem.Image = CType(resources.GetObject("SaveAsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = False
        Me.btnPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem1, Me.PrintPreviewToolStripMenuItem1})
        Me.btnPrint.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrint.ForeColor = System.Drawing.Color.White
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(65, 73)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PrintToolStripMenuItem1.Image = CType(resources.GetObject("PrintToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.PrintToolStripMenuItem1.Text = "Print"
        '
        'PrintPreviewToolStripMenuItem1
        '
        Me.PrintPreviewToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PrintPreviewToolStripMenuItem1.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem1.Name = "PrintPreviewToolStripMenuItem1"
        Me.PrintPreviewToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintPreviewToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.PrintPreviewToolStripMenuItem1.Text = "Print Preview"
        '
        'ToolStripUser
        '
        Me.ToolStripUser.AutoSize = False
        Me.ToolStripUser.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripUser.ForeColor = System.Drawing.Color.White
        Me.ToolStripUser.Image = CType(resources.GetObject("ToolStripUser.Image"), System.Drawing.Image)
        Me.ToolStripUser.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripUser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripUser.Name = "ToolStripUser"
        Me.ToolStripUser.Size = New System.Drawing.Size(65, 73)
        Me.ToolStripUser.Text = "Lock"
        Me.ToolStripUser.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripUser.ToolTipText = "Lock Your Data With Password"
        '
        'ToolStripCurrency
        '
        Me.ToolStripCurrency.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USToolStripMenuItem, Me.OtherCountriesNoCurrencyToolStripMenuItem})
        Me.ToolStripCurrency.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripCurrency.ForeColor = System.Drawing.Color.White
        Me.ToolStripCurrency.Image = CType(resources.GetObject("ToolStripCurrency.Image"), System.Drawing.Image)
        Me.ToolStripCurrency.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripCurrency.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCurrency.Name = "ToolStripCurrency"
        Me.ToolStripCurrency.Size = New System.Drawing.Size(70, 72)
        Me.ToolStripCurrency.Text = "Currency"
        Me.ToolStripCurrency.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripCurrency.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripCurrency.ToolTipText = "Change Currency"
        '
        'USToolStripMenuItem
        '
        Me.USToolStripMenuItem.Name = "USToolStripMenuItem"
        Me.USToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.USToolStripMenuItem.Text = "USA "
        '
        'OtherCountriesNoCurrencyToolStripMenuItem
        '
        Me.OtherCountriesNoCurrencyToolStripMenuItem.Name = "OtherCountriesNoCurrencyToolStripMenuItem"
        Me.OtherCountriesNoCurrencyToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.OtherCountriesNoCurrencyToolStripMenuItem.Text = "Other Countries"
        '
        'btnOption
        '
        Me.btnOption.AutoSize = False
        Me.btnOption.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnOption.ForeColor = System.Drawing.Color.White
        Me.btnOption.Image = CType(resources.GetObject("btnOption.Image"), System.Drawing.Image)
        Me.btnOption.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOption.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOption.Name = "btnOption"
        Me.btnOption.Size = New System.Drawing.Size(65, 85)
        Me.btnOption.Text = "Options"
        Me.btnOption.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOption.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOption.Visible = False
        '
        'btnUpdate
        '
        Me.btnUpdate.AutoSize = False
        Me.btnUpdate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnUpdate.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnUpdate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(65, 73)
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnUpdate.ToolTipText = "Check For Update"
        '
        'btnAbout
        '
        Me.btnAbout.AutoSize = False
        Me.btnAbout.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnAbout.ForeColor = System.Drawing.Color.White
        Me.btnAbout.Image = CType(resources.GetObject("btnAbout.Image"), System.Drawing.Image)
        Me.btnAbout.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(65, 73)
        Me.btnAbout.Text = "About"
        Me.btnAbout.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAbout.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAbout.ToolTipText = "About Book Accounts"
        '
        'btnHelp
        '
        Me.btnHelp.AutoSize = False
        Me.btnHelp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnHelp.ForeColor = System.Drawing.Color.White
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnHelp.Size = New System.Drawing.Size(65, 73)
        Me.btnHelp.Text = "Help "
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnHelp.ToolTipText = "Help"
        '
        'ToolStripName
        '
        Me.ToolStripName.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripName.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripName.ForeColor = System.Drawing.Color.White
        Me.ToolStripName.Name = "ToolStripName"
        Me.ToolStripName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripName.Size = New System.Drawing.Size(242, 72)
        Me.ToolStripName.Text = "Book Accounts Lite"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Blue
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbAlert})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 498)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusStrip1.Size = New System.Drawing.Size(1083, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lbAlert
        '
        Me.lbAlert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lbAlert.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbAlert.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbAlert.Name = "lbAlert"
        Me.lbAlert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbAlert.Size = New System.Drawing.Size(129, 17)
        Me.lbAlert.Text = "ToolStripStatusLabel1"
        Me.lbAlert.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.lbAlert.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.DodgerBlue
        Me.ToolStrip2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripCashflow, Me.ToolStripChecking, Me.ToolStripSaving, Me.ToolStripCreditCard, Me.ToolStripGoal, Me.ToolStripBill, Me.ToolStripCalendar, Me.ToolStripSoftware})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 75)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1083, 25)
        Me.ToolStrip2.TabIndex = 4
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripCashflow
        '
        Me.ToolStripCashflow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripCashflow.ForeColor = System.Drawing.Color.White
        Me.ToolStripCashflow.Image = CType(resources.GetObject("ToolStripCashflow.Image"), System.Drawing.Image)
        Me.ToolStripCashflow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCashflow.Name = "ToolStripCashflow"
        Me.ToolStripCashflow.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripCashflow.Text = "   Overview   "
        Me.ToolStripCashflow.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripCashflow.ToolTipText = "Overview"
        '
        'ToolStripChecking
        '
        Me.ToolStripChecking.BackColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripChecking.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripChecking.ForeColor = System.Drawing.Color.White
        Me.ToolStripChecking.Image = CType(resources.GetObject("ToolStripChecking.Image"), System.Drawing.Image)
        Me.ToolStripChecking.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripChecking.Name = "ToolStripChecking"
        Me.ToolStripChecking.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripChecking.Text = "   Checking   "
        Me.ToolStripChecking.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripChecking.ToolTipText = "   My Checking Accounts   "
        '
        'ToolStripSaving
        '
        Me.ToolStripSaving.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSaving.ForeColor = System.Drawing.Color.White
        Me.ToolStripSaving.Image = CType(resources.GetObject("ToolStripSaving.Image"), System.Drawing.Image)
        Me.ToolStripSaving.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSaving.Name = "ToolStripSaving"
        Me.ToolStripSaving.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripSaving.Text = "   Savings   "
        Me.ToolStripSaving.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripSaving.ToolTipText = "   My Saving Accounts   "
        '
        'ToolStripCreditCard
        '
        Me.ToolStripCreditCard.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripCreditCard.ForeColor = System.Drawing.Color.White
        Me.ToolStripCreditCard.Image = CType(resources.GetObject("ToolStripCreditCard.Image"), System.Drawing.Image)
        Me.ToolStripCreditCard.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCreditCard.Name = "ToolStripCreditCard"
        Me.ToolStripCreditCard.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripCreditCard.Text = "   Credit Cards   "
        Me.ToolStripCreditCard.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripCreditCard.ToolTipText = "   My Credit Cards   "
        '
        'ToolStripGoal
        '
        Me.ToolStripGoal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripGoal.ForeColor = System.Drawing.Color.White
        Me.ToolStripGoal.Image = CType(resources.GetObject("ToolStripGoal.Image"), System.Drawing.Image)
        Me.ToolStripGoal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripGoal.Name = "ToolStripGoal"
        Me.ToolStripGoal.Size = New System.Drawing.Size(75, 22)
        Me.ToolStripGoal.Text = "   Budgets   "
        Me.ToolStripGoal.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripGoal.ToolTipText = "   My Budgets   "
        '
        'ToolStripBill
        '
        Me.ToolStripBill.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripBill.ForeColor = System.Drawing.Color.White
        Me.ToolStripBill.Image = CType(resources.GetObject("ToolStripBill.Image"), System.Drawing.Image)
        Me.ToolStripBill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBill.Name = "ToolStripBill"
        Me.ToolStripBill.Size = New System.Drawing.Size(105, 22)
        Me.ToolStripBill.Text = "   Bill Schedules   "
        Me.ToolStripBill.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripBill.ToolTipText = "   My Bill Schedules   "
        '
        'ToolStripCalendar
        '
        Me.ToolStripCalendar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripCalendar.ForeColor = System.Drawing.Color.White
        Me.ToolStripCalendar.Image = CType(resources.GetObject("ToolStripCalendar.Image"), System.Drawing.Image)
        Me.ToolStripCalendar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCalendar.Name = "ToolStripCalendar"
        Me.ToolStripCalendar.Size = New System.Drawing.Size(77, 22)
        Me.ToolStripCalendar.Text = "   Calendar   "
        Me.ToolStripCalendar.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripCalendar.ToolTipText = "My Calendar"
        '
        'ToolStripSoftware
        '
        Me.ToolStripSoftware.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSoftware.ForeColor = System.Drawing.Color.White
        Me.ToolStripSoftware.Image = CType(resources.GetObject("ToolStripSoftware.Image"), System.Drawing.Image)
        Me.ToolStripSoftware.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSoftware.Name = "ToolStripSoftware"
        Me.ToolStripSoftware.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripSoftware.Text = "   More Software   "
        Me.ToolStripSoftware.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripSoftware.ToolTipText = "More Software Online"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1083, 24)
        Me.MenuStrip2.TabIndex = 7
        Me.MenuStrip2.Text = "MenuStrip2"
        Me.MenuStrip2.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.NewToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'GAccountMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1083, 520)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip2
        Me.Name = "GAccountMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Book Accounts Lite"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripChecking As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSaving As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCreditCard As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCashflow As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBill As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripNewTab As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PrintToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAbout As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOption As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripGoal As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCalendar As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripUser As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnUpdate As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCurrency As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents USToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherCountriesNoCurrencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSoftware As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbAlert As System.Windows.Forms.ToolStripStatusLabel

End Class
