' Totals deposits and living expenses into overview text boxes, colours balance boxes by sign, and
' prints or previews one local RDLC report per overview tab. Text changes cascade: a changed
' source box recomputes a total, and writing that total raises another TextChanged that recomputes
' the ending balance. PPrint and PPreview map the selected tab of TabControl2 to a report number
' and open a new MReportViewer. Preview then chooses the embedded report and its parameters, and
' binds the list that backs it. DepositVsLivingExpenseTab refills PrintDesposit, the list the
' deposit-versus-withdrawal report prints, whenever that tab is entered.
Imports Microsoft.Reporting.WinForms
Imports VB = Microsoft.VisualBasic

Partial Public Class CashFlow
    Inherits System.Windows.Forms.Form

#Region "Print Overview Report Click Area"
    ''' <summary>
    ''' Reads the CheckingTotal and SavingTotal fields, not the text boxes whose events call it, so
    ''' those fields must already hold new values when the boxes change. Writing txtTotalDeposit
    ''' raises its TextChanged, which recomputes the ending balance.
    ''' </summary>
    Private Sub CalTotalIncome()
        txtTotalDeposit.Text = VB.FormatCurrency(CheckingTotal + SavingTotal)

    End Sub
    ''' <summary>
    ''' Sums the checking, saving and credit card living totals, so credit card spending counts as a
    ''' living expense here. Writing the box triggers CalEndingBalance.
    ''' </summary>
    Private Sub CalTotalLivintExpense()
        TxtTotalLvingExpense.Text = VB.FormatCurrency(CheckingLivingTotal + SavingLivingTotal + CreditLivingTotal)

    End Sub
    ''' <summary>
    ''' Parses back the currency strings written by FormatCurrency and treats an empty box as zero,
    ''' so it works before either total is filled. Example: deposits 1500 and expenses 400 give
    ''' 1100, shown in currency form, which then turns the box green.
    ''' </summary>
    Private Sub CalEndingBalance()
        Dim totalI, totalE As Decimal
        If txtTotalDeposit.Text = "" Then
            totalI = 0
        Else
            totalI = CDec(txtTotalDeposit.Text)
        End If
        If TxtTotalLvingExpense.Text = "" Then
            totalE = 0
        Else
            totalE = CDec(TxtTotalLvingExpense.Text)
        End If
        TxtTotalEndingBalance.Text = VB.FormatCurrency(totalI - totalE)
    End Sub

    Private Sub txtTotalFreeCheckingDeposit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalFreeCheckingDeposit.TextChanged
        CalTotalIncome()

    End Sub

    Private Sub txtTotalRegularSavingDeposit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalRegularSavingDeposit.TextChanged
        CalTotalIncome()
    End Sub

    Private Sub txtFreeCheckingLivingExpenes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFreeCheckingLivingExpenes.TextChanged
        CalTotalLivintExpense()

    End Sub

    Private Sub txtRegularSavingLivingExpense_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRegularSavingLivingExpense.TextChanged
        CalTotalLivintExpense()

    End Sub

    Private Sub txtCreditCardLivingExpense_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCreditCardLivingExpense.TextChanged
        CalTotalLivintExpense()
    End Sub

    Private Sub txtTotalDeposit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalDeposit.TextChanged
        CalEndingBalance()
    End Sub

    Private Sub TxtTotalLvingExpense_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtTotalLvingExpense.TextChanged
        CalEndingBalance()
    End Sub

    ''' <summary>
    ''' Rebuilds the deposit-versus-withdrawal figures and report rows every time the tab gains
    ''' focus, so they reflect the latest entries.
    ''' </summary>
    Private Sub MyDepositVSLivingExpenseTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyDepositVsLivingExpense.Enter
        DepositVsLivingExpenseTab()
    End Sub

    ''' <summary>
    ''' Tab indexes 0 to 4 map to report numbers 1 to 5; any other index prints nothing.
    ''' </summary>
    Public Sub PPrint()
        If TabControl2.SelectedIndex = 0 Then
            PrintTab1()
        ElseIf TabControl2.SelectedIndex = 1 Then
            PrintTab2()
        ElseIf TabControl2.SelectedIndex = 2 Then
            PrintTab3()
        ElseIf TabControl2.SelectedIndex = 3 Then
            PrintTab4()
        ElseIf TabControl2.SelectedIndex = 4 Then
            PrintTab5()
        End If
    End Sub

    ''' <summary>
    ''' Same index-to-report mapping as PPrint, but opens the viewer for on-screen preview.
    ''' </summary>
    Public Sub PPreview()
        If TabControl2.SelectedIndex = 0 Then
            PrintPreviewTab1()
        ElseIf TabControl2.SelectedIndex = 1 Then
            PrintPreviewTab2()
        ElseIf TabControl2.SelectedIndex = 2 Then
            PrintPreviewTab3()
        ElseIf TabControl2.SelectedIndex = 3 Then
            PrintPreviewTab4()
        ElseIf TabControl2.SelectedIndex = 4 Then
            PrintPreviewTab5()
        End If
    End Sub

    ''' <summary>
    ''' PrintOnly is set before Preview and Show so the viewer prints rather than just displays;
    ''' each call opens a new viewer window.
    ''' </summary>
    Private Sub PrintTab1()
        Dim PViewer1 As New MReportViewer
        PViewer1.PrintOnly = True
        Preview(PViewer1, 1)
        PViewer1.Show()
    End Sub

    Private Sub PrintTab2()
        Dim PViewer1 As New MReportViewer
        PViewer1.PrintOnly = True
        Preview(PViewer1, 2)
        PViewer1.Show()
    End Sub

    Private Sub PrintTab3()
        Dim PViewer1 As New MReportViewer
        PViewer1.PrintOnly = True
        Preview(PViewer1, 3)
        PViewer1.Show()
    End Sub

    Private Sub PrintTab4()
        Dim PViewer1 As New MReportViewer
        PViewer1.PrintOnly = True
        Preview(PViewer1, 4)
        PViewer1.Show()
    End Sub

    Private Sub PrintTab5()
        Dim PViewer1 As New MReportViewer
        PViewer1.PrintOnly = True
        Preview(PViewer1, 5)
        PViewer1.Show()
    End Sub

    ''' <summary>
    ''' Preview variants leave PrintOnly unset and only set the window title before loading the
    ''' report.
    ''' </summary>
    Private Sub PrintPreviewTab1()
        Dim PViewer1 As New MReportViewer
        PViewer1.Text = "Overview - Print Preview"
        Preview(PViewer1, 1)
        PViewer1.Show()
    End Sub

    Private Sub PrintPreviewTab2()
        Dim PViewer1 As New MReportViewer
        PViewer1.Text = "Overview - Print Preview"
        Preview(PViewer1, 2)
        PViewer1.Show()
    End Sub

    Private Sub PrintPreviewTab3()
        Dim PViewer1 As New MReportViewer
        PViewer1.Text = "Overview - Print Preview"
        Preview(PViewer1, 3)
        PViewer1.Show()
    End Sub

    Private Sub PrintPreviewTab4()
        Dim PViewer1 As New MReportViewer
        PViewer1.Text = "Overview - Print Preview"
        Preview(PViewer1, 4)
        PViewer1.Show()
    End Sub

    Private Sub PrintPreviewTab5()
        Dim PViewer1 As New MReportViewer
        PViewer1.Text = "Overview - Print Preview"
        Preview(PViewer1, 5)
        PViewer1.Show()
    End Sub

    ''' <summary>
    ''' previewTabIndex is stored on every change. Index 3 is the category tab (report 4). There
    ''' ChartViews is set from the BarViews setting, item 0 when true and item 1 otherwise. Preview
    ''' reads those same indexes as the bar and the pie report, so the chart choice persists between
    ''' sessions.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        previewTabIndex = TabControl2.SelectedIndex
        If TabControl2.SelectedIndex = 3 Then
            If My.Settings.BarViews Then
                ChartViews.Text = ChartViews.Items(0).ToString
            Else
                ChartViews.Text = ChartViews.Items(1).ToString
            End If
            ' Recomputes the category data and renames the chart series before the tab is shown;
            ' ChangeCurrency then runs for every tab change.
            CallAllFunction()
            AllFunction.RenameSeries(cbCategoryView, CategoryChart)

        End If
        ChangeCurrency()
    End Sub

    Private Sub txtEB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEB.TextChanged
        ' Zero counts as non-negative and shows green; only a negative difference turns red.
        If CDbl(txtEB.Text) >= 0 Then
            txtEB.BackColor = Color.Green
        Else
            txtEB.BackColor = Color.Red
        End If
    End Sub

    Private Sub TxtTotalEndingBalance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtTotalEndingBalance.TextChanged
        If CDbl(TxtTotalEndingBalance.Text) >= 0 Then
            TxtTotalEndingBalance.BackColor = Color.Green
        Else
            TxtTotalEndingBalance.BackColor = Color.Red
        End If
    End Sub

#End Region

#Region "Report Area"
    ''' <summary>
    ''' Builds the report in a fixed order: data source, embedded RDLC, parameters, then the list
    ''' assigned to the viewer's BindingSource. The same one-element parameter array is reused, and
    ''' SetParameters is called once per parameter. My.Settings.Currency picks between each report
    ''' and its "1" variant.
    ''' </summary>
    Private Sub Preview(ByVal Viewreport As MReportViewer, ByVal tab1 As Short)
        Dim ReportParams(0) As ReportParameter
        ' The data source name must match the dataset name inside the chosen RDLC; tabs 4 and 5
        ' rename it and re-add it for that reason.
        Dim RdataSource As New Microsoft.Reporting.WinForms.ReportDataSource
        RdataSource.Name = "MyCashFlowClass"
        RdataSource.Value = Viewreport.BindingSource
        Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
        Viewreport.ReportViewer1.LocalReport.DataSources.Add(RdataSource)
        If tab1 = 1 Then
            If My.Settings.Currency Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.MyBalance.rdlc"
            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.MyBalance1.rdlc"
            End If

            Viewreport.BindingSource.DataSource = PrintMyBalance
        ElseIf tab1 = 2 Then
            ' Starts empty so that, if a box cannot be parsed, the empty Catch leaves the
            ' MyBalance parameter blank instead of stopping the report.
            Dim netincome As String
            netincome = ""
            Try
                Dim totalI, totalX, totalC As Decimal
                If txtTotalDeposit.Text <> "" Then
                    totalI = CDec(txtTotalDeposit.Text)
                Else : totalI = 0
                End If
                If txtRegularSavingLivingExpense.Text <> "" Then
                    totalX = CDec(txtRegularSavingLivingExpense.Text)
                Else : totalX = 0
                End If
                If txtFreeCheckingLivingExpenes.Text <> "" Then
                    totalC = CDec(txtFreeCheckingLivingExpenes.Text)
                Else : totalC = 0
                End If

                ' Balance before credit card debt: deposits minus saving and checking living
                ' expenses only. Example: 2000 - 300 - 500 gives "1200" as a plain number, unlike
                ' the currency-formatted Debt and NetIncome parameters. NetIncome includes the
                ' credit card amount, e.g. 1000 with 200 of debt.
                netincome = CStr(totalI - totalX - totalC)
            Catch
            End Try
            If My.Settings.Currency Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.MyCashFlow.rdlc"
            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.MyCashFlow1.rdlc"
            End If
            ReportParams(0) = New ReportParameter("Title", "Overview Report : My Balance After Credit Card Debt")
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)

            ReportParams(0) = New ReportParameter("MyBalance", netincome)
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)

            ReportParams(0) = New ReportParameter("Debt", txtCreditCardLivingExpense.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)

            ReportParams(0) = New ReportParameter("NetIncome", TxtTotalEndingBalance.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
            Viewreport.BindingSource.DataSource = PrintMyCashflow
        ElseIf tab1 = 3 Then
            If My.Settings.Currency Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.MyCashFlowBalance.rdlc"
            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.MyCashFlowBalance1.rdlc"
            End If

            ReportParams(0) = New ReportParameter("Title", "Overview Report : Deposit VS Withdrawal")
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)

            ReportParams(0) = New ReportParameter("Deposit", TxtTB.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)

            ReportParams(0) = New ReportParameter("Withdraw", txtTotalWD.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
            Viewreport.BindingSource.DataSource = PrintDesposit
        ElseIf tab1 = 4 Then

            ' Clearing and re-adding replaces the "MyCashFlowClass" source added above, so the
            ' report sees only one source, named "Goal".
            RdataSource.Name = "Goal"
            RdataSource.Value = Viewreport.BindingSource
            Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
            Viewreport.ReportViewer1.LocalReport.DataSources.Add(RdataSource)
            ' cbCategoryView index 0 gives a monthly title and 1 a total title; ChartViews index 0
            ' gives the bar report and 1 the pie report. Every combination binds MonthlyCategory,
            ' and an unlisted index such as -1 sets no report.
            If cbCategoryView.SelectedIndex = 0 And ChartViews.SelectedIndex = 0 Then
                If My.Settings.Currency Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending1.rdlc"
                End If
                ReportParams(0) = New ReportParameter("Title", "Monthly Category Spending Report")
                Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
                Viewreport.BindingSource.DataSource = MonthlyCategory
            ElseIf cbCategoryView.SelectedIndex = 1 And ChartViews.SelectedIndex = 0 Then
                If My.Settings.Currency Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CategorySpending1.rdlc"
                End If
                ReportParams(0) = New ReportParameter("Title", "Total Category Spending Report")
                Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
                Viewreport.BindingSource.DataSource = MonthlyCategory
            ElseIf cbCategoryView.SelectedIndex = 0 And ChartViews.SelectedIndex = 1 Then
                If My.Settings.Currency Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending1.rdlc"
                End If
                ReportParams(0) = New ReportParameter("Title", "Monthly Category Spending Report")
                Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
                Viewreport.BindingSource.DataSource = MonthlyCategory
            ElseIf cbCategoryView.SelectedIndex = 1 And ChartViews.SelectedIndex = 1 Then
                If My.Settings.Currency Then
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending.rdlc"
                Else
                    Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.PieCategorySpending1.rdlc"
                End If
                ReportParams(0) = New ReportParameter("Title", "Total Category Spending Report")
                Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
                Viewreport.BindingSource.DataSource = MonthlyCategory
            End If
        ElseIf tab1 = 5 Then

            ' Same replacement as tab 4, with the name the tax report's dataset expects.
            RdataSource.Name = "DataEntry"
            RdataSource.Value = Viewreport.BindingSource
            Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
            Viewreport.ReportViewer1.LocalReport.DataSources.Add(RdataSource)
            If My.Settings.Currency Then
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.TaxReport.rdlc"
            Else
                Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.TaxReport1.rdlc"
            End If
            ReportParams(0) = New ReportParameter("Year", lbCurrentYear.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
            ReportParams(0) = New ReportParameter("CurrentDeposit", txtCurrentDeposit.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
            ReportParams(0) = New ReportParameter("CurrentWithdraw", txtCurrentWithdraw.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
            ReportParams(0) = New ReportParameter("CurrentTax", txtTax.Text)
            Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParams)
            Viewreport.BindingSource.DataSource = TaxList
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Order matters here. The summary boxes are computed first, and the report rows read several
    ''' of those boxes back as subtotals. PrintDesposit is cleared at the start, so repeated entries
    ''' do not stack rows.
    ''' </summary>
    Private Sub DepositVsLivingExpenseTab()
        Dim totalDeposit, totalwithdraw, totalICheck, totalISaving, totalDrawL As Decimal
        Dim OBJ As MyCashFlowClass
        Dim OBJ1, OBJ2 As MyCashFlowClass
        PrintDesposit.Clear()
        ' Withdrawal deductions for checking and saving are just the living-expense totals copied
        ' across.
        txtCheckingwithdrawdeductions.Text = txtFreeCheckingLivingExpenes.Text
        txtSavingWithdrawDections.Text = txtRegularSavingLivingExpense.Text
        ' Credit card debt is the sum of the _Amount of every credit card expense entry.
        For Each OBJ In ExpenseCreditCardCashFlow
            totalwithdraw = totalwithdraw + OBJ._Amount
        Next
        txtCreditDebt.Text = VB.FormatCurrency(totalwithdraw)
        Dim totalFreeCheckingD, totalRegularSavingD As Decimal
        If txtCheckingwithdrawdeductions.Text = "" Then
            totalFreeCheckingD = 0
        Else
            totalFreeCheckingD = CDec(txtCheckingwithdrawdeductions.Text)
        End If
        If txtSavingWithdrawDections.Text = "" Then
            totalRegularSavingD = 0
        Else
            totalRegularSavingD = CDec(txtSavingWithdrawDections.Text)
        End If
        ' Total withdrawal = checking deductions + saving deductions + credit debt. Example: 400 +
        ' 100 + 200 = 700.
        txtTotalWD.Text = VB.FormatCurrency(totalFreeCheckingD + totalRegularSavingD + totalwithdraw)
        For Each OBJ1 In IncomeCheckingCashFlow
            totalICheck = totalICheck + OBJ1._Amount
        Next
        For Each OBJ2 In IncomeSavingCashFlow
            totalISaving = totalISaving + OBJ2._Amount
        Next
        ' Deposits are summed from the income entry lists, not from txtTotalDeposit. Example: 1500
        ' checking + 200 saving = 1700, so 1700 - 700 gives a difference of 1000.
        totalDeposit = totalICheck + totalISaving
        txtCheckingDepositAdditon.Text = VB.FormatCurrency(totalICheck)
        txtSavingDepositInterestEarned.Text = VB.FormatCurrency(totalISaving)
        TxtTB.Text = VB.FormatCurrency(totalDeposit)
        If txtTotalWD.Text <> "" Then
            totalDrawL = CDec(txtTotalWD.Text)
        Else
            totalDrawL = 0
        End If
        ' Writing txtEB raises its TextChanged, which colours it by sign.
        txtEB.Text = VB.FormatCurrency(totalDeposit - totalDrawL)
        ' Each account group adds a header row, one row per account, a subtotal row read back from
        ' the summary boxes, and a blank spacer row. The fifth constructor argument carries the
        ' withdrawal and the sixth the deposit.
        If CheckinguserControl.Count > 0 Then

            CashFlow1 = New MyCashFlowClass("From Checking", "From Checking", 0, 0, 0, 0)
            PrintDesposit.Add(CashFlow1)
            Dim totalWCheck As Decimal
            For Each Checking In CheckinguserControl
                If Not Checking.txtTotalDeposit.Text = "" Then
                    ' totalICheck is reused per account here; its summed value was already written
                    ' to txtCheckingDepositAdditon, which the subtotal row below reads instead.
                    totalICheck = CDec(Checking.txtTotalDeposit.Text)
                Else : totalICheck = 0
                End If
                totalWCheck = 0
                If Not Checking.txtTotalWithdraw.Text = "" Then
                    totalWCheck = CDec(Checking.txtTotalWithdraw.Text)
                End If
                CashFlow1 = New MyCashFlowClass(Checking.Title, Checking.Title, 0, 0, totalWCheck, totalICheck)

                PrintDesposit.Add(CashFlow1)

            Next
            CashFlow1 = New MyCashFlowClass("   Total Deposit", "   Total Withdrawal", 0, 0, CDec(txtCheckingwithdrawdeductions.Text), CDec(txtCheckingDepositAdditon.Text))
            PrintDesposit.Add(CashFlow1)
            CashFlow1 = New MyCashFlowClass(Nothing, Nothing, 0, 0, 0, 0)
            PrintDesposit.Add(CashFlow1)

        End If
        If SavingUserControl.Count > 0 Then
            CashFlow1 = New MyCashFlowClass("From Saving", "From Saving", 0, 0, 0, 0)
            PrintDesposit.Add(CashFlow1)
            For Each Saving In SavingUserControl
                If Not Saving.txtTotalDeposit.Text = "" Then
                    totalISaving = CDec(Saving.txtTotalDeposit.Text)
                Else
                    totalISaving = 0
                End If
                CashFlow1 = New MyCashFlowClass(Saving.Title, Saving.Title, 0, 0, If(Saving.txtTotalWithdraw.Text = "", 0D, CDec(Saving.txtTotalWithdraw.Text)), totalISaving)
                PrintDesposit.Add(CashFlow1)
            Next

            CashFlow1 = New MyCashFlowClass("   Total Deposit", "   Total Withdrawal", 0, 0, CDec(txtSavingWithdrawDections.Text), CDec(txtSavingDepositInterestEarned.Text))
            PrintDesposit.Add(CashFlow1)
            CashFlow1 = New MyCashFlowClass(Nothing, Nothing, 0, 0, 0, 0)
            PrintDesposit.Add(CashFlow1)

        End If
        ' Credit card rows leave the deposit-side label as Nothing and the deposit as 0, since
        ' cards only contribute withdrawals.
        If CreditCardUserControl.Count > 0 Then
            CashFlow1 = New MyCashFlowClass(Nothing, "From Credit Card", 0, 0, 0, 0)
            PrintDesposit.Add(CashFlow1)
            Dim x As Decimal

            For Each cc In CreditCardUserControl
                If Not cc.txtDataEntryTotal.Text = "" Then
                    x = CDec(cc.txtDataEntryTotal.Text)
                Else
                    x = 0
                End If

                CashFlow1 = New MyCashFlowClass(Nothing, cc.Title, 0, 0, x, 0)
                PrintDesposit.Add(CashFlow1)
            Next

            CashFlow1 = New MyCashFlowClass(Nothing, "  Total Withdrawal", 0, 0, CDec(txtCreditDebt.Text), 0)
            PrintDesposit.Add(CashFlow1)

        End If
        ' Closes with a blank row, the grand totals row, another blank row, and the difference
        ' taken from txtEB.
        CashFlow1 = New MyCashFlowClass(Nothing, Nothing, 0, 0, 0, 0)
        PrintDesposit.Add(CashFlow1)
        CashFlow1 = New MyCashFlowClass("Total Deposit", "Total Withdrawal", 0, 0, CDec(txtTotalWD.Text), CDec(TxtTB.Text))
        PrintDesposit.Add(CashFlow1)
        CashFlow1 = New MyCashFlowClass(Nothing, Nothing, 0, 0, 0, 0)
        PrintDesposit.Add(CashFlow1)
        CashFlow1 = New MyCashFlowClass(Nothing, "The Difference", 0, 0, CDec(txtEB.Text), 0)
        PrintDesposit.Add(CashFlow1)
        ' Clearing DataSource before reassigning makes the binding register a change even though
        ' the same PrintDesposit list is assigned again.
        BindingSource2.DataSource = Nothing
        BindingSource2.DataSource = PrintDesposit

    End Sub

End Class
