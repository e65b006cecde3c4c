''' <summary>
''' A grid form that binds a caller-supplied list of entries and shows their total as currency. The
''' caller sets the public fields before the form is shown, because Load reads them once to set the
''' columns and the back colour. The total is worked out again after each cell edit and each removed
''' row, so it follows what the grid has changed in the list.
''' </summary>
Public Class ViewLarge
    ' The caller's own list: the grid edits it in place.
    Public WithDrawList As New List(Of DataEntry)
    Public ShowTaxColumn As Boolean = False
    Public Interest As Boolean = False
    Public ThemesColor As Color = SystemColors.Control

    Private Sub ViewLarge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = ThemesColor
        TaxColumn.Visible = ShowTaxColumn
        If Interest Then
            CheckNoColumn.Visible = False
            AmountColumn.HeaderText = "Interest Earned"
        End If
        ' The list is bound only after the columns are set up, and the first total is shown at
        ' once. AllFunction.DataGridviewTotal fills total by reference.
        DataEntryBindingSource.DataSource = WithDrawList
        AllFunction.PlainAmountInEdit(DataGridView1)
        ShowTotal()
    End Sub

    Private Sub ShowTotal()
        Dim total As Decimal
        AllFunction.DataGridviewTotal(WithDrawList, total)
        txtTotal.Text = FormatCurrency(total, 2)
    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ShowTotal()
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ShowTotal()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
