Public Class Validator
    ' An empty box is refused; its Tag names it in the message.
    Public Shared Function IsPresent(ByVal control As Control) As Boolean
        If control.Text = "" Then
            MessageBox.Show(control.Tag & " is a required field.", "Entry Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            control.Focus()
            Return False
        End If
        Return True
    End Function

    Public Shared Function IsDecimal(ByVal textBox As TextBox) As Boolean
        If IsNumeric(textBox.Text) Then Return True
        MessageBox.Show(textBox.Tag & " must be a number.", "Entry Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        textBox.SelectAll()
        textBox.Focus()
        Return False
    End Function

    Public Shared Function ListEmpty(ByVal List As List(Of DataEntry)) As Boolean
        Return List.Count = 0
    End Function

    ' Lets through digits, separators, the minus sign and editing keys such as Backspace.
    Public Shared Sub textBoxKeyPress(ByVal textBox As TextBox, ByVal e As KeyPressEventArgs)
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "," Or e.KeyChar = "-") Then
            e.Handled = True
        End If
    End Sub

    Public Shared Sub txtClick(ByVal textBox As TextBox)
        textBox.SelectAll()
        textBox.Focus()
    End Sub

    ' CDec reads plain and currency text alike; anything else counts as 0.
    Public Shared Sub txtLeave(ByVal textBox As TextBox, ByRef value As Decimal)
        TxtChanged(textBox, value)
        textBox.Text = FormatCurrency(value)
    End Sub

    Public Shared Sub TxtChanged(ByVal textBox As TextBox, ByRef value As Decimal)
        If IsNumeric(textBox.Text) Then
            value = CDec(textBox.Text)
        Else
            value = 0
        End If
    End Sub
End Class
