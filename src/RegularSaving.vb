''' <summary>
''' Runs a tab strip of savings pages, where tab 0 opens a new page and each later tab holds one
''' RegularSavingUserControl. The UserControl list is read with SelectedIndex - 1, so entry k
''' belongs to tab k+1, and deleting a tab removes the matching entry to keep the two aligned.
''' Entering the first tab calls SavingNewTab, which builds a page and hands it the shared
''' FreeCheckinguserControl and CreditUserControl lists. ColorThemes paints ThemesColor onto the
''' form, its tabs and every inner tab page. Tab clicks and key releases forward to the selected
''' control's currency change or to its enter or posted button.
''' </summary>
Public Class RegularSaving
    Public MouseOnTab As Boolean = True
    Public FreeCheckinguserControl As New List(Of FreeCheckingUserControl)
    Public CreditUserControl As New List(Of CCardUserControl)
    Public UserControl As New List(Of RegularSavingUserControl)
    ''' <summary>
    ''' Counter for default tab names such as "Saving1 ", reset to 0 by SavingNewTab when only the
    ''' first tab is left.
    ''' </summary>
    Private num As Integer = 0
    Private LocationX, LocationY, LWidth, LHeight As Decimal
    Private RemoveIndex As Integer
    Public ThemesColor As Color
    Public ClosethisForm As Boolean = False
    Public DataChange As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Owner drawing must be on, or the DrawItem handler added next is never raised.
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler TabControl1.DrawItem, AddressOf tabControl1_DrawItem
    End Sub

    Private Sub tabControl1_DrawItem(sender As Object, e As DrawItemEventArgs)
        Call AllFunction.tabControl1_DrawItem(sender, e, TabControl1, LocationX, LWidth, LHeight)
    End Sub

    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click
        CalChangeCurrency()
    End Sub

    Private Sub TabControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles TabControl1.KeyUp
        ' The SelectedIndex > 0 guard keeps the first tab, which has no list entry, from reading
        ' index -1.
        If TabControl1.SelectedIndex > 0 AndAlso UserControl(TabControl1.SelectedIndex - 1).AcceptB = "EnterKey" Then
            AcceptButton = UserControl(TabControl1.SelectedIndex - 1).btnEnter
        ElseIf TabControl1.SelectedIndex > 0 AndAlso UserControl(TabControl1.SelectedIndex - 1).AcceptB = "PostedKey" Then
            AcceptButton = UserControl(TabControl1.SelectedIndex - 1).btnPosted
        End If
    End Sub

    Private Sub TabControl1_MouseClick(sender As Object, e As MouseEventArgs) Handles TabControl1.MouseClick
        If e.Button = MouseButtons.Right Then
            ' A right click first selects the tab under the pointer, so the Close and Rename menu
            ' items then act on that tab.
            For i As Integer = 0 To TabControl1.TabCount - 1
                If TabControl1.GetTabRect(i).Contains(e.Location) Then
                    TabControl1.SelectedIndex = i
                    Exit For
                End If
            Next
        End If
        Call AllFunction.TabRight_Click(ContextMenuStrip1, sender, e)
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseTabToolStripMenuItem.Click
        If AllFunction.DeleteTab(TabControl1, MouseOnTab, RemoveIndex) Then
            ' Dropping the entry keeps the list's one-step offset from the tabs intact.
            UserControl.RemoveAt(RemoveIndex)
            DataChange = True
        End If
        ' Reset so the next entry into the first tab takes SavingNewTab's first branch again.
        MouseOnTab = True
    End Sub

    Private Sub RenameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RenameToolStripMenuItem.Click
        lbTitle.Focus()
        Call AllFunction.findRenameLocation(LWidth, LHeight, LocationX, TabControl1)
        Call AllFunction.RenameTab(TabControl1, txtRename, LWidth, LHeight, LocationX, 5)
    End Sub

    Private Sub txtRename_Leave(sender As Object, e As EventArgs) Handles txtRename.Leave
        ' The three trailing spaces pad the visible title, and the padded text is what is stored
        ' in the control's Title.
        TabControl1.TabPages(TabControl1.SelectedIndex).Text = txtRename.Text & "   "
        UserControl(TabControl1.SelectedIndex - 1).Title = TabControl1.TabPages(TabControl1.SelectedIndex).Text
        txtRename.Visible = False
    End Sub

    Private Sub checking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbTitle.Focus()
        lbTitle.Text = ""
        Call ColorThemes()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        lbTitle.Focus()
    End Sub

    Private Sub NewTab_Enter(sender As Object, e As EventArgs) Handles NewTab.Enter
        If My.Settings.Fullversion = True Then
            Call SavingNewTab()
        Else
            ' Without the full version only one savings tab may exist: with TabCount 1 a page is
            ' added, otherwise the user is moved to tab 1 and shown the upgrade prompt.
            If TabControl1.TabCount <= 1 Then
                Call SavingNewTab()
            Else
                TabControl1.SelectedIndex = 1
                Call AllFunction.UpgradeFullVersion()
                ' BeginInvoke runs ShowSelectedPage after this Enter handler has returned.
                BeginInvoke(New MethodInvoker(Sub() ShowSelectedPage(TabControl1)))
            End If
        End If
    End Sub

    Public Sub SavingNewTab()
        Dim NewPage As New TabPage
        Dim UserC As New RegularSavingUserControl

        If TabControl1.TabCount <= 1 Then num = 0

        If MouseOnTab = True Then
            num = num + 1
            UserControl.Add(UserC)
            NewPage.Controls.Add(UserC)
            NewPage.Text = "Saving" & num & " "
            TabControl1.TabPages.Add(NewPage)
            With UserC
                .Dock = DockStyle.Fill
            End With
            TabControl1.SelectedIndex = TabControl1.TabCount - 1
            ' Each new control gets references to the same two lists held by this form.
            UserControl(UserControl.Count - 1).FreeCheckinguserControl = FreeCheckinguserControl
            UserControl(UserControl.Count - 1).CreditUserControl = CreditUserControl
        End If

        ' Reached with a false condition after the first branch ran; it adds a page only when
        ' MouseOnTab is False and no savings tab exists yet.
        If TabControl1.TabCount - 1 < 1 Then
            num = num + 1
            UserControl.Add(UserC)
            NewPage.Controls.Add(UserC)
            NewPage.Text = "Saving" & num & " "
            TabControl1.TabPages.Add(NewPage)
            With UserC
                .Dock = DockStyle.Fill
            End With
            TabControl1.SelectedIndex = TabControl1.TabCount - 1
            UserControl(UserControl.Count - 1).FreeCheckinguserControl = FreeCheckinguserControl
            UserControl(UserControl.Count - 1).CreditUserControl = CreditUserControl
        End If
        lbTitle.Focus()
        ' Repainting here gives the new page and its inner tabs the current theme colour.
        Call ColorThemes()
    End Sub

    Public Sub ColorThemes()
        Me.BackColor = ThemesColor
        For i As Integer = 0 To TabControl1.TabCount - 1
            TabControl1.TabPages(i).BackColor = ThemesColor
        Next

        For k As Integer = 0 To UserControl.Count - 1
            For j As Integer = 0 To UserControl(k).TabControl2.TabCount - 1
                UserControl(k).TabControl2.TabPages(j).BackColor = ThemesColor
            Next
        Next
    End Sub

    Public Sub CalChangeCurrency()
        ' Tab 0 has no control, so currency is recalculated only for later tabs.
        If TabControl1.SelectedIndex > 0 Then UserControl(TabControl1.SelectedIndex - 1).ChangeCurrency()
    End Sub
End Class
