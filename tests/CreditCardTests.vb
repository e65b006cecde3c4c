Imports Xunit

''' <summary>
''' Drives the credit card section through its own controls in a shown main window, then checks the
''' totals, history and messages it shows. OpenCard shows the main window with no command-line
''' arguments and opens the section. Type, Purchase and the button clicks then feed it, each
''' followed by DoEvents so that queued handlers run before the next assertion. Each test runs
''' inside a Dialogs instance, which answers modal prompts. Each test also restores the saved
''' description lists in Finally, because pressing Enter writes them to the settings.
''' </summary>
Public Class CreditCardTests
    Private Shared Function OpenCard(ByVal main As GAccountMain) As CCardUserControl
        Dialogs.WithArguments(AddressOf main.Show)
        Application.DoEvents()
        main.ToolStripCreditCard.PerformClick()
        Application.DoEvents()
        ' First throws if no MDI child named CCard opened; the user control is read at one below
        ' the selected tab index.
        Dim form = CType(main.MdiChildren.First(Function(f) f.Name = "CCard"), CCard)
        Return form.userControl(form.TabControl1.SelectedIndex - 1)
    End Function

    ''' <summary>Types text into a box and moves the focus on, as Tab does.</summary>
    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String, ByVal nextBox As Control)
        ' Focusing the box and then the next control gives the box the enter and leave a Tab key
        ' would, so any leave handlers run with the new text.
        box.Focus()
        box.Text = text
        nextBox.Focus()
        Application.DoEvents()
    End Sub

    Private Shared Sub Purchase(ByVal u As CCardUserControl, ByVal description As String, ByVal amount As String)
        u.txtDataEntryDescription.Text = description
        u.txtDataEntryAmount.Text = amount
        u.btnEnter.PerformClick()
        Application.DoEvents()
    End Sub

    ' Enter saves the descriptions in the settings; the returned action puts them back.
    Private Shared Function KeepDescriptions() As Action
        Dim s = Global.BookAccounts.My.Settings
        ' The copies are taken before any Enter adds names, so the returned action restores the
        ' lists as they were even when the test fails.
        Dim d = s.DDescriptionCollection.Cast(Of String).ToArray(), w = s.WDescriptionCollection.Cast(Of String).ToArray()
        Return Sub()
                   s.DDescriptionCollection.Clear() : s.DDescriptionCollection.AddRange(d)
                   s.WDescriptionCollection.Clear() : s.WDescriptionCollection.AddRange(w)
                   s.Save()
               End Sub
    End Function

    <Fact>
    Public Sub PurchasesAFeeAndAPaymentAddUpPostGoesToHistoryAndDeleteTakesThemOff()
        Dim main As GAccountMain = Nothing
        Dim restore = KeepDescriptions()
        ' Only the post confirmation gets Yes; any other dialog falls back to the default OK, No
        ' or Cancel.
        Using d As New Dialogs(Function(f) f.Text = "Confirm Post" AndAlso Dialogs.Press(f, "Yes"))
            main = New GAccountMain()
            Try
                Dim u = OpenCard(main)
                Type(u.txtTotalCreditLine, "5000", u.txtCashAccessLine)
                Type(u.txtCashAccessLine, "1000", u.txtBeginingDebt)
                Type(u.txtBeginingDebt, "300", u.txtDataEntryAmount)
                Purchase(u, "Groceries", "120")
                Purchase(u, "Books", "80.50")
                u.txtFeeDescription.Text = "Payment"
                u.txtFeeAmount.Text = "200"
                u.btnEnter2.PerformClick()
                Application.DoEvents()

                ' The two purchases give 120 + 80.50 = 200.50 and the payment shows as -200. The
                ' debt is then 300 + 200.50 - 200 = 300.50, which leaves 5000 - 300.50 = 4699.50
                ' of credit, while the cash line stays at 1000.
                Assert.Equal(FormatCurrency(200.5), u.txtDataEntryTotal.Text)
                Assert.Equal(FormatCurrency(-200), u.txtFeeTotal.Text)
                Assert.Equal(FormatCurrency(300.5), u.txtTotalDebt.Text)
                Assert.Equal(FormatCurrency(4699.5), u.txtAvailableCredit.Text)
                Assert.Equal(FormatCurrency(1000), u.txtAvailableCash.Text)
                u.cbCategory.Text = "Fees & Service Charges"
                Purchase(u, "Late fee", "35")
                u.cbCategory.Text = "Uncategorized"

                u.AllCheckBox.Checked = True
                u.FeeAllCheckBox.Checked = True
                ' With all rows checked, the book balance adds the 35 late fee: 300.50 + 35 =
                ' 335.50, the card figure typed next, which enables Post.
                Assert.Equal(FormatCurrency(335.5), u.txtTotalBalanceFromBook.Text)
                u.txtTotalBalanceFromCreditCard.Text = "335.50"
                Assert.True(u.btnPosted.Enabled)
                u.btnPosted.PerformClick()
                Application.DoEvents()

                Assert.Empty(u.DataEnties)
                Assert.Empty(u.FeeEntries)
                ' After posting, the beginning debt is the old book balance, and the period totals
                ' hold the posted purchases (200.50) and the fee charge (35).
                Assert.Equal(FormatCurrency(335.5), u.txtBeginingDebt.Text)
                Assert.Equal(FormatCurrency(200.5), u.txtTotalPurchaseAndCash.Text)
                Assert.Equal(FormatCurrency(35), u.txtServiceCharge.Text)
                u.TabControl2.SelectedIndex = 2
                Application.DoEvents()
                ' blank row, Previous Balance, 2 purchases, the fee, the payment, New Balance
                Dim g = u.HistoryDataGridView
                Assert.Equal(7, g.Rows.Count)
                Assert.Equal(1, u.HistoryChart1.Series(0).Points.Count)

                For Each name In {"Books", "Late fee"}
                    g.ClearSelection()
                    ' Cells(2) holds the description; clearing the selection first makes each
                    ' delete act on just the row found.
                    g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(2).Value) = name).Selected = True
                    u.DeleteToolStripMenuItem2.PerformClick()
                    Application.DoEvents()
                Next
                ' Removing Books (80.50) and the Late fee (35) leaves 200.50 - 80.50 = 120 of
                ' purchases, no service charge and 7 - 2 = 5 history rows.
                Assert.Equal(FormatCurrency(120), u.txtTotalPurchaseAndCash.Text)
                Assert.Equal(FormatCurrency(0), u.txtServiceCharge.Text)
                Assert.Equal(5, u.HistoryList.Count)
                Assert.Equal(5, g.Rows.Count)
                ' The deleted rows stay out of the totals that the next entry rebuilds.
                u.TabControl2.SelectedIndex = 0
                Purchase(u, "Gas", "10")
                Assert.Equal(FormatCurrency(130), u.txtTotalPurchaseAndCash.Text)
                Assert.Equal(FormatCurrency(0), u.txtServiceCharge.Text)
            Finally
                main.Close()
                restore()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub APurchaseWithNoAmountIsRefused()
        Dim main As GAccountMain = Nothing
        Dim restore = KeepDescriptions()
        Using d As New Dialogs()
            main = New GAccountMain()
            Try
                Dim u = OpenCard(main)
                Type(u.txtTotalCreditLine, "5000", u.txtCashAccessLine)
                Type(u.txtCashAccessLine, "1000", u.txtDataEntryAmount)
                ' The empty amount is refused with a message box; the default answer of Dialogs
                ' closes it and Seen keeps its caption and text.
                Purchase(u, "Groceries", "")
                Assert.Empty(u.DataEnties)
                Assert.Contains("Entry Error: Amount is a required field.", d.Seen)
            Finally
                main.Close()
                restore()
            End Try
        End Using
    End Sub
End Class
