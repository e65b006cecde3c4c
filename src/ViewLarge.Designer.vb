<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewLarge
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CheckColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DatesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataEntryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbTotal = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckColumn, Me.DatesColumn, Me.CategoryColumn, Me.DescriptionColumn, Me.CheckNoColumn, Me.TaxColumn, Me.AmountColumn})
        Me.DataGridView1.DataSource = Me.DataEntryBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(751, 330)
        Me.DataGridView1.TabIndex = 0
        '
        'CheckColumn
        '
        Me.CheckColumn.DataPropertyName = "Check"
        Me.CheckColumn.FillWeight = 62.0!
        Me.CheckColumn.HeaderText = "Check"
        Me.CheckColumn.Name = "CheckColumn"
        '
        'DatesColumn
        '
        Me.DatesColumn.DataPropertyName = "Dates"
        DataGridViewCellStyle2.Format = "d"
        Me.DatesColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DatesColumn.FillWeight = 87.0!
        Me.DatesColumn.HeaderText = "Date"
        Me.DatesColumn.Name = "DatesColumn"
        '
        'CategoryColumn
        '
        Me.CategoryColumn.DataPropertyName = "Category"
        Me.CategoryColumn.FillWeight = 110.0!
        Me.CategoryColumn.HeaderText = "Category"
        Me.CategoryColumn.Name = "CategoryColumn"
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.DataPropertyName = "Description"
        Me.DescriptionColumn.FillWeight = 196.0!
        Me.DescriptionColumn.HeaderText = "Description"
        Me.DescriptionColumn.Name = "DescriptionColumn"
        '
        'CheckNoColumn
        '
        Me.CheckNoColumn.DataPropertyName = "CheckNo"
        Me.CheckNoColumn.FillWeight = 84.0!
        Me.CheckNoColumn.HeaderText = "Check#"
        Me.CheckNoColumn.Name = "CheckNoColumn"
        '
        'TaxColumn
        '
        Me.TaxColumn.DataPropertyName = "Tax"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        Me.TaxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.TaxColumn.FillWeight = 57.0!
        Me.TaxColumn.HeaderText = "Tax"
        Me.TaxColumn.Name = "TaxColumn"
        '
        'AmountColumn
        '
        Me.AmountColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        Me.AmountColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.AmountColumn.FillWeight = 103.0!
        Me.AmountColumn.HeaderText = "Amount"
        Me.AmountColumn.Name = "AmountColumn"
        '
        'DataEntryBindingSource
        '
        Me.DataEntryBindingSource.DataSource = GetType(BookAccounts.DataEntry)
        '
        'lbTotal
        '
        Me.lbTotal.AutoSize = True
        Me.lbTotal.Location = New System.Drawing.Point(450, 353)
        Me.lbTotal.Name = "lbTotal"
        Me.lbTotal.Size = New System.Drawing.Size(31, 13)
        Me.lbTotal.TabIndex = 1
        Me.lbTotal.Text = "Total"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(663, 350)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 2
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(688, 380)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ViewLarge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(775, 415)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.lbTotal)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "ViewLarge"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ViewLarge"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataEntryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CheckColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataEntryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lbTotal As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
