''' <summary>
''' Serves as a launcher: each button except Close creates a new instance of another form and shows
''' it modally, so this form stays blocked until that dialog closes.
''' </summary>
Public Class GOptionForm

    Private Sub btnAddCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCat.Click
        ' A fresh instance per click means nothing entered in an earlier opening carries over.
        Dim AddCategory As New AddCategory
        AddCategory.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
    End Sub

    Private Sub GOptionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeposit.Click
        Dim DescriptionForm As New Description
        DescriptionForm.ShowDialog()
    End Sub

    Private Sub btnWithdraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWithdraw.Click
        Dim WDescriptionForm As New WDescription
        WDescriptionForm.ShowDialog()
    End Sub
End Class
