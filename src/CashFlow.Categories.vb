' Builds the category spending summary and redraws the account charts on this form.
' CalculateMonthlyCategory rebuilds MonthlyCategory from every checking, saving and credit-card
' user control. When the category view's index is 1, it first merges each control's history goal
' amounts by category. For every control, whatever the view, it then passes that control's entry
' list to AddMonthlyCategory together with temptotalCategory and txtTotalSpending. CallAllFunction
' runs that calculation, draws CategoryChart, rebinds the grid and calls Setchart, which redraws
' the remaining charts from the cash-flow lists and the total text boxes. Both combo box handlers
' go through CallAllFunction and then RenameSeries.
Partial Public Class CashFlow
    Inherits System.Windows.Forms.Form

#Region "Monthly Spending user Control Category"
    ''' <summary>
    ''' Read from Category user control data enties, add to monthly category lists
    ''' Read from user control data enties, add to monthly category lists
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalculateMonthlyCategory()
        ' Clearing first makes each call rebuild the list from nothing; without it every refresh
        ' would add the same amounts again on top of the previous totals.
        MonthlyCategory.Clear()
        ' temp is a found flag shared by all three merge loops; it is reset to False after each
        ' history entry so the next lookup starts unset.
        Dim temp As Boolean = False
        If CheckinguserControl.Count > 0 Then
            For x = 0 To CheckinguserControl.Count - 1
                ' History categories are merged only when the view selector's second item (index
                ' 1) is chosen; in any other view only the entries handed to AddMonthlyCategory
                ' feed the list.
                If cbCategoryView.SelectedIndex = 1 Then
                    If (CheckinguserControl(x).HistoryCategory.Count > 0) Then
                        For Each i In CheckinguserControl(x).HistoryCategory
                            If MonthlyCategory.Count > 0 Then
                                ' Linear search by category name. Example: if MonthlyCategory
                                ' holds Food at 50 and a history entry Food 30 arrives, Food
                                ' becomes 80 and temp is set; an unseen Rent 100 finds no match
                                ' and is appended below as a new Goal.
                                For Each y In MonthlyCategory
                                    If y.Get_Category = i.Get_Category Then
                                        y.Get_GoalAmount = y.Get_GoalAmount + i.Get_GoalAmount
                                        temp = True
                                        Exit For
                                    End If
                                Next
                                ' A fresh Goal is built from the entry's category and amount
                                ' instead of adding the history entry itself to MonthlyCategory.
                                If temp = False Then
                                    Dim newcat As New Goal
                                    newcat.Get_Category = i.Get_Category
                                    newcat.Get_GoalAmount = i.Get_GoalAmount
                                    MonthlyCategory.Add(newcat)
                                End If
                                temp = False
                            Else
                                ' Empty list case: there is nothing to search, so the first
                                ' history entry is added directly.
                                Dim newentry As New Goal
                                newentry.Get_Category = i.Get_Category
                                newentry.Get_GoalAmount = i.Get_GoalAmount
                                MonthlyCategory.Add(newentry)
                            End If
                        Next
                    End If
                End If

                ' Called for each checking control whatever the view index, using that control's
                ' WithdrawDataeEnties list.
                AddMonthlyCategory(CheckinguserControl(x).WithdrawDataeEnties, MonthlyCategory, temptotalCategory, txtTotalSpending)
            Next
        End If
        ' Same merge for saving controls; here y is the control index, x the history entry and z
        ' the list item, and WithdrawList is the list passed on.
        If SavingUserControl.Count > 0 Then
            For y = 0 To SavingUserControl.Count - 1
                If cbCategoryView.SelectedIndex = 1 Then
                    If (SavingUserControl(y).HistoryCategory.Count > 0) Then
                        For Each x In SavingUserControl(y).HistoryCategory
                            If MonthlyCategory.Count > 0 Then
                                For Each z In MonthlyCategory
                                    If z.Get_Category = x.Get_Category Then
                                        z.Get_GoalAmount = z.Get_GoalAmount + x.Get_GoalAmount
                                        temp = True
                                        Exit For
                                    End If
                                Next
                                If temp = False Then
                                    Dim newcat As New Goal
                                    newcat.Get_Category = x.Get_Category
                                    newcat.Get_GoalAmount = x.Get_GoalAmount
                                    MonthlyCategory.Add(newcat)
                                End If
                                temp = False
                            Else
                                Dim newentry As New Goal
                                newentry.Get_Category = x.Get_Category
                                newentry.Get_GoalAmount = x.Get_GoalAmount
                                MonthlyCategory.Add(newentry)
                            End If
                        Next
                    End If
                End If

                AddMonthlyCategory(SavingUserControl(y).WithdrawList, MonthlyCategory, temptotalCategory, txtTotalSpending)
            Next
        End If
        ' Same merge for credit-card controls, which pass their DataEnties list to
        ' AddMonthlyCategory.
        If CreditCardUserControl.Count > 0 Then
            For x = 0 To CreditCardUserControl.Count - 1
                If cbCategoryView.SelectedIndex = 1 Then
                    If (CreditCardUserControl(x).HistoryCategory.Count > 0) Then
                        For Each i In CreditCardUserControl(x).HistoryCategory
                            If MonthlyCategory.Count > 0 Then
                                For Each y In MonthlyCategory
                                    If y.Get_Category = i.Get_Category Then
                                        y.Get_GoalAmount = y.Get_GoalAmount + i.Get_GoalAmount
                                        temp = True
                                        Exit For
                                    End If
                                Next
                                If temp = False Then
                                    Dim newcat As New Goal
                                    newcat.Get_Category = i.Get_Category
                                    newcat.Get_GoalAmount = i.Get_GoalAmount
                                    MonthlyCategory.Add(newcat)
                                End If
                                temp = False
                            Else
                                Dim newentry As New Goal
                                newentry.Get_Category = i.Get_Category
                                newentry.Get_GoalAmount = i.Get_GoalAmount
                                MonthlyCategory.Add(newentry)
                            End If
                        Next
                    End If
                End If
                AddMonthlyCategory(CreditCardUserControl(x).DataEnties, MonthlyCategory, temptotalCategory, txtTotalSpending)
            Next
        End If
    End Sub
    'Monthly Spending user Control Category'
#End Region

#Region "RefreshCallAll"

    ''' <summary>
    ''' Changing the view reruns the full refresh so the index 1 merge rule is applied or dropped,
    ''' then renames the chart series for the new view.
    ''' </summary>
    Private Sub cbCategoryView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategoryView.SelectedIndexChanged
        CallAllFunction()
        RenameSeries(cbCategoryView, CategoryChart)
    End Sub
    ''' <summary>
    ''' Order matters: MonthlyCategory must be rebuilt before it is charted and bound, and the grid
    ''' rows must exist before they are numbered.
    ''' </summary>
    Private Sub CallAllFunction()
        CalculateMonthlyCategory()
        SetCategoryChart(CategoryChart, MonthlyCategory, temptotalCategory)
        ' Setting DataSource to Nothing before assigning the same list object again makes the
        ' binding source reload the rebuilt list instead of keeping its old binding.
        GoalBindingSource.DataSource = Nothing
        GoalBindingSource.DataSource = MonthlyCategory
        AutoNumberRowsForGridView(CatDataGridView)
        Setchart()
    End Sub
    'RefreshCallAll'
#End Region

#Region "Dynamic Chart"
    ''' <summary>
    ''' BarViews is True only when the text is exactly "Bar"; the setting is saved at once so the
    ''' choice persists, then everything is redrawn.
    ''' </summary>
    Private Sub ChartViews_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChartViews.SelectedIndexChanged
        If (ChartViews.Text = "Bar") Then
            My.Settings.BarViews = True
        Else
            My.Settings.BarViews = False
        End If
        My.Settings.Save()
        CallAllFunction()
        RenameSeries(cbCategoryView, CategoryChart)
    End Sub

    Public Sub Setchart()
        ' w is the index of the point just added; starting at -1 makes the first increment 0,
        ' which matches Points after Clear.
        Dim w As Integer = -1
        ' Both series are cleared first so the running indexes w and X1 line up with point
        ' positions.
        CheckingChart.Series(0).Points.Clear()
        SavingChart.Series(0).Points.Clear()
        For Each x In (IncomeCheckingCashFlow)
            w = w + 1
            ' Every point uses X value 0; accounts are told apart by their legend text, one point
            ' per cash-flow entry.
            CheckingChart.Series(0).Points.AddXY(0, x._EndingBalance)
            CheckingChart.Series(0).Points(w).LegendText = x._Name 'Checking Saving Creditcard

            ' The Currency setting chooses FormatCurrency or FormatNumber for both the tooltip and
            ' the label.
            If My.Settings.Currency = True Then
                CheckingChart.Series(0).Points(w).ToolTip = x._Name + " " + (FormatCurrency(x._EndingBalance))
                CheckingChart.Series(0).Points(w).Label = (FormatCurrency(x._EndingBalance))
            Else
                CheckingChart.Series(0).Points(w).ToolTip = x._Name + " " + (FormatNumber(x._EndingBalance))
                CheckingChart.Series(0).Points(w).Label = (FormatNumber(x._EndingBalance))
            End If

        Next
        Dim X1 As Integer = -1
        For Each x In (IncomeSavingCashFlow)
            X1 = X1 + 1
            SavingChart.Series(0).Points.AddXY(0, x._EndingBalance)
            SavingChart.Series(0).Points(X1).LegendText = x._Name 'Checking Saving Creditcard
            If My.Settings.Currency = True Then
                SavingChart.Series(0).Points(X1).ToolTip = x._Name + " " + (FormatCurrency(x._EndingBalance))
                SavingChart.Series(0).Points(X1).Label = (FormatCurrency(x._EndingBalance))
            Else
                SavingChart.Series(0).Points(X1).ToolTip = x._Name + " " + (FormatNumber(x._EndingBalance))
                SavingChart.Series(0).Points(X1).Label = (FormatNumber(x._EndingBalance))

            End If
        Next
        ' CDec throws on text it cannot parse; any failure in this block shows a generic "Error"
        ' box, and charts already cleared or partly filled stay that way.
        Try
            Dim LivingExpenseCheckingSaving As Decimal
            ' An empty text box counts as 0 rather than being passed to CDec.
            If txtTotalDeposit.Text <> "" Then
                LivingExpenseCheckingSaving = CDec(txtTotalDeposit.Text)
            Else
                LivingExpenseCheckingSaving = 0
            End If
            Dim Var_EndingBalanceCheckingSaving As Decimal
            If txtRegularSavingLivingExpense.Text <> "" Then
                Var_EndingBalanceCheckingSaving = CDec(txtRegularSavingLivingExpense.Text)
            Else
                Var_EndingBalanceCheckingSaving = 0
            End If
            Dim LivingExpenseCredit As Decimal
            If txtFreeCheckingLivingExpenes.Text <> "" Then
                LivingExpenseCredit = CDec(txtFreeCheckingLivingExpenes.Text)
            Else
                LivingExpenseCredit = 0
            End If
            ' MyCash is the total deposit minus the regular-saving and free-checking living
            ' expense fields, e.g. 2000 - 500 - 300 = 1200.
            Dim MyCash As Decimal = LivingExpenseCheckingSaving - Var_EndingBalanceCheckingSaving - LivingExpenseCredit
            Dim CashDebt As Decimal
            If txtCreditCardLivingExpense.Text <> "" Then
                CashDebt = CDec(txtCreditCardLivingExpense.Text)
            Else
                CashDebt = 0
            End If
            Dim Shares As Decimal
            If TxtTotalEndingBalance.Text <> "" Then
                Shares = CDec(TxtTotalEndingBalance.Text)
            Else
                Shares = 0
            End If
            ' Three points are added in a fixed order (0 total ending balance, 1 credit-card
            ' amount, 2 MyCash) and later lines address them by index, so this order must be kept.
            CashVsDebtChart.Series(0).Points.Clear()
            CashVsDebtChart.Series(0).Points.AddXY(0, Shares)
            ' Only the first point's color depends on sign: -250 is drawn red, while 0 or more is
            ' green.
            If Shares < 0 Then
                CashVsDebtChart.Series(0).Points(0).Color = Color.Red
            Else
                CashVsDebtChart.Series(0).Points(0).Color = Color.Green
            End If
            CashVsDebtChart.Series(0).Points(0).IsValueShownAsLabel = True
            If My.Settings.Currency = True Then
                ' "#VAL{C2}" is a chart label keyword that shows the point's Y value as currency
                ' with two decimals; "#VAL{N2}" shows it as a plain number with two decimals.
                CashVsDebtChart.Series(0).Points(0).Label = "#VAL{C2}"
            Else
                CashVsDebtChart.Series(0).Points(0).Label = "#VAL{N2}"
            End If

            CashVsDebtChart.Series(0).Points.AddXY(0, CashDebt)

            CashVsDebtChart.Series(0).Points(1).Color = Color.Red

            CashVsDebtChart.Series(0).Points(1).IsValueShownAsLabel = True
            If My.Settings.Currency = True Then
                CashVsDebtChart.Series(0).Points(1).Label = "#VAL{C2}"
            Else
                CashVsDebtChart.Series(0).Points(1).Label = "#VAL{N2}"
            End If

            CashVsDebtChart.Series(0).Points.AddXY(0, MyCash)

            CashVsDebtChart.Series(0).Points(2).Color = Color.LightGreen
            CashVsDebtChart.Series(0).Points(2).IsValueShownAsLabel = True
            If My.Settings.Currency = True Then
                CashVsDebtChart.Series(0).Points(2).Label = "#VAL{C2}"
            Else
                CashVsDebtChart.Series(0).Points(2).Label = "#VAL{N2}"
            End If


            ' WMoney comes from TxtTB and DMoney from txtTotalWD; DMoney is plotted first in red
            ' and WMoney second in green.
            Dim WMoney As Decimal
            If TxtTB.Text <> "" Then
                WMoney = CDec(TxtTB.Text)
            Else
                WMoney = 0
            End If
            Dim DMoney As Decimal
            If txtTotalWD.Text <> "" Then
                DMoney = CDec(txtTotalWD.Text)
            Else
                DMoney = 0
            End If


            DepositVsWtihdrawChart.Series(0).Points.Clear()
            DepositVsWtihdrawChart.Series(0).Points.AddXY(0, DMoney)
            DepositVsWtihdrawChart.Series(0).Points(0).Color = Color.Red

            DepositVsWtihdrawChart.Series(0).Points(0).IsValueShownAsLabel = True

            DepositVsWtihdrawChart.Series(0).Points.AddXY(0, WMoney)

            DepositVsWtihdrawChart.Series(0).Points(1).Color = Color.Green


            DepositVsWtihdrawChart.Series(0).Points(1).IsValueShownAsLabel = True
            ' Both labels are set here, after both points exist, because Points(1) is only valid
            ' after the second AddXY.
            If My.Settings.Currency = True Then
                DepositVsWtihdrawChart.Series(0).Points(1).Label = "#VAL{C2}"
                DepositVsWtihdrawChart.Series(0).Points(0).Label = "#VAL{C2}"
            Else
                DepositVsWtihdrawChart.Series(0).Points(1).Label = "#VAL{N2}"
                DepositVsWtihdrawChart.Series(0).Points(0).Label = "#VAL{N2}"
            End If


        Catch
            MsgBox("Error")
        End Try
    End Sub


#End Region

    ''' <summary>
    ''' Resets the three totals to 0, then adds each TaxList entry's TotalBalance, Amount and Tax to
    ''' them. When TaxList is Nothing the totals stay 0. Example: entries with Tax 5 and 7 give
    ''' TotalTaxBN 12.
    ''' </summary>
    Private Sub CalculateTotalTillNow()
        TotalWithdrawBN = 0
        TotalDepositBN = 0
        TotalTaxBN = 0

        If TaxList IsNot Nothing Then
            For Each entry In TaxList
                TotalWithdrawBN += entry.TotalBalance
                TotalDepositBN += entry.Amount
                TotalTaxBN += entry.Tax
            Next
        End If
    End Sub

End Class
