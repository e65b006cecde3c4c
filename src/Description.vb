''' <summary>
''' Edits a list of descriptions stored in the DDescriptionCollection user setting. On load, each
''' stored string becomes a Goal appended to DecriptionList, which GoalBindingSource shows in the
''' grid. Add appends a Goal built from the text box. Save rewrites the setting from each Goal's
''' Get_Category and closes the form. Cancel closes without writing anything back.
''' </summary>
Public Class Description
    Public DecriptionList As New List(Of Goal)
    Private Des As New Goal
    Protected Overridable ReadOnly Property Collection() As System.Collections.Specialized.StringCollection
        Get
            Return My.Settings.DDescriptionCollection
        End Get
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()

    End Sub

    Private Sub AddCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddDCollectionToList()
    End Sub
    Public Sub AddListToCollection()
        ' Clearing first leaves the setting holding only the list's entries, in list order.
        Collection.Clear()
        If DecriptionList.Count > 0 Then
            For Each item As Goal In DecriptionList
                Collection.Add(item.Get_Category)
            Next
        End If
        ' Settings are saved even when the list is empty, which stores an empty collection.
        My.Settings.Save()
    End Sub
    Public Sub AddDCollectionToList()
        If Collection.Count > 0 Then
            For i As Integer = 0 To Collection.Count - 1
                Des = New Goal(Collection.Item(i))
                DecriptionList.Add(Des)
            Next
            ' Setting DataSource to Nothing and then back to the list makes the binding source
            ' rebuild the grid rows from the list's current contents.
            GoalBindingSource.DataSource = Nothing
            GoalBindingSource.DataSource = DecriptionList
        End If
    End Sub

    Private Sub txtAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdd.Click
        Dim mag As String = "Add Description"
        Dim button As MessageBoxButtons
        Dim icon As MessageBoxIcon
        ' Only an exactly empty string is rejected, so text made only of spaces is accepted.
        If txtCategory.Text <> "" Then
            Des = New Goal(txtCategory.Text)
            DecriptionList.Add(Des)
            GoalBindingSource.DataSource = Nothing
            GoalBindingSource.DataSource = DecriptionList
            ' Scrolls the grid so that the newly appended last row is visible.
            DesDataGridView.FirstDisplayedScrollingRowIndex = DesDataGridView.RowCount - 1
            txtCategory.Text = ""

        Else
            button = MessageBoxButtons.OK
            icon = MessageBoxIcon.Asterisk
            MessageBox.Show("Decription can not be blank.", mag, button, icon)
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        AddListToCollection()
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        AllFunction.deleteDatagrid(DesDataGridView, False)
    End Sub
End Class
