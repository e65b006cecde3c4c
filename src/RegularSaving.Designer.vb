<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegularSaving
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegularSaving))
        Me.lbTitle = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.NewTab = New System.Windows.Forms.TabPage
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CloseTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txtRename = New System.Windows.Forms.TextBox
        Me.DataEntryBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataEntryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataEntryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostedHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DataEntryBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataEntryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostedHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbTitle
        '
        Me.lbTitle.AutoSize = True
        Me.lbTitle.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTitle.Location = New System.Drawing.Point(545, 1)
        Me.lbTitle.Name = "lbTitle"
        Me.lbTitle.Size = New System.Drawing.Size(92, 22)
        Me.lbTitle.TabIndex = 0
        Me.lbTitle.Text = "SAVINGS"
        Me.lbTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.NewTab)
        Me.TabControl1.Location = New System.Drawing.Point(0, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1011, 730)
        Me.TabControl1.TabIndex = 1
        '
        'NewTab
        '
        Me.NewTab.Location = New System.Drawing.Point(4, 25)
        Me.NewTab.Name = "NewTab"
        Me.NewTab.Padding = New System.Windows.Forms.Padding(3)
        Me.NewTab.Size = New System.Drawing.Size(1003, 701)
        Me.NewTab.TabIndex = 0
        Me.NewTab.Text = "New Tab"
        Me.NewTab.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseTabToolStripMenuItem, Me.RenameToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(118, 48)
        '
        'CloseTabToolStripMenuItem
        '
        Me.CloseTabToolStripMenuItem.Image = CType(resources.GetObject("CloseTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseTabToolStripMenuItem.Name = "CloseTabToolStripMenuItem"
        Me.CloseTabToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.CloseTabToolStripMenuItem.Text = "Delete"
        '
        'RenameToolStripMenuItem
        '
        Me.RenameToolStripMenuItem.Image = CType(resources.GetObject("RenameToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RenameToolStripMenuItem.Name = "RenameToolStripMenuItem"
        Me.RenameToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.RenameToolStripMenuItem.Text = "Rename"
        '
        'txtRename
        '
        Me.txtRename.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRename.Location = New System.Drawing.Point(35, 3)
        Me.txtRename.Multiline = True
        Me.txtRename.Name = "txtRename"
        Me.txtRename.Size = New System.Drawing.Size(100, 20)
        Me.txtRename.TabIndex = 2
        Me.txtRename.Visible = False
        '
        'DataEntryBindingSource2
        '
        Me.DataEntryBindingSource2.DataSource = GetType(BookAccounts.DataEntry)
        '
        'DataEntryBindingSource
        '
        Me.DataEntryBindingSource.DataSource = GetType(BookAccounts.DataEntry)
        '
        'DataEntryBindingSource1
        '
        Me.DataEntryBindingSource1.DataSource = GetType(BookAccounts.DataEntry)
        '
        'PostedHistoryBindingSource
        '
        Me.PostedHistoryBindingSource.DataSource = GetType(BookAccounts.PostedHistory)
        '
        'RegularSaving
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1013, 740)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtRename)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lbTitle)
        Me.Name = "RegularSaving"
        Me.Text = "Saving"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DataEntryBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataEntryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostedHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataEntryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataEntryBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataEntryBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents lbTitle As System.Windows.Forms.Label
    Friend WithEvents PostedHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents NewTab As System.Windows.Forms.TabPage
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CloseTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtRename As System.Windows.Forms.TextBox
End Class
