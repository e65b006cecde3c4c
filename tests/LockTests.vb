Imports Xunit

Public Class LockTests
    ''' <summary>
    ''' Texts read from the recovery dialog: its question, then the result shown after each answer
    ''' is tried.
    ''' </summary>
    Private ReadOnly Recovered As New List(Of String)
    ' What the login dialog is given, in turn: a password, or "?answer" for the forgot link.
    Private ReadOnly Logins As New Queue(Of String)
    ''' <summary>
    ''' Path is the locked book's file, shared by SaveLocked and the file boxes Answer passes on;
    ''' RecoveryAnswer comes from a "?" entry in Logins and is the second answer the recovery dialog
    ''' tries.
    ''' </summary>
    Private Path, RecoveryAnswer As String

    ' The dialogs' own message boxes open from inside them, so each is driven after the answer returns.
    Private Function Answer(ByVal f As Form) As Boolean
        If TypeOf f Is CreateLogin Then
            Dim c = CType(f, CreateLogin)
            c.BeginInvoke(Sub()
                              ' A lock already set is only looked at.
                              If c.txtUserName.Text <> "" Then
                                  c.btnCancel.PerformClick()
                                  Return
                              End If
                              c.txtUserName.Text = "Ann"
                              c.txtPassword.Text = "s3cret"
                              ' The confirm differs from the password, so the first OK is refused
                              ' with the mismatch message SaveLocked asserts; the confirm is then
                              ' corrected and a question and answer given before the second OK.
                              c.txtConfirm.Text = "s3cret!"
                              c.btnOK.PerformClick()
                              c.txtConfirm.Text = "s3cret"
                              c.txtQuestion.Text = "First pet?"
                              c.txtAnswer.Text = "Rex"
                              c.btnOK.PerformClick()
                          End Sub)
        ElseIf TypeOf f Is LoginForm Then
            Dim l = CType(f, LoginForm)
            l.BeginInvoke(Sub()
                              ' Feeds queued entries only while the login stays visible; once a
                              ' right password or Cancel hides it the loop stops, and later
                              ' entries wait for the next login form.
                              Do While Logins.Count > 0 AndAlso l.Visible
                                  Dim s = Logins.Dequeue()
                                  ' An empty entry stands for Cancel.
                                  If s = "" Then
                                      l.Cancel.PerformClick()
                                  ElseIf s.StartsWith("?") Then
                                      ' Set before the click, because the recovery dialog it opens
                                      ' reads RecoveryAnswer when its own queued work runs.
                                      RecoveryAnswer = s.Substring(1)
                                      ' The forgot link is a label: its click.
                                      GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l.LbForgot, {EventArgs.Empty})
                                  Else
                                      ' The lock was made for "Ann", so typing "ann" makes the
                                      ' test rely on the login matching the name without regard to
                                      ' case.
                                      l.UsernameTextBox.Text = "ann"
                                      l.PasswordTextBox.Text = s
                                      l.OK.PerformClick()
                                  End If
                              Loop
                          End Sub)
        ElseIf TypeOf f Is RecoveryID Then
            Dim r = CType(f, RecoveryID)
            r.BeginInvoke(Sub()
                              Recovered.Add(r.lbQuestion.Text)
                              ' A wrong answer comes first, so Recovered gets the question, the
                              ' refusal text, and then, for RecoveryAnswer ("rex" against the
                              ' stored "Rex"), the revealed user name and password, which are the
                              ' three values the first test asserts.
                              For Each a In {"Cat", RecoveryAnswer}
                                  r.txtAnswer.Text = a
                                  r.btnOK.PerformClick()
                                  Recovered.Add(r.lbResult.Text)
                              Next
                              r.btnClose.PerformClick()
                          End Sub)
        Else
            Return Dialogs.FileBox(f, Path)
        End If
        Return True
    End Function

    ' Locks a new book with a deposit in its checking account and saves it as Path.
    Private Sub SaveLocked(ByVal d As Dialogs)
        ' A fixed temporary name; deleting it first keeps a file from an earlier run out of the
        ' test, and File.Delete does nothing when the file is absent.
        Path = IO.Path.Combine(IO.Path.GetTempPath(), "locktests.bacc")
        IO.File.Delete(Path)
        Dim main As New GAccountMain
        Dialogs.WithArguments(AddressOf main.Show)
        Application.DoEvents()
        ' Opens the lock dialog, which Answer fills twice; the assertion below proves the first,
        ' mismatched attempt was refused.
        main.ToolStripUser.PerformClick()
        Application.DoEvents()
        Assert.Contains("Login: The two passwords do not match, please re-entry.", d.Seen)
        Dim ck = main.MdiChildren.OfType(Of checking)().Single().userControl(0)
        FileTests.Entry(ck, ck.RDeposit, "", "Income", "250")
        ' Save As raises a file box, which Answer's last branch answers with Path.
        main.SaveAsToolStripMenuItem.PerformClick()
        Application.DoEvents()
        main.Close()
    End Sub

    <Fact>
    Public Sub ALockedFileRefusesAWrongPasswordTellsItForTheAnswerAndOpensWithTheRightOne()
        Using d As New Dialogs(AddressOf Answer)
            SaveLocked(d)
            ' Queued in the order the login sees them: a wrong password, the forgot link with the
            ' answer "rex", then the right password.
            Logins.Enqueue("secret")
            Logins.Enqueue("?rex")
            Logins.Enqueue("s3cret")
            Dim main As New GAccountMain
            Try
                ' Starting with Path opens the locked file, which brings up the login that
                ' consumes the queue.
                Dialogs.WithArguments(AddressOf main.Show, Path)
                Application.DoEvents()
                Assert.Contains("Password: Your user name and password does not match, please re-entry.", d.Seen)
                Assert.Equal({"First pet?", "Your answer is not correct.", "User name: Ann" & vbCrLf & "Password: s3cret"}, Recovered)
                Assert.Equal({250D}, FileTests.Deposits(main))
                Assert.Contains("locktests.bacc", main.Text)
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ACancelledLoginLeavesTheBookClosedAndFileOpenAsksAgain()
        Using d As New Dialogs(AddressOf Answer)
            SaveLocked(d)
            ' Only a Cancel is queued, so the book must stay closed and the title must not name
            ' the file.
            Logins.Enqueue("")
            Dim main As New GAccountMain
            Try
                Dialogs.WithArguments(AddressOf main.Show, Path)
                Application.DoEvents()
                Assert.Empty(main.MdiChildren)
                Assert.DoesNotContain("locktests.bacc", main.Text)

                ' Queued only now, because the first login's loop ended when Cancel hid it; the
                ' open button's file box is again answered with Path.
                Logins.Enqueue("s3cret")
                main.btnOpen.PerformClick()
                Application.DoEvents()
                Assert.Equal({250D}, FileTests.Deposits(main))
                Assert.Contains("locktests.bacc", main.Text)
            Finally
                main.Close()
            End Try
        End Using
    End Sub
    <Fact>
    Public Sub ALockLookedAtAndCancelledIsStillAskedToBeSavedOnClose()
        Using d As New Dialogs(AddressOf Answer)
            Dim main As New GAccountMain
            Dialogs.WithArguments(AddressOf main.Show)
            Application.DoEvents()
            main.ToolStripUser.PerformClick()
            Application.DoEvents()
            ' With a lock set, the user button is expected to ask for the password first; the
            ' queued entry is consumed there, and the lock dialog that follows shows a user name
            ' and is cancelled by Answer.
            Logins.Enqueue("s3cret")
            main.ToolStripUser.PerformClick()
            Application.DoEvents()
            Assert.Empty(Logins)
            main.Close()
            ' Cancelling after only looking at the lock must still leave the book marked as
            ' changed, so closing asks to save.
            Assert.Contains(d.Seen, Function(s) s.StartsWith("AccountsBook: Do you want to save"))
        End Using
    End Sub
End Class
