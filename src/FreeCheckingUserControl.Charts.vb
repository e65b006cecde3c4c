' Builds and feeds the checking account's reports and charts, and handles the entry controls that
' change what those reports show. Preview chooses an embedded report definition by tab and by the
' currency setting, then pushes parameters and the matching list (entries, MonthlyCategory or
' HistoryList) into the viewer's binding source. On-screen charts are rebuilt from the same shared
' state: YourCheckingBalance and TotalWithdraw drive the balance chart, and MonthlyCategory is
' refilled before the category chart and goal grid are rebound. Grid and checkbox handlers copy
' grid edits back into the deposit and withdraw lists. They also recompute totals and the book
' balance, and open the category, description and transfer dialogs when their sentinel items are
' picked.
Imports Microsoft.Reporting.WinForms

Partial Public Class FreeCheckingUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' tab1 selects the report family: 0 is the checking report, 1 is category spending and 2 is
    ''' history with a subreport. Any other value leaves only the cleared data source in place.
    ''' </summary>
    Private Sub Preview(ByVal Viewreport As MReportViewer, ByVal tab1 As Integer)
        Dim params(0) As ReportParameter
        Dim rDataSource1 As New ReportDataSource
        ' The viewer binds data by name, so this string has to match a dataset name inside the
        ' chosen .rdlc.
        rDataSource1.Name = "DataEntry" ' Name of the DataSet we set in .rdlc
        rDataSource1.Value = Viewreport.BindingSource
        ' Clearing first means each Preview call leaves exactly one data source attached, whatever
        ' the last report used.
        Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
        Viewreport.ReportViewer1.LocalReport.DataSources.Add(rDataSource1)

        ' The report definition is set before any SetParameters call, because LocalReport checks
        ' parameters against the loaded definition. The Currency setting only switches between two
        ' variants of the same report.
        If tab1 = 0 Then
            If My.Settings.Currency = True Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CheckingReport.rdlc"
            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CheckingReport1.rdlc"
            End If

            ' Parameters are sent one at a time through a single-slot array, reused for each name.
            params(0) = New ReportParameter("Title", "Checking Report: " & Title)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            params(0) = New ReportParameter("Date", BeginDate.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            params(0) = New ReportParameter("Balance", txtBB.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            ' The balance is split by sign into two parameters, and the other one is set to zero.
            ' For example, a balance of 300 gives TotalBalance 300 and OverBalance 0, while -25
            ' gives OverBalance -25 and TotalBalance 0. A balance of exactly 0 takes the Else
            ' branch, so both are 0.
            If YourCheckingBalance > 0 Then
                params(0) = New ReportParameter("TotalBalance", YourCheckingBalance)
                Viewreport.ReportViewer1.LocalReport.SetParameters(params)
                params(0) = New ReportParameter("OverBalance", 0)
                Viewreport.ReportViewer1.LocalReport.SetParameters(params)
            Else
                params(0) = New ReportParameter("OverBalance", YourCheckingBalance)
                Viewreport.ReportViewer1.LocalReport.SetParameters(params)
                params(0) = New ReportParameter("TotalBalance", 0)
                Viewreport.ReportViewer1.LocalReport.SetParameters(params)
            End If


            params(0) = New ReportParameter("TotalWithdraw", TotalWithdraw)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            ' The entries are bound last, after the definition and parameters are in place.
            Viewreport.BindingSource.DataSource = FreeCheckingDataEntry

        ElseIf tab1 = 1 Then
            ' The category reports read a dataset named "Goal", so the source is renamed and
            ' re-added in place of the "DataEntry" one added above.
            rDataSource1.Name = "Goal"
            rDataSource1.Value = Viewreport.BindingSource
            Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
            Viewreport.ReportViewer1.LocalReport.DataSources.Add(rDataSource1)

            ' The two combo boxes form four cases. cbCategoryView index 0 or 1 picks the Monthly
            ' or Total title, and ChartViews index 0 or 1 picks the bar or pie definition. If
            ' neither index is 0 or 1, for example -1 with nothing selected, no definition, title
            ' or data is set.
            If cbCategoryView.SelectedIndex = 0 And ChartViews.SelectedIndex = 0 Then
                If My.Settings.Currency = True Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending1.rdlc"
                End If

                params(0) = New ReportParameter("Title", "Checking Monthly Category Spending Report: " & Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(params)
                ' Every category case binds MonthlyCategory. The Monthly/Total difference lies in
                ' how AddCategoryToMOnthlyCategory filled that list, not in which list is bound.
                Viewreport.BindingSource.DataSource = MonthlyCategory
            ElseIf cbCategoryView.SelectedIndex = 1 And ChartViews.SelectedIndex = 0 Then
                If My.Settings.Currency = True Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending1.rdlc"
                End If

                params(0) = New ReportParameter("Title", "Checking Total Category Spending Report: " & Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(params)
                Viewreport.BindingSource.DataSource = MonthlyCategory


            ElseIf cbCategoryView.SelectedIndex = 0 And ChartViews.SelectedIndex = 1 Then
                If My.Settings.Currency = True Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending1.rdlc"
                End If

                params(0) = New ReportParameter("Title", "Checking Monthly Category Spending Report: " & Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(params)
                Viewreport.BindingSource.DataSource = MonthlyCategory

            ElseIf cbCategoryView.SelectedIndex = 1 And ChartViews.SelectedIndex = 1 Then
                If My.Settings.Currency = True Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending1.rdlc"
                End If

                params(0) = New ReportParameter("Title", "Checking Total Category Spending Report: " & Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(params)
                Viewreport.BindingSource.DataSource = MonthlyCategory

            End If
        ElseIf tab1 = 2 Then
            ' The history report reads its totals from the form's text boxes as already formatted
            ' text. Only TotalBalance is taken from the numeric field.
            If My.Settings.Currency = True Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CheckingHistoryReport.rdlc"
            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CheckingHistoryReport1.rdlc"
            End If

            params(0) = New ReportParameter("Title", "Checking History Report: " & Title)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            params(0) = New ReportParameter("BeginningBalance", txtBB.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            params(0) = New ReportParameter("TotalDeposit", txtTotalDeposit.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            params(0) = New ReportParameter("TotalWithdraw", txtTotalWithdraw.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            params(0) = New ReportParameter("TotalBalance", YourCheckingBalance)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            params(0) = New ReportParameter("Addition", txttotalDepositUntilNow.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            params(0) = New ReportParameter("Deduction", txtTotalWithdrawUntilNow.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(params)

            ' The main report gets HistoryList through the binding source. The subreport's data is
            ' supplied separately by SetSubDataSource.
            Viewreport.BindingSource.DataSource = HistoryList

            ' The subreport data is not attached up front; it is added when the viewer raises
            ' SubreportProcessing during rendering.
            AddHandler Viewreport.ReportViewer1.LocalReport.SubreportProcessing, AddressOf Me.SetSubDataSource
            Viewreport.ReportViewer1.LocalReport.Refresh()

        End If

    End Sub

    ''' <summary>
    ''' Runs during rendering each time a subreport needs data, and supplies HistoryQueue under the
    ''' dataset name "Queue" that the subreport expects.
    ''' </summary>
    Private Sub SetSubDataSource(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)

        ' Add subreport datasources to datasets
        e.DataSources.Add(New ReportDataSource("Queue", HistoryQueue))

    End Sub

    ''' <summary>
    ''' The balance chart uses three fixed points on Series1: index 0 is the positive balance, 1 is
    ''' total withdrawals and 2 is the overdrawn amount. The points must already exist, because they
    ''' are only updated here.
    ''' </summary>
    Private Sub SetCheckingChart()

        ' The positive-balance point is clamped at zero, so an overdraft never shows as a negative
        ' bar or slice on point 0.
        Dim tempBalance As Decimal = YourCheckingBalance

        If tempBalance < 0 Then
            tempBalance = 0
        End If

        CheckingChart.Series("Series1").Points(0).SetValueXY(0, tempBalance)
        CheckingChart.Series("Series1").Points(1).SetValueXY(0, TotalWithdraw)

        ' Only one balance point carries a value at a time. For example, a balance of 300 sets
        ' point 0 to 300 with a label and point 2 to 0, while -50 sets point 0 to 0 with no label
        ' and point 2 to -50.
        If tempBalance > 0 Then

            If My.Settings.Currency = True Then
                CheckingChart.Series("Series1").Points(0).Label = FormatCurrency(YourCheckingBalance, 2)
            Else
                CheckingChart.Series("Series1").Points(0).Label = FormatNumber(YourCheckingBalance, 2)
            End If


            CheckingChart.Series("Series1").Points(2).SetValueXY(0, 0)

        Else

            CheckingChart.Series("Series1").Points(2).SetValueXY(0, YourCheckingBalance)
            CheckingChart.Series("Series1").Points(0).Label = ""

        End If

        ' Point 2 gets a label only when the balance is below zero, so a zero balance leaves both
        ' balance points unlabeled.
        If YourCheckingBalance < 0 Then

            If My.Settings.Currency = True Then
                CheckingChart.Series("Series1").Points(2).Label = FormatCurrency(YourCheckingBalance, 2)
            Else
                CheckingChart.Series("Series1").Points(2).Label = FormatNumber(YourCheckingBalance, 2)
            End If
        Else
            CheckingChart.Series("Series1").Points(2).Label = ""

        End If

        ' Withdrawals are labeled only when positive, which keeps a zero total from showing a
        ' "0.00" label.
        If TotalWithdraw > 0 Then

            If My.Settings.Currency = True Then
                CheckingChart.Series("Series1").Points(1).Label = FormatCurrency(TotalWithdraw, 2)
            Else
                CheckingChart.Series("Series1").Points(1).Label = FormatNumber(TotalWithdraw, 2)
            End If
        Else
            CheckingChart.Series("Series1").Points(1).Label = ""

        End If
    End Sub

    ''' <summary>
    ''' The chart is redrawn from the stored balance first. When Currency is off, the displayed text
    ''' is then rewritten with two decimals.
    ''' </summary>
    Private Sub txtYourCheckingBalance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYourCheckingBalance.TextChanged
        SetCheckingChart()
        If My.Settings.Currency = False Then
            txtYourCheckingBalance.Text = FormatNumber(txtYourCheckingBalance.Text, 2)
        End If
    End Sub

    ''' <summary>
    ''' Once HistoryQueue holds twelve or more entries, each call drops the oldest (index 0) before
    ''' appending. A list that reaches twelve therefore stays at twelve, with the newest entry last.
    ''' </summary>
    Private Sub AddDeleteQueue()
        'insert new queue, remove old queue from list
        If HistoryQueue.Count > 11 Then
            'remove old queue from list
            HistoryQueue.RemoveAt(0)

            'insert new queue to the list
            Dim QU As Queue = New Queue(StatementTotal, BeginDate.Text, BookTotal)
            ' Each entry records StatementTotal, the BeginDate text and BookTotal at the time of
            ' the call. These are the values the history chart and subreport read back.
            HistoryQueue.Add(QU)
        Else
            Dim QU As Queue = New Queue(StatementTotal, BeginDate.Text, BookTotal)
            HistoryQueue.Add(QU)
        End If

    End Sub

    ''' <summary>
    ''' When a tab is switched, the main grid scrolls so its last row is visible. Then the chart for
    ''' the selected tab is rebuilt from current data.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged

        If DataGridView1.RowCount > 0 Then
            ' The guard is needed because FirstDisplayedScrollingRowIndex cannot be set on an
            ' empty grid. RowCount - 1 is the last row.
            DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.RowCount - 1
        End If
        ' For the category tab, grid edits are written back to the lists before totals are taken,
        ' so the chart reflects unsaved cell changes.
        If TabControl2.SelectedIndex = 1 Then

            ReWriteDataEnties()

            ' The chart-type combo is set from the saved BarViews setting, with item 0 for bar and
            ' item 1 for the other view, before the chart is rebuilt.
            If My.Settings.BarViews = True Then
                ChartViews.Text = ChartViews.Items(0).ToString
            Else
                ChartViews.Text = ChartViews.Items(1).ToString
            End If

            CallAllFunction()

            'check if the series has names, if it is, delete the name to the series, if it isn't, add one name, and add one to the chartadded

            AllFunction.RenameSeries(cbCategoryView, CategoryChart)


        ElseIf TabControl2.SelectedIndex = 2 Then
            ' The history tab draws straight from HistoryQueue, so it shows whatever
            ' AddDeleteQueue has accumulated.
            AllFunction.SetHistoryChart(HistoryQueue, HistoryChart1)

        End If

    End Sub

    ''' <summary>
    ''' Key presses are passed to the shared AutoComplete helper together with the event args, so it
    ''' can act on the typed character.
    ''' </summary>
    Private Sub cbCategory_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbCategory.KeyPress

        'call autoComplete function
        AllFunction.AutoComplete(cbCategory, e, True)

    End Sub

    ''' <summary>
    ''' Certain category names act as commands rather than real choices. After each command, the
    ''' text is reset so the same item can trigger it again.
    ''' </summary>
    Private Sub cbCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategory.SelectedIndexChanged

        If cbCategory.Text = "Edit Categories" Then

            'call addcategory windows
            Dim el As New AddCategory
            ' ShowDialog blocks until the category editor closes, so the reloads below see the
            ' edited category collection.
            el.ShowDialog()

            'reload the combobox
            AllFunction.AddCategoryCollectionToComboBox(cbCategory)

            'update the ylist in the datagridview's combobox column
            AllFunction.AdditemDatagridComobox(DepositDataGrid, DepositDataEnties)
            ' Both grids' category columns are refreshed along with the combo box, so existing
            ' rows can pick the new categories.
            AllFunction.AdditemDatagridComobox(WithdrawDataGrid, WithdrawDataeEnties)

            'assign cbcategory text as the first index
            cbCategory.Text = Category.Items(0)
        ElseIf cbCategory.Text = "Transfer" Or cbCategory.Text = "Credit Card Payment" Then 'chehck for transfer between categories

            ' The transfer or payment dialog is opened first. The text is then set to
            ' "Uncategorized" so the next entry does not inherit the command item.
            TransferMoney()
            cbCategory.Text = "Uncategorized"
        End If

        ' Tax input is enabled for deposits only under "Credit Adjustments".
        ' RDeposit_CheckedChanged applies the same rule when the radio button changes.
        If RDeposit.Checked Then

            If cbCategory.Text = "Credit Adjustments" Then
                txtTax.Enabled = True
            Else
                txtTax.Enabled = False
            End If

        End If

    End Sub

    Private Sub CbDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CbDescription.KeyPress

        'call autoComplete function
        AllFunction.AutoComplete(CbDescription, e, False)

    End Sub

    ''' <summary>
    ''' "Edit Descriptions" opens a different editor and reloads a different collection depending on
    ''' whether a deposit or a withdrawal is being entered.
    ''' </summary>
    Private Sub CbDescription_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbDescription.SelectedIndexChanged

        If RDeposit.Checked Then

            If CbDescription.Text = "Edit Descriptions" Then

                'call description windows
                Dim el As New Description
                el.ShowDialog()

                'update descriptin collection and reload the combobox
                AllFunction.AddDDescriptionCollectionToComboBox(CbDescription)

            End If
        Else

            If CbDescription.Text = "Edit Descriptions" Then

                'call description windows
                Dim el As New WDescription
                el.ShowDialog()

                'update descriptin collection and reload the combobox
                AllFunction.AddWDescriptionCollectionToComboBox(CbDescription)

            End If

        End If

    End Sub

    ''' <summary>
    ''' MonthlyCategory is rebuilt from scratch each time. Index 0 of cbCategoryView uses only the
    ''' current withdrawals. Any other index starts from the historical goals and then adds the
    ''' current withdrawals.
    ''' </summary>
    Private Sub AddCategoryToMOnthlyCategory()
        'clear out Monthlycategory list and re-update
        MonthlyCategory.Clear()


        If cbCategoryView.SelectedIndex = 0 Then
            AllFunction.AddMonthlyCategory(WithdrawDataeEnties, MonthlyCategory, TempTotalCategory, txtTotalSpending)
        Else

            ' When HistoryCategory is Nothing, the totals view falls back to current withdrawals
            ' only.
            If Not HistoryCategory Is Nothing Then

                'add historyCategory to graph
                For Each i As Goal In HistoryCategory

                    ' New Goal objects carry only the category and goal amount. Because
                    ' MonthlyCategory does not share instances with HistoryCategory, rebuilding it
                    ' leaves the history items untouched.
                    Dim item As New Goal

                    item.Get_Category = i.Get_Category
                    item.Get_GoalAmount = i.Get_GoalAmount

                    MonthlyCategory.Add(item)

                Next

                AllFunction.AddMonthlyCategory(WithdrawDataeEnties, MonthlyCategory, TempTotalCategory, txtTotalSpending)

            Else
                AllFunction.AddMonthlyCategory(WithdrawDataeEnties, MonthlyCategory, TempTotalCategory, txtTotalSpending)
            End If
        End If

    End Sub

    ''' <summary>
    ''' The order matters. The list is refilled first, then the chart is drawn from it, and then the
    ''' grid is rebound and numbered.
    ''' </summary>
    Private Sub CallAllFunction()

        AddCategoryToMOnthlyCategory()

        AllFunction.SetCategoryChart(CategoryChart, MonthlyCategory, TempTotalCategory)

        ' MonthlyCategory is the same list object on every call, and BindingSource ignores being
        ' assigned the value it already holds. Clearing it first forces the goal grid to rebind to
        ' the refilled contents.
        GoalBindingSource.DataSource = Nothing

        GoalBindingSource.DataSource = MonthlyCategory

        AllFunction.AutoNumberRowsForGridView(CatDataGridView)

    End Sub

    Private Sub cbCategoryView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoryView.SelectedIndexChanged

        CallAllFunction()
        AllFunction.RenameSeries(cbCategoryView, CategoryChart)

    End Sub

    ''' <summary>
    ''' The chosen chart type is saved, so it survives restarts and the category tab restores it on
    ''' entry.
    ''' </summary>
    Private Sub ChartViews_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChartViews.SelectedIndexChanged

        If ChartViews.Text = "Bar" Then
            My.Settings.BarViews = True
        Else
            My.Settings.BarViews = False
        End If

        My.Settings.Save()


        CallAllFunction()
        AllFunction.RenameSeries(cbCategoryView, CategoryChart)

    End Sub


    ''' <summary>
    ''' Copies the current grid cell values back into the deposit and withdraw lists. Other code
    ''' calls it before reading those lists for totals or charts.
    ''' </summary>
    Public Sub ReWriteDataEnties()
        AllFunction.ReAddCategoryToList(DepositDataGrid, DepositDataEnties)
        AllFunction.ReAddCategoryToList(WithdrawDataGrid, WithdrawDataeEnties)
    End Sub

    Private Sub WithdrawDataGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WithdrawDataGrid.Click
        ReWriteDataEnties()
    End Sub

    Private Sub DepositDataGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepositDataGrid.Click
        ReWriteDataEnties()
    End Sub

    ''' <summary>
    ''' "All" and "None" are kept mutually exclusive. Unchecking the other box raises its handler,
    ''' but there the Checked test fails, so only the combo refresh runs.
    ''' </summary>
    Private Sub CheckBoxAllDeposit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAllDeposit.CheckedChanged
        If CheckBoxAllDeposit.Checked = True Then
            'assign value for all check column and display check box as check
            SelectAll(0, DepositDataEnties)

            'uncheck the check none box
            CheckBoxNoneDeposit.Checked = False

            'recalculate the total
            FunctionTotalDeposit()

            'get the total from the book: BookTotal
            TotalDepositFromBook()

            'update the book balance 
            txtBookBalance.Text = FormatCurrency(CDbl(BBalance + BookTotal - StatementTotal), -1)

        End If
        'add combobox data to datagridview
        AllFunction.AdditemDatagridComobox(DepositDataGrid, DepositDataEnties)
    End Sub

    ''' <summary>
    ''' The book balance is BBalance + BookTotal - StatementTotal, recomputed after both totals are
    ''' refreshed. For example, 1000 + 200 - 50 shows as 1,150 in currency. A digits argument of -1
    ''' uses the regional default number of decimals.
    ''' </summary>
    Private Sub CheckBoxNoneDeposit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNoneDeposit.CheckedChanged
        If CheckBoxNoneDeposit.Checked = True Then
            'assign value for all check column and display check box as unchecked
            SelectNone(0, DepositDataEnties)

            'uncheck the check all box
            CheckBoxAllDeposit.Checked = False

            'recalculate the total
            FunctionTotalDeposit()

            'get the total from the book: BookTotal
            TotalDepositFromBook()

            'update the book balance 
            txtBookBalance.Text = FormatCurrency(CDbl(BBalance + BookTotal - StatementTotal), -1)

        End If
        'add combobox data to datagridview
        AllFunction.AdditemDatagridComobox(DepositDataGrid, DepositDataEnties)
    End Sub

    ''' <summary>
    ''' This is the withdrawal counterpart of the deposit "All" handler. It passes 1 instead of 0 to
    ''' SelectAll and refreshes the statement total instead of the deposit book total.
    ''' </summary>
    Private Sub CheckBoxWithdrawAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWithdrawAll.CheckedChanged

        If CheckBoxWithdrawAll.Checked = True Then

            'assign value for all check column and display check box as check
            SelectAll(1, WithdrawDataeEnties)

            'recalculate the total
            FunctionTotalWithdraw()

            'get the total from the book
            TotalStatement()

            'update book balance
            txtBookBalance.Text = FormatCurrency(CDbl(BBalance + BookTotal - StatementTotal), -1)

            'uncheck the check none box
            CheckBoxWithdrawNone.Checked = False
        End If

        ' The category column items are re-added after every change, whether the box was checked
        ' or unchecked.
        AllFunction.AdditemDatagridComobox(WithdrawDataGrid, WithdrawDataeEnties)

    End Sub

    ''' <summary>
    ''' The withdrawal "None" handler computes the book balance the same way as the deposit
    ''' handlers. The opposite box is cleared only after the totals are updated.
    ''' </summary>
    Private Sub CheckBoxWithdrawNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWithdrawNone.CheckedChanged

        If CheckBoxWithdrawNone.Checked = True Then
            SelectNone(1, WithdrawDataeEnties)

            'recalculate the total
            FunctionTotalWithdraw()

            'get the total from the book
            TotalStatement()

            'update book balance
            txtBookBalance.Text = FormatCurrency(CDbl(BBalance + BookTotal - StatementTotal), -1)

            'uncheck the check all box
            CheckBoxWithdrawAll.Checked = False

        End If

        AllFunction.AdditemDatagridComobox(WithdrawDataGrid, WithdrawDataeEnties)

    End Sub


    ''' <summary>
    ''' When the deposit radio button is selected, the tax box follows the same "Credit Adjustments"
    ''' rule used when the category changes.
    ''' </summary>
    Private Sub RDeposit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDeposit.CheckedChanged
        If RDeposit.Checked Then
            If cbCategory.Text = "Credit Adjustments" Then
                txtTax.Enabled = True
            Else
                txtTax.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' The dialog opens only when at least one target account exists (Count - 1 &gt;= 0 means Count
    ''' is at least 1). Otherwise the command does nothing.
    ''' </summary>
    Private Sub TransferMoney()
        'call transfer window

        If cbCategory.Text = "Transfer" Then
            If SavingUserControl.Count - 1 >= 0 Then
                Dim el As New Transfer
                ' The dialog receives this account's withdraw list and title as the source, so it
                ' can write the transfer row into this account directly.
                el.SavingUserControl = SavingUserControl
                el.WithDrawList = WithdrawDataeEnties
                el.AccountType = "Checking"
                el.TempAccountFrom = Title ' account that transfer from
                el.ShowDialog()

                'connect DataGridView1 to databinding source for realtime edting
                ConnectDataGrid()
            End If
        Else
            If CreditUserControl.Count - 1 >= 0 Then
                Dim el As New Transfer
                el.CreditUserControl = CreditUserControl
                el.WithDrawList = WithdrawDataeEnties
                el.AccountType = "Credit Card Payment"
                el.TempAccountFrom = Title
                ' Credit card payments reuse the transfer dialog with a different account type and
                ' button caption.
                el.btnTransfer.Text = "Pay"
                el.ShowDialog()
                'update two values because, here, the account is TO account, meaning le amount gets ajusted
                WithdrawAmountTillNow = WithdrawAmountTillNow + el.WithdrawAmount
                lastyearWithdrawTilNow = lastyearWithdrawTilNow + el.LastYearWithdraw

                'connect DataGridView1 to databinding source for realtime edting
                ConnectDataGrid()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each key press in the tax box is checked by the shared validator before it reaches the text.
    ''' </summary>
    Private Sub txtTax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTax.KeyPress
        'makesure right input is put in
        Validator.textBoxKeyPress(txtTax, e)

    End Sub

    ''' <summary>
    ''' Any click on cell content marks the data as changed. The flag is set even if the value ends
    ''' up the same.
    ''' </summary>
    Private Sub DepositDataGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGrid.CellContentClick
        datachange = True
    End Sub

    Private Sub WithdrawDataGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGrid.CellContentClick
        datachange = True
    End Sub

    ''' <summary>
    ''' Choosing withdrawal enables tax input regardless of category, unlike the deposit rule.
    ''' </summary>
    Private Sub RWithdraw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RWithdraw.CheckedChanged
        If RWithdraw.Checked = True Then
            txtTax.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The row and column come from tempColumnIndex and temprowindex, not from the event args, so
    ''' those fields must already point at the clicked cell. Column 0 is excluded. Transfer and
    ''' payment rows only show a notice here, because they exist in two accounts.
    ''' </summary>
    Private Sub WithdrawDataGrid_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGrid.CellDoubleClick
        If tempColumnIndex > 0 Then
            If WithdrawDataeEnties(temprowindex).Category = "Transfer" Then
                MessageBox.Show("You cannot edit TRANSFER row. If you have entered an incorrect data, you need to delete the row from both accounts, TRANSFER FROM and TRANSFER TO accounts and then re-enter the correct data again.", "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf WithdrawDataeEnties(temprowindex).Category = "Credit Card Payment" Then
                MessageBox.Show("You cannot edit CREDIT CARD PAYMENT row. If you have entered an incorrect data, you need to delete the row from both accounts, PAY FROM and PAY TO accounts and then re-enter the correct data again.", "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub


End Class
