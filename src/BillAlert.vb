''' <summary>
''' Shows a bill reminder and reports through the public answer field which button closed it.
''' Callers must fill the temp fields before showing the form, because Load reads them once to build
''' both labels.
''' </summary>
Public Class BillAlert
    Public answer As String = ""
    Public tempName As String = ""
    Public tempRemindDate As Integer
    Public tempduedate As Date
    Public tempAmount As Decimal

    Private Sub btnAlreadyPaid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlreadyPaid.Click

        'close this form
        answer = "AlreadyPaid"
        Me.Close()

    End Sub

    ''' <summary>
    ''' Leaves answer unchanged, so on a fresh form the caller sees "" for this choice.
    ''' </summary>
    Private Sub btnNextPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPayment.Click

        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        answer = "Exit"
        Me.Close()
    End Sub

    Private Sub BillAlert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FormatCurrency uses the current culture with two decimals, so 12.5 shows as 12.50 with
        ' the local currency sign.
        lbD.Text = "Your " & tempName & " payment of " & FormatCurrency(tempAmount, 2) & " is due on " & tempduedate & "."
        lbR.Text = "You have " & tempRemindDate & " day left to pay your bill."
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        answer = "View"
        Me.Close()
    End Sub
End Class
