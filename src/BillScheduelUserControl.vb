''' <summary>
''' Keeps a list of bills in a grid bound through BillBindingSource, with an entry form that adds
''' bills, several ways to delete rows, and report print and preview. Edits run through
''' calculateDate, which rolls paid bills forward a month and recomputes days remaining, and CalNum,
''' which renumbers rows, totals the amounts and rebinds the grid. Both rebuild temptotal from zero.
''' The report's TotalAmount parameter reads temptotal, so it reflects whichever of the two ran
''' last. Datachange is set true by deletions and by CalNum, and nothing here sets it back to false.
''' </summary>
Public Class BillScheduelUserControl
    Public Title As String = "Bill Schedule"
    Public Bill As New List(Of Bill)
    Private TempBill As Bill
    Public Datachange As Boolean = False
    ''' <summary>
    ''' Sum of all bill amounts, rebuilt from zero by both calculateDate and CalNum rather than
    ''' adjusted bill by bill.
    ''' </summary>
    Private temptotal As Decimal = 0
    ''' <summary>
    ''' Passed to the Validator calls in the txtAmount handlers, and read by btnEnter_Click to
    ''' reject amounts of zero or less.
    ''' </summary>
    Dim Amount As Decimal


    Private Sub BillSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing the data source before assigning the same list makes the binding source drop
        ' and re-read Bill, so the grid picks up added, removed or changed items.
        Me.BillBindingSource.DataSource = Nothing
        Me.BillBindingSource.DataSource = Bill
        Me.ChangeCurrency()
        AllFunction.PlainAmountInEdit(Me.DataGridView1)
        AllFunction.AutoNumberRowsForGridView(Me.DataGridView1)
    End Sub
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        With DataGridView1
            If .Columns(e.ColumnIndex).Name = "DayRemain" Then
                If Not e.Value Is Nothing Then
                    ' Values of 5 or less, including negative values for overdue bills, turn red,
                    ' 6 to 10 turn orange, and anything above 10 keeps the default colour; for
                    ' example 0 is red and 7 is orange.
                    If e.Value <= 5 Then
                        e.CellStyle.BackColor = Color.Red
                    End If
                    If e.Value > 5 And e.Value <= 10 Then
                        e.CellStyle.BackColor = Color.Orange
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Dates are recalculated before renumbering, so the rebinding in CalNum shows the rolled
    ''' dates. CalNum runs once the grid has finished the edit: rebinding inside it breaks the grid.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        calculateDate()
        BeginInvoke(New MethodInvoker(AddressOf CalNum))
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If AllFunction.deleteDatagrid(Me.DataGridView1, False) = True Then
            Datachange = True
            ' Renumbers the remaining rows from 1 and recomputes the total after the deletion.
            CalNum()
        End If
    End Sub
    Private Sub CalNum()
        Dim i As Integer = 1
        temptotal = 0
        If Bill.Count > 0 Then
            For Each BillItem As Bill In Bill
                ' Numbers follow list order, so after deleting the second of three bills the third
                ' becomes 2.
                BillItem.Num = i
                i += 1
                temptotal += BillItem.Amount
            Next
        End If
        ' Set on every call, so adding a bill or editing a cell also marks the data as changed.
        Datachange = True
        txtTotal.Text = FormatCurrency(temptotal)
        Me.BillBindingSource.DataSource = Nothing
        Me.BillBindingSource.DataSource = Bill
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        If AllFunction.deleteDatagrid(Me.DataGridView1, False) = True Then
            Datachange = True
            CalNum()
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If AllFunction.DeleteKeyDown(e, DataGridView1) Then
            ' Rows are removed one at a time, and an exception from any single removal is
            ' swallowed so that the rest are still tried; the grid is rebound once at the end.
            For Each row As DataGridViewRow In Me.DataGridView1.SelectedRows
                Try
                    AllFunction.RemoveRow(Me.DataGridView1, row)
                Catch
                End Try
            Next
            CalNum()
            Datachange = True
        End If
    End Sub

    Public Sub PPrint()
        Dim Viewreport As New MReportViewer
        PrintNPreview(Viewreport)
        Viewreport.PrintOnly = True
        Viewreport.Show()
    End Sub

    Public Sub PPreview()
        Dim Viewreport As New MReportViewer
        Viewreport.Text = "Bill Schedule - Print Preview"
        PrintNPreview(Viewreport)
        Viewreport.Show()

    End Sub


    Private Sub PrintNPreview(ByVal Viewreport As MReportViewer)
        Dim ReportDataSource1 As New Microsoft.Reporting.WinForms.ReportDataSource
        ReportDataSource1.Name = "Bill"
        ReportDataSource1.Value = Viewreport.BindingSource
        Viewreport.ReportViewer1.LocalReport.DataSources.Clear()
        Viewreport.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        ' The Currency setting picks between two embedded report definitions, matching the C2 or
        ' N2 format chosen in ChangeCurrency.
        If My.Settings.Currency = True Then
            Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.BillReport.rdlc"
        Else
            Viewreport.ReportViewer1.LocalReport.ReportEmbeddedResource = "BookAccounts.BillReport1.rdlc"

        End If
        ' One single-element array is reused, with SetParameters called once for each parameter.
        Dim ReportParameter1(0) As Microsoft.Reporting.WinForms.ReportParameter
        ReportParameter1(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", Title)
        Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParameter1)
        ' Not recomputed here, so it carries the total from the last calculateDate or CalNum call.
        ReportParameter1(0) = New Microsoft.Reporting.WinForms.ReportParameter("TotalAmount", CStr(temptotal))
        Viewreport.ReportViewer1.LocalReport.SetParameters(ReportParameter1)

        ' The report source points at the viewer's BindingSource, which now receives the same Bill
        ' list the grid shows.
        Viewreport.BindingSource.DataSource = Bill


    End Sub
    Public Sub Connect()
        ' For use after Bill has been filled from outside: it refreshes dates and the total, then
        ' rebinds, but leaves Num as it was.
        calculateDate()
        Me.BillBindingSource.DataSource = Nothing
        Me.BillBindingSource.DataSource = Bill
    End Sub

    Private Sub btnDelete_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.MouseEnter
        Me.btnDelete.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnDelete_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.MouseLeave
        ' Restores the normal look by copying the background colour of the first tab page.
        Me.btnDelete.BackColor = TabControl2.TabPages(0).BackColor
    End Sub

    Public Sub calculateDate()
        Dim day As Date = Now()
        Dim Length As TimeSpan
        Dim difference As Integer
        temptotal = 0
        For Each BillItem As Bill In Bill
            ' A paid bill moves its due date forward one calendar month and is cleared, so it
            ' advances only once per payment; DateAdd keeps month-end dates valid, so 31 January
            ' becomes the last day of February.
            If BillItem.Paid = True Then
                BillItem.DueDate = DateAdd("M", 1, BillItem.DueDate)
                BillItem.Paid = False
            End If
            BillItem.CurrentDate = day
            ' The current time of day is included and TimeSpan.Days truncates toward zero, so a
            ' bill due at midnight tomorrow, checked at 15:00 today, gives 0.
            Length = BillItem.DueDate.Subtract(BillItem.CurrentDate)
            difference = Length.Days
            ' Same-day bills keep the truncated value, so a bill due today at midnight and checked
            ' at 15:00 shows 0; other non-negative gaps get one day added, so the tomorrow example
            ' shows 1, while a bill due yesterday gives -1.625 days, which truncates to -1 and
            ' stays -1.
            If FormatDateTime(BillItem.DueDate, DateFormat.ShortDate) = FormatDateTime(BillItem.CurrentDate, DateFormat.ShortDate) Then
                BillItem.DayRemain = difference
            Else
                If difference >= 0 Then
                    BillItem.DayRemain = difference + 1
                Else
                    BillItem.DayRemain = difference
                End If

            End If
            temptotal += BillItem.Amount
        Next
        ' Writing the total raises txtTotal_TextChanged, which may reformat it.
        txtTotal.Text = FormatCurrency(temptotal)

    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MessageBox.Show("Please enter the correct data.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        ' The amount check comes first, so a blank name with a zero amount shows the amount
        ' message, and a blank name with a positive amount shows the blank-field message.
        If Not txtBillName.Text = "" And Not txtAmount.Text = "" And Amount > 0 Then
            ' CDate and CDbl raise an exception if the due date or amount text cannot be
            ' converted.
            TempBill = New Bill(txtBillName.Text, txtDescription.Text, CDate(txtDueDate.Text), CDbl(txtAmount.Text))
            Me.Bill.Add(TempBill)
            ' Dates are computed before CalNum so that the new bill has DayRemain when the grid is
            ' rebound; Clear leaves the due date box as it is.
            calculateDate()
            CalNum()
            Clear()
            Me.BillBindingSource.DataSource = Nothing
            Me.BillBindingSource.DataSource = Bill

        ElseIf Amount <= 0 Then
            MessageBox.Show("Please enter an amount greater than zero.", "Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            MessageBox.Show("Bill Name and Amount cannot be left blank.", "Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

        ' Runs after every click, including rejected entries.
        AllFunction.AutoNumberRowsForGridView(Me.DataGridView1)

    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress

        Validator.textBoxKeyPress(Me.txtAmount, e)
    End Sub

    Private Sub txtAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.Leave
        Validator.txtLeave(txtAmount, Amount)
        ' With currency display off, the amount box is shown as a plain number with two decimals.
        If My.Settings.Currency = False Then
            Me.txtAmount.Text = FormatNumber(Me.txtAmount.Text, 2)
        End If


    End Sub
    Private Sub txtAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        Validator.TxtChanged(txtAmount, Amount)
    End Sub

    Private Sub Clear()
        txtBillName.Text = ""
        txtDescription.Text = ""
        txtAmount.Text = ""

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    Private Sub BillSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillSchedule.Click


    End Sub

    Private Sub btnEnter_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.MouseEnter
        Me.btnEnter.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
    End Sub

    Private Sub btnEnter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.MouseLeave
        Me.btnEnter.BackColor = TabControl2.TabPages(0).BackColor

    End Sub

    Public Sub ChangeCurrency()

        If My.Settings.Currency = True Then
            ' Column index 7 switches between currency and plain two-decimal format, and any total
            ' already shown is rewritten to match.
            Me.DataGridView1.Columns(7).DefaultCellStyle.Format = "C2"
            If Me.txtTotal.Text <> "" Then Me.txtTotal.Text = FormatCurrency(Me.txtTotal.Text, 2)
        Else
            Me.DataGridView1.Columns(7).DefaultCellStyle.Format = "N2"
            If Me.txtTotal.Text <> "" Then Me.txtTotal.Text = FormatNumber(Me.txtTotal.Text, 2)
        End If

    End Sub


    Private Sub txtTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotal.TextChanged
        If My.Settings.Currency = False Then
            ' With currency off, a total that calculateDate or CalNum wrote as currency is
            ' rewritten as a plain two-decimal number.
            Me.txtTotal.Text = FormatNumber(Me.txtTotal.Text, 2)
        End If

    End Sub

End Class
