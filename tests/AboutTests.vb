Imports Xunit

Public Class AboutTests
    <Fact>
    Public Sub AboutShowsTheProgramsNameVersionAndDescription()
        Dim shown As String = Nothing
        ' The handler sees each form the program opens. It reads only the about box, joining its
        ' caption and three texts with "|" into shown, then closes the box with OK.
        Using New Dialogs(Function(f)
                              Dim box = TryCast(f, AboutBox)
                              If box Is Nothing Then Return False
                              shown = box.Text & "|" & box.LabelProductName.Text & "|" & box.LabelVersion.Text & "|" & box.TextBoxDescription.Text
                              box.OKButton.PerformClick()
                              Return True
                          End Function)
            Dim main As New GAccountMain()
            Dialogs.WithArguments(AddressOf main.Show)
            Application.DoEvents()
            main.btnAbout.PerformClick()
            main.Close()
        End Using
        ' The expected texts come from the assembly's own info, so no version number is fixed in
        ' the test. The NotEqual keeps an empty description from matching trivially.
        Dim info = Global.BookAccounts.My.MyProject.Application.Info
        Assert.Equal("About BookAccounts|BookAccounts|Version " & info.Version.ToString() & "|" & info.Description, shown)
        Assert.NotEqual("", info.Description)
    End Sub

    <Fact>
    Public Sub OfflineUpdateEndsInItsOwnMessageAndHelpDoesNotFail()
        Using d As New Dialogs()
            Dim main As New GAccountMain()
            Dialogs.WithArguments(AddressOf main.Show)
            Application.DoEvents()
            Assert.False(main.lbAlert.Visible)
            ' With no connection, the update check ends in a message that Seen records caption
            ' first, as "Update: ...", like the "Confirm Delete: ..." entry in BillTests. Help and
            ' its menu item need only run without throwing.
            main.btnUpdate.PerformClick()
            main.btnHelp.PerformClick()
            main.HelpToolStripMenuItem.PerformClick()
            Application.DoEvents()
            Assert.Contains("Update: You have the lastest version of the Software or you are not connecting to the internet.", d.Seen)
            main.Close()
        End Using
    End Sub
End Class
