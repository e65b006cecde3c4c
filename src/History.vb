' Shows a list of checking entries in a grid and lets the user delete selected rows, print them,
' or preview them as a local report. The caller fills the public fields before showing the form:
' HistoryList supplies the rows, the string fields become report parameters, and ThemesColor sets
' the colours of the form and its buttons. Deleting through the button or the menu adds up the
' deposit and withdrawal amounts of the removed rows into the two running totals and sets
' datachange. Print and preview each create a new MReportViewer, and Preview binds it to the
' embedded report, the data and the parameters.
Imports Microsoft.Reporting.WinForms
Public Class History
    Public HistoryList As New List(Of DataEntry)
    ''' <summary>
    ''' These strings are passed unchanged to the report by Preview as Title, TotalBalance, Addition
    ''' and Deduction.
    ''' </summary>
    Public YourcheckingBalance, Title, totalDeposit, TotalWithdraw As String
    ''' <summary>
    ''' The two running totals build up the amounts from deleted rows. They are reset on each load,
    ''' so they cover only this showing of the form.
    ''' </summary>
    Public TotalDepositUntilNow, TotalWithdrawUntilNow, BBalance As Decimal
    Public BeginingBalance, Deposit, Withdrawal As String
    ''' <summary>
    ''' Set to True only after a confirmed delete through the button or the menu, so the caller can
    ''' tell whether rows were removed.
    ''' </summary>
    Public datachange As Boolean = False
    Public ThemesColor As Color

    Private Sub History_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TotalDepositUntilNow = 0
        TotalWithdrawUntilNow = 0
        ' Clearing the source before reassigning the same list makes the assignment a real change,
        ' so the grid rebinds to what the list holds now.
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = HistoryList
        Me.BackColor = ThemesColor
    End Sub

    Private Sub btnOK1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK1.Click
        Me.Close()
    End Sub

    Private Sub btnDelete1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete1.Click
        Dim isrowselected As Boolean = False
        ' The loop only checks whether at least one row is selected and stops at the first one.
        For Each row As DataGridViewRow In DataGridView1.SelectedRows
            isrowselected = True
            Exit For
        Next
        If isrowselected = True Then
            Dim dialogresult As DialogResult = MessageBox.Show("Are you sure, you want to delete?", _
                "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If dialogresult = Windows.Forms.DialogResult.Yes Then
                DeleteHistoryData(True)
                datachange = True
            End If
        Else
            MessageBox.Show("Please select rows to delete.", "Confirm Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub btnPrint1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint1.Click
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = HistoryList
        Dim Viewreport As New MReportViewer
        Viewreport.PrintOnly = True
        Preview(Viewreport)
        Viewreport.Show()
    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        DataEntryBindingSource.DataSource = Nothing
        DataEntryBindingSource.DataSource = HistoryList
        Dim Viewreport As New MReportViewer
        Viewreport.Text = "Checking History - Print Preview"
        Preview(Viewreport)

        Viewreport.Show()
    End Sub
    ''' <summary>
    ''' Column 1 holds the row's label, and columns 3 and 4 hold its deposit and withdrawal. For
    ''' example, deleting two rows with deposits of 100 and 50 adds 150 to TotalDepositUntilNow.
    ''' Rows labelled Beginning Balance or Total Balance add nothing to the totals.
    ''' </summary>
    Private Sub DeleteHistoryData(ByVal RowsDelete As Boolean)
        For Each row As DataGridViewRow In DataGridView1.SelectedRows

            Try
                Dim datename As String = DataGridView1.Item(1, row.Index).Value.ToString
                If datename <> "Beginning Balance" And datename <> "Total Balance" Then
                    ' The cell values are converted to Decimal implicitly, so an empty or
                    ' non-numeric cell throws and control passes to the Catch block.
                    TotalDepositUntilNow += DataGridView1.Item(3, row.Index).Value
                    TotalWithdrawUntilNow += DataGridView1.Item(4, row.Index).Value
                End If
                If RowsDelete = True Then
                    DataGridView1.Rows.Remove(row)
                End If
            Catch
                ' If reading or adding the amounts fails, the row is still removed when RowsDelete
                ' is True. Its amounts are just left out of the totals.
                If RowsDelete = True Then
                    DataGridView1.Rows.Remove(row)
                End If
            End Try

        Next
    End Sub
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' When DeleteKeyDown returns True, this handler only adds up the totals. It removes no
        ' rows itself and does not set datachange.
        If DeleteKeyDown(e, DataGridView1) Then

            For Each row As DataGridViewRow In DataGridView1.SelectedRows
                Try
                    Dim datename As String = DataGridView1.Item(1, row.Index).Value.ToString
                    If datename <> "Beginning Balance" And datename <> "Total Balance" Then
                        TotalDepositUntilNow += DataGridView1.Item(3, row.Index).Value
                        TotalWithdrawUntilNow += DataGridView1.Item(4, row.Index).Value
                    End If
                Catch
                End Try

            Next
        End If
    End Sub
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        btnDelete1_Click(sender, e)
    End Sub

    Private Sub btnPrint1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint1.MouseEnter
        ' On hover, each button shows the system ActiveBorder colour, and on leave it goes back to
        ' ThemesColor.
        btnPrint1.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnPrint1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint1.MouseLeave
        btnPrint1.BackColor = ThemesColor
    End Sub

    Private Sub btnPreview_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPreview.MouseEnter
        btnPreview.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnPreview_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPreview.MouseLeave
        btnPreview.BackColor = ThemesColor
    End Sub

    Private Sub btnDelete1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete1.MouseEnter
        btnDelete1.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnDelete1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete1.MouseLeave
        btnDelete1.BackColor = ThemesColor
    End Sub

    Private Sub btnOK1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK1.MouseEnter
        btnOK1.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnOK1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK1.MouseLeave
        btnOK1.BackColor = ThemesColor
    End Sub

    Private Sub Preview(ByVal Viewreport As MReportViewer)


        Dim rds As New ReportDataSource
        ' The name "DataEntry" must match the dataset name used by the embedded report definition,
        ' or the report finds no data.
        rds.Name = "DataEntry"
        rds.Value = Viewreport.BindingSource

        Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
        Viewreport.ReportViewer1.LocalReport.DataSources.Add(rds)
        ' The report definition is loaded from an embedded resource in the assembly, so its name
        ' has to match the resource name exactly.
        Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.CheckingHistoryReport.rdlc"

        ' A one-element array is reused, and each parameter is set with its own SetParameters
        ' call.
        Dim params(0) As ReportParameter

        params(0) = New Microsoft.Reporting.WinForms.ReportParameter _
         ("Title", "Checking History Report: " + Title)
        Viewreport.ReportViewer1.LocalReport.SetParameters(params)

        params(0) = New Microsoft.Reporting.WinForms.ReportParameter _
         ("BeginningBalance", BeginingBalance)
        Viewreport.ReportViewer1.LocalReport.SetParameters(params)

        params(0) = New Microsoft.Reporting.WinForms.ReportParameter _
         ("TotalDeposit", Deposit)
        Viewreport.ReportViewer1.LocalReport.SetParameters(params)

        params(0) = New Microsoft.Reporting.WinForms.ReportParameter _
         ("TotalWithdraw", Withdrawal)
        Viewreport.ReportViewer1.LocalReport.SetParameters(params)

        params(0) = New Microsoft.Reporting.WinForms.ReportParameter _
           ("TotalBalance", YourcheckingBalance)
        Viewreport.ReportViewer1.LocalReport.SetParameters(params)

        params(0) = New Microsoft.Reporting.WinForms.ReportParameter _
       ("Addition", totalDeposit)
        Viewreport.ReportViewer1.LocalReport.SetParameters(params)

        params(0) = New Microsoft.Reporting.WinForms.ReportParameter _
        ("Deduction", TotalWithdraw)
        Viewreport.ReportViewer1.LocalReport.SetParameters(params)

        ' The viewer's binding source was handed to the report at the start, so pointing it at
        ' HistoryList here is what gives the report its rows.
        Viewreport.BindingSource.DataSource = HistoryList

    End Sub

End Class
