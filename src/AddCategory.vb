''' <summary>
''' Dialog that edits a working copy of the categories in CategoryList; the settings change only
''' when Save is clicked.
''' </summary>
Public Class AddCategory
    Public CategoryList As New List(Of Goal) 'Holds category list and saved in data grid view
    Dim Cat As New Goal 'hold category are being added

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click 'Form close.
        ' Closing without AddListToCollection leaves My.Settings untouched, so edits made here are
        ' dropped.
        Me.Close()
    End Sub

    Private Sub AddCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load 'Loading Categor list into datagrid view
        AddCollectionToList()
    End Sub

    'Header :   Sub AddListToCollection()
    'Intent :   If the list have categor add it to the settings collection CategoryCollection and save the settings
    '           This function is call at the Save button click
    Sub AddListToCollection()
        ' Clearing first makes the saved collection match CategoryList exactly, so deleted entries
        ' go too and an empty list saves an empty collection.
        My.Settings.CategoryCollection.Clear()

        If CategoryList.Count > 0 Then
            For Each Category As Goal In CategoryList
                My.Settings.CategoryCollection.Add(Category.Get_Category)
            Next
        End If

        ' Without this the changed collection is not persisted to the user's settings.
        My.Settings.Save()
    End Sub

    'Header :   Sub AddCollectionToList()
    'Intent :   Load the Settings.CategoryCollection into the CategoryList and shows them in the grid
    '           This function is call at the form load
    Sub AddCollectionToList()

        'If Categor in settings collection has a category load it into CategoryList variable so that it show in form
        If My.Settings.CategoryCollection.Count > 0 Then
            For i As Integer = 0 To My.Settings.CategoryCollection.Count - 1
                Cat = New Goal(My.Settings.CategoryCollection(i))
                CategoryList.Add(Cat)
            Next

            ' Setting the data source to Nothing and back makes the grid re-read CategoryList,
            ' which raises no change events of its own.
            GoalBindingSource.DataSource = Nothing
            GoalBindingSource.DataSource = CategoryList
        End If

    End Sub

    'Header:    Private Sub txtAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    'Intent:    Adds category to  DataGridControl and CategoryList for Save update functioning
    Private Sub txtAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdd.Click
        Dim added As Boolean
        Dim index As Integer
        Dim i As Integer

        'If Category is not blank
        If (txtCategory.Text <> "") Then
            added = False
            index = 0 'Hold the insert index
            Cat = New Goal(txtCategory.Text)

            'Itarate throught client category list to check for category exist
            For i = 0 To CategoryList.Count - 1
                ' Upper-casing both sides makes the duplicate check ignore case, so "food" matches
                ' "Food".
                If CategoryList(i).Get_Category.ToUpper = txtCategory.Text.ToUpper Then
                    added = True
                End If
                ' Index counts the entries that sort before the new text, which keeps a sorted
                ' list sorted. For {"Food", "Rent", "Travel"} plus "Gas", only "FOOD" < "GAS", so
                ' index is 1 and "Gas" goes between Food and Rent.
                If CategoryList(i).Get_Category.ToUpper < txtCategory.Text.ToUpper Then
                    index = index + 1
                End If
            Next

            'If category not exist add
            If Not added Then
                CategoryList.Insert(index, Cat)
            Else
                MessageBox.Show(txtCategory.Text + " already exist.", "Add Category", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            GoalBindingSource.DataSource = Nothing
            GoalBindingSource.DataSource = CategoryList
            ' For a duplicate nothing is inserted and, in a sorted list, index is the position of
            ' the existing entry, so that row is selected instead.
            CatDataGridView.Rows(index).Selected = True
            CatDataGridView.CurrentCell = CatDataGridView(0, index)
            txtCategory.Text = ""
        Else
            MessageBox.Show("Please enter a category. Category cannot be left blank.", "Add Category", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        AddListToCollection()
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim kid As Boolean = False
        Dim dr As System.Windows.Forms.DialogResult
        Dim RowCount As Integer = 0
        Dim NewRow As DataGridViewRow
        Dim Row As DataGridViewRow
        Dim Ind As Integer

        For Each NewRow In CatDataGridView.SelectedRows
            kid = True
            RowCount = RowCount + 1
        Next

        ' Only one category can be deleted per action.
        If RowCount > 1 Then
            MessageBox.Show("Please select one category to delete at a time.", "Delete Category", MessageBoxButtons.OK)
            Exit Sub
        End If

        If kid = True Then
            dr = MessageBox.Show("Are you sure, you want to delete?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            If dr = DialogResult.Yes Then
                For Each Row In CatDataGridView.SelectedRows
                    Try
                        ' The index of the row being removed looks up the category name in CategoryList.
                        Ind = Row.Index
                        ' These six categories are required and cannot be deleted. The names must
                        ' match exactly, including case.
                        If (CategoryList(Ind).Get_Category = "Cash & ATM" Or CategoryList(Ind).Get_Category = "Fees & Service Charges") Or (CategoryList(Ind).Get_Category = "Uncategorized" Or CategoryList(Ind).Get_Category = "Transfer") Or (CategoryList(Ind).Get_Category = "Credit Adjustments" Or CategoryList(Ind).Get_Category = "Credit Card Payment") Then
                            MessageBox.Show("You can not delete " + CategoryList(Ind).Get_Category + ". It is a required category.", "Category", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Exit Sub
                        End If

                        ' Removing the row through the binding source also removes the entry from
                        ' CategoryList.
                        AllFunction.RemoveRow(CatDataGridView, Row)
                    Catch                            'Error Message when the remove fails.
                        MsgBox("Error")
                    End Try
                Next
            End If
        Else
            MessageBox.Show("Please select rows to delete.", "Confirm Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub CatDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CatDataGridView.CellContentClick

    End Sub

    Private Sub CatDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CatDataGridView.KeyDown
        Dim RowCount As Integer = 0
        Dim NewRow As DataGridViewRow
        Dim Row As DataGridViewRow
        Dim Ind As Integer

        For Each NewRow In CatDataGridView.SelectedRows
            RowCount = RowCount + 1
        Next

        If RowCount > 1 And e.KeyCode = Keys.Delete Then
            MessageBox.Show("Please select one category to delete at a time.", "Delete Category", MessageBoxButtons.OK)
            ' Marking the key handled stops the grid from acting on the key press itself.
            e.Handled = True
            Exit Sub
        End If

        ' Deletion by key goes ahead only when DeleteKeyDown returns True.
        If AllFunction.DeleteKeyDown(e, Me.CatDataGridView) Then
            For Each Row In CatDataGridView.SelectedRows
                Try

                    Ind = Row.Index

                    If (CategoryList(Ind).Get_Category = "Cash & ATM" Or CategoryList(Ind).Get_Category = "Fees & Service Charges") Or (CategoryList(Ind).Get_Category = "Uncategorized" Or CategoryList(Ind).Get_Category = "Transfer") Or (CategoryList(Ind).Get_Category = "Credit Adjustments" Or CategoryList(Ind).Get_Category = "Credit Card Payment") Then
                        MessageBox.Show("You can not delete " + CategoryList(Ind).Get_Category + ". It is a required category.", "Category", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        e.Handled = True
                        Exit Sub
                    End If

                    AllFunction.RemoveRow(CatDataGridView, Row)

                Catch
                    MsgBox("Error")
                End Try
            Next
        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        ' The context menu reuses the button handler, so it gets the same confirmation and
        ' required-category checks.
        btnDelete_Click(sender, e)
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Dim dr As System.Windows.Forms.DialogResult
        dr = MessageBox.Show("Are you sure, you want to reset category.", "Reset Category", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If dr = DialogResult.Yes Then
            Dim CatList As New List(Of String)
            AllFunction.AddCategoryToList(CatList)
            ' Clearing first makes the defaults replace the list instead of being appended to it.
            ' The defaults are stored only when Save is clicked.
            CategoryList.Clear()
            For i As Integer = 0 To CatList.Count - 1
                Cat = New Goal(CatList(i))
                CategoryList.Add(Cat)
            Next
            Me.GoalBindingSource.DataSource = Nothing
            Me.GoalBindingSource.DataSource = CategoryList
        End If
    End Sub
End Class
