''' <summary>
''' Moves money between accounts or records a credit card payment, in a mode the caller picks
''' through AccountType before the form loads. The caller first fills the three control lists and
''' TempAccountFrom. Transfer_Load then fills cbSaving as the destination list, and in
''' credit-card-form mode the radio buttons fill cbFrom from the checking or saving controls. On a
''' confirmed click, btnTransfer_Click builds DataEntry records: one goes into the chosen account
''' control's list, followed by a grid refresh, and its counterpart is added to WithDrawList or the
''' amount fields. The selected combo index is also the index into the matching control list, so
''' each list must stay in the same order as its combo items.
''' </summary>
Public Class Transfer
    ''' <summary>
    ''' Saving account controls. In Checking mode their titles fill cbSaving, and in
    ''' credit-card-form mode rbsaving lists them in cbFrom, so a position here equals a combo
    ''' index.
    ''' </summary>
    Public SavingUserControl As New List(Of RegularSavingUserControl)()
    Public FreeCheckinguserControl As New List(Of FreeCheckingUserControl)
    Public CreditUserControl As New List(Of CCardUserControl)
    ''' <summary>
    ''' Collects the entry for the account named by TempAccountFrom, one per confirmed click: the
    ''' transfer-out side, or the negative payment side in credit-card-form mode.
    ''' </summary>
    Public WithDrawList As New List(Of DataEntry)()
    Dim DataEntry As DataEntry
    ''' <summary>
    ''' Name of the account the dialog was opened from. Load puts it in cbFrom, or in
    ''' credit-card-form mode makes it the only cbSaving item, then reads Items(0), so it must be
    ''' set before the form loads.
    ''' </summary>
    Public TempAccountFrom As String = ""
    ''' <summary>
    ''' Load and the click handler compare this against four literals: FromCreditCardForm, Checking,
    ''' Saving and Credit Card Payment. Any other value leaves the designer labels in place and
    ''' makes a valid click do nothing.
    ''' </summary>
    Public AccountType As String = ""
    ''' <summary>
    ''' Read only in Credit Card Payment mode, to word the card entry as coming from a checking or a
    ''' saving account.
    ''' </summary>
    Public PaymentFromchecking As Boolean = True
    ''' <summary>
    ''' Set by a confirmed Credit Card Payment: the amount goes to LastYearWithdraw when the date
    ''' falls in an earlier year, otherwise to WithdrawAmount. Each is replaced, not added to.
    ''' </summary>
    Public WithdrawAmount, LastYearWithdraw As Decimal

    Private Sub Transfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Credit-card-form mode: the card is the single destination item. Checking rbchecking
        ' raises its CheckedChanged handler when the value changes, and that handler fills cbFrom
        ' with checking accounts.
        If AccountType = "FromCreditCardForm" Then
            rbchecking.Visible = True
            rbsaving.Visible = True
            rbchecking.Checked = True
            cbSaving.Items.Add(TempAccountFrom)
            cbSaving.Text = cbSaving.Items(0).ToString
            GroupBox1.Text = "Credit Card Payment"
            gbTo.Text = "To Credit Card"
            gbTransferAmount.Text = "Amount Due"
            gbTransferDate.Text = "Payment Date"
            Me.Text = "Payment"

        Else
            ' Other modes fix the source in cbFrom and refill cbSaving from the list that matches
            ' the mode, so item i names element i of that list.
            cbSaving.Items.Clear()
            cbFrom.Items.Add(TempAccountFrom)
            cbFrom.Text = cbFrom.Items(0).ToString

            If AccountType = "Checking" Then
                gbFrom.Text = "From Checking Account"
                gbTo.Text = "To Saving Account"
                GroupBox1.Text = "Transfer money from checking to saving account"
                For index = 0 To SavingUserControl.Count - 1
                    cbSaving.Items.Add(SavingUserControl(index).Title)
                Next
            ElseIf AccountType = "Saving" Then
                gbFrom.Text = "From Saving Account"
                gbTo.Text = "To Checking Account"
                GroupBox1.Text = "Transfer money from saving to checking account"
                For index = 0 To FreeCheckinguserControl.Count - 1
                    cbSaving.Items.Add(FreeCheckinguserControl(index).Title)
                Next
            ElseIf AccountType = "Credit Card Payment" Then
                gbTo.Text = "Credit Cards"
                Me.Text = "Payment"
                GroupBox1.Text = "Credit Card Payment"
                gbTransferAmount.Text = "Amount Due"
                gbTransferDate.Text = "Payment Date"
                For index = 0 To CreditUserControl.Count - 1
                    cbSaving.Items.Add(CreditUserControl(index).Title)
                Next
            End If

        End If

    End Sub
   
    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click

        ' An empty destination text stops the click before the amount is looked at.
        If cbSaving.Text <> "" Then

            ' CDec and FormatCurrency below rely on this check; text such as "12.50" passes it.
            If IsNumeric(txtAmount.Text) Then
                Dim index As Integer = 0
                Dim TempAccountTo As String
                Dim TempAccountFrom2 As String
                Dim answer As DialogResult
                ' Destination position, used as the index into SavingUserControl,
                ' FreeCheckinguserControl or CreditUserControl according to the mode.
                ' SelectedIndex is -1 when no item is selected.
                index = cbSaving.SelectedIndex

                ' A name loses the spaces that pad its tab text. The field itself is overwritten, so
                ' the trimmed value stays for any later click.
                If TempAccountFrom.Contains(" ") Then
                    TempAccountFrom = TempAccountFrom.TrimEnd()
                End If

                ' The destination name gets the same trailing-space trim; "Gold Card  " becomes
                ' "Gold Card", and inner spaces stay.
                TempAccountTo = cbSaving.Text
                If TempAccountTo.Contains(" ") Then
                    TempAccountTo = TempAccountTo.TrimEnd()

                End If

                ' Here the card is the destination and cbFrom supplies the paying account, so
                ' index is switched to cbFrom to address the checking or saving list chosen by the
                ' radio buttons.
                If AccountType = "FromCreditCardForm" Then
                    If cbFrom.Text = "" Then
                        MessageBox.Show("Please choose an account to make a payment.", "Credit Crad Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    Else

                        TempAccountFrom2 = cbFrom.Text
                        If TempAccountFrom2.Contains(" ") Then
                            TempAccountFrom2 = TempAccountFrom2.TrimEnd()
                        End If
                        index = cbFrom.SelectedIndex
                        answer = MessageBox.Show("Are you sure, you want to make a payment of " & FormatCurrency(txtAmount.Text) & ".", "Payment", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

                        ' Comparing a DialogResult to MsgBoxResult.Yes works because both enums
                        ' give Yes the value 6.
                        If answer = MsgBoxResult.Yes Then
                            If rbchecking.Checked = True Then
                                ' The negated amount (200 becomes -200) describes the card side
                                ' and goes to WithDrawList. The positive counterpart below goes
                                ' into the chosen account control.
                                DataEntry = New DataEntry(txtDatetime.Text, "Payment from " & TempAccountFrom2 & " checking account", , CDec(txtAmount.Text) * -1, False)

                            Else
                                DataEntry = New DataEntry(txtDatetime.Text, "Payment from " & TempAccountFrom2 & " saving account", , CDec(txtAmount.Text) * -1, False)

                            End If
                            DataEntry.Category = "Credit Card Payment"
                            WithDrawList.Add(DataEntry)

                            If rbchecking.Checked = True Then
                                DataEntry = New DataEntry(txtDatetime.Text, "Payment to " & TempAccountTo & " credit card", , CDec(txtAmount.Text), False)
                                DataEntry.Category = "Credit Card Payment"
                                FreeCheckinguserControl(index).WithdrawDataeEnties.Add(DataEntry)
                                FreeCheckinguserControl(index).ConnectDataGrid()
                                MessageBox.Show("Payment Completed.", "Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)

                                ' Only the year is compared. A payment dated in any earlier year
                                ' adds to lastyearWithdrawTilNow, and one in the current or a
                                ' later year adds to WithdrawAmountTillNow. CDate throws if
                                ' txtDatetime cannot be read as a date, after the completion
                                ' message has already shown.
                                If CDate(txtDatetime.Text).Year < Now.Year Then
                                    FreeCheckinguserControl(index).lastyearWithdrawTilNow += CDec(txtAmount.Text)
                                Else
                                    FreeCheckinguserControl(index).WithdrawAmountTillNow += CDec(txtAmount.Text)
                                End If

                            Else
                                DataEntry = New DataEntry(txtDatetime.Text, "Payment to " & TempAccountTo & " credit card", , CDec(txtAmount.Text), False)
                                DataEntry.Category = "Credit Card Payment"
                                SavingUserControl(index).WithdrawList.Add(DataEntry)
                                SavingUserControl(index).ConnectDataGrid()
                                MessageBox.Show("Payment Completed.", "Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)

                                ' Same year split as the checking branch, applied to the saving
                                ' control's totals.
                                If CDate(txtDatetime.Text).Year < Now.Year Then
                                    SavingUserControl(index).lastyearWithdrawTilNow += CDec(txtAmount.Text)
                                Else
                                    SavingUserControl(index).WithdrawAmounttillNow += CDec(txtAmount.Text)
                                End If

                            End If

                            ' Close runs only after a Yes; a No leaves the form open with its
                            ' inputs for another attempt.
                            Close()
                        End If

                    End If
                  
                ElseIf AccountType = "Checking" Then
                    ' Checking mode: the saving control at index receives the deposit, and the
                    ' checking side's entry goes to WithDrawList. Both entries carry the positive
                    ' amount.
                    answer = MessageBox.Show("Are you sure, you want to transfer " & FormatCurrency(txtAmount.Text) & " from " & TempAccountFrom & " checking account to " & TempAccountTo & " saving account.", "Transfer", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

                    If answer = MsgBoxResult.Yes Then

                        DataEntry = New DataEntry(txtDatetime.Text, "Transfer from " & TempAccountFrom & " checking account", , CDec(txtAmount.Text), False)
                        DataEntry.Category = "Transfer"
                        SavingUserControl(index).DepositList.Add(DataEntry)
                        SavingUserControl(index).ConnectDataGrid()

                        DataEntry = New DataEntry(txtDatetime.Text, "Transfer to " & TempAccountTo & " saving account", , CDec(txtAmount.Text), False)
                        DataEntry.Category = "Transfer"
                        WithDrawList.Add(DataEntry)

                        MessageBox.Show("Transfer Completed.", "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        Close()
                    End If

                ElseIf AccountType = "Saving" Then
                    ' Mirror of the Checking branch with the lists swapped: the checking control
                    ' at index receives the deposit.
                    answer = MessageBox.Show("Are you sure, you want to transfer " & FormatCurrency(txtAmount.Text) & " from " & TempAccountFrom & " saving account to " & TempAccountTo & " checking account.", "Transfer", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

                    If answer = MsgBoxResult.Yes Then

                        DataEntry = New DataEntry(txtDatetime.Text, "Transfer from " & TempAccountFrom & " saving account", , CDec(txtAmount.Text), False)
                        DataEntry.Category = "Transfer"
                        FreeCheckinguserControl(index).DepositDataEnties.Add(DataEntry)
                        FreeCheckinguserControl(index).ConnectDataGrid()

                        DataEntry = New DataEntry(txtDatetime.Text, "Transfer to " & TempAccountTo & " checking account", , CDec(txtAmount.Text), False)
                        DataEntry.Category = "Transfer"
                        WithDrawList.Add(DataEntry)

                        MessageBox.Show("Transfer Completed.", "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        Close()
                    End If
                ElseIf AccountType = "Credit Card Payment" Then
                    answer = MessageBox.Show("Are you sure, you want to make a payment of " & FormatCurrency(txtAmount.Text) & ".", "Payment", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

                    If answer = MsgBoxResult.Yes Then
                        If PaymentFromchecking = True Then
                            ' This uses the shorter DataEntry constructor with the negated amount
                            ' as its third argument. The entry lands in the card control's
                            ' FeeEntries, which is then redrawn through ConnectDataGridView.
                            DataEntry = New DataEntry(txtDatetime.Text, "Payment from " & TempAccountFrom & " checking account.", CDec(txtAmount.Text) * -1)
                        Else
                            DataEntry = New DataEntry(txtDatetime.Text, "Payment from " & TempAccountFrom & " saving account.", CDec(txtAmount.Text) * -1)
                        End If
                        DataEntry.Category = "Credit Card Payment"
                        CreditUserControl(index).FeeEntries.Add(DataEntry)
                        CreditUserControl(index).ConnectDataGridView()

                        DataEntry = New DataEntry(txtDatetime.Text, "Payment to " & TempAccountTo & " credit card", , CDec(txtAmount.Text), False)
                        DataEntry.Category = "Credit Card Payment"
                        WithDrawList.Add(DataEntry)

                        MessageBox.Show("Payment Completed.", "Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        ' Assigning the text to a Decimal field relies on implicit conversion,
                        ' which IsNumeric has already cleared for this text.
                        If CDate(txtDatetime.Text).Year < Now.Year Then
                            LastYearWithdraw = txtAmount.Text
                        Else
                            WithdrawAmount = txtAmount.Text
                        End If
                        Close()
                    End If
                End If


            Else
                MessageBox.Show("Amount must be a number.", "Amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            ' Only Credit Card Payment mode gets the card wording; every other mode,
            ' credit-card-form mode included, gets the transfer prompt.
            If AccountType = "Credit Card Payment" Then
                MessageBox.Show("Please choose a credit card to make a payment.", "Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Please choose an account to transfer your money.", "Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        ' Keystroke filtering only; the Transfer click checks that the whole text is a number.
        Validator.textBoxKeyPress(txtAmount, e)
    End Sub

    ''' <summary>
    ''' Rebuilds cbFrom from the checking list each time this button becomes checked, so cbFrom item
    ''' i is FreeCheckinguserControl(i), which the click handler's index depends on.
    ''' </summary>
    Private Sub rbchecking_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbchecking.CheckedChanged
        If rbchecking.Checked Then
            cbFrom.Items.Clear()
            gbFrom.Text = "From Checking Account"
            For index = 0 To FreeCheckinguserControl.Count - 1

                cbFrom.Items.Add(FreeCheckinguserControl(index).Title)
            Next index

        End If

    End Sub
    ''' <summary>
    ''' Same rebuild from the saving list, keeping cbFrom item i aligned with SavingUserControl(i)
    ''' for the click handler.
    ''' </summary>
    Private Sub rbsaving_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbsaving.CheckedChanged
        If rbsaving.Checked Then
            gbFrom.Text = "From Saving Account"
            cbFrom.Items.Clear()
            For index = 0 To SavingUserControl.Count - 1

                cbFrom.Items.Add(SavingUserControl(index).Title)
            Next index

        End If

    End Sub
End Class
