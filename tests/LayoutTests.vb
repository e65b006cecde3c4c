Imports Xunit

Public Class LayoutTests
    ' Each account screen's Post button and the bill schedule's total lie inside their tab page, under Mono's own font.
    <Fact>
    Public Sub AccountAndBillScreensFitTheirTabPages()
        ' The test expects each screen's control to lie fully inside its tab page under the
        ' default font.
        Dim main As New GAccountMain
        Using d As New Dialogs()
            Try
                Dialogs.WithArguments(AddressOf main.Show)
                Application.DoEvents()
                For Each b In {main.ToolStripChecking, main.ToolStripSaving, main.ToolStripCreditCard, main.ToolStripBill}
                    b.PerformClick()
                    Application.DoEvents()
                    ' Account screens are checked by their Post button and the bill schedule by
                    ' its total box; Single fails the test when the name is missing or found twice
                    ' in the active child.
                    Dim c = main.ActiveMdiChild.Controls.Find(If(b Is main.ToolStripBill, "txtTotal", "btnPosted"), True).Single()
                    Dim page = c.Parent
                    ' Climbs to a tab page directly inside TabControl1, passing any nested tab
                    ' pages; the condition is tested first, so a parent that already qualifies is
                    ' kept.
                    Do Until TypeOf page Is TabPage AndAlso page.Parent.Name = "TabControl1" : page = page.Parent : Loop
                    ' Comparing screen rectangles works however deep the control is nested, and
                    ' b.Text names the failing screen.
                    Assert.True(page.RectangleToScreen(page.ClientRectangle).Contains(c.RectangleToScreen(c.ClientRectangle)), b.Text)
                Next
            Finally
                main.Close()
            End Try
        End Using
    End Sub
End Class
