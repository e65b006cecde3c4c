Imports Xunit

Public Class BillTests

    ' File dialogs get the path; each bill alert's message is kept in alerts and the alert is answered with button.
    Private Shared Function Answer(ByVal path As String, ByVal alerts As List(Of String), ByVal button As String) As Func(Of Form, Boolean)
        Return Function(f)
                   ' Confirm boxes are answered first: they are not BillAlerts, so the next line
                   ' would otherwise hand them the path as file dialogs.
                   If f.Text = "Confirm Delete" Then Return Dialogs.Press(f, "Yes")
                   If Not TypeOf f Is BillAlert Then Return Dialogs.FileBox(f, path)
                   alerts.Add(CType(f, BillAlert).lbD.Text)
                   Return Dialogs.Press(f, button)
               End Function
    End Function

    ''' <summary>
    ''' Shows main, lets its load run, opens the bill section and returns the first user control of
    ''' the one BillSchedule child. Single throws if there is none or more than one.
    ''' </summary>
    Private Shared Function OpenBills(ByVal main As GAccountMain) As BillScheduelUserControl
        Dialogs.WithArguments(AddressOf main.Show)
        Application.DoEvents()
        main.ToolStripBill.PerformClick()
        Application.DoEvents()
        Return main.MdiChildren.OfType(Of BillSchedule)().Single().userControl(0)
    End Function

    Private Shared Sub AddBill(ByVal uc As BillScheduelUserControl, ByVal name As String, ByVal due As Date, ByVal amount As String)
        uc.txtBillName.Text = name
        uc.txtDueDate.Value = due
        uc.txtAmount.Text = amount
        uc.btnEnter.PerformClick()
        Application.DoEvents()
    End Sub

    ' Saves the book of main to path and closes main; then a new main window, its sections closed, opens the file
    ' with File Open and is returned.
    Private Shared Function SaveAndOpen(ByVal main As GAccountMain, ByVal path As String) As GAccountMain
        ' The file dialogs of Save As and of File Open both get path from the test's handler, so
        ' the new window reads back the same file.
        main.SaveAsToolStripMenuItem.PerformClick()
        Application.DoEvents()
        main.Close()
        Dim main2 As New GAccountMain
        Dialogs.WithArguments(AddressOf main2.Show)
        Application.DoEvents()
        ' The sections the new window opens by itself are closed, so the ones found afterwards,
        ' such as the single BillSchedule, come from the opened file.
        For Each f In main2.MdiChildren
            f.Close()
        Next
        main2.btnOpen.PerformClick()
        Application.DoEvents()
        Return main2
    End Function

    <Fact>
    Public Sub TwoBillsTotalAndTheOneDueSoonIsAlertedWhenTheFileOpens()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "billtests1.bacc")
        ' A fixed temp file is deleted first so a file left by an earlier run cannot be read back;
        ' File.Delete does nothing when the file is missing.
        IO.File.Delete(path)
        Dim alerts As New List(Of String)
        Using d As New Dialogs(Answer(path, alerts, "View"))
            Dim main As New GAccountMain
            Dim uc = OpenBills(main)
            AddBill(uc, "Rent", Today.AddDays(3), "500")
            AddBill(uc, "Phone", Today.AddDays(20), "45.50")
            Assert.Equal(2, uc.DataGridView1.RowCount)
            Assert.Equal(FormatCurrency(545.5), uc.txtTotal.Text)
            ' DayRemain counts days from today to the due date: 3 and 20 here.
            Assert.Equal(3, uc.Bill(0).DayRemain)
            Assert.Equal(20, uc.Bill(1).DayRemain)
            ' A past due date gives a negative count, -9, and the total grows by 30 to 575.50.
            AddBill(uc, "Gym", Today.AddDays(-9), "30")
            Assert.Equal(-9, uc.Bill(2).DayRemain)
            Assert.Equal(FormatCurrency(575.5), uc.txtTotal.Text)
            ' Only row 2 (Gym) is selected, so Delete removes it after Yes, and Seen holds the
            ' confirmation alone.
            uc.DataGridView1.ClearSelection()
            uc.DataGridView1.Rows(2).Selected = True
            uc.btnDelete.PerformClick()
            Assert.Equal(FormatCurrency(545.5), uc.txtTotal.Text)
            Assert.Equal(2, uc.DataGridView1.RowCount)
            Assert.Equal({"Confirm Delete: Are you sure, you want to delete?"}, d.Seen)
            main = SaveAndOpen(main, path)
            Try
                ' Only Rent, three days away, is alerted on opening, and Phone at twenty days is
                ' not. Today has no time part, so joining it to text gives the date alone.
                Assert.Equal({"Your Rent payment of " & FormatCurrency(500, 2) & " is due on " & Today.AddDays(3) & "."}, alerts)
                ' View opens the schedule with the saved bills.
                uc = main.MdiChildren.OfType(Of BillSchedule)().Single().userControl(0)
                Assert.Equal({"Rent", "Phone"}, uc.Bill.Select(Function(b) b.BillName))
                Assert.Equal(2, uc.DataGridView1.RowCount)
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ABillWithoutAmountOrNameIsRefused()
        Using d As New Dialogs()
            Dim main As New GAccountMain
            Try
                Dim uc = OpenBills(main)
                AddBill(uc, "Rent", Today, "")
                AddBill(uc, "", Today, "10")
                ' Neither bill is stored: the first fails on its empty amount and the second on
                ' its empty name, each with its own message, in that order.
                Assert.Empty(uc.Bill)
                Assert.Equal({"Amount: Please enter an amount greater than zero.", "Amount: Bill Name and Amount cannot be left blank."}, d.Seen)
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub APaidBillMovesToNextMonthAndIsNotAlerted()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "billtests2.bacc")
        IO.File.Delete(path)
        Dim alerts As New List(Of String)
        Using d As New Dialogs(Answer(path, alerts, "Next Payment"))
            Dim main As New GAccountMain
            Dim uc = OpenBills(main)
            AddBill(uc, "Rent", Today.AddDays(2), "500")
            AddBill(uc, "Water", Today.AddDays(5), "30")
            ' Paid is ticked in the grid as a click does, and the cell is left.
            Dim grid = uc.DataGridView1
            ' The Paid cell (Column1) is edited as a click would: begin edit, set the editing
            ' value, then mark the cell dirty. Moving CurrentCell to the next row ends the edit so
            ' the grid's handlers run.
            grid.CurrentCell = grid.Rows(0).Cells("Column1")
            grid.BeginEdit(False)
            CType(grid.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = True
            grid.NotifyCurrentCellDirty(True)
            grid.CurrentCell = grid.Rows(1).Cells("Column1")
            Application.DoEvents()
            ' Paying moves the due date one month on and clears Paid, both in the list and in the
            ' grid cell.
            Assert.Equal(Today.AddDays(2).AddMonths(1), uc.Bill(0).DueDate)
            Assert.False(uc.Bill(0).Paid)
            Assert.Equal(Today.AddDays(2).AddMonths(1), grid.Rows(0).Cells("DueDateDataGridViewTextBoxColumn").Value)
            SaveAndOpen(main, path).Close()
        End Using
        ' After reopening, Rent is a month away and not alerted; only Water, five days away, is
        ' alerted.
        Assert.Equal(1, alerts.Count)
        Assert.StartsWith("Your Water payment", alerts(0))
    End Sub

    <Fact>
    Public Sub TheAlertCountsTheDaysLeftFromTheDueDateNotFromTheCountLastSaved()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "billtests3.bacc")
        IO.File.Delete(path)
        Dim days As New List(Of String)
        Using d As New Dialogs(Function(f)
                                   If Not TypeOf f Is BillAlert Then Return Dialogs.FileBox(f, path)
                                   days.Add(CType(f, BillAlert).lbR.Text)
                                   Return Dialogs.Press(f, "Next Payment")
                               End Function)
            Dim main As New GAccountMain
            AddBill(OpenBills(main), "Rent", Today.AddDays(3), "500")
            main.SaveAsToolStripMenuItem.PerformClick()
            main.Close()
            ' The file is opened once the bill is two days overdue.
            Dim book = Projectserializer.Deserialize(path)
            book.BillList(0).BillSchedule(0).DueDate = Today.AddDays(-2)
            Projectserializer.Serialize(path, book)
            main = New GAccountMain
            ' Show runs with path as its argument, so the file is opened at start-up rather than
            ' through File Open.
            Dialogs.WithArguments(AddressOf main.Show, path)
            Application.DoEvents()
            main.Close()
        End Using
        ' The alert shows -2, counted from the edited due date rather than the 3 days the bill had
        ' when saved.
        Assert.Equal({"You have -2 day left to pay your bill."}, days)
    End Sub
End Class
