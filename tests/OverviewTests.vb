Imports Xunit

Public Class OverviewTests
    ' The values of one grid's rows, column by column, as "a|b|c".
    Private Shared Function Rows(ByVal g As DataGridView) As String()
        Dim page = g.Parent
        ' Assumes some ancestor is a TabPage; if none is, page becomes Nothing and the next Parent
        ' call throws.
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        Application.DoEvents()
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(TypeOf c.Value Is Decimal, CDec(c.Value).ToString("0.##"), Convert.ToString(c.Value))))).ToArray()
    End Function

    <Fact>
    Public Sub OverviewAddsUpCheckingSavingAndCard()
        Dim settings = Global.BookAccounts.My.Settings
        ' The entries below may add descriptions to these settings, so both collections are copied
        ' here and restored in Finally.
        Dim deposits = FileTests.Copy(settings.DDescriptionCollection), withdrawals = FileTests.Copy(settings.WDescriptionCollection)
        Dim main As New GAccountMain
        Using d As New Dialogs()
            Try
                Dialogs.WithArguments(AddressOf main.Show)
                Application.DoEvents()
                Dim ck = main.MdiChildren.OfType(Of checking)().Single().userControl(0)
                ' Checking: 1000 plus a 250 deposit minus a 40 withdrawal gives a 1210 ending
                ' balance.
                ck.txtBB.Text = "1000"
                FileTests.Entry(ck, ck.RDeposit, "Salary", "Income", "250")
                FileTests.Entry(ck, ck.RWithdraw, "Market", "Groceries", "40")

                ' Savings: 500 + 100 - 30 gives a 570 ending balance.
                Dim sv = FileTests.Section(Of RegularSaving)(main, main.ToolStripSaving).UserControl(0)
                sv.txtBeginningBalance.Text = "500"
                sv.RDeposit.Checked = True
                sv.txtAmount.Text = "100"
                sv.btnEnter.PerformClick()
                sv.RWithdraw.Checked = True
                sv.txtAmount.Text = "30"
                sv.btnEnter.PerformClick()

                Dim cc = FileTests.Section(Of CCard)(main, main.ToolStripCreditCard).userControl(0)
                ' Each box is focused before the next is typed, so the previous box loses focus as
                ' it would when tabbing through them.
                cc.txtTotalCreditLine.Focus()
                cc.txtTotalCreditLine.Text = "5000"
                cc.txtCashAccessLine.Focus()
                cc.txtCashAccessLine.Text = "1000"
                cc.txtBeginingDebt.Focus()
                cc.txtBeginingDebt.Text = "300"
                cc.txtDataEntryAmount.Focus()
                cc.txtDataEntryDescription.Text = "Books"
                cc.txtDataEntryAmount.Text = "80"
                cc.btnEnter.PerformClick()
                Application.DoEvents()
                ' Beginning debt 300 plus the 80 purchase.
                Assert.Equal(380D, CDec(cc.txtTotalDebt.Text))

                Dim o = FileTests.Section(Of CashFlow)(main, main.ToolStripCashflow)
                ' Cash flow: name, beginning balance, deposits, beginning balance plus deposits.
                Assert.Equal({ck.Title & "|1000|250|1250"}, Rows(o.IncomeCheckingDataGridView))
                Assert.Equal({ck.Title & "|40"}, Rows(o.LivingExpenseCheckingDataGridView))
                Assert.Equal({sv.Title & "|500|100|600"}, Rows(o.IncomeSavingDataGridView))
                Assert.Equal({sv.Title & "|30"}, Rows(o.LivingExpenseSavingDataGridView))
                Assert.Equal({cc.Title & "|380"}, Rows(o.LivingExpenseCreditDataGridView))
                ' The deposits total both rows, 1250 + 600 = 1850; living expense counts the
                ' card's whole debt, 40 + 30 + 380 = 450; the ending balance is 1850 - 450 = 1400.
                Assert.Equal(1850D, CDec(o.txtTotalDeposit.Text))
                Assert.Equal(450D, CDec(o.TxtTotalLvingExpense.Text))
                Assert.Equal(1400D, CDec(o.TxtTotalEndingBalance.Text))
                ' Balances: name, beginning balance, deposits, withdrawals, ending balance.
                Assert.Equal({ck.Title & "|1000|250|40|1210"}, Rows(o.DataGridView1))
                Assert.Equal({sv.Title & "|500|100|30|570"}, Rows(o.DataGridView2))
                Assert.Equal(1210D, CDec(o.txtCEnding.Text))
                Assert.Equal(570D, CDec(o.txtSEnding.Text))
                ' 1210 + 570 = 1780.
                Assert.Equal(1780D, CDec(o.txtEndingBalance.Text))
                ' Deposits against expenses: the card counts its purchases.
                Assert.Equal(350D, CDec(o.TxtTB.Text))
                Assert.Equal(80D, CDec(o.txtCreditDebt.Text))
                Assert.Equal(150D, CDec(o.txtTotalWD.Text))
                Assert.Equal(200D, CDec(o.txtEB.Text))
                ' Spending by category, from the withdrawals and the card's purchases.
                Assert.Equal({"Groceries|40", "Uncategorized|110"}, Rows(o.CatDataGridView))
            Finally
                main.Close()
                FileTests.Restore(settings.DDescriptionCollection, deposits)
                FileTests.Restore(settings.WDescriptionCollection, withdrawals)
                settings.Save()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Opens a main window with a file argument; it has no Dialogs scope of its own, so callers run
    ''' it inside theirs.
    ''' </summary>
    Private Shared Function Overview(ByVal path As String) As GAccountMain
        Dim main As New GAccountMain
        Dialogs.WithArguments(AddressOf main.Show, path)
        Application.DoEvents()
        Return main
    End Function

    <Theory, InlineData(True), InlineData(False)>
    Public Sub AFileSavedLastYearMovesItsTaxAndTotalsToTheTaxListOnce(ByVal full As Boolean)
        Dim settings = Global.BookAccounts.My.Settings
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "overviewtests.bacc")
        IO.File.Delete(path)
        Dim main As New GAccountMain
        Using d As New Dialogs(Function(f) Dialogs.FileBox(f, path))
            Try
                Dialogs.WithArguments(AddressOf main.Show)
                Application.DoEvents()
                Dim ck = main.MdiChildren.OfType(Of checking)().Single().userControl(0)
                FileTests.Entry(ck, ck.RDeposit, "", "Income", "250")
                ' A tax of 5 is in checking when the file is saved; after the rollover it must
                ' read 0 both there and in the overview's tax box.
                ck.txtTax.Text = "5"
                FileTests.Entry(ck, ck.RWithdraw, "", "Utilities & Natural Gas", "40")
                main.SaveAsToolStripMenuItem.PerformClick()
                ' Closed before the file is edited, so the serializer rewrites the saved book.
                main.Close()
                ' The file as it was left last year.
                Dim book = Projectserializer.Deserialize(path)
                ' Moving LastYearDate back a year makes the next open see a book that was last
                ' saved in the previous year.
                book.LastYearDate = book.LastYearDate.AddYears(-1)
                Projectserializer.Serialize(path, book)

                ' The full edition opens the sections and the overview with the file; the lite edition rolls over the same figures.
                settings.Fullversion = full
                main = Overview(path)
                Dim o = FileTests.Section(Of CashFlow)(main, main.ToolStripCashflow)
                ' Expected tax row: last year, deposits 250, withdrawals 40, tax 5.
                Dim lastYear = (Now.Year - 1) & "|250|40|5"
                Assert.Equal({lastYear}, Rows(o.TaxDataGridView))
                Assert.Equal(0D, CDec(o.txttaxAmount.Text))
                Assert.Equal(0D, main.MdiChildren.OfType(Of checking)().Single().userControl(0).WithdrawTax)
                ' Saved and reopened, the tax list must still hold one row, so the rollover is not
                ' repeated.
                main.SaveToolStripMenuItem.PerformClick()
                main.Close()

                main = Overview(path)
                Assert.Equal({lastYear}, Rows(FileTests.Section(Of CashFlow)(main, main.ToolStripCashflow).TaxDataGridView))
                ' Deposits dated last year add to last year's row, in checking and in savings.
                ck = main.MdiChildren.OfType(Of checking)().Single().userControl(0)
                FileTests.Entry(ck, ck.RDeposit, "", "Income", "10", 1)
                Dim sv = FileTests.Section(Of RegularSaving)(main, main.ToolStripSaving).UserControl(0)
                sv.DataEntryDate.Value = Today.AddYears(-1)
                sv.RDeposit.Checked = True
                sv.txtAmount.Text = "20"
                sv.btnEnter.PerformClick()
                ' Last year's deposits grow to 250 + 10 + 20 = 280.
                Assert.Equal({(Now.Year - 1) & "|280|40|5"}, Rows(FileTests.Section(Of CashFlow)(main, main.ToolStripCashflow).TaxDataGridView))
            Finally
                main.Close()
                ' Reset to False rather than restored from a copy.
                settings.Fullversion = False
                settings.Save()
            End Try
        End Using
    End Sub
End Class
