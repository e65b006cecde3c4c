' Hosts a tab strip whose first page starts new cards when entered through NewTab, while each
' later page wraps one CCardUserControl kept in userControl, so tab i maps to userControl(i - 1).
' CreditnewTab builds a numbered page, gives its control the shared checking and saving lists, and
' reapplies the theme colour. A right-click selects the tab under the cursor before the context
' menu offers delete or rename. Rename places txtRename using the geometry fields that the
' owner-draw handler also passes to AllFunction; leaving the box writes the name to both the tab
' and the control's Title.
Partial Public Class CCard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both lists are assigned by reference to each new card control, so every card sees the same
    ''' checking and saving collections.
    ''' </summary>
    Public FreeCheckinguserControl As New List(Of FreeCheckingUserControl)
    Public SavingUserControl As New List(Of RegularSavingUserControl)
    Public userControl As New List(Of CCardUserControl)
    ''' <summary>
    ''' CreditnewTab adds a page only while this is True, or when no card page exists.
    ''' </summary>
    Public MouseOnTab As Boolean = True
    Dim LocationX, LWidth, LHeight As Decimal
    Dim num As Integer = 0
    Dim RemoveIndex As Integer

    Public ThemesColor As Object
    Public DataChange As Boolean = False

    Friend WithEvents lbTitle As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents txtRename As System.Windows.Forms.TextBox

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        ' Owner-draw mode makes tab headers paint only through this handler.
        AddHandler TabControl1.DrawItem, AddressOf tabControl1_DrawItem
    End Sub
    Private Sub tabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        AllFunction.tabControl1_DrawItem(sender, e, TabControl1, LocationX, LWidth, LHeight)
    End Sub
    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        CalChangeCurrency()
    End Sub
    Private Sub TabControl1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseClick
        ' Selecting the tab under the cursor first makes delete and rename act on the clicked tab
        ' rather than the previously selected one.
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            For i As Integer = 0 To TabControl1.TabCount - 1
                If TabControl1.GetTabRect(i).Contains(e.Location) Then
                    TabControl1.SelectedIndex = i
                    Exit For
                End If

            Next

        End If
        AllFunction.TabRight_Click(ContextMenuStrip1, sender, e)
    End Sub
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete.Click
        ' On success the control at RemoveIndex is dropped as well, keeping userControl aligned
        ' with the pages after tab 0.
        If AllFunction.DeleteTab(TabControl1, MouseOnTab, RemoveIndex) Then
            userControl.RemoveAt(RemoveIndex)
            DataChange = True
        End If
        ' Restored so that later entries into the first page can add a tab again.
        MouseOnTab = True
    End Sub
    Private Sub RenameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rename.Click
        lbTitle.Focus()
        AllFunction.findRenameLocation(LWidth, LHeight, LocationX, TabControl1)
        AllFunction.RenameTab(TabControl1, txtRename, LWidth, LHeight, LocationX, 5)

    End Sub
    Private Sub txtRename_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRename.Leave
        ' The three trailing spaces match the padding style of generated names such as "Credit
        ' Card1 ".
        TabControl1.TabPages(TabControl1.SelectedIndex).Text = txtRename.Text & "   "
        userControl(TabControl1.SelectedIndex - 1).Title = TabControl1.TabPages(TabControl1.SelectedIndex).Text
        txtRename.Visible = False
    End Sub

    Private Sub checking_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbTitle.Focus()
        lbTitle.Text = ""
        ColorThemes()

    End Sub
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        lbTitle.Focus()
    End Sub
    Private Sub NewTab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewTab.Enter
        If My.Settings.Fullversion = True Then
            Me.CreditnewTab()
        Else
            ' Without the full version only one card page is allowed; a second attempt reselects
            ' page 1 instead.
            If TabControl1.TabCount <= 1 Then

                CreditnewTab()

            Else
                TabControl1.SelectedIndex = 1
                AllFunction.UpgradeFullVersion()
                ' Queued with BeginInvoke so it runs after this Enter handler returns.
                BeginInvoke(New MethodInvoker(Sub() ShowSelectedPage(TabControl1)))
            End If
        End If

    End Sub
    Public Sub CreditnewTab()
        Dim newTab As New TabPage
        Dim userControl As New CCardUserControl

        ' With no card pages left the counter restarts, so the next page is "Credit Card1 " again.
        If TabControl1.TabCount <= 1 Then
            num = 0
        End If
        If MouseOnTab = True Then
            num += 1
            Me.userControl.Add(userControl)
            newTab.Controls.Add(userControl)
            newTab.Text = "Credit Card" & num & " "
            TabControl1.TabPages.Add(newTab)
            With userControl
                .Dock = DockStyle.Fill
            End With
            TabControl1.SelectedIndex = TabControl1.TabCount - 1
            Me.userControl(Me.userControl.Count - 1).FreeCheckinguserControl = FreeCheckinguserControl
            Me.userControl(Me.userControl.Count - 1).SavingUserControl = SavingUserControl
        End If
        ' Reached only when MouseOnTab was False and only the first page exists. The block above
        ' would already have raised TabCount to at least 2, so at most one page is added per call.
        If TabControl1.TabCount - 1 < 1 Then
            num += 1
            Me.userControl.Add(userControl)
            newTab.Controls.Add(userControl)
            newTab.Text = "Credit Card" & num & " "
            TabControl1.TabPages.Add(newTab)
            With userControl
                .Dock = DockStyle.Fill
            End With
            TabControl1.SelectedIndex = TabControl1.TabCount - 1
            Me.userControl(Me.userControl.Count - 1).FreeCheckinguserControl = FreeCheckinguserControl
            Me.userControl(Me.userControl.Count - 1).SavingUserControl = SavingUserControl

        End If

        lbTitle.Focus()
        ' Called here so the new page and its inner tabs take the current theme colour.
        ColorThemes()
    End Sub
    Private Sub TabControl1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TabControl1.KeyPress
        ' Each SelectedIndex > 0 guard skips the first page, which has no control and would give
        ' index -1. AcceptB picks which button Enter triggers.
        If TabControl1.SelectedIndex > 0 AndAlso userControl(TabControl1.SelectedIndex - 1).AcceptB = "btnEnter" Then
            AcceptButton = userControl(TabControl1.SelectedIndex - 1).btnEnter
        ElseIf TabControl1.SelectedIndex > 0 AndAlso userControl(TabControl1.SelectedIndex - 1).AcceptB = "btnEnter2" Then
            AcceptButton = userControl(TabControl1.SelectedIndex - 1).btnEnter2
        ElseIf TabControl1.SelectedIndex > 0 AndAlso userControl(TabControl1.SelectedIndex - 1).AcceptB = "PostedKey" Then
            AcceptButton = userControl(TabControl1.SelectedIndex - 1).btnPosted
        End If
    End Sub

    Public Sub ColorThemes()

        Dim C_No As Color
        ' When no theme is set, C_No stays the default Color value and is applied instead.
        Me.BackColor = If(ThemesColor Is Nothing, C_No, CType(ThemesColor, Color))
        For i = 0 To TabControl1.TabCount - 1
            TabControl1.TabPages.Item(i).BackColor = If(ThemesColor Is Nothing, C_No, CType(ThemesColor, Color))

        Next
        For i = 0 To userControl.Count - 1
            ' Each card's inner TabControl2 pages are recoloured too, not only the outer pages.
            For j = 0 To userControl(i).TabControl2.TabCount - 1
                userControl(i).TabControl2.TabPages.Item(j).BackColor = If(ThemesColor Is Nothing, C_No, CType(ThemesColor, Color))
            Next

        Next
    End Sub

    Public Sub CalChangeCurrency()
        ' Called on every tab click so the selected card refreshes its currency; the first page is
        ' skipped.
        If TabControl1.SelectedIndex > 0 Then userControl(TabControl1.SelectedIndex - 1).ChangeCurrency()

    End Sub

End Class
