''' <summary>
''' Manages a tab strip whose first page is not a schedule and whose later pages each hold one
''' BillScheduelUserControl, tracked in userControl so that page i maps to userControl(i - 1).
''' Entering the NewTab page adds a schedule tab, with only one allowed unless the full version is
''' set. Right-clicking picks a tab for the context menu's delete and rename actions. The
''' AllFunction drawing and rename helpers share LocationX, LWidth and LHeight. ColorThemes repaints
''' the form, the pages and each control's inner tabs with ThemesColor.
''' </summary>
Public Class BillSchedule

    Public userControl As New List(Of BillScheduelUserControl)
    Public MouseOnTab As Boolean = True

    Private LocationX As Decimal
    Private LocationY As Decimal
    Private LWidth As Decimal
    Private LHeight As Decimal
    Private LeftClick As Boolean
    ''' <summary>
    ''' Counter used for new tab titles; BillNewTab resets it to 0 whenever only the first page
    ''' remains, so numbering restarts at 1.
    ''' </summary>
    Private num As Integer = 0
    Private RemoveIndex As Integer

    Public datachange As Boolean = False

    ''' <summary>
    ''' In the limited version with a schedule already open, focus goes back to page 1.
    ''' ShowSelectedPage is queued with BeginInvoke so it runs after this Enter event has finished.
    ''' </summary>
    Private Sub NewTab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewTab.Enter
        If My.Settings.Fullversion = True Then
            BillNewTab()
        Else
            If TabControl1.TabCount <= 1 Then
                BillNewTab()
            Else
                TabControl1.SelectedIndex = 1
                UpgradeFullVersion()
                BeginInvoke(New MethodInvoker(Sub() ShowSelectedPage(TabControl1)))
            End If
        End If

    End Sub

    Public Sub BillNewTab()
        Dim AddTab As New TabPage
        Dim BillSchedule As New BillScheduelUserControl
        ' Example: with one page and MouseOnTab True, num becomes 1 and the tab reads "Bill
        ' Schedule1 ". TabCount is then 2, so the second block below is skipped.
        If TabControl1.TabCount <= 1 Then
            num = 0
        End If
        If MouseOnTab = True Then
            num += 1
            userControl.Add(BillSchedule)
            AddTab.Controls.Add(BillSchedule)
            AddTab.Text = "Bill Schedule" & num & " "
            TabControl1.TabPages.Add(AddTab)
            With BillSchedule
                .Dock = DockStyle.Fill
            End With
            TabControl1.SelectedIndex = TabControl1.TabCount - 1
        End If

        ' Runs when the first block added nothing and no schedule page exists, so at least one
        ' schedule tab is still created even if MouseOnTab is False.
        If TabControl1.TabCount - 1 < 1 Then
            num += 1
            userControl.Add(BillSchedule)
            AddTab.Controls.Add(BillSchedule)
            AddTab.Text = "Bill Schedule" & num & " "
            TabControl1.TabPages.Add(AddTab)
            With BillSchedule
                .Dock = DockStyle.Fill
            End With
            TabControl1.SelectedIndex = TabControl1.TabCount - 1
        End If
        lbTitle.Focus()
        ColorThemes()
    End Sub
    Public ThemesColor As Color


    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Owner drawing makes DrawItem fire, so tab painting is left to AllFunction.
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler TabControl1.DrawItem, AddressOf tabControl1_DrawItem
    End Sub
    Private Sub tabControl1_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        AllFunction.tabControl1_DrawItem(sender, e, TabControl1, LocationX, LWidth, LHeight)
    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        CalChangeCurrency()
    End Sub

    Private Sub TabControl1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TabControl1.KeyUp
        If TabControl1.SelectedIndex > 0 Then
            ' Makes the Enter key press the selected schedule's btnEnter. Page 0 is skipped
            ' because it has no control.
            Me.AcceptButton = userControl(TabControl1.SelectedIndex - 1).btnEnter
        End If
    End Sub

    Private Sub TabControl1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right-click first selects the tab under the cursor. TabRight_Click is then called
            ' for every mouse button.
            For i = 0 To TabControl1.TabCount - 1
                If TabControl1.GetTabRect(i).Contains(e.Location) Then
                    TabControl1.SelectedIndex = i

                    Exit For
                End If
            Next
        End If
        TabRight_Click(ContextMenuStrip1, sender, e)
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        If DeleteTab(TabControl1, MouseOnTab, RemoveIndex) Then
            ' Drops the matching control so userControl stays aligned with the pages.
            userControl.RemoveAt(RemoveIndex)
            datachange = True
        End If
        ' Reset after every delete attempt, whether or not it succeeded.
        MouseOnTab = True
    End Sub

    Private Sub RenameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameToolStripMenuItem.Click
        lbTitle.Focus()
        findRenameLocation(LWidth, LHeight, LocationX, TabControl1)
        RenameTab(TabControl1, txtRename, LWidth, LHeight, LocationX, 5)
    End Sub

    Private Sub txtRename_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRename.Leave
        ' The padded text becomes the control's Title; a selected index of 0 would have no control
        ' to update.
        TabControl1.TabPages.Item(TabControl1.SelectedIndex).Text = txtRename.Text & "   "
        userControl(TabControl1.SelectedIndex - 1).Title = TabControl1.TabPages.Item(TabControl1.SelectedIndex).Text
        txtRename.Visible = False
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        lbTitle.Focus()
    End Sub

    Public Sub ColorThemes()
        Me.BackColor = ThemesColor

        For tabcount = 0 To TabControl1.TabCount - 1
            TabControl1.TabPages(tabcount).BackColor = ThemesColor
        Next
        ' Each schedule's inner TabControl2 pages are recoloured as well.
        For i = 0 To (userControl.Count - 1)
            For j = 0 To userControl(i).TabControl2.TabCount - 1
                userControl(i).TabControl2.TabPages.Item(j).BackColor = ThemesColor

            Next
        Next
    End Sub
    Private Sub BillSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbTitle.Focus()
        lbTitle.Text = ""
        ColorThemes()
    End Sub
    Public Sub CalChangeCurrency()
        ' Index 0 has no schedule, so no currency update happens there.
        If TabControl1.SelectedIndex > 0 Then
            userControl(TabControl1.SelectedIndex - 1).ChangeCurrency()
        End If
    End Sub
End Class
