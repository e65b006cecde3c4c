''' <summary>
''' A Windows form for setting a spending goal per category and comparing each goal with spending
''' gathered from checking, saving and credit card user controls. GoalSetupList holds the Goal
''' objects and is bound to the grid through GoalBindingSource.
''' AllFunction.GetDataFromCheckingSavingCreditCard merges the controls' data into that list.
''' DisplayTotal then sums it through SumAddTotal into the three total boxes and redraws the chart.
''' AlertMe compares the remaining total with AlertAmount. The Currency setting switches grid,
''' boxes, chart and report between currency and plain-number formatting.
''' </summary>
Public Class GoalSetup
    ''' <summary>
    ''' These three lists start empty and nothing in this class adds to them. They are only handed
    ''' on, with GoalSetupList, to AllFunction.GetDataFromCheckingSavingCreditCard.
    ''' </summary>
    Public FreeCheckinguserControl As New List(Of FreeCheckingUserControl)
    Public SavingUserControl As New List(Of RegularSavingUserControl)
    Public CreditUserControl As New List(Of CCardUserControl)
    ''' <summary>
    ''' Each entry added here has a category not already in the list, because AddGoalEntry checks
    ''' CheckIfCategoryExist first. The same list feeds the grid, the chart, the totals and the
    ''' printed report.
    ''' </summary>
    Public GoalSetupList As New List(Of Goal)
    ''' <summary>
    ''' Holds the most recently added Goal; it is replaced on every successful entry.
    ''' </summary>
    Dim d As New Goal
    ''' <summary>
    ''' TotalGoal, TotalSetGoal and TotalRemain are reset and recomputed from the whole list by
    ''' SumAddTotal, so they never accumulate across calls.
    ''' </summary>
    Dim TotalGoal As Decimal = 0
    Dim TotalSetGoal As Decimal = 0
    Dim TotalRemain As Decimal = 0
    Dim amount As Decimal = 0
    ''' <summary>
    ''' Threshold for AlertMe; it is passed to Validator together with txtAlertAmount on every text
    ''' change and when the box loses focus.
    ''' </summary>
    Public AlertAmount As Decimal = 0

    Private Sub GoalSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowsDate()
        ' The saved Alert setting picks which of the two radio buttons starts checked. Their
        ' CheckedChanged handlers then write the setting back.
        AllFunction.PlainAmountInEdit(GoalDataGridView)

        If My.Settings.Alert = True Then
            RadAlert.Checked = True
        Else
            RadNoAlert.Checked = True
        End If


        AllFunction.AddCategoryCollectionToComboBox(CBCategory)
        GetDataFromCheckingSavingCreditCard()
        ' Clearing DataSource before reassigning it makes the binding source reread the list. A
        ' plain List(Of T) raises no change notifications of its own.
        GoalBindingSource.DataSource = Nothing
        GoalBindingSource.DataSource = GoalSetupList
        AllFunction.AutoNumberRowsForGridView(GoalDataGridView)
        ' AlertMe must run after GetDataFromCheckingSavingCreditCard, which sets TotalRemain through
        ' DisplayTotal (before that it would still be zero), and after Showall fills the alert amount.
        Showall()
        AlertMe()
        ChangeCurrency()
    End Sub
    Public Sub ShowsDate()
        ' Month and year are read from separate calls to Now. For example, month 3 produces "Mar"
        ' followed by a space and the current year.
        Dim CheckMonth As Integer = Month(Now()).ToString

        If CheckMonth = 1 Then
            lbdate.Text = "Jan" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 2 Then
            lbdate.Text = "Feb" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 3 Then
            lbdate.Text = "Mar" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 4 Then
            lbdate.Text = "Apr" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 5 Then
            lbdate.Text = "May" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 6 Then
            lbdate.Text = "Jun" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 7 Then
            lbdate.Text = "Jul" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 8 Then
            lbdate.Text = "Aug" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 9 Then
            lbdate.Text = "Sep" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 10 Then
            lbdate.Text = "Oct" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 11 Then
            lbdate.Text = "Nov" + " " + Year(Now()).ToString
        ElseIf CheckMonth = 12 Then
            lbdate.Text = "Dec" + " " + Year(Now()).ToString
        End If
    End Sub
    ''' <summary>
    ''' A blank category stops everything with a message. Otherwise the entry is added, totals are
    ''' recomputed and spending is merged in again, so a new category picks up its spending at once.
    ''' </summary>
    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click

        If (CBCategory.Text <> "") Then
            AddGoalEntry()
            DisplayTotal()
            GetDataFromCheckingSavingCreditCard()
            AllFunction.AutoNumberRowsForGridView(GoalDataGridView)
        Else
            MessageBox.Show("Please choose a category. Category cannot be left blank.", "Setup Goals", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Turns scrolling back on and shows AlertAmount in the box, in currency form or, when the
    ''' Currency setting is off, as a plain two-decimal number.
    ''' </summary>
    Public Sub Showall()
        AutoScroll = True
        AllFunction.AutoNumberRowsForGridView(GoalDataGridView)
        txtAlertAmount.Text = FormatCurrency(AlertAmount, 2)
        If My.Settings.Currency = False Then
            txtAlertAmount.Text = FormatNumber(AlertAmount, 2)
        End If
    End Sub
    ''' <summary>
    ''' Three checks run in order: the amount is not blank, it is not zero, and the category is not
    ''' already listed. Each failure shows its own message and adds nothing. Text that CDec cannot
    ''' convert falls into the Catch and shows only "Error".
    ''' </summary>
    Private Sub AddGoalEntry()
        Try
            If txtAmount.Text <> "" Then
                If CDec(txtAmount.Text) <> 0 Then

                    If CheckIfCategoryExist() = False Then

                        d = New Goal(Nothing, CBCategory.Text, Nothing, CDec(txtAmount.Text), Nothing)
                        GoalSetupList.Add(d)
                        GoalBindingSource.DataSource = Nothing
                        GoalBindingSource.DataSource = GoalSetupList
                        ' Scrolls the grid so the row just appended at the end is visible.
                        GoalDataGridView.FirstDisplayedScrollingRowIndex = GoalDataGridView.RowCount - 1
                        txtAmount.Text = ""
                    Else

                        MessageBox.Show("Please choose a different category. The category you chose already existed", "Category", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    MessageBox.Show("Please enter an amount greather than zero.", "Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("The amount cannot be left blank.", "Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox("Error")
        End Try
    End Sub

    ''' <summary>
    ''' A linear scan comparing each Goal's category with the combo box text. An empty list returns
    ''' False without looping.
    ''' </summary>
    Private Function CheckIfCategoryExist() As Boolean
        If GoalSetupList.Count > 0 Then
            For Each g As Goal In GoalSetupList
                If g.Get_Category = CBCategory.Text Then
                    Return True
                End If
            Next
            Return False
        Else
            Return False
        End If
    End Function
    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        ' Key presses in the amount box are filtered by Validator before they reach the text.
        Validator.textBoxKeyPress(txtAmount, e)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' After the grid deletion, totals and the chart are refreshed and rows renumbered so they
        ' stay in sequence.
        AllFunction.deleteDatagrid(GoalDataGridView, False)
        DisplayTotal()
        AllFunction.AutoNumberRowsForGridView(GoalDataGridView)
    End Sub



    ' Mono shrinks an inactive section to a strip (WindowState Normal), scrolls it there to its focused
    ' control and kept that scroll when it was maximized again; so Budgets scroll only while maximized
    ' (Showall turns it back on when they are activated).
    Private Sub GoalSetup_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If WindowState = FormWindowState.Normal Then AutoScroll = False
    End Sub

    Private Sub CBCategory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBCategory.Click
        ' Reloads the category items each time the box is clicked, so categories edited elsewhere
        ' appear.
        AllFunction.AddCategoryCollectionToComboBox(CBCategory)

    End Sub
    ''' <summary>
    ''' Each Goal's remaining amount is written back onto the object as set minus spending. For
    ''' example, goals of 200 and 100 with spending of 150 and 120 give remainders of 50 and -20.
    ''' TotalSetGoal becomes 300, TotalGoal 270 and TotalRemain 30.
    ''' </summary>
    Private Sub SumAddTotal()
        TotalGoal = 0
        TotalSetGoal = 0
        TotalRemain = 0

        If Not GoalSetupList Is Nothing Then
            For Each s As Goal In GoalSetupList
                TotalGoal = TotalGoal + s.Get_GoalAmount
                TotalSetGoal = TotalSetGoal + s.Get_SetGoalAmount
                s.Get_SetRemainGoalAmount = s.Get_SetGoalAmount - s.Get_GoalAmount ' code to to insert remaing value into objectlist so the value can be used in print preview
            Next
            TotalRemain = TotalSetGoal - TotalGoal

        End If
    End Sub

    Private Sub GoalDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles GoalDataGridView.CellFormatting
        ' The column is matched by its designer name, so renaming that column silently stops the
        ' highlighting. Null cells are skipped before CDec runs.
        If GoalDataGridView.Columns(e.ColumnIndex).Name = "GetSetRemainGoalAmountDataGridViewTextBoxColumn" Then
            If Not e.Value Is Nothing Then
                ' Only negative remainders are coloured red; zero and positive cells keep the
                ' default background.
                If CDec(e.Value) < 0 Then
                    e.CellStyle.BackColor = System.Drawing.Color.Red
                End If
            End If
        End If
    End Sub

    Private Sub GoalDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GoalDataGridView.CellValueChanged
        ' Any edit in the grid recomputes the totals and chart from the list.
        DisplayTotal()
    End Sub
    Private Sub DisplayTotal()
        SumAddTotal()
        ' A digits argument of -1 tells FormatCurrency to use the regional default number of
        ' decimals.
        txtTotalSet.Text = FormatCurrency(TotalSetGoal, -1)
        txtTotalSpending.Text = FormatCurrency(TotalGoal, -1)
        txtRemains.Text = FormatCurrency(TotalRemain, -1)
        SetGoalChart()
    End Sub
    ''' <summary>
    ''' Series 0 carries the set goals and series 1 the spending, one point per Goal in list order.
    ''' Points are added to both series together, so index i names the point just added in each. All
    ''' points share X value 0, and the category appears only as the axis label of series 0.
    ''' </summary>
    Private Sub SetGoalChart()
        If Not GoalSetupList Is Nothing Then
            Dim i As Integer = -1
            GoalChart.Series(0).Points.Clear()
            GoalChart.Series(1).Points.Clear()
            For Each s As Goal In GoalSetupList
                i += 1
                GoalChart.Series(0).Points.AddXY(0, s.Get_SetGoalAmount)
                GoalChart.Series(1).Points.AddXY(0, s.Get_GoalAmount)
                ' An interval of 1 lets the axis show a label for every category instead of
                ' skipping some.
                GoalChart.ChartAreas(0).AxisX.Interval = 1
                GoalChart.Series(0).Points(i).AxisLabel = s.Get_Category
                If My.Settings.Currency = True Then
                    GoalChart.Series(0).Points(i).ToolTip = s.Get_Category + "   " + FormatCurrency(s.Get_SetGoalAmount, 2)
                    GoalChart.Series(1).Points(i).ToolTip = s.Get_Category + "   " + FormatCurrency(s.Get_GoalAmount, 2)
                Else
                    GoalChart.Series(0).Points(i).ToolTip = s.Get_Category + "   " + FormatNumber(s.Get_SetGoalAmount, 2)
                    GoalChart.Series(1).Points(i).ToolTip = s.Get_Category + "   " + FormatNumber(s.Get_GoalAmount, 2)
                End If

            Next
            If My.Settings.Currency = False Then
                ' Axis labels use no decimals, either as a plain number or as currency, matching
                ' the Currency setting.
                GoalChart.ChartAreas(0).AxisY.LabelStyle.Format = "N0"
                GoalChart.Series(0).ToolTip = "#VAL{N}"
                GoalChart.Series(1).ToolTip = "#VAL{N}"

            Else
                GoalChart.ChartAreas(0).AxisY.LabelStyle.Format = "C0"
                GoalChart.Series(0).ToolTip = "#VAL{C}"
                GoalChart.Series(1).ToolTip = "#VAL{C}"

            End If


        End If
    End Sub

    Private Sub GoalDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GoalDataGridView.DataError
        AllFunction.DataGridViewErrorMessage()
    End Sub

    Public Sub GetDataFromCheckingSavingCreditCard()
        ' The helper fills GoalSetupList from the three control lists. DisplayTotal already
        ' redraws the chart, so the SetGoalChart call after it draws it a second time.
        AllFunction.GetDataFromCheckingSavingCreditCard(GoalSetupList, FreeCheckinguserControl, SavingUserControl, CreditUserControl)
        DisplayTotal()
        SetGoalChart()

    End Sub


    Private Sub CBCategory_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CBCategory.KeyPress
        ' Completes the typed category text from the combo box items as keys are pressed.
        AllFunction.AutoComplete(CBCategory, e, True)
    End Sub

    Private Sub CBCategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBCategory.SelectedIndexChanged
        ' Choosing the "Edit Categories" item opens the category dialog, reloads the items and
        ' selects the first one. That way the box no longer shows the edit item as a category.
        If CBCategory.Text = "Edit Categories" Then
            Dim AddCategory As New AddCategory
            AddCategory.ShowDialog()
            AllFunction.AddCategoryCollectionToComboBox(CBCategory)
            CBCategory.Text = CBCategory.Items(0).ToString
        End If
    End Sub

    Private Sub txtAlertAmount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlertAmount.Click
        Validator.txtClick(txtAlertAmount)
    End Sub

    Private Sub txtAlertAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAlertAmount.KeyPress
        Validator.textBoxKeyPress(txtAlertAmount, e)
    End Sub

    Private Sub txtAlertAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlertAmount.Leave
        ' On leaving the box, Validator settles the text and AlertAmount. In plain-number mode the
        ' text is then reformatted to two decimals.
        Validator.txtLeave(txtAlertAmount, AlertAmount)
        If My.Settings.Currency = False Then
            txtAlertAmount.Text = FormatNumber(txtAlertAmount.Text, 2)
        End If
    End Sub

    Private Sub txtAlertAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlertAmount.TextChanged
        Validator.TxtChanged(txtAlertAmount, AlertAmount)
    End Sub
    ''' <summary>
    ''' Nothing happens unless the alert radio is checked and the alert box has text. An alert only
    ''' fires when TotalRemain is below AlertAmount. With AlertAmount 100, a remainder of 30 reports
    ''' 30 left, while a remainder of -20 reports 20 spent over the goal.
    ''' </summary>
    Public Sub AlertMe()
        If RadAlert.Checked = True Then
            If txtAlertAmount.Text <> "" Then
                If TotalRemain < AlertAmount Then
                    If TotalRemain >= 0 Then

                        MessageBox.Show("There is only " + FormatCurrency(TotalRemain, -1) + " left before you reach your goal.", "Goal Remaining Alert", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        MessageBox.Show("You have spent " + FormatCurrency(Math.Abs(TotalRemain), -1) + " more than your goal.", "Goal Remaining Alert", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking one radio unchecks the other, so both handlers run and save. Both write the same
    ''' value, because each derives it from its own button's state.
    ''' </summary>
    Private Sub RadAlert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadAlert.CheckedChanged
        If RadAlert.Checked = True Then
            My.Settings.Alert = True
        Else
            My.Settings.Alert = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub RadNoAlert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadNoAlert.CheckedChanged
        If RadNoAlert.Checked = True Then
            My.Settings.Alert = False
        Else
            My.Settings.Alert = True
        End If

        My.Settings.Save()
    End Sub

    Private Sub GoalDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GoalDataGridView.KeyDown
        ' The key handler may delete rows, so rows are renumbered afterwards.
        AllFunction.DeleteKeyDown(e, GoalDataGridView)
        AllFunction.AutoNumberRowsForGridView(GoalDataGridView)
    End Sub

    Private Sub GoalDataGridView_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles GoalDataGridView.RowsRemoved
        ' Runs for every removal path, including deletions done by AllFunction, so the totals
        ' follow the list.
        DisplayTotal()
        AllFunction.AutoNumberRowsForGridView(GoalDataGridView)
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        btnDelete_Click(sender, e)
        AllFunction.AutoNumberRowsForGridView(GoalDataGridView)
    End Sub

    Private Sub txtRemains_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRemains.TextChanged

        ' The text is parsed back to a number to colour a negative remainder red. The system text
        ' colour is restored otherwise.
        If CDec(txtRemains.Text) < 0 Then
            txtRemains.ForeColor = Color.Red
        Else
            txtRemains.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.WindowText)
        End If
        ' In plain-number mode the currency text written by DisplayTotal is rewritten as a
        ' two-decimal number.
        If My.Settings.Currency = False Then
            txtRemains.Text = FormatNumber(txtRemains.Text, 2)
        End If
    End Sub

    ''' <summary>
    ''' PPrint and PPreview build a fresh viewer and wire it through Preview. PrintOnly is set only
    ''' for printing, and a title only for preview.
    ''' </summary>
    Public Sub PPrint()
        Dim ViewReport As New MReportViewer
        ViewReport.PrintOnly = True
        Preview(ViewReport)
        ViewReport.Show()
    End Sub
    Public Sub PPreview()
        Dim ViewReport As New MReportViewer
        ViewReport.Text = "Goal - Print Preview"
        Preview(ViewReport)
        ViewReport.Show()
    End Sub
    ''' <summary>
    ''' The data source name "Goal" is what the embedded report looks up. The report file is chosen
    ''' by the Currency setting. The list is attached last, carrying the remaining amounts that
    ''' SumAddTotal stored on each Goal.
    ''' </summary>
    Private Sub Preview(ByVal Viewreport As MReportViewer)
        Dim ReportDataSource As New Microsoft.Reporting.WinForms.ReportDataSource
        ReportDataSource.Name = "Goal"
        ReportDataSource.Value = Viewreport.BindingSource
        Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
        Viewreport.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource)
        If My.Settings.Currency = True Then
            Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.GoalReport.rdlc"
        Else
            Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.GoalReport1.rdlc"
        End If
        Viewreport.BindingSource.DataSource = GoalSetupList
    End Sub

    Private Sub btnEnter_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.MouseEnter
        ' Highlights the button while the mouse is over it.
        btnEnter.BackColor = System.Drawing.Color.FromKnownColor(Drawing.KnownColor.ActiveBorder)
    End Sub

    Private Sub btnEnter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.MouseLeave
        ' Restores the form's own background colour when the mouse leaves.
        btnEnter.BackColor = BackColor

    End Sub

    Private Sub btnDelete_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.MouseEnter
        btnDelete.BackColor = System.Drawing.Color.FromKnownColor(Drawing.KnownColor.ActiveBorder)
    End Sub

    Private Sub btnDelete_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackColor = BackColor
    End Sub
    ''' <summary>
    ''' Grid columns 1 to 3 switch between "C2" and "N2". Each non-empty total box is reparsed from
    ''' its current text and reformatted. The chart is redrawn last so its axis and tooltips follow
    ''' the same mode.
    ''' </summary>
    Public Sub ChangeCurrency()
        If My.Settings.Currency = True Then
            GoalDataGridView.Columns(1).DefaultCellStyle.Format = "C2"
            GoalDataGridView.Columns(2).DefaultCellStyle.Format = "C2"
            GoalDataGridView.Columns(3).DefaultCellStyle.Format = "C2"
            If txtTotalSet.Text <> "" Then
                txtTotalSet.Text = FormatCurrency(txtTotalSet.Text, 2)
            End If
            If txtTotalSpending.Text <> "" Then
                txtTotalSpending.Text = FormatCurrency(CDec(txtTotalSpending.Text), 2)
            End If
            If txtRemains.Text <> "" Then
                txtRemains.Text = FormatCurrency(CDec(txtRemains.Text), 2)
            End If
            If txtAlertAmount.Text <> "" Then
                txtAlertAmount.Text = FormatCurrency(CDec(txtAlertAmount.Text), 2)
            End If
        Else
            GoalDataGridView.Columns(1).DefaultCellStyle.Format = "N2"
            GoalDataGridView.Columns(2).DefaultCellStyle.Format = "N2"
            GoalDataGridView.Columns(3).DefaultCellStyle.Format = "N2"
            If txtTotalSet.Text <> "" Then
                txtTotalSet.Text = FormatNumber(txtTotalSet.Text, 2)
            End If
            If txtTotalSpending.Text <> "" Then
                txtTotalSpending.Text = FormatNumber(CDec(txtTotalSpending.Text), 2)
            End If
            If txtRemains.Text <> "" Then
                txtRemains.Text = FormatNumber(CDec(txtRemains.Text), 2)
            End If
            If txtAlertAmount.Text <> "" Then
                txtAlertAmount.Text = FormatNumber(CDec(txtAlertAmount.Text), 2)
            End If
        End If
        SetGoalChart()
    End Sub

    ''' <summary>
    ''' Only in plain-number mode, and only when the text parses as a number, is it reformatted to
    ''' two decimals. This turns DisplayTotal's currency text into a plain number.
    ''' </summary>
    Private Sub txtTotalSet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalSet.TextChanged
        If My.Settings.Currency = False Then
            If IsNumeric(txtTotalSet.Text) Then txtTotalSet.Text = FormatNumber(txtTotalSet.Text, 2)
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the set-total box: numeric text is rewritten as a two-decimal plain number only
    ''' when the Currency setting is off.
    ''' </summary>
    Private Sub txtTotalSpending_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalSpending.TextChanged
        If My.Settings.Currency = False Then
            If IsNumeric(txtTotalSpending.Text) Then txtTotalSpending.Text = FormatNumber(txtTotalSpending.Text, 2)
        End If
    End Sub
End Class
