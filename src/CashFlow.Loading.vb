' Builds the cash-flow and balance reports from the per-account user controls held in the
' checking, saving and credit card lists. LoadALL clears every report list, then for each account
' section turns each control's text boxes into decimals, adds MyCashFlowClass rows to the income
' and expense lists and to the two print lists (PrintMyCashflow and PrintMyBalance), and keeps
' running totals through CalTotal's ByRef arguments. After the sections it adds grand-total rows,
' rebinds the grids, writes the ending balances and tax figures, and then calls
' DepositVsLivingExpenseTab and CallAllFunction. The Load handler prepares the grids before its
' own CallAllFunction call.
Partial Public Class CashFlow
    Inherits System.Windows.Forms.Form

    Dim MonthlyCategory As New List(Of Goal)
    ''' <summary>
    ''' LoadALL goes through these three lists in order, and a section adds no rows when its list is
    ''' empty.
    ''' </summary>
    Public CheckinguserControl As New List(Of FreeCheckingUserControl)
    Public SavingUserControl As New List(Of RegularSavingUserControl)
    Public CreditCardUserControl As New List(Of CCardUserControl)

    Public Sub New()
        InitializeComponent()
        ' The tab control must be owner-drawn for DrawItem to fire, so the handler added below
        ' only has an effect because of this line.
        TabControl2.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler TabControl2.DrawItem, AddressOf tabControl1_DrawItem
    End Sub

    Private Sub tabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        AllFunction.tabControl1_DrawItem(sender, e, TabControl2, locationX, LWidth, LHeight)
    End Sub

    Public Sub LoadALL()


        ' Every report list is emptied first, so calling LoadALL again rebuilds the rows and does
        ' not append them to the last run.
        IncomeCheckingCashFlow.Clear()
        ExpenseCheckingCashFlow.Clear()
        IncomeSavingCashFlow.Clear()
        ExpenseSavingCashFlow.Clear()
        ExpenseCreditCardCashFlow.Clear()
        PrintMyCashflow.Clear()
        PrintMyBalance.Clear()
        TotalBalanceFromBank.Clear()

        If CheckinguserControl.Count > 0 Then

            ' Section header rows: the cash-flow list gets a two-label header and the balance list
            ' a one-label header.
            CashFlow1 = New MyCashFlowClass("From Checking", "From Checking")
            PrintMyCashflow.Add(CashFlow1)
            CashFlow1 = New MyCashFlowClass("From Checking")
            PrintMyBalance.Add(CashFlow1)
            Dim i As Integer = 0
            For Each Checking As FreeCheckingUserControl In CheckinguserControl
                Dim BeginningBalance As Decimal
                Dim Totalbalance As Decimal
                Dim EndingBalance As Decimal
                Dim Expense As Decimal
                Dim Income As Decimal
                i += 1

                ' An empty box counts as zero. Text CDec cannot convert raises an exception, which
                ' ends the whole load.
                If Checking.txtBB.Text <> "" Then
                    BeginningBalance = CDec(Checking.txtBB.Text)
                Else
                    BeginningBalance = 0
                End If


                If Checking.txtTotalDeposit.Text <> "" Then
                    Income = CDec(Checking.txtTotalDeposit.Text)
                Else
                    Income = 0
                End If
                If Checking.txtTotalWithdraw.Text <> "" Then
                    Expense = CDec(Checking.txtTotalWithdraw.Text)
                Else
                    Expense = 0
                End If
                ' For example, beginning 1,000, deposits 250 and withdrawals 400 give Totalbalance
                ' 1,250 and EndingBalance 850.
                Totalbalance = BeginningBalance + Income
                EndingBalance = Totalbalance - Expense

                CashFlow1 = New MyCashFlowClass(Checking.Title, BeginningBalance, Income, Expense, Totalbalance, EndingBalance)

                IncomeCheckingCashFlow.Add(CashFlow1)
                TotalBalanceFromBank.Add(CashFlow1)
                PrintMyBalance.Add(CashFlow1)
                ' CalTotal is run over the whole list after each add, so after the last account
                ' CheckingTotal holds the sum of every Totalbalance and TotalCheckingEndingBalance
                ' the sum of every EndingBalance.
                CalTotal(Me.txtTotalFreeCheckingDeposit, CheckingTotal, TotalCheckingEndingBalance, IncomeCheckingCashFlow)

                CashFlow1 = New MyCashFlowClass(Checking.Title, Expense)

                ExpenseCheckingCashFlow.Add(CashFlow1)
                ' The expense rows' summed _TotalBalance goes into CheckingLivingTotal and into
                ' the text box. The ending-balance sum lands in tempnope and is not read in this
                ' method.
                CalTotal(Me.txtFreeCheckingLivingExpenes, CheckingLivingTotal, tempnope, ExpenseCheckingCashFlow)

                ' Cash-flow rows carry Expense and Totalbalance in the fifth and sixth numeric
                ' positions, and the total row below relies on that.
                CashFlow1 = New MyCashFlowClass(Checking.Title, Checking.Title, BeginningBalance, Income, Expense, Totalbalance)
                PrintMyCashflow.Add(CashFlow1)

                ' DataSource is cleared before the same list is assigned again, because assigning
                ' the same reference by itself may not make the bound grid reread the list.
                Me.MyCashFlowClassBindingSource.DataSource = Nothing
                Me.MyCashFlowClassBindingSource.DataSource = IncomeCheckingCashFlow
                MyCashFlowClassBindingSource2.DataSource = Nothing
                MyCashFlowClassBindingSource2.DataSource = ExpenseCheckingCashFlow
                Me.MyCashFlowClassBindingSource5.DataSource = Nothing
                Me.MyCashFlowClassBindingSource5.DataSource = IncomeCheckingCashFlow

            Next
            ' CheckingLivingTotal and CheckingTotal sit in the positions that hold Expense and
            ' Totalbalance on the account rows, so each sum lines up under its own column.
            CashFlow1 = New MyCashFlowClass("   Total Deposit", "  Total Withdrawal", 0, 0, CheckingLivingTotal, CheckingTotal)
            PrintMyCashflow.Add(CashFlow1)
            CashFlow1 = New MyCashFlowClass("   Total Checking Balance", 0, 0, 0, 0, TotalCheckingEndingBalance)
            PrintMyBalance.Add(CashFlow1)

            ' Blank rows separate this section from the next in both print lists.
            CashFlow1 = New MyCashFlowClass(Nothing, Nothing)

            PrintMyCashflow.Add(CashFlow1)
            CashFlow1 = New MyCashFlowClass()
            PrintMyBalance.Add(CashFlow1)
        End If


        If SavingUserControl.Count > 0 Then

            CashFlow1 = New MyCashFlowClass("From Saving", "From Saving")
            PrintMyCashflow.Add(CashFlow1)
            CashFlow1 = New MyCashFlowClass("From Saving")
            PrintMyBalance.Add(CashFlow1)

            For Each Saving As RegularSavingUserControl In SavingUserControl
                Dim BeginningBalance As Decimal
                Dim Totalbalance As Decimal
                Dim EndingBalance As Decimal
                Dim Expense As Decimal
                Dim Income As Decimal

                If Saving.txtBeginningBalance.Text <> "" Then
                    BeginningBalance = CDec(Saving.txtBeginningBalance.Text)
                Else
                    BeginningBalance = 0
                End If
                If Saving.txtTotalDeposit.Text <> "" Then
                    Income = CDec(Saving.txtTotalDeposit.Text)
                Else
                    Income = 0
                End If
                If Saving.txtTotalWithdraw.Text <> "" Then
                    Expense = CDec(Saving.txtTotalWithdraw.Text)
                Else
                    Expense = 0
                End If
                Totalbalance = BeginningBalance + Income
                ' Same arithmetic as the checking section, written inline: beginning plus deposits
                ' minus withdrawals.
                EndingBalance = BeginningBalance + Income - Expense
                CashFlow1 = New MyCashFlowClass(Saving.Title, BeginningBalance, Income, Expense, Totalbalance, EndingBalance)

                IncomeSavingCashFlow.Add(CashFlow1)
                PrintMyBalance.Add(CashFlow1)
                CalTotal(Me.txtTotalRegularSavingDeposit, SavingTotal, TotalSavingEndingBalance, IncomeSavingCashFlow)
                CashFlow1 = New MyCashFlowClass(Saving.Title, Expense)
                ExpenseSavingCashFlow.Add(CashFlow1)
                CalTotal(Me.txtRegularSavingLivingExpense, SavingLivingTotal, tempnope, ExpenseSavingCashFlow)


                CashFlow1 = New MyCashFlowClass(Saving.Title, Saving.Title, BeginningBalance, Income, Expense, Totalbalance)
                PrintMyCashflow.Add(CashFlow1)

                Me.MyCashFlowClassBindingSource1.DataSource = Nothing
                Me.MyCashFlowClassBindingSource1.DataSource = IncomeSavingCashFlow
                Me.MyCashFlowClassBindingSource3.DataSource = Nothing
                Me.MyCashFlowClassBindingSource3.DataSource = ExpenseSavingCashFlow
                Me.MyCashFlowClassBindingSource6.DataSource = Nothing
                Me.MyCashFlowClassBindingSource6.DataSource = IncomeSavingCashFlow


            Next
            CashFlow1 = New MyCashFlowClass("   Total Deposit", "  Total Withdrawal", 0, 0, SavingLivingTotal, SavingTotal)
            PrintMyCashflow.Add(CashFlow1)
            CashFlow1 = New MyCashFlowClass("   Total Saving Balance", 0, 0, 0, 0, TotalSavingEndingBalance)
            PrintMyBalance.Add(CashFlow1)
            CashFlow1 = New MyCashFlowClass(Nothing, Nothing)
            PrintMyCashflow.Add(CashFlow1)
            CashFlow1 = New MyCashFlowClass()

        End If

        ' Credit cards add rows only to the cash-flow report. They add nothing to PrintMyBalance
        ' or to the ending balances summed at the end.
        If CreditCardUserControl.Count > 0 Then
            'CreditCard
            CashFlow1 = New MyCashFlowClass(Nothing, "From Credit Card")
            PrintMyCashflow.Add(CashFlow1)
            For Each CC As CCardUserControl In CreditCardUserControl

                Dim DataEntryTotal As Decimal
                Dim TotalDebt As Decimal
                If CC.txtTotalDebt.Text <> "" Then
                    TotalDebt = CDec(CC.txtTotalDebt.Text)
                Else
                    TotalDebt = 0
                End If
                If CC.txtDataEntryTotal.Text <> "" Then
                    DataEntryTotal = CDec(CC.txtDataEntryTotal.Text)
                Else
                    DataEntryTotal = 0
                End If

                ' TotalDebt goes in the position that holds Totalbalance on account rows, so
                ' CalTotal sums debts into CreditLivingTotal. For example, debts of 300 and 200
                ' give 500.
                CashFlow1 = New MyCashFlowClass(CC.Title, 0, DataEntryTotal, 0, TotalDebt, 0)
                ExpenseCreditCardCashFlow.Add(CashFlow1)
                CalTotal(txtCreditCardLivingExpense, CreditLivingTotal, tempnope, ExpenseCreditCardCashFlow)
                CashFlow1 = New MyCashFlowClass(Nothing, CC.Title, 0, 0, TotalDebt, 0)
                PrintMyCashflow.Add(CashFlow1)

                Me.MyCashFlowClassBindingSource4.DataSource = Nothing
                Me.MyCashFlowClassBindingSource4.DataSource = ExpenseCreditCardCashFlow
            Next
            ' Its fifth position puts the summed debt in the same column as each card's TotalDebt
            ' row above.
            CashFlow1 = New MyCashFlowClass(Nothing, "  Total Credit Card Debt", 0, 0, CreditLivingTotal, 0)
            PrintMyCashflow.Add(CashFlow1)
        End If
        Dim Expense1 As Decimal




        ' An empty total-deposit box counts as zero, so the grand-total row below still gets a
        ' number.
        If Me.txtTotalDeposit.Text = "" Then
            Expense1 = 0
        Else
            Expense1 = CDec(Me.txtTotalDeposit.Text)
        End If
        CashFlow1 = New MyCashFlowClass(Nothing, Nothing)
        PrintMyCashflow.Add(CashFlow1)
        ' The grand-total row is added only when the living-expense total box has text.
        If Me.TxtTotalLvingExpense.Text <> "" Then
            CashFlow1 = New MyCashFlowClass("Total deposit and other addition", "Total Withrawal and other deduction", 0, 0, CDec(Me.TxtTotalLvingExpense.Text), Expense1)
            PrintMyCashflow.Add(CashFlow1)
        End If

        CashFlow1 = New MyCashFlowClass(Nothing, Nothing)
        PrintMyCashflow.Add(CashFlow1)

        ' The balance after credit card debt is shown only when that total box has text.
        If Me.TxtTotalEndingBalance.Text <> "" Then
            CashFlow1 = New MyCashFlowClass(Nothing, "Total Balance after Credit Card Debt", 0, 0, CDec(Me.TxtTotalEndingBalance.Text))
            PrintMyCashflow.Add(CashFlow1)
        End If

        CashFlow1 = New MyCashFlowClass()
        PrintMyBalance.Add(CashFlow1)
        ' The empty arguments use the constructor's optional defaults. Only the saving and
        ' checking totals are added here. When a section had no controls, CalTotal did not run for
        ' it, so its total keeps the value the field already held.
        CashFlow1 = New MyCashFlowClass("My Total Ending Balance", , , , , TotalSavingEndingBalance + TotalCheckingEndingBalance)

        PrintMyBalance.Add(CashFlow1)
        Me.BindingSource1.DataSource = Nothing
        Me.BindingSource1.DataSource = PrintMyCashflow

        Me.txtCEnding.Text = FormatCurrency(TotalCheckingEndingBalance)
        Me.txtSEnding.Text = FormatCurrency(TotalSavingEndingBalance)
        Me.txtEndingBalance.Text = FormatCurrency(TotalCheckingEndingBalance + TotalSavingEndingBalance)

        ' Called only after the totals above and the ending-balance boxes have been set.
        DepositVsLivingExpenseTab()


        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = TaxList

        ' TotalTaxBN is set from Tax before CalculateTotalTillNow runs, and that call happens only
        ' when TaxList exists.
        TotalTaxBN = Tax
        If Not TaxList Is Nothing Then
            CalculateTotalTillNow()

        End If
        txttaxAmount.Text = FormatCurrency(Tax, 2)
        ' Each combined box shows the BN total plus its C counterpart, rounded to two decimals.
        txtWithdraw.Text = FormatCurrency((TotalWithdrawBN + CTotalWithdrawBN), 2)
        txtDeposit.Text = FormatCurrency((TotalDepositBN + CTotalDepositBN), 2)
        txtTax.Text = FormatCurrency((TotalTaxBN + Tax), 2)
        lbCurrentYear.Text = Now.Year
        txtCurrentDeposit.Text = FormatCurrency((CTotalDepositBN), 2)
        txtCurrentWithdraw.Text = FormatCurrency((CTotalWithdrawBN))

        ' The group title spans from the saved date setting to today, both in short date form.
        TilNowGroup.Text = "From " & FormatDateTime(My.Settings.SaveDate, DateFormat.ShortDate) & " To " & FormatDateTime(Now, DateFormat.ShortDate)
        CallAllFunction()


    End Sub


    Private Sub CashFlow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Every grid goes through SetupDataGridView before any data is bound by CallAllFunction.
        Call SetupDataGridView(Me.IncomeCheckingDataGridView)
        Call SetupDataGridView(Me.LivingExpenseCheckingDataGridView)
        Call SetupDataGridView(Me.IncomeSavingDataGridView)
        Call SetupDataGridView(Me.LivingExpenseSavingDataGridView)
        Call SetupDataGridView(Me.LivingExpenseCreditDataGridView)
        Call SetupDataGridView(Me.FCDataGridView)
        Call SetupDataGridView(Me.RSDataGridView)
        Call SetupDataGridView(Me.CLEDataGridView)
        Call SetupDataGridView(Me.SLEDataGridView9)
        Call SetupDataGridView(Me.CCLEDataGridView)
        Call SetupDataGridView(Me.DataGridView1)
        Call SetupDataGridView(Me.DataGridView2)
        Call SetupDataGridView(Me.TaxDataGridView)


        ' The category combo must have at least one item, or indexing Items(0) throws.
        Me.cbCategoryView.Text = cbCategoryView.Items(0).ToString


        CallAllFunction()

    End Sub
    Private Sub RunMainForm()
        Dim af As New GAccountMain
        ' ShowDialog blocks until the dialog closes.
        af.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sums _TotalBalance and _EndingBalance over the given rows and returns both through the ByRef
    ''' arguments. Only the first sum is shown in the text box, as currency. Rows with totals 1,250
    ''' and 500 give Total 1,750, and an empty list gives zero for both.
    ''' </summary>
    Private Sub CalTotal(ByVal textBox As System.Windows.Forms.TextBox, ByRef Total As Decimal, ByRef TotalEndingBalance As Decimal, ByVal MCashFlow As List(Of MyCashFlowClass))
        Dim xTotal As Decimal = 0
        Dim xEndingBalance As Decimal = 0
        Dim eachcashflow As MyCashFlowClass
        For Each eachcashflow In MCashFlow
            xTotal += eachcashflow._TotalBalance
            xEndingBalance += eachcashflow._EndingBalance
        Next
        Total = xTotal
        TotalEndingBalance = xEndingBalance
        textBox.Text = FormatCurrency(xTotal)

    End Sub

    Dim FrmTrue As Boolean = False

    Dim temptotalCategory As Decimal = 0
    ''' <summary>
    ''' Tax feeds the tax amount box, the seed for TotalTaxBN, and the combined tax total shown in
    ''' LoadALL.
    ''' </summary>
    Public Tax As Decimal = 0
    Dim TotalWithdrawBN As Decimal = 0
    Dim TotalDepositBN As Decimal = 0
    Dim TotalTaxBN As Decimal = 0
    ''' <summary>
    ''' These current-period totals are added to the matching BN totals for the combined deposit and
    ''' withdrawal boxes.
    ''' </summary>
    Public CTotalWithdrawBN As Decimal = 0
    Public CTotalDepositBN As Decimal = 0

End Class
