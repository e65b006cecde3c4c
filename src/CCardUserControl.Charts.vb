' Builds the credit card view's report previews, its two charts and the handlers behind its
' category and description combo boxes. Preview picks an embedded report by tab index and the
' currency setting, feeds it through the viewer's BindingSource, and passes text box values in as
' report parameters. SetCreditCardChart and SetHistoryChart redraw the charts from account fields
' and HistoryQueue, and the debt and available-credit text boxes trigger the first whenever their
' text changes. Category view changes go through CallGraphFunction, which rebuilds MonthlyCategory
' before rebinding the Goal grid and chart.
Imports Microsoft.Reporting.WinForms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.Drawing.Drawing2D


Partial Public Class CCardUserControl
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' tab1 selects the report: 0 is data entry, 1 is goal/category, 2 is posted history; any other
    ''' value leaves the viewer untouched. Parameters go through the one-slot array p, so each
    ''' SetParameters call sends a single named value.
    ''' </summary>
    Private Sub Preview(ByVal Viewreport As MReportViewer, ByVal tab1 As Integer)

        Dim p(0) As ReportParameter
        Dim dataSource As New Microsoft.Reporting.WinForms.ReportDataSource
        ' The ReportDataSource name has to match the dataset name inside the RDLC, or the report
        ' finds no data.
        If tab1 = 0 Then ' for Data Entry 
            dataSource.Name = "DataEntry"

            ' The report is bound to the BindingSource itself, and the real list is attached to it
            ' later, so the same viewer can be reused for each tab.
            dataSource.Value = Viewreport.BindingSource
            ' Clearing first removes a source left by an earlier preview under another name.
            Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
            Viewreport.ReportViewer1.LocalReport.DataSources.Add(dataSource)
            ' The report file without the "1" suffix is used when currency formatting is on, and
            ' the "1" variant when it is off, in step with FormatCurrency and FormatNumber
            ' elsewhere.
            If My.Settings.Currency Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CreditCardReport.rdlc"

            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CreditCardReport1.rdlc"
            End If
            p(0) = New ReportParameter("Title", "Credit Card Report: " + Me.Title)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)


            p(0) = New ReportParameter("TotalCredit", Me.txtTotalCreditLine.Text)

            Viewreport.ReportViewer1.LocalReport.SetParameters(p)

            p(0) = New ReportParameter("AvailableCredit", Me.txtAvailableCredit.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)
            p(0) = New ReportParameter("AccessLine", Me.txtCashAccessLine.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)
            p(0) = New ReportParameter("AvailableCash", Me.txtAvailableCash.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)


            p(0) = New ReportParameter("Balance", Me.txtBeginingDebt.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)

            p(0) = New ReportParameter("EndDate", Me.txtBeginDate.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)
            ' Unlike the other values, this one comes from the TotalDebt field, not a text box, so
            ' it reaches the report unformatted.
            p(0) = New ReportParameter("TotalDebt", CStr(TotalDebt))
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)

            Viewreport.BindingSource.DataSource = Me.CreditCardData

        ElseIf tab1 = 1 Then ' for Goal

            dataSource.Name = "Goal"

            dataSource.Value = Viewreport.BindingSource

            Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
            Viewreport.ReportViewer1.LocalReport.DataSources.Add(dataSource)
            ' The four branches cover cbCategoriesview 0 (monthly title) or 1 (total title)
            ' crossed with ChartViews 0 (bar report) or 1 (pie report). All of them bind
            ' MonthlyCategory. If either index is something else, such as -1 with nothing
            ' selected, no report, title or data is set.
            If cbCategoriesview.SelectedIndex = 0 And ChartViews.SelectedIndex = 0 Then
                If My.Settings.Currency Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending1.rdlc"

                End If
                p(0) = New ReportParameter("Title", "Credit Card Monthly Category Spending Report: " + Me.Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(p)
                Viewreport.BindingSource.DataSource = MonthlyCategory

            ElseIf cbCategoriesview.SelectedIndex = 1 And ChartViews.SelectedIndex = 0 Then
                If My.Settings.Currency Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending1.rdlc"

                End If
                p(0) = New ReportParameter("Title", "Credit Card Total Category Spending Report: " + Me.Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(p)
                Viewreport.BindingSource.DataSource = MonthlyCategory
            ElseIf cbCategoriesview.SelectedIndex = 0 And ChartViews.SelectedIndex = 1 Then
                If My.Settings.Currency Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending1.rdlc"

                End If
                p(0) = New ReportParameter("Title", "Credit Card Monthly Category Spending Report: " + Me.Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(p)
                Viewreport.BindingSource.DataSource = MonthlyCategory
            ElseIf cbCategoriesview.SelectedIndex = 1 And ChartViews.SelectedIndex = 1 Then
                If My.Settings.Currency Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending1.rdlc"

                End If
                p(0) = New ReportParameter("Title", "Credit Card Total Category Spending Report: " + Me.Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(p)
                Viewreport.BindingSource.DataSource = MonthlyCategory
            End If

        ElseIf tab1 = 2 Then
            dataSource.Name = "PostedHistory"
            dataSource.Value = Viewreport.BindingSource
            Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
            Viewreport.ReportViewer1.LocalReport.DataSources.Add(dataSource)
            If My.Settings.Currency Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CreditCardHistory.rdlc"
            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CreditCardHistory1.rdlc"
            End If
            p(0) = New ReportParameter("Title", "Credit Card History Report: " + Me.Title)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)

            p(0) = New ReportParameter("TotalCreditLine", Me.txtTotalCreditLine.Text)

            Viewreport.ReportViewer1.LocalReport.SetParameters(p)

            p(0) = New ReportParameter("AvailableCredit", Me.txtAvailableCredit.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)
            p(0) = New ReportParameter("CashAccessLine", Me.txtCashAccessLine.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)
            p(0) = New ReportParameter("AvailableCash", Me.txtAvailableCash.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)


            p(0) = New ReportParameter("PreviousBalance", Me.txtBeginingDebt.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)

            ' The history report takes total debt from the text box, whereas the data-entry report
            ' uses the TotalDebt field.
            p(0) = New ReportParameter("TotalDebt", Me.txtTotalDebt.Text)

            Viewreport.ReportViewer1.LocalReport.SetParameters(p)

            p(0) = New ReportParameter("BTotalCash", Me.txtTotalPurchaseAndCash.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)

            p(0) = New ReportParameter("TotalServiceCharge", Me.txtServiceCharge.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)

            p(0) = New ReportParameter("TotalPurchase", Me.txtDataEntryTotal.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)
            p(0) = New ReportParameter("TotalPayment", Me.txtFeeTotal.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(p)
            'add sub report

            Viewreport.BindingSource.DataSource = HistoryList
            ' Subreports ask for their data through this event, and SetSubDataSource answers with
            ' HistoryQueue.
            AddHandler Viewreport.ReportViewer1.LocalReport.SubreportProcessing, AddressOf SetSubDataSource
            ' Refresh reprocesses the report so the new data and the subreport handler take
            ' effect.
            Viewreport.ReportViewer1.LocalReport.Refresh()
        End If


    End Sub
    ''' <summary>
    ''' Each subreport processing request gets HistoryQueue under the name "Queue", which must match
    ''' the subreport's dataset name.
    ''' </summary>
    Private Sub SetSubDataSource(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.SubreportProcessingEventArgs)
        e.DataSources.Add(New ReportDataSource("Queue", Me.HistoryQueue))
    End Sub


    'set charge total ,payment balance final value 
    Private Sub SetCreditCardChart()
        ' Remaining credit is available credit minus entries, opening debt and fees. For example,
        ' 5000 - 1200 - 300 - 100 gives 3400.
        Dim UsedCredit As Decimal = Me.AvailableCredit - Me.TotalDataEntry - Me.BeginingDebt - Me.FeeTotal

        ' A negative result is clamped. For example, 1000 - 800 - 300 - 0 = -100 becomes 0 and
        ' gets a blank label.
        If UsedCredit < 0 Then

            UsedCredit = 0

        End If

        ' Points 0 and 1 of "Series1" must already exist; this method only updates their values
        ' and labels. Both use X = 0.
        Me.CreditCardChart.Series("Series1").Points(0).SetValueXY(0, UsedCredit)


        If UsedCredit > 0 Then
            If My.Settings.Currency Then
                Me.CreditCardChart.Series("Series1").Points(0).Label = FormatCurrency(UsedCredit, 2)
            Else
                Me.CreditCardChart.Series("Series1").Points(0).Label = FormatNumber(UsedCredit, 2)

            End If

        Else
            Me.CreditCardChart.Series("Series1").Points(0).Label = ""


        End If
        ' A zero or negative TotalDebt, meaning a credit balance, is drawn as 0 with no label.
        If TotalDebt > 0 Then

            Me.CreditCardChart.Series("Series1").Points(1).SetValueXY(0, TotalDebt)
            If My.Settings.Currency Then
                Me.CreditCardChart.Series("Series1").Points(1).Label = FormatCurrency(TotalDebt, 2)
            Else
                Me.CreditCardChart.Series("Series1").Points(1).Label = FormatNumber(TotalDebt, 2)

            End If
        Else
            Me.CreditCardChart.Series("Series1").Points(1).SetValueXY(0, 0)

            Me.CreditCardChart.Series("Series1").Points(1).Label = ""


        End If


    End Sub
    ''' <summary>
    ''' The chart is redrawn before the text is checked, so it follows every edit.
    ''' </summary>
    Private Sub txtTotalDebt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalDebt.TextChanged
        SetCreditCardChart()

        ' Empty text skips colouring. A negative value, e.g. -25, turns the box green and the
        ' label to "My Credit"; zero or positive turns it red as "Total Debt".
        If Me.txtTotalDebt.Text <> "" Then
            Dim temp As Decimal = CDec(Me.txtTotalDebt.Text)
            If temp < 0 Then
                Me.txtTotalDebt.BackColor = Color.Green
                Me.LbDebt.Text = "My Credit"

            Else
                Me.txtTotalDebt.BackColor = Color.Red
                Me.LbDebt.Text = "Total Debt"
            End If
        End If

        ' Writing Text from inside TextChanged re-enters this handler. Reformatting an already
        ' formatted number yields the same string, so the second pass changes nothing.
        If My.Settings.Currency = False Then
            Me.txtTotalDebt.Text = FormatNumber(CDec(Me.txtTotalDebt.Text), 2)
        End If


    End Sub

    ''' <summary>
    ''' This redraws the chart the same way as the debt box, then reformats the text only when it is
    ''' non-empty and currency mode is off.
    ''' </summary>
    Private Sub txtAvailableCredit_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAvailableCredit.TextChanged
        SetCreditCardChart()
        If My.Settings.Currency = False AndAlso Me.txtAvailableCredit.Text <> "" Then
            Me.txtAvailableCredit.Text = FormatNumber(CDec(Me.txtAvailableCredit.Text), 2)
        End If
    End Sub
    'For History tab
    Private Sub SetHistoryChart()
        ' Rebuilds series 0 with one point per HistoryQueue entry. index is kept by hand alongside
        ' the loop, and because the points are cleared first, point n matches queue entry n.
        If Not HistoryQueue Is Nothing Then
            Dim index As Integer = -1
            Me.HistoryChart1.Series(0).Points.Clear()

            For Each i As Queue In HistoryQueue
                Dim MyMonth As String
                Dim MyXaxisValue As String

                index += 1

                ' Every point uses X = 0; the month-and-year text set through AxisLabel is what
                ' spreads the points along the axis.
                Me.HistoryChart1.Series(0).Points.AddXY(0, Convert.ToDouble(HistoryQueue(index).Amount))
                ' Month numbers map to short names, except April, which is spelled out. Month 4 of
                ' a given year yields "April " followed by the year.
                If HistoryQueue(index).WithdrawDate.Month = 1 Then
                    MyMonth = "Jan"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 2 Then
                    MyMonth = "Feb"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 3 Then
                    MyMonth = "Mar"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 4 Then
                    MyMonth = "April"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 5 Then
                    MyMonth = "May"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 6 Then
                    MyMonth = "Jun"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 7 Then
                    MyMonth = "Jul"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 8 Then
                    MyMonth = "Aug"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 9 Then
                    MyMonth = "Sep"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 10 Then
                    MyMonth = "Oct"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 11 Then
                    MyMonth = "Nov"
                ElseIf HistoryQueue(index).WithdrawDate.Month = 12 Then
                    MyMonth = "Dec"
                End If

                MyXaxisValue = MyMonth & " " & CStr(HistoryQueue(index).WithdrawDate.Year)

                Me.HistoryChart1.Series(0).Points(index).AxisLabel = MyXaxisValue

                ' The axis shows whole values (N0 or C0), while the tooltip keywords #VAL{N} and
                ' #VAL{C} show the point's Y value as a number or as currency. These are set on
                ' each pass, though the result is the same each time.
                If My.Settings.Currency = False Then
                    Me.HistoryChart1.ChartAreas(0).AxisY.LabelStyle.Format = "N0"
                    Me.HistoryChart1.Series(0).ToolTip = "#VAL{N}"
                Else
                    Me.HistoryChart1.ChartAreas(0).AxisY.LabelStyle.Format = "C0"
                    Me.HistoryChart1.Series(0).ToolTip = "#VAL{C}"
                End If
            Next


        End If
    End Sub
    ''' <summary>
    ''' Caps the history at 12 entries. At count 12 the oldest, at index 0, is dropped and the new
    ''' one appended, leaving 12 again. Only one entry is removed per call. Each entry holds
    ''' CheckItemAmount and the begin date.
    ''' </summary>
    Private Sub AddDeleteQueue()
        Dim temp As Queue
        'clean up Queue for removing a Queue ,if count more than 11
        If Me.HistoryQueue.Count > 11 Then
            Me.HistoryQueue.RemoveAt(0)
            ' CDate throws if txtBeginDate does not hold a parsable date.
            temp = New Queue(Me.CheckItemAmount, CDate(Me.txtBeginDate.Text), 0)

            Me.HistoryQueue.Add(temp)


        Else

            temp = New Queue(Me.CheckItemAmount, CDate(Me.txtBeginDate.Text), 0)

            Me.HistoryQueue.Add(temp)

        End If


    End Sub
    'Autocomplete Non Categories Combobox description
    Private Sub CbCategory1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CbCategory1.KeyPress

        AllFunction.AutoComplete(CbCategory1, e, True)

    End Sub
    'Add funtion for Non Payment 
    Private Sub CbCategory1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbCategory1.SelectedIndexChanged
        ' Choosing "Credit Card Payment" opens the payment transfer and then resets the category
        ' box to "Uncategorized".
        If CbCategory1.Text = "Credit Card Payment" Then
            TransferMoney()
            Me.cbCategory.Text = "Uncategorized"
        End If
        ' txtAtax is editable only while "Credit Adjustments" is selected.
        If CbCategory1.Text = "Credit Adjustments" Then
            Me.txtAtax.Enabled = True
        Else
            Me.txtAtax.Enabled = False

        End If

    End Sub
    'Autocomplete Non Categories Combobox description
    Private Sub cbCategory_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbCategory.KeyPress
        AllFunction.AutoComplete(cbCategory, e, True)

    End Sub
    'Add funtion for category of Dataentry textbox
    Private Sub cbCategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCategory.SelectedIndexChanged

        ' "Edit Categories" is a list entry that opens the category editor. After the modal dialog
        ' closes, the list is reloaded and the first item is selected in place of that entry.
        If Me.cbCategory.Text = "Edit Categories" Then
            Dim frmCategory As New AddCategory
            frmCategory.ShowDialog()

            AllFunction.AddCategoryCollectionToComboBox(cbCategory)
            Me.cbCategory.Text = CStr(Me.cbCategory.Items(0))

        End If
    End Sub

    Private Sub cbCategoriesview_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCategoriesview.SelectedIndexChanged
        ' The series are renamed after the chart is rebuilt, so the new names land on the fresh
        ' series.
        CallGraphFunction()
        AllFunction.RenameSeries(Me.cbCategoriesview, Me.CategoryChat1)

    End Sub
    ''' <summary>
    ''' The order matters: MonthlyCategory is rebuilt first, then the chart and the Goal grid read
    ''' it.
    ''' </summary>
    Private Sub CallGraphFunction()
        AddCategoryToMOnthlyCategory()
        AllFunction.SetCategoryChart(Me.CategoryChat1, MonthlyCategory, TempTotalCategory)
        'Handle BindingDatasource of Goal datagrid.
        Me.GoalBindingSource.DataSource = Nothing
        Me.GoalBindingSource.DataSource = Me.MonthlyCategory
        AllFunction.AutoNumberRowsForGridView(Me.CatDataGridView)

    End Sub
    'Add Monthly category and it  total to Goal chart and datagridview
    Private Sub AddCategoryToMOnthlyCategory()

        ' The list is emptied each time, so totals are rebuilt from scratch rather than added on
        ' top of earlier ones.
        Me.MonthlyCategory.Clear()

        If Me.cbCategoriesview.SelectedIndex = 0 Then
            AllFunction.AddMonthlyCategory(Me.DataEnties, Me.MonthlyCategory, Me.TempTotalCategory, Me.CbTotalsSpending)

        Else
            ' for history
            If Me.HistoryCategory.Count > 0 Then
                Dim temp As Goal
                Dim temp1 As Goal
                For Each temp In Me.HistoryCategory
                    temp1 = New Goal
                    temp1.Get_Category = temp.Get_Category
                    temp1.Get_GoalAmount = temp.Get_GoalAmount
                    Me.MonthlyCategory.Add(temp1)
                Next
                AllFunction.AddMonthlyCategory(Me.DataEnties, Me.MonthlyCategory, Me.TempTotalCategory, Me.CbTotalsSpending)

            Else

                AllFunction.AddMonthlyCategory(Me.DataEnties, Me.MonthlyCategory, Me.TempTotalCategory, Me.CbTotalsSpending)
            End If

        End If

    End Sub
    'for changing chartviews 
    Private Sub ChartViews_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChartViews.SelectedIndexChanged
        ' Any text other than "Bar" stores False. The setting is saved right away, so the choice
        ' persists across runs.
        If ChartViews.Text = "Bar" Then
            My.Settings.BarViews = True
        Else
            My.Settings.BarViews = False
        End If
        My.Settings.Save()
        CallGraphFunction()
        AllFunction.RenameSeries(Me.cbCategoriesview, Me.CategoryChat1)
    End Sub
    ''' <summary>
    ''' Rebuilds the entry and fee lists from what their grids currently show.
    ''' </summary>
    Public Sub ReWriteDataEnties()
        AllFunction.ReAddCategoryToList(Me.DataEntryDataGridView, Me.DataEnties)
        AllFunction.ReAddCategoryToList(Me.FeeDataGridView, Me.FeeEntries)
    End Sub
    'Autocomplete data entry description
    Private Sub txtDataEntryDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDataEntryDescription.KeyPress
        AllFunction.AutoComplete(txtDataEntryDescription, e, False)
    End Sub
    'add funtion for data entry description
    Private Sub txtDataEntryDescription_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDataEntryDescription.SelectedIndexChanged
        ' Same pattern as the category box: the "Edit Descriptions" entry opens the editor, then
        ' the list is reloaded.
        If Me.txtDataEntryDescription.Text = "Edit Descriptions" Then
            Dim frmDesciption As New WDescription
            frmDesciption.ShowDialog()
            AllFunction.AddWDescriptionCollectionToComboBox(Me.txtDataEntryDescription)
        End If

    End Sub
    'Add functionfor fee description 
    Private Sub txtFeeDescription_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeeDescription.SelectedIndexChanged
        ' Fee descriptions use a different editor form and a different reload call from data-entry
        ' descriptions.
        If Me.txtFeeDescription.Text = "Edit Descriptions" Then
            Dim frmDesciption As New Description
            frmDesciption.ShowDialog()
            AllFunction.AddDDescriptionCollectionToComboBox(Me.txtFeeDescription)
        End If


    End Sub
    'calculate total data entry 
    Private Sub txtDataEntryTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDataEntryTotal.TextChanged
        ' Any exception, such as CDec on empty text, is caught and ignored, leaving the totals as
        ' they were.
        Try

            ' These fields are reset because CalFeesAndPurchase only adds to what it is given. For
            ' example, a 40 fee plus 60 and 25 purchases gives fees 40 and purchases 85, and the
            ' year totals are added to each.
            tempPurchase = 0

            tempFees = 0

            CalFeesAndPurchase(tempFees, tempPurchase)
            ' A digit count of -1 makes FormatCurrency use the regional default number of
            ' decimals.
            Me.txtTotalPurchaseAndCash.Text = FormatCurrency(tempPurchase + Me.YearTotalPurchaseCash, -1)
            Me.txtServiceCharge.Text = FormatCurrency(tempFees + Me.YearTotalCharges, -1)
            If My.Settings.Currency = False Then
                Me.txtDataEntryTotal.Text = FormatNumber(CDec(Me.txtDataEntryTotal.Text), 2)
            End If

        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Splits DataEnties by an exact match on the category "Fees &amp; Service Charges". Every
    ''' other category counts as a purchase. Both ByRef totals are added to, not reset.
    ''' </summary>
    Private Sub CalFeesAndPurchase(ByRef fees As Decimal, ByRef tempPurchase As Decimal)
        For Each temp As DataEntry In Me.DataEnties
            If temp.Category = "Fees & Service Charges" Then
                fees += temp.Amount

            Else
                tempPurchase += temp.Amount

            End If
        Next
    End Sub

    Private Sub TransferMoney()
        ' The dialog opens only when at least one checking or savings control exists. FeeEntries
        ' is passed as the withdrawal list.
        If FreeCheckinguserControl.Count - 1 >= 0 Or SavingUserControl.Count - 1 >= 0 Then
            Dim frmtransfer As New Transfer
            frmtransfer.FreeCheckinguserControl = FreeCheckinguserControl
            frmtransfer.SavingUserControl = SavingUserControl
            frmtransfer.WithDrawList = Me.FeeEntries
            frmtransfer.AccountType = "FromCreditCardForm"
            frmtransfer.TempAccountFrom = Me.Title
            frmtransfer.btnTransfer.Text = "Pay"
            frmtransfer.ShowDialog()
            ' The grids are rebound after the modal dialog closes, so payments it added show up.
            ConnectDataGridView()
        End If
    End Sub
    'after removing row ,call all function to update value after removing row
    Private Sub DataEntryDataGridView_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataEntryDataGridView.RowsRemoved
        ' Removing a row reruns the full recalculation, so totals and charts match the remaining
        ' rows.
        Me.CallAllFunction()
    End Sub


End Class
