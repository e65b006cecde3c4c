''' <summary>
''' Provides shared helpers for a Windows Forms ledger. They confirm and delete grid rows and tabs,
''' owner-draw tab headers and float a rename box over them, and total DataEntry lists into currency
''' text boxes. They also group entries into per-category Goal totals for charts, shift this-year
''' and earlier-year tax and amount totals when a row is edited, added or deleted, and fill combo
''' boxes from My.Settings collections. The class keeps no state: callers pass their controls, lists
''' and running totals, often ByRef, and those are updated in place. Two routines record the
''' selected tab's bounds, tabControl1_DrawItem and findRenameLocation, and RenameTab uses those
''' values to place its box; AddMonthlyCategory's total also supplies the percentages in
''' SetCategoryChart. The grid routines take column 2 as the category and column 1 as the date; tax
''' and amount are in columns 5 and 6, or 4 and 5 on credit-card grids.
''' </summary>
Public Class AllFunction
    ''' <summary>
    ''' The parameter is untyped, so the value is compared as text, and InStr returns the 1-based
    ''' position of the first "." or 0. A non-zero position counts as True in the If: "12.5" gives 3
    ''' and so False, while "12" gives 0 and so True.
    ''' </summary>
    Public Shared Function isWhole(ByVal number) As Boolean
        If InStr(1, number, ".") Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Returns True only when at least one row is selected, the key is Delete and the user answers
    ''' Yes, so the caller can let the grid's own deletion go ahead. Any other key, or an empty
    ''' selection, falls through to False without touching e.
    ''' </summary>
    Public Shared Function DeleteKeyDown(ByRef e As System.Windows.Forms.KeyEventArgs, ByVal Datagrid As System.Windows.Forms.DataGridView) As Boolean
        Dim bRowsSelected As Boolean = False

        ' The loop only tests whether SelectedRows has any element and leaves on the first one.
        For Each row As DataGridViewRow In Datagrid.SelectedRows
            bRowsSelected = True
            Exit For
        Next

        If (bRowsSelected) Then

            If (e.KeyCode = Keys.Delete) Then
                ' One prompt is shown per key press, however many rows are selected.
                Dim result = MessageBox.Show("Are you sure, you want to delete?", _
                                             "Confirm Delete", _
                                             MessageBoxButtons.YesNo, _
                                             MessageBoxIcon.Warning)
                If (result = Windows.Forms.DialogResult.No) Then
                    ' Marking the key as handled keeps .NET's grid from going on to delete the rows
                    ' after a No; Mono's grid deletes the selected rows even so, so none stay selected.
                    e.Handled = True
                    Datagrid.ClearSelection()
                    Return False
                Else
                    Return True
                End If
            End If

        End If
        Return False
    End Function
    ''' <summary>
    ''' Asks to delete the selected page, naming it by its Text. On Yes it removes that page,
    ''' selects whatever page is now last and returns True. On No it sets MouseOnTab to True and
    ''' returns False, and the page stays.
    ''' </summary>
    Public Shared Function DeleteTab(ByVal TabControl1 As TabControl, ByRef MouseOnTab As Boolean, ByRef RemoveIndex As Integer) As Boolean
        Dim dr As DialogResult = MessageBox.Show("You will not be able to recover after delete " + _
                                                  TabControl1.TabPages(TabControl1.SelectedIndex).Text + _
                                                 "tab." + vbCrLf + "Are you sure, you want to delete it?", "Confirm Delete Tab", MessageBoxButtons.YesNo, _
        MessageBoxIcon.Warning)
        If dr = Windows.Forms.DialogResult.Yes Then
            MouseOnTab = False
            ' RemoveIndex is the index before the removed page: with selected index 2 it becomes
            ' 1. Removing the first page gives -1.
            RemoveIndex = TabControl1.SelectedIndex - 1
            ' Mono: focus left in the removed page reselects it, and "New Tab" stays drawn over the account its Enter adds.
            TabControl1.Focus()
            ' The index is read again after Focus, so the page removed is the one selected at this
            ' moment.
            TabControl1.TabPages.RemoveAt(TabControl1.SelectedIndex)
            ' With 4 pages and page 2 removed, TabCount drops to 3 and index 2, the new last page,
            ' is selected, not the page that followed the removed one.
            TabControl1.SelectedIndex = TabControl1.TabCount - 1
            ' Hides every other page, so the newly selected page is not drawn under the page Mono
            ' entered.
            ShowSelectedPage(TabControl1)
            Return True
        Else
            MouseOnTab = True
            Return False
        End If

    End Function
    ''' <summary>
    ''' Mono raises a page's Enter partway through selecting it, and a page selected from there is
    ''' left under the entered one; this shows only the selected page.
    ''' </summary>
    Public Shared Sub ShowSelectedPage(ByVal TabControl1 As TabControl)
        ' Each page is visible only if it is the selected tab; when SelectedTab is Nothing, every
        ' page is hidden.
        For Each page As Control In TabControl1.TabPages : page.Visible = page Is TabControl1.SelectedTab : Next
    End Sub
    ''' <summary>
    ''' Opens the menu only for the right button. The cursor's screen position is converted to the
    ''' tab control's client coordinates because Show(control, point) places the menu relative to
    ''' that control. sender must be a TabControl, or DirectCast throws.
    ''' </summary>
    Public Shared Sub TabRight_Click(ByRef ContextMenuStrip1 As ContextMenuStrip, ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim tabctrl As TabControl = DirectCast(sender, TabControl)
            ContextMenuStrip1.Show(tabctrl, tabctrl.PointToClient(Control.MousePosition))
        End If
    End Sub
    ''' <summary>
    ''' Lays txtRename over the selected tab header, using the bounds left by tabControl1_DrawItem
    ''' or findRenameLocation. It acts only while the box is hidden, so a second call during a
    ''' rename does not overwrite what the user is typing. The Decimal values are narrowed to
    ''' integers for the point and size.
    ''' </summary>
    Public Shared Sub RenameTab(ByRef TabControl1 As TabControl, ByRef txtRename As TextBox, ByVal LWidth As Decimal, ByVal LHeight As Decimal, ByVal LocationX As Decimal, ByVal LocationY As Decimal)
        If txtRename.Visible = False Then
            ' The +1 undoes the -1 that findRenameLocation applies: a tab whose Left is 120 yields
            ' LocationX 119, and the box lands at 120.
            txtRename.Location = New Point(LocationX + 1, LocationY)
            txtRename.Size = New Point(LWidth, LHeight)
            txtRename.Visible = True
            txtRename.Text = TabControl1.TabPages(TabControl1.SelectedIndex).Text
            ' The box is focused and raised above the tab strip so keystrokes go to it and it is
            ' not hidden behind the header.
            txtRename.Focus()
            txtRename.BringToFront()

        End If
    End Sub
    ''' <summary>
    ''' Owner-draw handler for one tab header. The selected tab gets a bold font, a light-green fill
    ''' (both gradient colours are the same, so the fill is flat) and black text; other tabs get the
    ''' system Control colour and the item's ForeColor. The ByRef outputs receive the bounds of the
    ''' tab drawn here, so after a full paint they hold the last tab drawn, which need not be the
    ''' selected one.
    ''' </summary>
    Public Shared Sub tabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs, ByRef TabControl1 As TabControl, ByRef LocationX As Decimal, ByRef LWidth As Decimal, ByRef LHeight As Decimal)
        Dim TabFont As Font
        Dim FontBrush As Brush
        Dim Backgroundbrush As Brush
        If e.Index = TabControl1.SelectedIndex Then
            TabFont = New System.Drawing.Font(e.Font, FontStyle.Bold)
            Backgroundbrush = New System.Drawing.Drawing2D.LinearGradientBrush(e.Bounds, Color.LightGreen, Color.LightGreen, System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
            FontBrush = Brushes.Black
        Else
            TabFont = e.Font
            Backgroundbrush = New SolidBrush(Color.FromKnownColor(KnownColor.Control))
            FontBrush = New SolidBrush(e.ForeColor)
        End If
        Dim TabName As String = TabControl1.TabPages(e.Index).Text
        Dim StringF As System.Drawing.StringFormat = New StringFormat
        StringF.Alignment = StringAlignment.Center
        e.Graphics.FillRectangle(Backgroundbrush, e.Bounds)
        ' The text rectangle starts 4 pixels lower and is 4 pixels shorter: bounds of (0, 0, 80,
        ' 22) become (0, 4, 80, 18), so the centred name sits slightly low in the header.
        Dim shortF As RectangleF = New RectangleF(e.Bounds.X, e.Bounds.Y + 4, e.Bounds.Width, e.Bounds.Height - 4)
        e.Graphics.DrawString(TabName, TabFont, FontBrush, shortF, StringF)
        LocationX = e.Bounds.X
        LWidth = e.Bounds.Width
        LHeight = e.Bounds.Height
        ' Only objects created in this call are disposed. In the selected branch FontBrush is the
        ' shared Brushes.Black, and in the other branch TabFont is e.Font, which belongs to the
        ' event, so neither of those is disposed.
        StringF.Dispose()
        If e.Index = TabControl1.SelectedIndex Then
            TabFont.Dispose()
            Backgroundbrush.Dispose()
        Else
            Backgroundbrush.Dispose()
            FontBrush.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Shows one generic box for any rejected cell value; it does not name the row or column.
    ''' </summary>
    Public Shared Sub DataGridViewErrorMessage()

        MessageBox.Show("You have entered either invalid data or the value was too large / small.", "AccountsBook", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub
    ''' <summary>
    ''' Mono's Rows.Remove takes a row off a bound grid but leaves its item in the list; removing it
    ''' through the BindingSource, as .NET's Rows.Remove does, takes it off both.
    ''' </summary>
    Public Shared Sub RemoveRow(ByVal Datagrid As DataGridView, ByVal row As DataGridViewRow)
        ' The row's Index is used as the position in the BindingSource, which matches when the
        ' grid lists the source's items in order.
        If TypeOf Datagrid.DataSource Is BindingSource Then
            CType(Datagrid.DataSource, BindingSource).RemoveAt(row.Index)
        Else
            Datagrid.Rows.Remove(row)
        End If
    End Sub
    ''' <summary>
    ''' Shows the money cell being edited as a plain number (84.60 for the currency text of 84.60). Mono's
    ''' grid reads the edited text back without the currency style and refuses its sign, so a "C2" cell
    ''' could be neither left nor corrected in place. Outside edit mode the cells keep their format.
    ''' </summary>
    Public Shared Sub PlainAmountInEdit(ByVal Datagrid As DataGridView)
        ' Each call adds another handler, so it is meant to run once per grid. The handler acts
        ' only on the cell being edited whose style format is "C2" and whose value is numeric. For
        ' example, 84.6 becomes "84.60" and -12.5 becomes "-12.50", using the current culture's
        ' decimal separator.
        AddHandler Datagrid.CellFormatting, Sub(sender As Object, e As DataGridViewCellFormattingEventArgs)
                                                 If Datagrid.IsCurrentCellInEditMode AndAlso Datagrid.CurrentCellAddress = New Point(e.ColumnIndex, e.RowIndex) AndAlso e.CellStyle.Format = "C2" AndAlso IsNumeric(e.Value) Then
                                                     e.Value = CDec(e.Value).ToString("0.00")
                                                     ' Setting FormattingApplied keeps the grid from
                                                     ' applying the C2 format on top of the plain text.
                                                     e.FormattingApplied = True
                                                 End If
                                             End Sub
    End Sub
    ''' <summary>
    ''' After one confirmation it removes every selected row through RemoveRow. It returns True once
    ''' the user says Yes, and False on No or when nothing is selected; with nothing selected the
    ''' user is also asked to make a selection.
    ''' </summary>
    Public Shared Function deleteDatagrid(ByRef Datagrid As DataGridView, ByVal IsTracking As Boolean) As Boolean
        ' The two flags limit each cross-account warning to one box per call, however many
        ' matching rows are selected.
        Dim ShowCheckingMsg As Boolean = True
        Dim ShowTransferMsg As Boolean = True
        Dim bRowsSelected As Boolean = False
        For Each row As DataGridViewRow In Datagrid.SelectedRows
            bRowsSelected = True
            Exit For
        Next

        If (bRowsSelected) Then
            Dim result = MessageBox.Show("Are you sure, you want to delete?", _
                                           "Confirm Delete", _
                                           MessageBoxButtons.YesNo, _
                                           MessageBoxIcon.Warning)
            If (result = Windows.Forms.DialogResult.Yes) Then

                For Each row As DataGridViewRow In Datagrid.SelectedRows
                    Try
                        If IsTracking Then
                            If ShowCheckingMsg Then
                                ' Column 2 holds the category. When tracking, a Credit Card
                                ' Payment or Transfer row gets a reminder because the same
                                ' movement is also recorded in another account.
                                If Datagrid.Item(2, row.Index).Value = "Credit Card Payment" Then
                                    MessageBox.Show("You chose to delete Credit Card Payment row, please make sure you delete it from both accounts.", "Credit Card Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    ShowCheckingMsg = False
                                End If

                            End If
                            If ShowTransferMsg Then
                                If Datagrid.Item(2, row.Index).Value = "Transfer" Then
                                    MessageBox.Show("You chose to delete Transfer row, please make sure you delete it from both accounts.", "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    ShowTransferMsg = False
                                End If
                            End If

                        End If
                        ' The row is removed whether or not a warning was shown; the warnings only
                        ' inform. The Try means a failure on one row skips that row and goes on to
                        ' the rest.
                        RemoveRow(Datagrid, row)
                    Catch

                    End Try
                Next
                Return True

            End If
        Else
            MessageBox.Show("Please select rows to delete.", "Confirm Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return False
    End Function
    ''' <summary>
    ''' The total is reset first, so an empty list yields 0 rather than the caller's old value.
    ''' </summary>
    Public Shared Sub DataGridviewTotal(ByVal List As List(Of DataEntry), ByRef total As Decimal)
        total = 0
        For Each withdraw As DataEntry In List
            total = total + withdraw.Amount

        Next
    End Sub
    ''' <summary>
    ''' Sets Check on every entry in the list; any grid showing these entries is not refreshed here.
    ''' </summary>
    Public Shared Sub checkAllDataGridView(ByRef list As List(Of DataEntry))
        For Each entry As DataEntry In list
            entry.Check = True

        Next
    End Sub
    Public Shared Sub UnCheckAllDataGridView(ByRef list As List(Of DataEntry))
        For Each entry As DataEntry In list
            entry.Check = False

        Next
    End Sub
    ''' <summary>
    ''' Sums only checked entries: amounts 10 (checked), 5 (unchecked) and 2.5 (checked) give 12.5.
    ''' </summary>
    Public Shared Sub CalCheckItemOnly(ByRef List As List(Of DataEntry), ByRef CheckTotal As Decimal)
        CheckTotal = 0
        For Each dataentry As DataEntry In List
            If dataentry.Check Then
                CheckTotal = CheckTotal + dataentry.Amount

            End If
        Next
    End Sub
    ''' <summary>
    ''' Both fonts are built from the grid's own font in Regular style, so headers and cells share
    ''' one face and neither is bold.
    ''' </summary>
    Public Shared Sub SetupDataGridView(ByRef dataentry As DataGridView)
        With dataentry.ColumnHeadersDefaultCellStyle
            .Font = New Font(dataentry.Font, FontStyle.Regular)
        End With
        With dataentry.DefaultCellStyle
            .Font = New Font(dataentry.Font, FontStyle.Regular)
            .ForeColor = Color.Black
        End With
    End Sub
    ''' <summary>
    ''' Adds the typed text as a new item when it is not already listed. Contains uses Equals, so
    ''' "Food" and "food" are kept as separate items, and empty text is added once too.
    ''' </summary>
    Public Shared Sub AddItemsToCombobox(ByRef Combobox As ComboBox)
        If Not Combobox.Items.Contains(Combobox.Text) Then
            Combobox.Items.Add(Combobox.Text)
        End If
    End Sub
    ''' <summary>
    ''' The sum is built in a local and assigned once. FormatCurrency shows it in the current
    ''' culture: entries of 12.5 and 7.25 give 19.75 with the local currency sign.
    ''' </summary>
    Public Shared Sub CalTotalDataEntry(ByRef DataEntries As List(Of DataEntry), ByRef Total As Decimal, ByRef txtbox As TextBox)
        Dim tempTotal As Decimal = 0
        For Each dataentry As DataEntry In DataEntries
            tempTotal = tempTotal + dataentry.Amount
        Next
        Total = tempTotal
        txtbox.Text = FormatCurrency(Total)
    End Sub
    ''' <summary>
    ''' Same as CalTotalDataEntry, but only entries with Check set count toward the total.
    ''' </summary>
    Public Shared Sub CalculateCheckItems(ByRef dataEnties As List(Of DataEntry), ByRef Total As Decimal, ByRef txtbox As TextBox)
        Dim tempTotal As Decimal = 0
        For Each dataentry As DataEntry In dataEnties
            If dataentry.Check Then
                tempTotal = tempTotal + dataentry.Amount
            End If
        Next
        Total = tempTotal
        txtbox.Text = FormatCurrency(Total)

    End Sub
    ''' <summary>
    ''' Colours each row by the value in CellIndex: 0 and -3 turn red, 0.01 turns black. CDbl reads
    ''' an empty (Nothing) cell as 0, so that row turns red, but text that is not a number throws
    ''' and stops the loop, and the later rows keep their old colour.
    ''' </summary>
    Public Shared Sub ChangeColor(ByRef datagridview As DataGridView, ByVal CellIndex As Integer)

        For i As Integer = 0 To datagridview.Rows.Count - 1
            If CDbl(datagridview.Rows(i).Cells(CellIndex).Value) <= 0 Then

                datagridview.Rows(i).DefaultCellStyle.ForeColor = Color.Red

            Else
                datagridview.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True only for Yes. It asks the user to confirm changing an amount after the payment
    ''' has been made.
    ''' </summary>
    Public Shared Function Message() As Boolean
        Dim dr As DialogResult = MessageBox.Show("Your payment has been made, are you sure, you want to change the amount?", "Confirm Additonal Amount", MessageBoxButtons.YesNo, _
        MessageBoxIcon.Question)
        If dr = Windows.Forms.DialogResult.Yes Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Takes the selected tab's rectangle from GetTabRect, so unlike tabControl1_DrawItem it always
    ''' measures the selected tab. X is moved 1 pixel left, which RenameTab adds back.
    ''' </summary>
    Public Shared Sub findRenameLocation(ByRef LWidth As Decimal, ByRef LHeight As Decimal, ByRef LocationX As Decimal, ByRef Tabcontrol1 As TabControl)
        LocationX = Tabcontrol1.GetTabRect(Tabcontrol1.SelectedIndex).Left - 1

        LWidth = Tabcontrol1.GetTabRect(Tabcontrol1.SelectedIndex).Width

        LHeight = Tabcontrol1.GetTabRect(Tabcontrol1.SelectedIndex).Height


    End Sub
    ''' <summary>
    ''' Rebuilds the list from CategoryCollection and appends "Edit Categories" as the last item.
    ''' With no saved categories, the list holds only that item.
    ''' </summary>
    Public Shared Sub AddCategoryCollectionToComboBox(ByRef CBCategory As ComboBox)
        If My.Settings.CategoryCollection.Count > 0 Then
            CBCategory.Items.Clear()
            For i As Integer = 0 To My.Settings.CategoryCollection.Count - 1
                CBCategory.Items.Add(My.Settings.CategoryCollection(i))
            Next
            CBCategory.Items.Add("Edit Categories")
        Else
            CBCategory.Items.Clear()
            If CBCategory.Items.Count <= 0 Then
                CBCategory.Items.Add("Edit Categories")
            End If
           

        End If
    End Sub
    ''' <summary>
    ''' The list is cleared before the text is checked, so the command text is blanked before Mono
    ''' can match it against a rebuilt list.
    ''' </summary>
    Public Shared Sub AddDDescriptionCollectionToComboBox(ByRef CBDescription As ComboBox)
        CBDescription.Items.Clear()
        ' Mono selects the item matching the text when the list drops down, which would reopen the dialog.
        If CBDescription.Text = "Edit Descriptions" Then CBDescription.Text = ""
        ' Saved descriptions come first and the command item is appended after them, so Items(0)
        ' is the first saved description whenever the collection is not empty.
        If My.Settings.DDescriptionCollection.Count > 0 Then


            For i As Integer = 0 To My.Settings.DDescriptionCollection.Count - 1
                CBDescription.Items.Add(My.Settings.DDescriptionCollection(i))
            Next
            CBDescription.Items.Add("Edit Descriptions")
            ' A blank box is filled with the first description. With no saved descriptions, the
            ' text stays as it was, or blank if it was the command text.
            If CBDescription.Text = "" Then
                CBDescription.Text = CBDescription.Items(0)
            End If
        Else
            If CBDescription.Items.Count <= 0 Then
                CBDescription.Items.Add("Edit Descriptions")
            End If
            

        End If
    End Sub
    ''' <summary>
    ''' Same rebuild as AddDDescriptionCollectionToComboBox, but using WDescriptionCollection, and a
    ''' blank box is left blank instead of being given the first item.
    ''' </summary>
    Public Shared Sub AddWDescriptionCollectionToComboBox(ByRef CBDescription As ComboBox)
        CBDescription.Items.Clear()
        ' Mono selects the item matching the text when the list drops down, which would reopen the dialog.
        If CBDescription.Text = "Edit Descriptions" Then CBDescription.Text = ""
        If My.Settings.WDescriptionCollection.Count > 0 Then


            For i As Integer = 0 To My.Settings.WDescriptionCollection.Count - 1
                CBDescription.Items.Add(My.Settings.WDescriptionCollection(i))
            Next
            CBDescription.Items.Add("Edit Descriptions")
        Else
            If CBDescription.Items.Count <= 0 Then
                CBDescription.Items.Add("Edit Descriptions")
            End If
           
        End If
    End Sub
    ''' <summary>
    ''' Header cells get fixed text showing the row number from 1 (row 0 shows "1"). The numbers do
    ''' not follow later inserts, deletes or sorts, so this has to run again after those. A Nothing
    ''' grid is ignored.
    ''' </summary>
    Public Shared Sub AutoNumberRowsForGridView(ByRef dataGridView As DataGridView)
        Dim rowindex As Integer
        If Not (dataGridView Is Nothing) Then
            rowindex = 0
            ' A fixed 50-pixel header width gives room for the row numbers.
            dataGridView.RowHeadersWidth = 50
            Do While rowindex <= dataGridView.Rows.Count - 1
                dataGridView.Rows(rowindex).HeaderCell.Value = String.Format((rowindex + 1).ToString(), "0")
                rowindex = rowindex + 1


            Loop

        End If
    End Sub
    ''' <summary>
    ''' Sums every Goal's amount; an empty list gives 0.
    ''' </summary>
    Public Shared Sub CalculateTotalCategory(ByRef MonthlyCategory As List(Of Goal), ByRef tempTotalCategory As Decimal)
        tempTotalCategory = 0
        If MonthlyCategory.Count > 0 Then
            For Each Category As Goal In MonthlyCategory
                tempTotalCategory = tempTotalCategory + Category.Get_GoalAmount

            Next
        End If
    End Sub
    ''' <summary>
    ''' Adds each withdrawal's amount to the Goal with the same category. An entry with no match
    ''' starts a new Goal, unless its category is Transfer or Credit Card Payment, because those
    ''' move money between accounts. Existing Goal amounts are added to, not reset, so the same
    ''' entries passed twice count twice. Example: Groceries 40, Transfer 100 and Groceries 10 on an
    ''' empty list give one Goal, Groceries 50, and a total of 50.
    ''' </summary>
    Public Shared Sub AddMonthlyCategory(ByVal WithdrawDataeEnties As List(Of DataEntry), ByRef MonthlyCategory As List(Of Goal), ByRef temptotalCategory As Decimal, ByRef txtTotalSpending As TextBox)
        Dim update As Boolean = False
        If WithdrawDataeEnties.Count > 0 Then

            For Each DataEntry As DataEntry In WithdrawDataeEnties
                'Add the First Goal

                If MonthlyCategory.Count > 0 Then
                    For Each Goal As Goal In MonthlyCategory
                        ' The exclusion rule is not applied here, so a Transfer Goal already in
                        ' the list would still collect amounts.
                        If Goal.Get_Category = DataEntry.Category Then
                            Goal.Get_GoalAmount = Goal.Get_GoalAmount + DataEntry.Amount
                            update = True
                            Exit For
                        End If

                    Next
                    If update = False Then
                        If Not DataEntry.Category = "Transfer" And Not DataEntry.Category = "Credit Card Payment" Then
                            Dim Goal As New Goal()
                            Goal.Get_Category = DataEntry.Category
                            Goal.Get_GoalAmount = DataEntry.Amount
                            MonthlyCategory.Add(Goal)
                        End If

                    End If
                    ' The flag is reset so the next entry starts as unmatched.
                    update = False
                Else
                    If Not DataEntry.Category = "Transfer" And Not DataEntry.Category = "Credit Card Payment" Then
                        Dim Goal As New Goal()
                        Goal.Get_Category = DataEntry.Category
                        Goal.Get_GoalAmount = DataEntry.Amount
                        MonthlyCategory.Add(Goal)
                    End If
                End If


            Next
        End If
        ' The grand total is recomputed from all Goals, including amounts carried in from before
        ' this call, and written to the box in the current culture's currency format.
        CalculateTotalCategory(MonthlyCategory, temptotalCategory)
        txtTotalSpending.Text = FormatCurrency(temptotalCategory)
    End Sub
    ''' <summary>
    ''' Groups only checked entries, and unlike AddMonthlyCategory it does not leave out Transfer or
    ''' Credit Card Payment. When HistoryCategory is Nothing, a new list is created and handed back
    ''' through the ByRef parameter.
    ''' </summary>
    Public Shared Sub AddBeginningToNowCategory(ByVal WithdrawDataeEnties As List(Of DataEntry), ByRef HistoryCategory As List(Of Goal))
        Dim update As Boolean = False
        If WithdrawDataeEnties.Count > 0 Then
            For Each DataEntry As DataEntry In WithdrawDataeEnties

                If DataEntry.Check = True Then
                    If Not HistoryCategory Is Nothing Then
                        For Each Goal As Goal In HistoryCategory
                            If Goal.Get_Category = DataEntry.Category Then
                                Goal.Get_GoalAmount = Goal.Get_GoalAmount + DataEntry.Amount
                                update = True
                                Exit For
                            End If

                        Next
                        If update = False Then
                            Dim Goal As New Goal
                            Goal.Get_Category = DataEntry.Category
                            Goal.Get_GoalAmount = DataEntry.Amount
                            HistoryCategory.Add(Goal)

                        End If
                        update = False
                    Else
                        ' Once the list exists, later entries take the matching branch above
                        ' because it is no longer Nothing.
                        HistoryCategory = New List(Of Goal)
                        Dim Goal As New Goal
                        Goal.Get_Category = DataEntry.Category
                        Goal.Get_GoalAmount = DataEntry.Amount
                        HistoryCategory.Add(Goal)

                    End If

                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the single series on each call. BarViews selects a flat red column chart; otherwise
    ''' a 3D pie is drawn in a chart area at fixed position values (in percent of the chart's size),
    ''' leaving the rest of the chart for the legend. Any exception, such as a chart without a
    ''' ChartArea or Legend, is swallowed and the chart is left partly built.
    ''' </summary>
    Public Shared Sub SetCategoryChart(ByRef CategoryChart As System.Windows.Forms.DataVisualization.Charting.Chart, ByRef MonthlyCategory As List(Of Goal), ByVal TotalAmount As Decimal)
        Try
            Dim Position As Integer = -1


            CategoryChart.Series.Clear()
            If My.Settings.BarViews Then
                CategoryChart.ChartAreas(0).Area3DStyle.Enable3D = False
                CategoryChart.Series.Add("Series1")
                CategoryChart.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
                CategoryChart.Series(0).BackGradientStyle = DataVisualization.Charting.GradientStyle.VerticalCenter
                CategoryChart.Series(0).BorderColor = Color.Red
                CategoryChart.Series(0).Color = Color.Red
                CategoryChart.Legends(0).Position.Auto = True
                CategoryChart.ChartAreas(0).Position.Auto = True
                ' The Y axis shows whole numbers, with a currency sign only when the Currency
                ' setting is on.
                If My.Settings.Currency = False Then
                    CategoryChart.ChartAreas(0).AxisY.LabelStyle.Format = "N0"
                Else
                    CategoryChart.ChartAreas(0).AxisY.LabelStyle.Format = "C0"
                End If
               

            Else
                CategoryChart.ChartAreas(0).Area3DStyle.Enable3D = True
                CategoryChart.Series.Add("Series1")
                CategoryChart.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Pie
                CategoryChart.ChartAreas(0).Position.Auto = True
                CategoryChart.ChartAreas(0).Position.Height = 94
                CategoryChart.ChartAreas(0).Position.Width = 30
                CategoryChart.ChartAreas(0).Position.X = 3
                CategoryChart.ChartAreas(0).Position.Y = 3
            End If

               

            If MonthlyCategory.Count > 0 Then
                For Each Category As Goal In MonthlyCategory
                    ' Position tracks the index of the point just added, so the tooltip and labels
                    ' below go to that point.
                    Position = Position + 1
                    ' X is 0 for every point, so points are placed in list order and named by
                    ' AxisLabel, not by an X value.
                    CategoryChart.Series(0).Points.AddXY(0, Category.Get_GoalAmount)
                    Dim Share As Decimal = 0
                    If TotalAmount <> 0 Then Share = Category.Get_GoalAmount / TotalAmount
                    If My.Settings.Currency Then
                        ' The share is the amount divided by TotalAmount, so 50 of 200 gives 0.25,
                        ' shown as 25 percent. With TotalAmount 0 the share is shown as 0 percent.
                        CategoryChart.Series(0).Points(Position).ToolTip = Category.Get_Category & "   " & FormatCurrency(Category.Get_GoalAmount) _
                                                                          & "  ( " & FormatPercent(Share) & " )"
                    Else
                        ' Without the Currency setting, amounts use FormatNumber, so the tooltip
                        ' shows the amount without a currency sign.
                        CategoryChart.Series(0).Points(Position).ToolTip = Category.Get_Category & "   " & FormatNumber(Category.Get_GoalAmount) _
                                                         & "  ( " & FormatPercent(Share) & " )"
                    End If
                                                                   
                    If My.Settings.BarViews Then
                        CategoryChart.Series(0).Points(Position).AxisLabel = Category.Get_Category
                        CategoryChart.Series(0).Points(Position).LabelToolTip = Category.Get_Category
                        ' An interval of 1 makes the axis show every category label instead of
                        ' skipping some when space is short.
                        CategoryChart.ChartAreas(0).AxisX.Interval = 1
                    Else
                        If My.Settings.Currency Then
                            ' A pie has no category axis, so each slice's legend entry carries its
                            ' category, amount and share, for example "Groceries" with its amount
                            ' and "25%".
                            CategoryChart.Series(0).Points(Position).LegendText = Category.Get_Category & " " & FormatCurrency(Category.Get_GoalAmount) _
                                                                & " " & FormatPercent(Share)
                        Else
                            CategoryChart.Series(0).Points(Position).LegendText = Category.Get_Category & " " & FormatNumber(Category.Get_GoalAmount) _
                                                                & " " & FormatPercent(Share)
                        End If
                 
                    End If
                Next
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' In bar view the series legend reads "Spending". In pie view nothing changes, since each
    ''' slice has its own LegendText.
    ''' </summary>
    Public Shared Sub RenameSeries(ByVal cbcategoryview As ComboBox, ByRef categoryChart As DataVisualization.Charting.Chart)
        If My.Settings.BarViews Then
            If cbcategoryview.SelectedIndex = 0 Then
                categoryChart.Series(0).LegendText = "Spending"
            Else
                categoryChart.Series(0).LegendText = "Spending"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Refills two existing series from HistoryQueue, one point per item in list order: series 1
    ''' takes Amount and series 0 takes DepositAmount. A Nothing list leaves the chart as it was.
    ''' The chart must already have at least two series.
    ''' </summary>
    Public Shared Sub SetHistoryChart(ByRef HistoryQueue As List(Of Queue), ByRef HistoryChart1 As DataVisualization.Charting.Chart)
        If Not HistoryQueue Is Nothing Then
            Dim monthSelected As String
            Dim Year As String
            Dim TempYear As String
            Dim position As Integer = -1
            HistoryChart1.Series(0).Points.Clear()
            HistoryChart1.Series(1).Points.Clear()
            For Each Queue As Queue In HistoryQueue
                position = position + 1
                HistoryChart1.Series(1).Points.AddXY(0, HistoryQueue(position).Amount)
                HistoryChart1.Series(0).Points.AddXY(0, HistoryQueue(position).DepositAmount)
                ' Builds the axis label from WithdrawDate as a three-letter month name followed by
                ' the year, for example month 3 gives "Mar" plus a space and the year.
                If HistoryQueue(position).WithdrawDate.Month = 1 Then
                    monthSelected = "Jan"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 2 Then
                    monthSelected = "Feb"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 3 Then
                    monthSelected = "Mar"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 4 Then
                    monthSelected = "Apr"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 5 Then
                    monthSelected = "May"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 6 Then
                    monthSelected = "Jun"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 7 Then
                    monthSelected = "Jul"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 8 Then
                    monthSelected = "Aug"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 9 Then
                    monthSelected = "Sep"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 10 Then
                    monthSelected = "Oct"
                ElseIf HistoryQueue(position).WithdrawDate.Month = 11 Then
                    monthSelected = "Nov"

                ElseIf HistoryQueue(position).WithdrawDate.Month = 12 Then
                    monthSelected = "Dec"

                End If
                Year = HistoryQueue(position).WithdrawDate.Year
                TempYear = monthSelected & " " & Year


                ' The label is set only on series 0's point; both series share the X positions,
                ' since each point is added with X 0 in the same order.
                HistoryChart1.Series(0).Points(position).AxisLabel = TempYear
                HistoryChart1.Series(0).Points(position).AxisLabel = TempYear
                ' "#VAL{N}" and "#VAL{C}" are chart keywords that show the point's Y value in
                ' number or currency format. They are set on every pass, and the last pass gives
                ' the same result.
                If My.Settings.Currency = False Then
                    HistoryChart1.ChartAreas(0).AxisY.LabelStyle.Format = "N0"
                    HistoryChart1.Series(0).ToolTip = "#VAL{N}"
                    HistoryChart1.Series(1).ToolTip = "#VAL{N}"

                Else
                    HistoryChart1.ChartAreas(0).AxisY.LabelStyle.Format = "C0"
                    HistoryChart1.Series(0).ToolTip = "#VAL{C}"
                    HistoryChart1.Series(1).ToolTip = "#VAL{C}"
                End If
              
            Next
        End If
    End Sub
    ''' <summary>
    ''' Recalculates each Goal from scratch: the amount is zeroed, then every entry in the checking
    ''' withdrawal lists, the saving withdrawal lists and the credit-card entry lists with the same
    ''' category is added. A Goal whose category appears nowhere ends at 0. The work grows with the
    ''' number of Goals times the total number of entries.
    ''' </summary>
    Public Shared Sub GetDataFromCheckingSavingCreditCard(ByRef goalsetuplist As List(Of Goal), ByVal FreeCheckingUserControl As List(Of FreeCheckingUserControl), ByVal SavingUserControl As List(Of RegularSavingUserControl), ByVal CreditUserControl As List(Of CCardUserControl))
        If Not goalsetuplist Is Nothing Then
            For Each goal As Goal In goalsetuplist
                goal.Get_GoalAmount = 0
                If FreeCheckingUserControl.Count > 0 Then
                    For i As Integer = 0 To FreeCheckingUserControl.Count - 1
                        For Each dataentry As DataEntry In FreeCheckingUserControl(i).WithdrawDataeEnties
                            If goal.Get_Category = dataentry.Category Then
                                goal.Get_GoalAmount = goal.Get_GoalAmount + dataentry.Amount
                            End If
                        Next
                    Next
                End If
                If SavingUserControl.Count > 0 Then
                    For i As Integer = 0 To SavingUserControl.Count - 1
                        For Each dataentry As DataEntry In SavingUserControl(i).WithdrawList
                            If goal.Get_Category = dataentry.Category Then
                                goal.Get_GoalAmount = goal.Get_GoalAmount + dataentry.Amount
                            End If
                        Next
                    Next


                End If
                If CreditUserControl.Count > 0 Then
                    For i As Integer = 0 To CreditUserControl.Count - 1
                        For Each dataentry As DataEntry In CreditUserControl(i).DataEnties
                            If goal.Get_Category = dataentry.Category Then
                                goal.Get_GoalAmount = goal.Get_GoalAmount + dataentry.Amount
                            End If
                        Next
                    Next


                End If

            Next

        End If
    End Sub
    ''' <summary>
    ''' Column 2 must be a combo-box column, or the conversion fails and the Catch ends the method
    ''' silently. Saved categories are added first, then any category an entry still uses that is
    ''' missing, so a cell is never given a value outside the column's Items list, which the grid
    ''' would reject.
    ''' </summary>
    Public Shared Sub AdditemDatagridComobox(ByVal DataView As DataGridView, ByRef DataEnties As List(Of DataEntry))
        Try
            Dim CCategory As DataGridViewComboBoxColumn = DataView.Columns(2)
            For i As Integer = 0 To My.Settings.CategoryCollection.Count - 1

                If Not CCategory.Items.Contains(My.Settings.CategoryCollection(i)) Then
                    CCategory.Items.Add(My.Settings.CategoryCollection(i))
                End If

            Next

            ' The entry grids show no new-row line, so every row is filled. Row i is taken to
            ' match DataEnties(i).
            For i As Integer = 0 To DataView.Rows.Count - 1
                ' If DataEnties is shorter than the grid, the index error is caught and the
                ' remaining rows are left unset.
                If Not CCategory.Items.Contains(DataEnties(i).Category) Then
                    CCategory.Items.Add(DataEnties(i).Category)
                End If
                DataView.Item(2, i).Value = DataEnties(i).Category
            Next

        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Works in the opposite direction from AdditemDatagridComobox: after topping up the column's
    ''' items, it copies each row's column 2 value back into the Category of the entry at the same
    ''' index.
    ''' </summary>
    Public Shared Sub ReAddCategoryToList(ByRef DataView As DataGridView, ByRef DataEnties As List(Of DataEntry))
        Try

            Dim CCategory As DataGridViewComboBoxColumn = DataView.Columns(2)
            For i As Integer = 0 To My.Settings.CategoryCollection.Count - 1

                If Not CCategory.Items.Contains(My.Settings.CategoryCollection(i)) Then
                    CCategory.Items.Add(My.Settings.CategoryCollection(i))
                End If

            Next

            For i As Integer = 0 To DataView.Rows.Count - 1

                DataEnties(i).Category = DataView(2, i).Value

            Next
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' KeyPress handler that predicts the text the key would produce, selects the first item
    ''' starting with it (FindString ignores case) and highlights the completed part. Example: with
    ''' items Groceries and Gas, text "G" and key 'r' give "Gr", which selects Groceries with the
    ''' caret after "Gr" and "oceries" highlighted; typing 'o' next uses the text before the
    ''' selection, giving "Gro".
    ''' </summary>
    Public Shared Sub AutoComplete(ByRef cb As System.Windows.Forms.ComboBox, ByVal e As System.Windows.Forms.KeyPressEventArgs, Optional ByVal blnLimitToList As Boolean = False)
        Dim iSelectIndex As Integer = -1
        Dim strFind As String
        'Handle pressing the Backspace
        If e.KeyChar = Chr(8) Then
            ' A backspace at position 0 or 1 clears the whole box and leaves the key unhandled.
            If cb.SelectionStart <= 1 Then
                cb.Text = ""
                Exit Sub
            End If

            If cb.SelectionLength = 0 Then
                strFind = cb.Text.Substring(0, cb.Text.Length - 1)
            Else
                ' With a highlighted completion, backspace keeps the text before the selection
                ' minus one character: after "Gr|oceries", the search is for "G".
                strFind = cb.Text.Substring(0, cb.SelectionStart - 1)
            End If

        Else
            If cb.SelectionLength = 0 Then
                strFind = cb.Text & e.KeyChar
            Else
                strFind = cb.Text.Substring(0, cb.SelectionStart) & e.KeyChar
            End If
        End If

        iSelectIndex = cb.FindString(strFind)

        If iSelectIndex <> -1 Then
            ' When the item is already selected, setting SelectedIndex again would not put back
            ' the item's full text after the user has edited it, so the text is set directly.
            If cb.SelectedIndex = iSelectIndex Then cb.Text = cb.GetItemText(cb.Items(iSelectIndex)) Else cb.SelectedIndex = iSelectIndex
            cb.SelectionStart = strFind.Length
            ' The length asked for reaches past the end of the text; the box clamps it, so the
            ' whole rest after the typed prefix is highlighted.
            cb.SelectionLength = cb.Text.Length
            ' Marking the key handled stops it from being inserted a second time, since the text
            ' already includes it.
            e.Handled = True
        Else
            ' With no match, limit-to-list swallows the key; otherwise the key is typed normally.
            If blnLimitToList = True Then
                ' No Partial string match found
                e.Handled = True
            Else
                e.Handled = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' Appends 37 default category names without clearing the list, so calling it on a filled list
    ''' adds duplicates. Transfer and Credit Card Payment are among them, and other routines here
    ''' treat those two specially.
    ''' </summary>
    Public Shared Sub AddCategoryToList(ByRef tempCal As List(Of String))

        tempCal.Add("Alcohol & Bars")
        tempCal.Add("Auto Insurance")
        tempCal.Add("Auto Payment")
        tempCal.Add("Book & Supplies")
        tempCal.Add("Cash & ATM")
        tempCal.Add("Clothing")
        tempCal.Add("Coffee Shops")
        tempCal.Add("Credit Adjustments")
        tempCal.Add("Credit Card Payment")
        tempCal.Add("Electronics & Software")
        tempCal.Add("Fast Food")
        tempCal.Add("Fees & Service Charges")
        tempCal.Add("Gas & Fuel")
        tempCal.Add("Gift & Donations")
        tempCal.Add("Groceries")
        tempCal.Add("Hotel")
        tempCal.Add("Home Phone")
        tempCal.Add("Home Supplies")
        tempCal.Add("Income")
        tempCal.Add("Interest Income")
        tempCal.Add("Internet")
        tempCal.Add("Kids")
        tempCal.Add("Life Insurance")
        tempCal.Add("Mobile Phone")
        tempCal.Add("Mortgage & Rent")
        tempCal.Add("Movies & DVDs")
        tempCal.Add("PayCheck")
        tempCal.Add("Personal Care")
        tempCal.Add("Pets")
        tempCal.Add("Rental Car & Taxi")
        tempCal.Add("Restaurants")
        tempCal.Add("Student Loan")
        tempCal.Add("Television")
        tempCal.Add("Tuition")
        tempCal.Add("Transfer")
        tempCal.Add("Utilities & Natural Gas")
        tempCal.Add("Uncategorized")

    End Sub
    ''' <summary>
    ''' Adjusts the running totals after a grid edit. DataList's entry is compared with the edited
    ''' value in TaxEdit. The entry's year picks the bucket: the current year or later goes to
    ''' WithdrawTax or TillNowAmount, earlier years go to LastYeartax or LastYearTillAmount. Equal
    ''' values change nothing.
    ''' </summary>
    Public Shared Sub TaxCalculation(ByRef tempColumnIndex As Integer, ByRef temprowindex As Integer, ByVal TaxEdit As Decimal, ByRef WithdrawTax As Decimal, ByVal OriginalDate As Date, ByRef LastYeartax As Decimal, ByRef DataList As List(Of DataEntry), ByVal IsWithdraw As Boolean, ByRef TillNowAmount As Decimal, ByRef LastYearTillAmount As Decimal)

        ' For a withdrawal, lowering the tax from 10 to 7 gives a difference of 3, which is added
        ' to the tax total. Raising it subtracts the difference, and a deposit does the opposite
        ' in both cases.
        If tempColumnIndex = 5 Then ' change Tax
            If temprowindex >= 0 Then
                Dim MinusAmount As Decimal = 0
                If DataList(temprowindex).Dates.Year >= Now.Year Then
                    If DataList(temprowindex).Tax > TaxEdit Then
                        MinusAmount = DataList(temprowindex).Tax - TaxEdit
                        If IsWithdraw Then
                            WithdrawTax = WithdrawTax + MinusAmount
                        Else
                            WithdrawTax = WithdrawTax - MinusAmount
                        End If

                    ElseIf DataList(temprowindex).Tax < TaxEdit Then
                        MinusAmount = TaxEdit - DataList(temprowindex).Tax
                        If IsWithdraw Then
                            WithdrawTax = WithdrawTax - MinusAmount
                        Else
                            WithdrawTax = WithdrawTax + MinusAmount
                        End If
                    End If
                Else

                    If DataList(temprowindex).Tax > TaxEdit Then
                        MinusAmount = DataList(temprowindex).Tax - TaxEdit
                        If IsWithdraw Then
                            LastYeartax = LastYeartax + MinusAmount
                        Else
                            LastYeartax = LastYeartax - MinusAmount
                        End If

                    ElseIf DataList(temprowindex).Tax < TaxEdit Then
                        MinusAmount = TaxEdit - DataList(temprowindex).Tax
                        If IsWithdraw Then
                            LastYeartax = LastYeartax - MinusAmount
                        Else
                            LastYeartax = LastYeartax + MinusAmount
                        End If
                    End If
                End If


             
            End If
        ElseIf tempColumnIndex = 6 Then
            If temprowindex >= 0 Then
                Dim MinusAmount As Decimal = 0
                If DataList(temprowindex).Amount > TaxEdit Then
                    MinusAmount = DataList(temprowindex).Amount - TaxEdit
                    If DataList(temprowindex).Dates.Year >= Now.Year Then
                        TillNowAmount = TillNowAmount + MinusAmount
                    Else
                        LastYearTillAmount = LastYearTillAmount + MinusAmount
                    End If
                ElseIf DataList(temprowindex).Amount < TaxEdit Then
                    MinusAmount = TaxEdit - DataList(temprowindex).Amount
                    If DataList(temprowindex).Dates.Year >= Now.Year Then
                        TillNowAmount = TillNowAmount - MinusAmount
                    Else
                        LastYearTillAmount = LastYearTillAmount - MinusAmount
                    End If

                End If
              
            End If
        ElseIf tempColumnIndex = 1 Then
            If OriginalDate.Year < Now.Year And DataList(temprowindex).Dates.Year >= Now.Year Then
                If IsWithdraw Then
                    WithdrawTax = WithdrawTax + DataList(temprowindex).Tax
                    LastYeartax = LastYeartax - DataList(temprowindex).Tax
                    TillNowAmount = TillNowAmount + DataList(temprowindex).Amount
                    LastYearTillAmount = LastYearTillAmount - DataList(temprowindex).Amount

                Else
                    WithdrawTax = WithdrawTax + DataList(temprowindex).Tax
                    LastYeartax = LastYeartax - DataList(temprowindex).Tax
                    TillNowAmount = TillNowAmount + DataList(temprowindex).Amount
                    LastYearTillAmount = LastYearTillAmount - DataList(temprowindex).Amount

                End If
            ElseIf OriginalDate.Year >= Now.Year And DataList(temprowindex).Dates.Year < Now.Year Then


                If IsWithdraw Then
                    LastYeartax = LastYeartax + DataList(temprowindex).Tax
                    WithdrawTax = WithdrawTax - DataList(temprowindex).Tax
                    LastYearTillAmount = LastYearTillAmount + DataList(temprowindex).Amount
                    TillNowAmount = TillNowAmount - DataList(temprowindex).Amount
                Else
                    LastYeartax = LastYeartax + DataList(temprowindex).Tax
                    WithdrawTax = WithdrawTax - DataList(temprowindex).Tax
                    LastYearTillAmount = LastYearTillAmount + DataList(temprowindex).Amount
                    TillNowAmount = TillNowAmount - DataList(temprowindex).Amount

                End If
            End If
        End If
        ' Both indices are reset to -1 so a repeated call without a new edit matches no column and
        ' changes nothing.
        tempColumnIndex = -1
        temprowindex = -1
    End Sub
    ''' <summary>
    ''' Adds the new row's tax to this year's or the earlier-year total, based on the picker's date.
    ''' A blank tax box counts as 0, and text that is not a number throws on conversion. Example:
    ''' tax "3.50" on a date in an earlier year adds 3.50 to LastYearTax.
    ''' </summary>
    Public Shared Sub AddTax(ByRef withdrawtax As Decimal, ByRef LastYearTax As Decimal, ByVal txtTax As TextBox, ByVal txtDate As DateTimePicker)
        Dim tempTax As Decimal = 0
        Dim Date1 As Date

        Date1 = txtDate.Text
        If Not txtTax.Text = "" Then
            tempTax = txtTax.Text
        End If
        If Date1.Year >= Now.Year Then
            withdrawtax = withdrawtax + tempTax
        Else
            LastYearTax = LastYearTax + tempTax
        End If

    End Sub
    ''' <summary>
    ''' Adds the tax and amount of each selected row to the matching year's totals, skipping
    ''' Transfer rows. Credit-card grids read tax and amount from columns 4 and 5, other grids from
    ''' 5 and 6. A row whose cells fail to convert is skipped by the Try and the rest are still
    ''' counted.
    ''' </summary>
    Public Shared Sub SubtractTax(ByRef Tax1 As Decimal, ByRef LastYearTax As Decimal, ByRef TotalAmount As Decimal, ByRef lastYearAmount As Decimal, ByVal DataGrid As DataGridView, ByVal IsCreditCard As Boolean)
        For Each row As DataGridViewRow In DataGrid.SelectedRows
            Try
                If DataGrid.Rows(row.Index).Cells(2).Value <> "Transfer" Then
                    Dim temptax As Decimal = 0
                    Dim tempAmount As Decimal = 0
                    Dim TempDate As Date = CDate(DataGrid.Rows(row.Index).Cells(1).Value)

                    If IsCreditCard Then
                        temptax = DataGrid.Rows(row.Index).Cells(4).Value
                        tempAmount = DataGrid.Rows(row.Index).Cells(5).Value

                    Else
                        temptax = DataGrid.Rows(row.Index).Cells(5).Value
                        tempAmount = DataGrid.Rows(row.Index).Cells(6).Value
                    End If

                    If TempDate.Year >= Now.Year Then
                        Tax1 = Tax1 + temptax
                        TotalAmount = TotalAmount + tempAmount
                    Else
                        LastYearTax = LastYearTax + temptax
                        lastYearAmount = lastYearAmount + tempAmount
                    End If
                End If


               

            Catch

            End Try
        Next
    End Sub
    ''' <summary>
    ''' When Load is True, it applies the saved state without changing it; when False, it toggles
    ''' the panel and saves the new state. A ShowPanel of False means the right panel is shown and
    ''' the left panel docks left; True means it is hidden and the left panel fills the form. The
    ''' button image switches to match the state.
    ''' </summary>
    Public Shared Sub ShowNHideRightPanel(ByVal Load As Boolean, ByVal RightPanel As Panel, ByVal LeftPanel As Panel, ByVal btnShowNHide As Button)
        If Not My.Settings.ShowPanel Then
            If Load Then
                RightPanel.Show()
                LeftPanel.Dock = DockStyle.Left
                btnShowNHide.Image = My.Resources._1297742356_arrow_right
            Else
                RightPanel.Hide()
                LeftPanel.Dock = DockStyle.Fill
                btnShowNHide.Image = My.Resources._1297742599_arrow_left
                My.Settings.ShowPanel = True
                My.Settings.Save()

            End If
        ElseIf My.Settings.ShowPanel Then
            If Load Then
                RightPanel.Hide()
                LeftPanel.Dock = DockStyle.Fill

                btnShowNHide.Image = My.Resources._1297742599_arrow_left
            Else


                RightPanel.Show()
                LeftPanel.Dock = DockStyle.Left

                btnShowNHide.Image = My.Resources._1297742356_arrow_right
                My.Settings.ShowPanel = False
                My.Settings.Save()
            End If

        End If
    End Sub
    ''' <summary>
    ''' On Yes, it hands the vendor's web address to Process.Start, which opens it in the default
    ''' browser.
    ''' </summary>
    Public Shared Sub UpgradeFullVersion()
        Dim w As DialogResult
        w = MessageBox.Show("You are using the lite version, please buy the full version to use multiple accounts and avoid pop-up to vendor.example.", "Upgrade Now", MessageBoxButtons.YesNo)
        If w = Windows.Forms.DialogResult.Yes Then
            Process.Start("http://vendor.example")
        End If
    End Sub

End Class
