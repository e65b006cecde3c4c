Partial Public Class FreeCheckingUserControl
    Inherits System.Windows.Forms.UserControl

    Public Property _BBalance() As Decimal
        Get
            Return BBalance
        End Get
        Set(ByVal value As Decimal)
            BBalance = value
        End Set
    End Property
    Public Property _TotalDeposit() As Decimal
        Get
            Return TotalDepositUntilNow
        End Get
        Set(ByVal value As Decimal)
            TotalDepositUntilNow = value
        End Set
    End Property
    Public Property _TotalWithdraw() As Decimal
        Get
            Return TotalWithdrawUntilNow
        End Get
        Set(ByVal value As Decimal)
            TotalWithdrawUntilNow = value
        End Set
    End Property

    Public Sub New()
        SavingUserControl = New List(Of RegularSavingUserControl)
        CreditUserControl = New List(Of CCardUserControl)
        HistoryCategory = New List(Of Goal)
        MonthlyCategory = New List(Of Goal)
        HistoryQueue = New List(Of Queue)
        DepositDataEnties = New List(Of DataEntry)
        WithdrawDataeEnties = New List(Of DataEntry)
        HistoryList = New List(Of DataEntry)
        FreeCheckingDataEntry = New List(Of DataEntry)
        DeleteData = True
        OkToPosted = True
        Title = "Checking"
        datachange = False
        TempTotalCategory = 0
        CategoryChange = False
        DepositAmountTillNow = 0
        WithdrawAmountTillNow = 0
        lastyearWithdrawTilNow = 0
        lastyearDepositTillNow = 0
        WithdrawTax = 0
        LastYearTax = 0
        tempColumnIndex = -1
        temprowindex = -1
        TaxEdit = 0
        AmountEdit = 0
        DeleteRow = False
        InitializeComponent()
        ' OwnerDrawFixed is needed for DrawItem to be raised at all. Without it the handler added
        ' below never runs.
        TabControl2.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler TabControl2.DrawItem, AddressOf tabControl1_DrawItem
    End Sub

    Private Sub tabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        AllFunction.tabControl1_DrawItem(sender, e, TabControl2, LocationX, LWidth, LHeight)
    End Sub

    Private Sub TotalCheckingBalance()
        'To be excuted while userclick enter to add transactions.
        YourCheckingBalance = BBalance + TotalDeposit - TotalWithdraw
        txtYourCheckingBalance.Text = FormatCurrency(YourCheckingBalance)
    End Sub
    Private Sub TotalDepositFromBook()
        'The function is used to return total deposit amount for the user to compare with the bank statement Total Deposit Amount.
        BookTotal = 0
        ' Only checked (cleared) deposits are summed, so the figure can be compared with what the
        ' bank has posted.
        For Each value As DataEntry In DepositDataEnties
            If value.Check = True Then
                BookTotal += value.Amount
            End If
        Next
        If My.Settings.Currency = True Then
            txtTDFB.Text = FormatCurrency(BookTotal, 2)
        Else
            txtTDFB.Text = FormatNumber(BookTotal, 2)
        End If
    End Sub
    Private Sub TotalStatement()
        'Total transaction cleared in the Statment Data Grid View
        StatementTotal = 0
        ' As with deposits, only checked withdrawals are summed, and uncleared ones stay out of
        ' the reconciliation.
        For Each value As DataEntry In WithdrawDataeEnties
            If value.Check = True Then
                StatementTotal = StatementTotal + value.Amount
            End If
        Next
        If My.Settings.Currency = True Then
            txtTotalExpense.Text = FormatCurrency(StatementTotal, 2)
        Else
            txtTotalExpense.Text = FormatNumber(StatementTotal, 2)
        End If
    End Sub
    Private Sub TotalBookAndStatment()
        'To be excuted after the total deposit and total withdraw transactions have been entered, so that the function can recieve the value 
        'of the total transactions.
        'Transaction in BankAndBookStatement will equals transactions left after cleared.
        BankAndBookStatement = BBalance + BookTotal - StatementTotal - EndingBalance
    End Sub
    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        Dim col, col2 As DataGridViewComboBoxColumn
        ChangeCurrency()
        tempColumnIndex = -1
        temprowindex = -1
        ' New entries always start uncleared. The user checks them off later against the
        ' statement.
        check1 = False
        If RWithdraw.Checked = True Then
            ' Blank and already-stored descriptions are skipped, so this path never adds a
            ' duplicate or empty item. Save writes the list out at once so it survives a restart.
            If Not My.Settings.WDescriptionCollection.Contains(CbDescription.Text) Then
                'This statement execute if the user click enter to add a new transactions and the new added transaction contains
                'description that does not exist in the settings.
                If Not CbDescription.Text = "" Then
                    'The description that is add will be add to the settings and the description on the combobox will be update.
                    My.Settings.WDescriptionCollection.Add(CbDescription.Text)
                    My.Settings.Save()
                    AllFunction.AddWDescriptionCollectionToComboBox(CbDescription)
                End If
            End If
        Else
            If Not My.Settings.DDescriptionCollection.Contains(CbDescription.Text) Then
                If Not CbDescription.Text = "" Then
                    My.Settings.DDescriptionCollection.Add(CbDescription.Text)
                    My.Settings.Save()
                    AllFunction.AddDDescriptionCollectionToComboBox(CbDescription)
                End If
            End If
        End If

        ' Both a non-empty amount box and Amount > 0 are required. CDate below throws if txtDate
        ' does not hold a valid date.
        If Not txtAmount.Text = "" And Amount > 0 Then
            'The statement will set up the Data Entry which will execute, if and only if, the amount textbox is not empty and the amount variable
            'is greather than zero.
            DataEntry = New DataEntry(CDate(txtDate.Text),
                                         CbDescription.Text,
                                         txtCheckN.Text, _
                                         Amount,
                                         check1)
            'Set the value of the category in checking, so that the category value of the transactions can be save.
            DataEntry.Category = cbCategory.Text
            If RDeposit.Checked = True Then
                If cbCategory.Text = "Credit Adjustments" Then
                    If txtTax.Text = "" Then
                        MessageBox.Show("Please enter the tax amount, tax amount cannot be left blank.", "Tax Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Leaving here means the entry is never stored and no total or list
                        ' changes. The typed values stay in the boxes, so the user can add the tax
                        ' and press Enter again.
                        Exit Sub

                    Else
                        DataEntry.Tax = txtTax.Text

                        ' A year at or after the current one counts toward this year's tax, and
                        ' any earlier year goes to LastYearTax. A credit adjustment lowers the
                        ' total, e.g. tax 5.00 lowers WithdrawTax by 5.00.
                        If CDate(txtDate.Text).Year >= Now.Year() Then
                            WithdrawTax = WithdrawTax - CDec(txtTax.Text)
                        Else
                            LastYearTax = LastYearTax - CDec(txtTax.Text)
                        End If

                    End If
                End If
            End If
            ' A blank tax on a withdrawal is stored as 0 rather than rejected, unlike a credit
            ' adjustment deposit.
            If RWithdraw.Checked = True Then
                If txtTax.Text = "" Then
                    'Value of Tax in checking is display as the users input
                    DataEntry.Tax = 0
                Else
                    DataEntry.Tax = txtTax.Text
                End If
            End If
            If Not DataEntry Is Nothing Then
                If RDeposit.Checked = True Then
                    DepositDataEnties.Add(DataEntry)
                    ' Only the first entry triggers the clear. Later additions leave the column's
                    ' items as they are before AdditemDatagridComobox runs.
                    If DepositDataEnties.Count = 1 Then
                        col = CType(DepositDataGrid.Columns(2), DataGridViewComboBoxColumn)
                        ''If DepositDataGrid's category column only have item 'Credit Adjustment' then clear the item to prevent 
                        'item duplicate.
                        col.Items.Clear()

                    End If
                    'The statement is to avoid cross-thread operation, with the "DataEntryBindingSource.DataSource = Nothing", will avoid cross-thread operator 
                    'when user click enter to add transactions more than once.
                    DataEntryBindingSource.DataSource = Nothing
                    DataEntryBindingSource.DataSource = DepositDataEnties
                    'Function to compute total deposit until now.
                    Call FunctionTotalDeposit()
                    ' This reads txtAmount, so it has to stay ahead of the line that clears it.
                    If CDate(txtDate.Text).Year >= Now.Year Then
                        DepositAmountTillNow = DepositAmountTillNow + CDec(txtAmount.Text)
                    Else
                        lastyearDepositTillNow = lastyearDepositTillNow + CDec(txtAmount.Text)
                    End If
                    txtAmount.Text = ""
                    txtCheckN.Text = ""
                    CbDescription.Text = ""
                    txtTax.Text = ""
                    ' After rebinding, this scrolls the newest entry into view.
                    DepositDataGrid.FirstDisplayedScrollingRowIndex = DepositDataGrid.RowCount - 1

                    Call AllFunction.AdditemDatagridComobox(DepositDataGrid, DepositDataEnties)
                ElseIf RWithdraw.Checked = True Then
                    ' This must run before the text boxes are cleared below, since it is passed
                    ' txtTax and txtDate.
                    Call AllFunction.AddTax(WithdrawTax, LastYearTax, txtTax, txtDate)

                    WithdrawDataeEnties.Add(DataEntry)

                    If WithdrawDataeEnties.Count = 1 Then
                        col2 = CType(WithdrawDataGrid.Columns(2), DataGridViewComboBoxColumn)
                        'If WithdrawDataGrid's category column only have item 'Credit Adjustment' then clear the item to prevent 
                        'item duplicate.
                        col2.Items.Clear()
                    End If
                    'The statement is to avoid cross-thread operation, with the "DataEntryBindingSource.DataSource = Nothing", will avoid cross-thread operator 
                    'when user click enter to add transactions more than once.
                    DataEntryBindingSource1.DataSource = Nothing
                    DataEntryBindingSource1.DataSource = WithdrawDataeEnties
                    'Function to compute total withdraw until now
                    Call FunctionTotalWithdraw()
                    ' The running withdrawal total reads txtAmount, so it must run before that box
                    ' is cleared.
                    WithdrawAmountTillNow = WithdrawAmountTillNow + CDec(txtAmount.Text)
                    txtAmount.Text = ""
                    txtCheckN.Text = ""
                    CbDescription.Text = ""
                    txtTax.Text = ""
                    WithdrawDataGrid.FirstDisplayedScrollingRowIndex = WithdrawDataGrid.RowCount - 1

                    Call AllFunction.AdditemDatagridComobox(WithdrawDataGrid, WithdrawDataeEnties)
                Else
                    ' This is reached only when neither option is selected. The entry built above
                    ' is then not added to any list.
                    MessageBox.Show("Please choose Deposits or Withdrawals.", "Deposits/Withdrawals", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Else
            MessageBox.Show("Please enter an amount greather than zero.", "Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub FunctionTotalWithdraw()
        TotalWithdraw = 0
        'Function will compute total withdraw amount when the sub function is called.
        For Each DataEntry As DataEntry In WithdrawDataeEnties
            Try
                TotalWithdraw = TotalWithdraw + DataEntry.Amount

            Catch
            End Try
        Next
        txtTotalWithdraw.Text = FormatCurrency(TotalWithdraw)
    End Sub
    Private Sub FunctionTotalDeposit()
        TotalDeposit = 0
        'Function will compute total deposit amount when the sub function is called.
        For Each DataEntry As DataEntry In DepositDataEnties
            Try
                TotalDeposit = TotalDeposit + DataEntry.Amount
            Catch
            End Try
        Next
        txtTotalDeposit.Text = FormatCurrency(TotalDeposit)
    End Sub

End Class
