Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub StartRunsLoadToTheEndAndOpensChecking()
        Dim main As GAccountMain
        Using d As New Dialogs()
            main = New GAccountMain()
            Dialogs.WithArguments(AddressOf main.Show)
            ' Pump queued window messages so work posted during Show runs before the Dialogs scope
            ' ends.
            Application.DoEvents()
        End Using
        Try
            Assert.False(Global.BookAccounts.My.Settings.Fullversion)
            Assert.Contains(main.MdiChildren, Function(f) f.Name = "checking")
        Finally
            ' Closing in Finally runs even when an assertion fails.
            main.Close()
        End Try
    End Sub
End Class
