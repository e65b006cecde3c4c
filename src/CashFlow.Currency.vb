' Switches how the form shows money, between currency format and plain two-decimal numbers,
' depending on the saved user setting My.Settings.Currency. ChangeCurrency picks the format and
' hands a .NET format string to GridCurrencyChange, which applies it to the numeric columns of
' every grid. It then rewrites each filled text box by parsing its text back to a Decimal and
' formatting it again. Last, it redraws the charts so they match.
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class CashFlow
    Inherits System.Windows.Forms.Form

#Region "Currency Change"
    Public Sub ChangeCurrency()

        ' True selects currency display ("C2" in the grids, FormatCurrency in the text boxes).
        ' False selects plain grouped numbers ("N2", FormatNumber). Both branches visit the same
        ' text boxes in the same order, so a new money box must be added to both.
        If My.Settings.Currency = True Then



            ' Grid columns are switched first. Grid cells keep their numeric values and only
            ' change how they are displayed, so no parsing is needed there, unlike the text boxes
            ' below.
            GridCurrencyChange("C2")

            ' Empty boxes are skipped because CDec cannot convert an empty string. Each filled box
            ' is read back through CDec, so its current text must be a number CDec accepts,
            ' including text this method formatted on an earlier call. For example, 1234.5 becomes
            ' "$1,234.50" under a US culture.
            If txtCEnding.Text <> "" Then
                txtCEnding.Text = FormatCurrency(CDec(txtCEnding.Text), 2)
            End If
            If txtSEnding.Text <> "" Then
                txtSEnding.Text = FormatCurrency(CDec(txtSEnding.Text), 2)
            End If
            If txtEndingBalance.Text <> "" Then
                txtEndingBalance.Text = FormatCurrency(CDec(txtEndingBalance.Text), 2)
            End If
            If txtTotalFreeCheckingDeposit.Text <> "" Then
                txtTotalFreeCheckingDeposit.Text = FormatCurrency(CDec(txtTotalFreeCheckingDeposit.Text), 2)
            End If
            If txtTotalRegularSavingDeposit.Text <> "" Then
                txtTotalRegularSavingDeposit.Text = FormatCurrency(CDec(txtTotalRegularSavingDeposit.Text), 2)
            End If
            If txtTotalDeposit.Text <> "" Then
                txtTotalDeposit.Text = FormatCurrency(CDec(txtTotalDeposit.Text), 2)
            End If
            If txtFreeCheckingLivingExpenes.Text <> "" Then
                txtFreeCheckingLivingExpenes.Text = FormatCurrency(CDec(txtFreeCheckingLivingExpenes.Text), 2)
            End If
            If txtRegularSavingLivingExpense.Text <> "" Then
                txtRegularSavingLivingExpense.Text = FormatCurrency(CDec(txtRegularSavingLivingExpense.Text), 2)
            End If
            If txtCreditCardLivingExpense.Text <> "" Then
                txtCreditCardLivingExpense.Text = FormatCurrency(CDec(txtCreditCardLivingExpense.Text), 2)
            End If
            ' Names such as TxtTotalLvingExpense and txtSavingWithdrawDections are the real
            ' control names. Keep them exactly as spelled when adding or removing boxes in either
            ' branch.
            If TxtTotalLvingExpense.Text <> "" Then
                TxtTotalLvingExpense.Text = FormatCurrency(CDec(TxtTotalLvingExpense.Text), 2)
            End If
            If TxtTotalEndingBalance.Text <> "" Then
                TxtTotalEndingBalance.Text = FormatCurrency(CDec(TxtTotalEndingBalance.Text), 2)
            End If
            If txtCheckingDepositAdditon.Text <> "" Then
                txtCheckingDepositAdditon.Text = FormatCurrency(CDec(txtCheckingDepositAdditon.Text), 2)
            End If
            If txtSavingDepositInterestEarned.Text <> "" Then
                txtSavingDepositInterestEarned.Text = FormatCurrency(CDec(txtSavingDepositInterestEarned.Text), 2)
            End If
            ' TxtTB and txtEB are formatted like every other money box here. If either box gets
            ' new content, that content must still parse with CDec.
            If TxtTB.Text <> "" Then
                TxtTB.Text = FormatCurrency(CDec(TxtTB.Text), 2)
            End If
            If txtCheckingwithdrawdeductions.Text <> "" Then
                txtCheckingwithdrawdeductions.Text = FormatCurrency(CDec(txtCheckingwithdrawdeductions.Text), 2)
            End If
            If txtSavingWithdrawDections.Text <> "" Then
                txtSavingWithdrawDections.Text = FormatCurrency(CDec(txtSavingWithdrawDections.Text), 2)
            End If
            If txtCreditDebt.Text <> "" Then
                txtCreditDebt.Text = FormatCurrency(CDec(txtCreditDebt.Text), 2)
            End If
            If txtTotalWD.Text <> "" Then
                txtTotalWD.Text = FormatCurrency(CDec(txtTotalWD.Text), 2)
            End If
            If txtEB.Text <> "" Then
                txtEB.Text = FormatCurrency(CDec(txtEB.Text), 2)
            End If
            If txtTotalSpending.Text <> "" Then
                txtTotalSpending.Text = FormatCurrency(CDec(txtTotalSpending.Text), 2)
            End If
            If txtCurrentDeposit.Text <> "" Then
                txtCurrentDeposit.Text = FormatCurrency(CDec(txtCurrentDeposit.Text), 2)
            End If
            If txtCurrentWithdraw.Text <> "" Then
                txtCurrentWithdraw.Text = FormatCurrency(CDec(txtCurrentWithdraw.Text), 2)
            End If
            ' txttaxAmount and txtTax are separate boxes, and each is reformatted on its own.
            If txttaxAmount.Text <> "" Then
                txttaxAmount.Text = FormatCurrency(CDec(txttaxAmount.Text), 2)
            End If
            If txtDeposit.Text <> "" Then
                txtDeposit.Text = FormatCurrency(CDec(txtDeposit.Text), 2)
            End If
            If txtWithdraw.Text <> "" Then
                txtWithdraw.Text = FormatCurrency(CDec(txtWithdraw.Text), 2)
            End If
            If txtTax.Text <> "" Then
                txtTax.Text = FormatCurrency(CDec(txtTax.Text), 2)
            End If

        Else

            ' Plain-number branch. It mirrors the currency branch box for box, so switching back
            ' and forth keeps the same value. For example, "$1,234.50" is shown as "1,234.50".
            GridCurrencyChange("N2")

            If txtCEnding.Text <> "" Then
                ' FormatNumber with 2 decimal places rounds to two decimals. A value like 10.005
                ' may therefore show with a different last digit than the stored Decimal.
                txtCEnding.Text = FormatNumber(CDec(txtCEnding.Text), 2)
            End If
            If txtSEnding.Text <> "" Then
                txtSEnding.Text = FormatNumber(CDec(txtSEnding.Text), 2)
            End If
            If txtEndingBalance.Text <> "" Then
                txtEndingBalance.Text = FormatNumber(CDec(txtEndingBalance.Text), 2)
            End If
            If txtTotalFreeCheckingDeposit.Text <> "" Then
                txtTotalFreeCheckingDeposit.Text = FormatNumber(CDec(txtTotalFreeCheckingDeposit.Text), 2)
            End If
            If txtTotalRegularSavingDeposit.Text <> "" Then
                txtTotalRegularSavingDeposit.Text = FormatNumber(CDec(txtTotalRegularSavingDeposit.Text), 2)
            End If
            If txtTotalDeposit.Text <> "" Then
                txtTotalDeposit.Text = FormatNumber(CDec(txtTotalDeposit.Text), 2)
            End If
            If txtFreeCheckingLivingExpenes.Text <> "" Then
                txtFreeCheckingLivingExpenes.Text = FormatNumber(CDec(txtFreeCheckingLivingExpenes.Text), 2)
            End If
            If txtRegularSavingLivingExpense.Text <> "" Then
                txtRegularSavingLivingExpense.Text = FormatNumber(CDec(txtRegularSavingLivingExpense.Text), 2)
            End If
            If txtCreditCardLivingExpense.Text <> "" Then
                txtCreditCardLivingExpense.Text = FormatNumber(CDec(txtCreditCardLivingExpense.Text), 2)
            End If
            If TxtTotalLvingExpense.Text <> "" Then
                TxtTotalLvingExpense.Text = FormatNumber(CDec(TxtTotalLvingExpense.Text), 2)
            End If
            If TxtTotalEndingBalance.Text <> "" Then
                TxtTotalEndingBalance.Text = FormatNumber(CDec(TxtTotalEndingBalance.Text), 2)
            End If
            If txtCheckingDepositAdditon.Text <> "" Then
                txtCheckingDepositAdditon.Text = FormatNumber(CDec(txtCheckingDepositAdditon.Text), 2)
            End If
            If txtSavingDepositInterestEarned.Text <> "" Then
                txtSavingDepositInterestEarned.Text = FormatNumber(CDec(txtSavingDepositInterestEarned.Text), 2)
            End If
            If TxtTB.Text <> "" Then
                TxtTB.Text = FormatNumber(CDec(TxtTB.Text), 2)
            End If
            If txtCheckingwithdrawdeductions.Text <> "" Then
                txtCheckingwithdrawdeductions.Text = FormatNumber(CDec(txtCheckingwithdrawdeductions.Text), 2)
            End If
            If txtSavingWithdrawDections.Text <> "" Then
                txtSavingWithdrawDections.Text = FormatNumber(CDec(txtSavingWithdrawDections.Text), 2)
            End If
            If txtCreditDebt.Text <> "" Then
                txtCreditDebt.Text = FormatNumber(CDec(txtCreditDebt.Text), 2)
            End If
            If txtTotalWD.Text <> "" Then
                txtTotalWD.Text = FormatNumber(CDec(txtTotalWD.Text), 2)
            End If
            If txtEB.Text <> "" Then
                txtEB.Text = FormatNumber(CDec(txtEB.Text), 2)
            End If
            If txtTotalSpending.Text <> "" Then
                txtTotalSpending.Text = FormatNumber(CDec(txtTotalSpending.Text), 2)
            End If
            If txtCurrentDeposit.Text <> "" Then
                txtCurrentDeposit.Text = FormatNumber(CDec(txtCurrentDeposit.Text), 2)
            End If
            If txtCurrentWithdraw.Text <> "" Then
                txtCurrentWithdraw.Text = FormatNumber(CDec(txtCurrentWithdraw.Text), 2)
            End If
            If txttaxAmount.Text <> "" Then
                txttaxAmount.Text = FormatNumber(CDec(txttaxAmount.Text), 2)
            End If
            If txtDeposit.Text <> "" Then
                txtDeposit.Text = FormatNumber(CDec(txtDeposit.Text), 2)
            End If
            If txtWithdraw.Text <> "" Then
                txtWithdraw.Text = FormatNumber(CDec(txtWithdraw.Text), 2)
            End If
            If txtTax.Text <> "" Then
                txtTax.Text = FormatNumber(CDec(txtTax.Text), 2)
            End If
        End If
        ' The charts are refreshed only after all text boxes and grids have the new format. That
        ' way, any chart code that reads from them sees the same format the user does.
        Setchart()

        ' SetCategoryChart is given CategoryChart together with MonthlyCategory and
        ' temptotalCategory, the form-level data it draws from.
        Call SetCategoryChart(CategoryChart, MonthlyCategory, temptotalCategory)
        ' RenameSeries runs after SetCategoryChart, so it works on the chart that was just built,
        ' using the view chosen in cbCategoryView.
        Call RenameSeries(cbCategoryView, CategoryChart)

    End Sub

    ''' <summary>
    ''' Only columns from index 1 upward receive the format, so column 0 of each grid keeps its own
    ''' format. Every listed index must exist when this runs, because indexing a column that is not
    ''' there throws. FormatCurr is expected to be a standard numeric format string such as "C2" or
    ''' "N2".
    ''' </summary>
    Private Sub GridCurrencyChange(ByVal FormatCurr As String)
        'Summary
        'Set gridview to change the formatting currency
        DataGridView1.Columns(1).DefaultCellStyle.Format = FormatCurr
        ' DataGridView1 and DataGridView2 each get the format on columns 1 through 4.
        DataGridView1.Columns(2).DefaultCellStyle.Format = FormatCurr
        DataGridView1.Columns(3).DefaultCellStyle.Format = FormatCurr
        DataGridView1.Columns(4).DefaultCellStyle.Format = FormatCurr

        DataGridView2.Columns(1).DefaultCellStyle.Format = FormatCurr
        DataGridView2.Columns(2).DefaultCellStyle.Format = FormatCurr
        DataGridView2.Columns(3).DefaultCellStyle.Format = FormatCurr
        DataGridView2.Columns(4).DefaultCellStyle.Format = FormatCurr

        ' The two income grids get the format on columns 1 through 3.
        IncomeCheckingDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr
        IncomeCheckingDataGridView.Columns(2).DefaultCellStyle.Format = FormatCurr
        IncomeCheckingDataGridView.Columns(3).DefaultCellStyle.Format = FormatCurr

        IncomeSavingDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr
        IncomeSavingDataGridView.Columns(2).DefaultCellStyle.Format = FormatCurr
        IncomeSavingDataGridView.Columns(3).DefaultCellStyle.Format = FormatCurr


        ' The three living-expense grids get the format on column 1 only.
        LivingExpenseCheckingDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr

        LivingExpenseSavingDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr

        LivingExpenseCreditDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr

        ' These six grids also get the format on column 1 only. To change another column of any of
        ' them, add a line here; ChangeCurrency does not touch these grids directly.
        FCDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr
        RSDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr
        CLEDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr
        SLEDataGridView9.Columns(1).DefaultCellStyle.Format = FormatCurr
        CCLEDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr
        CatDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr

        ' TaxDataGridView gets the format on columns 1 through 3, the same width as the income
        ' grids.
        TaxDataGridView.Columns(1).DefaultCellStyle.Format = FormatCurr
        TaxDataGridView.Columns(2).DefaultCellStyle.Format = FormatCurr
        TaxDataGridView.Columns(3).DefaultCellStyle.Format = FormatCurr


    End Sub
#End Region
End Class
