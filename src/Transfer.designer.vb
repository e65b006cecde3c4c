<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Transfer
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
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.cbSaving = New System.Windows.Forms.ComboBox
        Me.btnTransfer = New System.Windows.Forms.Button
        Me.txtDatetime = New System.Windows.Forms.DateTimePicker
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.gbTransferAmount = New System.Windows.Forms.GroupBox
        Me.gbTo = New System.Windows.Forms.GroupBox
        Me.gbFrom = New System.Windows.Forms.GroupBox
        Me.rbsaving = New System.Windows.Forms.RadioButton
        Me.rbchecking = New System.Windows.Forms.RadioButton
        Me.cbFrom = New System.Windows.Forms.ComboBox
        Me.gbTransferDate = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.gbTransferAmount.SuspendLayout()
        Me.gbTo.SuspendLayout()
        Me.gbFrom.SuspendLayout()
        Me.gbTransferDate.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(7, 31)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(176, 20)
        Me.txtAmount.TabIndex = 2
        '
        'cbSaving
        '
        Me.cbSaving.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSaving.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSaving.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSaving.FormattingEnabled = True
        Me.cbSaving.Location = New System.Drawing.Point(6, 31)
        Me.cbSaving.Name = "cbSaving"
        Me.cbSaving.Size = New System.Drawing.Size(258, 21)
        Me.cbSaving.TabIndex = 4
        '
        'btnTransfer
        '
        Me.btnTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransfer.Location = New System.Drawing.Point(189, 28)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(75, 23)
        Me.btnTransfer.TabIndex = 6
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.UseVisualStyleBackColor = True
        '
        'txtDatetime
        '
        Me.txtDatetime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatetime.Location = New System.Drawing.Point(6, 29)
        Me.txtDatetime.Name = "txtDatetime"
        Me.txtDatetime.Size = New System.Drawing.Size(258, 20)
        Me.txtDatetime.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.gbTransferAmount)
        Me.GroupBox1.Controls.Add(Me.gbTo)
        Me.GroupBox1.Controls.Add(Me.gbFrom)
        Me.GroupBox1.Controls.Add(Me.gbTransferDate)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(307, 358)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Transfer money from checking to saving account"
        '
        'gbTransferAmount
        '
        Me.gbTransferAmount.BackColor = System.Drawing.SystemColors.Control
        Me.gbTransferAmount.Controls.Add(Me.txtAmount)
        Me.gbTransferAmount.Controls.Add(Me.btnTransfer)
        Me.gbTransferAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTransferAmount.Location = New System.Drawing.Point(15, 265)
        Me.gbTransferAmount.Name = "gbTransferAmount"
        Me.gbTransferAmount.Size = New System.Drawing.Size(275, 74)
        Me.gbTransferAmount.TabIndex = 16
        Me.gbTransferAmount.TabStop = False
        Me.gbTransferAmount.Text = "Transfer Amount"
        '
        'gbTo
        '
        Me.gbTo.BackColor = System.Drawing.SystemColors.Control
        Me.gbTo.Controls.Add(Me.cbSaving)
        Me.gbTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTo.Location = New System.Drawing.Point(15, 185)
        Me.gbTo.Name = "gbTo"
        Me.gbTo.Size = New System.Drawing.Size(275, 74)
        Me.gbTo.TabIndex = 15
        Me.gbTo.TabStop = False
        Me.gbTo.Text = "To Saving"
        '
        'gbFrom
        '
        Me.gbFrom.BackColor = System.Drawing.SystemColors.Control
        Me.gbFrom.Controls.Add(Me.rbsaving)
        Me.gbFrom.Controls.Add(Me.rbchecking)
        Me.gbFrom.Controls.Add(Me.cbFrom)
        Me.gbFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFrom.Location = New System.Drawing.Point(15, 106)
        Me.gbFrom.Name = "gbFrom"
        Me.gbFrom.Size = New System.Drawing.Size(275, 74)
        Me.gbFrom.TabIndex = 14
        Me.gbFrom.TabStop = False
        Me.gbFrom.Text = "From Checking Account"
        '
        'rbsaving
        '
        Me.rbsaving.AutoSize = True
        Me.rbsaving.Location = New System.Drawing.Point(206, 0)
        Me.rbsaving.Name = "rbsaving"
        Me.rbsaving.Size = New System.Drawing.Size(58, 17)
        Me.rbsaving.TabIndex = 2
        Me.rbsaving.TabStop = True
        Me.rbsaving.Text = "Saving"
        Me.rbsaving.UseVisualStyleBackColor = True
        Me.rbsaving.Visible = False
        '
        'rbchecking
        '
        Me.rbchecking.AutoSize = True
        Me.rbchecking.Location = New System.Drawing.Point(130, 0)
        Me.rbchecking.Name = "rbchecking"
        Me.rbchecking.Size = New System.Drawing.Size(70, 17)
        Me.rbchecking.TabIndex = 1
        Me.rbchecking.TabStop = True
        Me.rbchecking.Text = "Checking"
        Me.rbchecking.UseVisualStyleBackColor = True
        Me.rbchecking.Visible = False
        '
        'cbFrom
        '
        Me.cbFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbFrom.FormattingEnabled = True
        Me.cbFrom.Location = New System.Drawing.Point(7, 29)
        Me.cbFrom.Name = "cbFrom"
        Me.cbFrom.Size = New System.Drawing.Size(257, 21)
        Me.cbFrom.TabIndex = 0
        '
        'gbTransferDate
        '
        Me.gbTransferDate.BackColor = System.Drawing.SystemColors.Control
        Me.gbTransferDate.Controls.Add(Me.txtDatetime)
        Me.gbTransferDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTransferDate.Location = New System.Drawing.Point(15, 30)
        Me.gbTransferDate.Name = "gbTransferDate"
        Me.gbTransferDate.Size = New System.Drawing.Size(275, 70)
        Me.gbTransferDate.TabIndex = 13
        Me.gbTransferDate.TabStop = False
        Me.gbTransferDate.Text = "Transfer Date"
        '
        'Transfer
        '
        Me.AcceptButton = Me.btnTransfer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(332, 387)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Transfer"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transfer"
        Me.GroupBox1.ResumeLayout(False)
        Me.gbTransferAmount.ResumeLayout(False)
        Me.gbTransferAmount.PerformLayout()
        Me.gbTo.ResumeLayout(False)
        Me.gbFrom.ResumeLayout(False)
        Me.gbFrom.PerformLayout()
        Me.gbTransferDate.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents cbSaving As System.Windows.Forms.ComboBox
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents txtDatetime As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbTransferDate As System.Windows.Forms.GroupBox
    Friend WithEvents gbTransferAmount As System.Windows.Forms.GroupBox
    Friend WithEvents gbTo As System.Windows.Forms.GroupBox
    Friend WithEvents gbFrom As System.Windows.Forms.GroupBox
    Friend WithEvents cbFrom As System.Windows.Forms.ComboBox
    Friend WithEvents rbsaving As System.Windows.Forms.RadioButton
    Friend WithEvents rbchecking As System.Windows.Forms.RadioButton
End Class
