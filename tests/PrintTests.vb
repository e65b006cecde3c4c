Imports Xunit

Public Class PrintTests
    ''' <summary>Lets the report viewers show (and print); returns the text each showed, and closes them.</summary>
    Private Shared Function Reports() As List(Of String)
        Dim texts As New List(Of String)
        ' The deadline comes from Now, and the Do body runs at least once.
        Dim until = Now.AddSeconds(5)
        Do
            Application.DoEvents()
        Loop While Now < until AndAlso Application.OpenForms.OfType(Of MReportViewer).Any(Function(f) f.PrintOnly)
        For Each f In Application.OpenForms.OfType(Of MReportViewer).ToArray()
            ' The report text is read from the first child control of ReportViewer1.
            texts.Add(f.Text & vbLf & f.Controls("ReportViewer1").Controls(0).Text)
            f.Close()
        Next
        Return texts
    End Function

    ''' <summary>The file a print wrote, as its message names it.</summary>
    Private Shared Function Printed(ByVal d As Dialogs) As String
        ' Takes the newest print message and reads the file named from its first "/" onward, so
        ' the path must begin at that character.
        Dim message = d.Seen.Last(Function(s) s.StartsWith("Print: "))
        Return IO.File.ReadAllText(message.Substring(message.IndexOf("/")))
    End Function

    <Fact>
    Public Sub CheckingAccountPreviewsAndPrintsItsTitleAndEntries()
        Using d As New Dialogs()
            Dim main As New GAccountMain()
            Dialogs.WithArguments(AddressOf main.Show)
            Application.DoEvents()
            Dim form As checking = main.MdiChildren.OfType(Of checking).First()
            Dim account = form.userControl(form.TabControl1.SelectedIndex - 1)
            account.RWithdraw.PerformClick()
            account.CbDescription.Text = "Rent"
            account.txtAmount.Text = "123.45"
            account.btnEnter.PerformClick()

            main.PrintPreviewToolStripMenuItem1.PerformClick()
            ' The preview must leave exactly one viewer open.
            Dim preview = Reports().Single()
            Assert.StartsWith("Checking - Print Preview", preview)
            Assert.Contains("Title: Checking Report: Checking", preview)
            ' The entry row is tab-separated, with an empty column between the description and the
            ' amount.
            Assert.Contains("Rent" & vbTab & vbTab & "123.45", preview)

            main.PrintToolStripMenuItem1.PerformClick()
            ' Printing must leave no viewer open, and the written file must equal the preview text
            ' without its caption line.
            Assert.Empty(Reports())
            Assert.Equal(preview.Substring(preview.IndexOf(vbLf) + 1), Printed(d))
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BillSchedulePreviewsAndPrintsItsBillsAndTotal()
        Using d As New Dialogs()
            Dim main As New GAccountMain()
            Dialogs.WithArguments(AddressOf main.Show)
            Application.DoEvents()
            main.ToolStripBill.PerformClick()
            Application.DoEvents()
            Dim form As BillSchedule = main.MdiChildren.OfType(Of BillSchedule).First()
            Dim bills = form.userControl(form.TabControl1.SelectedIndex - 1)
            bills.txtBillName.Text = "Power"
            bills.txtAmount.Text = "80"
            bills.btnEnter.PerformClick()

            main.PrintPreviewToolStripMenuItem1.PerformClick()
            Dim preview = Reports().Single()
            Assert.StartsWith("Bill Schedule - Print Preview", preview)
            ' Both the bill total of 80 and the bill name must appear.
            Assert.Contains("TotalAmount: 80", preview)
            Assert.Contains("Power", preview)

            main.PrintToolStripMenuItem1.PerformClick()
            Assert.Empty(Reports())
            Assert.Contains("Power", Printed(d))
            main.Close()
        End Using
    End Sub
    <Fact>
    Public Sub PostedHistoryPreviewsWithItsMonthlySubreport()
        ' Only Confirm Post is answered, with Yes.
        Using New Dialogs(Function(f) f.Text = "Confirm Post" AndAlso Dialogs.Press(f, "Yes"))
            Dim main As New GAccountMain()
            Dialogs.WithArguments(AddressOf main.Show)
            Application.DoEvents()
            Dim form As checking = main.MdiChildren.OfType(Of checking).First()
            Dim account = form.userControl(form.TabControl1.SelectedIndex - 1)
            account.RWithdraw.PerformClick()
            account.CbDescription.Text = "Rent"
            account.txtAmount.Text = "123.45"
            account.btnEnter.PerformClick()
            account.CheckBoxWithdrawAll.Checked = True
            ' The bank balance matches the book after the withdrawal, so the post goes through.
            account.txtBankEndingBalance.Text = "-123.45"
            account.btnPosted.PerformClick()
            ' Tab 2 is the history tab, and the preview then shows its report.
            account.TabControl2.SelectedIndex = 2

            main.PrintPreviewToolStripMenuItem1.PerformClick()
            Dim preview = Reports().Single()
            Assert.StartsWith("Checking History - Print Preview", preview)
            Dim rows = preview.Split(CChar(vbLf))
            ' Looks for a history row with Rent as a tab-bounded field, ending in the amount
            ' followed by a tab.
            Assert.Contains(rows, Function(r) r.Contains(vbTab & "Rent" & vbTab) AndAlso r.EndsWith("123.45" & vbTab))
            ' The subreport holds the posted month: withdrawn 123.45, deposited 0.
            Dim subreport = Array.IndexOf(rows, "BookAccounts.QueueReport.rdlc")
            ' The monthly row ends with the amount withdrawn followed by the amount deposited.
            Assert.Contains(rows.Skip(subreport), Function(r) r.EndsWith(vbTab & "123.45" & vbTab & "0"))
            main.Close()
        End Using
    End Sub
End Class
