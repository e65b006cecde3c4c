' Drives the charts, reports and pick lists of the regular saving control, plus hover colours for
' its buttons and handlers that route menu clicks to button handlers. Switching TabControl2
' refreshes the view for that tab, and PPrint and PPreview build an MReportViewer whose report
' resource, data set name, parameters and bound list all depend on the same tab index. For tab 0,
' EnterRegularSavingDataEntry must run before Preview, because Preview binds the RegularSavingData
' list that it flattens from DepositList, InterestEarnedList and WithdrawList. State such as these
' lists, the running totals, HistoryQueue, MonthlyCategory and the datachange flag is shared with
' the other parts of the partial class.
Partial Public Class RegularSavingUserControl
    Inherits UserControl

    ''' <summary>
    ''' Delegates to the delete button's click handler so the context menu and the button run the
    ''' same delete logic; sender and e are passed through unchanged.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        btnDelete2_Click(sender, e)

    End Sub


    ''' <summary>
    ''' Routes the second context menu's delete to the btnDelete3 handler, keeping one code path for
    ''' that delete.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem1.Click
        btnDelete3_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Each MouseEnter/MouseLeave pair gives a hover highlight: entering paints the button with the
    ''' system ActiveBorder colour, and leaving restores it to the first tab page's background so
    ''' the button blends back into the page.
    ''' </summary>
    Private Sub btnEnter_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.MouseEnter
        btnEnter.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)

    End Sub

    Private Sub btnEnter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.MouseLeave
        btnEnter.BackColor = Me.TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnDelete2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete2.MouseEnter
        btnDelete2.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnDelete2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete2.MouseLeave
        btnDelete2.BackColor = Me.TabControl2.TabPages(0).BackColor
    End Sub


    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)

    End Sub


    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Me.TabControl2.TabPages(0).BackColor

    End Sub
    Private Sub btnInterestLarge_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInterestLarge.MouseEnter
        btnInterestLarge.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)

    End Sub

    Private Sub btnInterestLarge_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInterestLarge.MouseLeave
        btnInterestLarge.BackColor = Me.TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnDelete3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete3.MouseEnter
        btnDelete3.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)

    End Sub

    Private Sub btnDelete3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete3.MouseLeave
        btnDelete3.BackColor = Me.TabControl2.TabPages(0).BackColor
    End Sub

    Private Sub btnWLarge_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWLarge.MouseEnter
        btnWLarge.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)


    End Sub

    Private Sub btnWLarge_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWLarge.MouseLeave
        btnWLarge.BackColor = Me.TabControl2.TabPages(0).BackColor

    End Sub


    Private Sub btnPosted_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPosted.MouseEnter
        btnPosted.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnPosted_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPosted.MouseLeave
        btnPosted.BackColor = Me.TabControl2.TabPages(0).BackColor
    End Sub

    ''' <summary>
    ''' previewTabIndex records the tab that was chosen. The history grid is then scrolled to its
    ''' last row whenever it has rows, so the newest entry is visible; with zero rows the scroll is
    ''' skipped.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        previewTabIndex = TabControl2.SelectedIndex


        If HistDataGridView.RowCount > 0 Then
            HistDataGridView.FirstDisplayedScrollingRowIndex = HistDataGridView.RowCount - 1
        End If
        ' Tab 1 rebuilds its data, then picks the chart view from the BarViews setting: True
        ' selects the first ChartViews item, False the second. The charts are drawn and their
        ' series renamed only after that text is set.
        If Me.TabControl2.SelectedIndex = 1 Then

            ReWriteDataEnties()
            If My.Settings.BarViews = True Then
                Me.ChartViews.Text = Me.ChartViews.Items(0).ToString
            Else
                Me.ChartViews.Text = Me.ChartViews.Items(1).ToString
            End If
            CallAllFunction()

            RenameSeries(Me.cbCategoriesview, CategoryChat1)


        ElseIf TabControl2.SelectedIndex = 2 Then
            SetHistoryChart(HistoryQueue, HistoryChart1)

        End If
    End Sub



    ''' <summary>
    ''' Prints the report for the current tab through a viewer with PrintOnly set. Tab 0 first
    ''' rebuilds RegularSavingData, since Preview binds that list for the saving report. For a tab
    ''' index other than 0 to 2, the viewer is created but never shown.
    ''' </summary>
    Public Sub PPrint()
        Dim PrintReportViewer As New MReportViewer
        If Me.TabControl2.SelectedIndex = 0 Then

            EnterRegularSavingDataEntry()

            PrintReportViewer.PrintOnly = True
            Preview(PrintReportViewer, 0)
            PrintReportViewer.Show()
        ElseIf Me.TabControl2.SelectedIndex = 1 Then
            PrintReportViewer.PrintOnly = True
            Preview(PrintReportViewer, 1)
            PrintReportViewer.Show()
        ElseIf Me.TabControl2.SelectedIndex = 2 Then
            PrintReportViewer.PrintOnly = True
            Preview(PrintReportViewer, 2)
            PrintReportViewer.Show()

        End If

    End Sub
    ''' <summary>
    ''' Same dispatch as PPrint, but it shows the viewer as a preview window titled after the
    ''' report. Tab 0 likewise rebuilds RegularSavingData before Preview binds it.
    ''' </summary>
    Public Sub PPreview()
        Dim PrintReportViewer As New MReportViewer
        If Me.TabControl2.SelectedIndex = 0 Then
            EnterRegularSavingDataEntry()
            PrintReportViewer.Text = "Saving - Print Preview"
            Preview(PrintReportViewer, 0)
            PrintReportViewer.Show()
        ElseIf Me.TabControl2.SelectedIndex = 1 Then
            PrintReportViewer.Text = "Saving Category Spending - Print Preview"
            Preview(PrintReportViewer, 1)
            PrintReportViewer.Show()
        ElseIf Me.TabControl2.SelectedIndex = 2 Then
            PrintReportViewer.Text = "Saving History - Print Preview"
            Preview(PrintReportViewer, 2)
            PrintReportViewer.Show()

        End If

    End Sub


    ''' <summary>
    ''' Binds the three entry grids and the history grid to their lists. Each DataSource is cleared
    ''' before it is reassigned, so each binding source rebinds and refreshes even when it is handed
    ''' the same list instance it already held.
    ''' </summary>
    Public Sub ConnectDataGrid()
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = InterestEarnedList
        DataEntryBindingSource1.DataSource = Nothing
        DataEntryBindingSource1.DataSource = DepositList
        DataEntryBindingSource2.DataSource = Nothing
        DataEntryBindingSource2.DataSource = WithdrawList
        PostedHistoryBindingSource.DataSource = Nothing
        PostedHistoryBindingSource.DataSource = HistoryList

        ReconnectCategorydatagrid()


    End Sub
    ''' <summary>
    ''' Any click on cell content in these grids, such as a check box, sets the shared datachange
    ''' flag; the clicked row and column are not examined.
    ''' </summary>
    Private Sub WithdrawDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WithdrawDataGridView.CellContentClick
        datachange = True
    End Sub

    Private Sub DepositDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DepositDataGridView.CellContentClick
        datachange = True
    End Sub

    Private Sub InterestEarnedDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InterestEarnedDataGridView.CellContentClick
        datachange = True
    End Sub

    ''' <summary>
    ''' Flattens the entry lists into RegularSavingData as rows for the saving report: a deposit
    ''' header, the deposits, then the interest rows, then a total of TotalDeposit + TotalInterest,
    ''' followed by a withdrawal section built the same way and a final balance row. Example: 2
    ''' deposits, 1 interest entry, no withdrawals and TotalSaving 500 give 8 rows: header, 3
    ''' entries, total, two separator rows and the balance row.
    ''' </summary>
    Private Sub EnterRegularSavingDataEntry()

        RegularSavingData.Clear()

        ' The header and total rows of the deposit section appear only when there is at least one
        ' deposit or interest entry.
        If DepositList.Count > 0 Or InterestEarnedList.Count > 0 Then
            DataEntry = New DataEntry(Nothing, "Deposit and Other Addition", Nothing, Nothing, False, Nothing)
            RegularSavingData.Add(DataEntry)
        End If

        ' New DataEntry objects are built instead of reusing the list items, so the report rows
        ' are separate from the grid data. Tax and Category are copied for deposits and
        ' withdrawals, but not for interest rows.
        For Each DataEntry1 As DataEntry In DepositList
            DataEntry = New DataEntry(DataEntry1.Dates, DataEntry1.Description, DataEntry1.CheckNo, DataEntry1.Amount, False)
            DataEntry.Tax = DataEntry1.Tax
            DataEntry.Category = DataEntry1.Category
            RegularSavingData.Add(DataEntry)

        Next

        For Each DataEntry1 As DataEntry In InterestEarnedList
            DataEntry = New DataEntry(DataEntry1.Dates, DataEntry1.Description, DataEntry1.CheckNo, DataEntry1.Amount, False)

            RegularSavingData.Add(DataEntry)

        Next
        If DepositList.Count > 0 Or InterestEarnedList.Count > 0 Then
            DataEntry = New DataEntry(Nothing, "Total Deposit and Other Addition", Nothing, TotalDeposit + TotalInterest, False)
        RegularSavingData.Add(DataEntry)
        End If
        ' A row holding only the date "1/2/0001" and no description or amount is always added
        ' after each section, even when that section is empty.
        DataEntry = New DataEntry("1/2/0001", Nothing, Nothing, Nothing, False)
        RegularSavingData.Add(DataEntry)
        If WithdrawList.Count > 0 Then
            DataEntry = New DataEntry(Nothing, "Withdrawal and Other Deduction", Nothing, Nothing, False)
            RegularSavingData.Add(DataEntry)
        End If
        For Each DataEntry1 As DataEntry In WithdrawList
            DataEntry = New DataEntry(DataEntry1.Dates, DataEntry1.Description, DataEntry1.CheckNo, DataEntry1.Amount, False)
            DataEntry.Tax = DataEntry1.Tax
            DataEntry.Category = DataEntry1.Category
            RegularSavingData.Add(DataEntry)
        Next
        If WithdrawList.Count > 0 Then
            DataEntry = New DataEntry(Nothing, "Total Withdrawal and Other Deduction", Nothing, TotalWithdraw, False)
            RegularSavingData.Add(DataEntry)
        End If
        DataEntry = New DataEntry("1/2/0001", Nothing, Nothing, Nothing, False)
        RegularSavingData.Add(DataEntry)
        ' The balance row is added when any list has entries, or when TotalSaving is above zero
        ' even with no entries; with empty lists and a zero or negative total it is left out.
        If WithdrawList.Count > 0 Or DepositList.Count > 0 Or InterestEarnedList.Count > 0 Or TotalSaving > 0 Then
            DataEntry = New DataEntry(Nothing, "Total Saving Balance", Nothing, TotalSaving, False)
            RegularSavingData.Add(DataEntry)


        End If
    End Sub
    ''' <summary>
    ''' Configures the viewer for one tab. The ReportDataSource name must match the data set name
    ''' the embedded report expects ("DataEntry", "Goal" or "PostedHistory"). Its value is the
    ''' viewer's BindingSource, and the actual list is attached through BindingSource.DataSource at
    ''' the end of each branch. One single-element parameter array is reused, and each parameter is
    ''' set with its own SetParameters call.
    ''' </summary>
    Private Sub Preview(ByVal Viewreport As MReportViewer, ByVal tab1 As Integer)
        Dim DS As New Microsoft.Reporting.WinForms.ReportDataSource
        Dim reportParameters(0) As Microsoft.Reporting.WinForms.ReportParameter

        If tab1 = 0 Then
            DS.Name = "DataEntry"
            DS.Value = Viewreport.BindingSource
            Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
            Viewreport.ReportViewer1.LocalReport.DataSources.Add(DS)
            ' My.Settings.Currency selects between paired report resources. The same switch
            ' chooses FormatCurrency over FormatNumber elsewhere in this class.
            If My.Settings.Currency = True Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CheckingReport.rdlc"
            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CheckingReport1.rdlc"

            End If

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", "Saving Report: " & Me.Title)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("Date", Me.Bdate.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("Balance", Me.txtBeginningBalance.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            ' The balance is split across two parameters by sign. A positive TotalSaving goes to
            ' TotalBalance with OverBalance 0. A zero or negative total goes to OverBalance with
            ' TotalBalance 0; for example, -120 gives OverBalance -120 and TotalBalance 0.
            If TotalSaving > 0 Then
                reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("TotalBalance", TotalSaving)
                Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

                reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("OverBalance", 0)
                Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)
            Else
                reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("OverBalance", TotalSaving)
                Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)
                reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("TotalBalance", 0)
                Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)
            End If

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("TotalWithdraw", TotalWithdraw)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            Viewreport.BindingSource.DataSource = RegularSavingData

        ElseIf tab1 = 1 Then
            DS.Name = "Goal"
            DS.Value = Viewreport.BindingSource

            Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
            Viewreport.ReportViewer1.LocalReport.DataSources.Add(DS)
            ' The four branches cover both combinations of category view and chart view.
            ' ChartViews index 0 picks the bar-style CategorySpending report and index 1 the
            ' PieCategorySpending report. cbCategoriesview index 0 titles the report "Monthly" and
            ' index 1 "Total". Every branch binds MonthlyCategory. If either index is neither 0
            ' nor 1, no report resource or data is set.
            If cbCategoriesview.SelectedIndex = 0 And ChartViews.SelectedIndex = 0 Then
                If My.Settings.Currency = True Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending1.rdlc"
                End If


                reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", "Saving Monthly Category Spending Report: " & Me.Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

                Viewreport.BindingSource.DataSource = MonthlyCategory

            ElseIf cbCategoriesview.SelectedIndex = 1 And ChartViews.SelectedIndex = 0 Then
                If My.Settings.Currency = True Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending1.rdlc"
                End If



                reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", "Saving Total Category Spending Report: " & Me.Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

                Viewreport.BindingSource.DataSource = MonthlyCategory

            ElseIf cbCategoriesview.SelectedIndex = 0 And ChartViews.SelectedIndex = 1 Then
                If My.Settings.Currency = True Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending1.rdlc"
                End If


                reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", "Saving Monthly Category Spending Report: " & Me.Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

                Viewreport.BindingSource.DataSource = MonthlyCategory

            ElseIf cbCategoriesview.SelectedIndex = 1 And ChartViews.SelectedIndex = 1 Then
                If My.Settings.Currency = True Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending1.rdlc"
                End If



                reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", "Saving Total Category Spending Report: " & Me.Title)
                Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

                Viewreport.BindingSource.DataSource = MonthlyCategory

            End If


        ElseIf tab1 = 2 Then
            DS.Name = "PostedHistory"
            DS.Value = Viewreport.BindingSource

            Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
            Viewreport.ReportViewer1.LocalReport.DataSources.Add(DS)
            If My.Settings.Currency = True Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.SavingHistory.rdlc"
            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.SavingHistory1.rdlc"
            End If

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", "Saving Report: " & Me.Title)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("BeginningBalance", Me.txtBeginningBalance.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("TotalDeposit", Me.txtTotalDeposit.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("TotalWithdraw", Me.txtTotalWithdraw.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("TotalSaving", Me.txttotalsaving.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("BTotalDeposit", Me.txtYearToDateDeposit.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("BTotalWithdraw", Me.txtYearToDateWithdraw.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            reportParameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("InterestEarned", Me.txtYearToDateInterest.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(reportParameters)

            Viewreport.BindingSource.DataSource = HistoryList

            ' Subreports of the history report request their data through SubreportProcessing. The
            ' handler supplies HistoryQueue for them, and Refresh re-renders the report with the
            ' handler attached.
            AddHandler Viewreport.ReportViewer1.LocalReport.SubreportProcessing, AddressOf SetSubDataSource
            Viewreport.ReportViewer1.LocalReport.Refresh()

        End If
    End Sub

    ''' <summary>
    ''' Answers each subreport processing request by adding HistoryQueue as the data source named
    ''' "Queue".
    ''' </summary>
    Private Sub SetSubDataSource(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.SubreportProcessingEventArgs)
        e.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("Queue", HistoryQueue))
    End Sub


    ''' <summary>
    ''' Fills the three points of Series1 in SavingChart: point 0 holds the saving (clamped at
    ''' zero), point 1 the withdrawals, and point 2 a negative balance. Example: TotalSaving -50 and
    ''' TotalWithdraw 200 give point 0 the value 0 with no label, point 1 the value 200 labelled,
    ''' and point 2 the value -50 labelled. TotalSaving 300 gives point 0 the value 300 labelled and
    ''' point 2 the value 0 unlabelled.
    ''' </summary>
    Private Sub SetSavingChart()
        Dim TempSaving As Decimal = TotalSaving
        If TempSaving < 0 Then
            TempSaving = 0
        End If

        SavingChart.Series("Series1").Points(0).SetValueXY(0, TempSaving)
        SavingChart.Series("Series1").Points(1).SetValueXY(0, TotalWithdraw)

        ' A zero total leaves all saving labels empty: point 0 is not positive, and point 2
        ' receives 0 with an empty label because the total is not negative.
        If TempSaving > 0 Then
            If My.Settings.Currency = True Then
                SavingChart.Series("Series1").Points(0).Label = FormatCurrency(TotalSaving, 2)
            Else
                SavingChart.Series("Series1").Points(0).Label = FormatNumber(TotalSaving, 2)
            End If

            SavingChart.Series("Series1").Points(2).SetValueXY(0, 0)
        Else
            SavingChart.Series("Series1").Points(2).SetValueXY(0, TotalSaving)
            SavingChart.Series("Series1").Points(0).Label = ""
        End If

        If TotalSaving < 0 Then
            If My.Settings.Currency = True Then
                SavingChart.Series("Series1").Points(2).Label = FormatCurrency(TotalSaving, 2)
            Else
                SavingChart.Series("Series1").Points(2).Label = FormatNumber(TotalSaving, 2)
            End If
        Else
            SavingChart.Series("Series1").Points(2).Label = ""

        End If
        ' The withdrawal label appears only for a positive TotalWithdraw; its point value is set
        ' above in every case.
        If TotalWithdraw > 0 Then
            If My.Settings.Currency = True Then
                SavingChart.Series("Series1").Points(1).Label = FormatCurrency(TotalWithdraw, 2)
            Else
                SavingChart.Series("Series1").Points(1).Label = FormatNumber(TotalWithdraw, 2)
            End If
        Else
            SavingChart.Series("Series1").Points(1).Label = ""
        End If

    End Sub

    ''' <summary>
    ''' Redraws the chart on every change to the total saving text. Without currency formatting, the
    ''' text is rewritten to two decimals, for example "1234.5" becoming "1,234.50" under an en-US
    ''' culture. Assigning Text re-enters this handler, where the already formatted value formats to
    ''' the same string. CDec throws if the text is not numeric.
    ''' </summary>
    Private Sub txtTotalSaving_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalsaving.TextChanged

        SetSavingChart()
        If My.Settings.Currency = False Then
            Me.txttotalsaving.Text = FormatNumber(CDec(txttotalsaving.Text), 2)
        End If
    End Sub


    ''' <summary>
    ''' Appends a snapshot of the current check-item collections, dated from Bdate, to HistoryQueue
    ''' and caps the list at 12 entries. Example: with 12 entries the oldest at index 0 is removed,
    ''' leaving 11, and the new one brings it back to 12. CDate throws if Bdate's text is not a
    ''' valid date.
    ''' </summary>
    Private Sub AddDeleteQueue()
        If HistoryQueue.Count > 11 Then
            HistoryQueue.RemoveAt(0)
            Dim TempQueue As New Queue(DataGridWithdrawCheckItems, CDate(Me.Bdate.Text), DataDepositInterestCheckItems)
            HistoryQueue.Add(TempQueue)
        Else
            Dim TempQueue As New Queue(DataGridWithdrawCheckItems, CDate(Me.Bdate.Text), DataDepositInterestCheckItems)
            HistoryQueue.Add(TempQueue)
        End If


    End Sub

    Private Sub cbCategory_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbCategory.KeyPress
        AllFunction.AutoComplete(cbCategory, e, True)
    End Sub

    ''' <summary>
    ''' Choosing "Edit Categories" opens the category editor modally, reloads the items and then
    ''' selects the first item, so the command text never stays selected. "Transfer" and "Credit
    ''' Card Payment" start TransferMoney and then reset the box to "Uncategorized".
    ''' </summary>
    Private Sub cbCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategory.SelectedIndexChanged
        If cbCategory.Text = "Edit Categories" Then
            Dim AddCategory As New AddCategory
            AddCategory.ShowDialog()
            AddCategoryCollectionToComboBox(cbCategory)
            cbCategory.Text = cbCategory.Items(0)


        ElseIf cbCategory.Text = "Transfer" Or cbCategory.Text = "Credit Card Payment" Then
            TransferMoney()
            cbCategory.Text = "Uncategorized"

        End If
        ' While the deposit option is checked, the tax box is enabled only for "Credit
        ' Adjustments". For other transaction types its enabled state is left as it was.
        If RDeposit.Checked = True Then
            If cbCategory.Text = "Credit Adjustments" Then
                Me.txtTax.Enabled = True
            Else
                Me.txtTax.Enabled = False
            End If
        End If
    End Sub

    Private Sub CbbDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CbbDescription.KeyPress
        AllFunction.AutoComplete(CbbDescription, e, False)
    End Sub

    ''' <summary>
    ''' Deposits and interest use the deposit description editor and list, and all other types use
    ''' the withdrawal ones. After either editor closes, the combo box is reloaded from the matching
    ''' collection; its text is not reset.
    ''' </summary>
    Private Sub CbbDescription_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbbDescription.SelectedIndexChanged
        If RDeposit.Checked = True Or RInterest.Checked = True Then
            If CbbDescription.Text = "Edit Descriptions" Then

                Dim DepositDescription As New Description
                DepositDescription.ShowDialog()
                AddDDescriptionCollectionToComboBox(CbbDescription)
            End If
        Else
            If Me.CbbDescription.Text = "Edit Descriptions" Then
                Dim WithdrawDescription As New WDescription
                WithdrawDescription.ShowDialog()
                AddWDescriptionCollectionToComboBox(CbbDescription)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds MonthlyCategory, the list bound by the category reports. With cbCategoriesview at
    ''' index 0, it is built from WithdrawList alone. Otherwise it is first seeded with new Goal
    ''' copies of each HistoryCategory entry, category and goal amount only, so the HistoryCategory
    ''' objects are never the items placed in MonthlyCategory. WithdrawList is then added on top. An
    ''' empty HistoryCategory gives the same call as index 0.
    ''' </summary>
    Private Sub AddCategoryToMOnthlyCategory()
        MonthlyCategory.Clear()
        If cbCategoriesview.SelectedIndex = 0 Then
            AddMonthlyCategory(WithdrawList, MonthlyCategory, TempTotalCategory, CbTotalsSpending)

        Else
            If HistoryCategory.Count > 0 Then

                For Each Goal As Goal In HistoryCategory
                    Dim TempMcategory As New Goal
                    TempMcategory.Get_Category = Goal.Get_Category
                    TempMcategory.Get_GoalAmount = Goal.Get_GoalAmount


                    MonthlyCategory.Add(TempMcategory)

                Next
                AddMonthlyCategory(WithdrawList, MonthlyCategory, TempTotalCategory, CbTotalsSpending)
            Else

                AddMonthlyCategory(WithdrawList, MonthlyCategory, TempTotalCategory, CbTotalsSpending)

            End If

        End If

    End Sub

End Class
