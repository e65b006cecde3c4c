<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CCard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CCard))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.NewTab = New System.Windows.Forms.TabPage()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.Rename = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtRename = New System.Windows.Forms.TextBox()
        Me.lbTitle = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.NewTab)
        Me.TabControl1.Location = New System.Drawing.Point(0, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1019, 730)
        Me.TabControl1.TabIndex = 25
        '
        'NewTab
        '
        Me.NewTab.BackColor = System.Drawing.SystemColors.ControlLight
        Me.NewTab.Location = New System.Drawing.Point(4, 25)
        Me.NewTab.Name = "NewTab"
        Me.NewTab.Padding = New System.Windows.Forms.Padding(3)
        Me.NewTab.Size = New System.Drawing.Size(1011, 701)
        Me.NewTab.TabIndex = 0
        Me.NewTab.Text = "New Tab"
        Me.NewTab.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Delete, Me.Rename})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(118, 48)
        '
        'Delete
        '
        Me.Delete.Image = CType(resources.GetObject("Delete.Image"), System.Drawing.Image)
        Me.Delete.Name = "Delete"
        Me.Delete.Size = New System.Drawing.Size(117, 22)
        Me.Delete.Text = "Delete"
        '
        'Rename
        '
        Me.Rename.Image = CType(resources.GetObject("Rename.Image"), System.Drawing.Image)
        Me.Rename.Name = "Rename"
        Me.Rename.Size = New System.Drawing.Size(117, 22)
        Me.Rename.Text = "Rename"
        '
        'txtRename
        '
        Me.txtRename.Location = New System.Drawing.Point(79, 3)
        Me.txtRename.Multiline = True
        Me.txtRename.Name = "txtRename"
        Me.txtRename.Size = New System.Drawing.Size(100, 20)
        Me.txtRename.TabIndex = 26
        Me.txtRename.Visible = False
        '
        'lbTitle
        '
        Me.lbTitle.AutoSize = True
        Me.lbTitle.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTitle.Location = New System.Drawing.Point(514, 0)
        Me.lbTitle.Name = "lbTitle"
        Me.lbTitle.Size = New System.Drawing.Size(115, 22)
        Me.lbTitle.TabIndex = 27
        Me.lbTitle.Text = "CREDIT CARDS"
        Me.lbTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CCard
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1019, 740)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtRename)
        Me.Controls.Add(Me.lbTitle)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "CCard"
        Me.Text = "Credit Cards"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NewTab As System.Windows.Forms.TabPage
    Friend WithEvents Delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Rename As System.Windows.Forms.ToolStripMenuItem

End Class
