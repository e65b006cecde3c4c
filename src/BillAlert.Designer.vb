<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BillAlert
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
        Me.lbD = New System.Windows.Forms.Label()
        Me.btnAlreadyPaid = New System.Windows.Forms.Button()
        Me.btnNextPayment = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lbR = New System.Windows.Forms.Label()
        Me.btnView = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbD
        '
        Me.lbD.AutoSize = True
        Me.lbD.Location = New System.Drawing.Point(12, 23)
        Me.lbD.Name = "lbD"
        Me.lbD.Size = New System.Drawing.Size(286, 13)
        Me.lbD.TabIndex = 0
        Me.lbD.Text = "Your UW-Milaukee  payment of $200 is due on 1/17/2010."
        '
        'btnAlreadyPaid
        '
        Me.btnAlreadyPaid.Location = New System.Drawing.Point(12, 97)
        Me.btnAlreadyPaid.Name = "btnAlreadyPaid"
        Me.btnAlreadyPaid.Size = New System.Drawing.Size(82, 23)
        Me.btnAlreadyPaid.TabIndex = 1
        Me.btnAlreadyPaid.Text = "Already Paid"
        Me.btnAlreadyPaid.UseVisualStyleBackColor = True
        '
        'btnNextPayment
        '
        Me.btnNextPayment.Location = New System.Drawing.Point(103, 97)
        Me.btnNextPayment.Name = "btnNextPayment"
        Me.btnNextPayment.Size = New System.Drawing.Size(82, 23)
        Me.btnNextPayment.TabIndex = 3
        Me.btnNextPayment.Text = "Next Payment"
        Me.btnNextPayment.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(272, 97)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lbR
        '
        Me.lbR.AutoSize = True
        Me.lbR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbR.Location = New System.Drawing.Point(12, 47)
        Me.lbR.Name = "lbR"
        Me.lbR.Size = New System.Drawing.Size(177, 13)
        Me.lbR.TabIndex = 5
        Me.lbR.Text = "You have 3 days left to pay your bill."
        '
        'btnView
        '
        Me.btnView.Location = New System.Drawing.Point(191, 97)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 6
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'BillAlert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 128)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.lbR)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnNextPayment)
        Me.Controls.Add(Me.btnAlreadyPaid)
        Me.Controls.Add(Me.lbD)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "BillAlert"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bills Alert"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbD As System.Windows.Forms.Label
    Friend WithEvents btnAlreadyPaid As System.Windows.Forms.Button
    Friend WithEvents btnNextPayment As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lbR As System.Windows.Forms.Label
    Friend WithEvents btnView As System.Windows.Forms.Button
End Class
