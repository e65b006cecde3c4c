''' <summary>
''' Hosts a tab strip whose first page works as an add button: entering it creates a new checking
''' tab holding a FreeCheckingUserControl. The userControl list keeps one control per added tab, so
''' tab index i maps to userControl(i - 1). Header clicks, key handling, delete, rename and currency
''' changes all find the current control through that offset, so any code that adds or removes tabs
''' must update the list in step. Without the full-version setting, only one checking tab may exist.
''' Each new control receives this form's saving and credit lists.
''' </summary>
Public Class checking

    Public SavingUserControl As New List(Of RegularSavingUserControl)
    Public CreditUserControl As New List(Of CCardUserControl)
    Public userControl As New List(Of FreeCheckingUserControl)
    Public MouseOnTab As Boolean = True
    ''' <summary>
    ''' These location and size fields are passed to the tab drawing routine and to
    ''' findRenameLocation and RenameTab, which place the rename box.
    ''' </summary>
    Private LocationX As Decimal
    Private LocationY As Decimal
    Private LWidth As Decimal
    Private LHeight As Decimal
    Private LeftClick As Boolean
    ''' <summary>
    ''' Counter behind the "CheckingN" captions; newTab resets it to 0 once only the first page
    ''' remains, so numbering restarts at Checking1.
    ''' </summary>
    Private num As Integer = 0
    ''' <summary>
    ''' Only ever supplied through the DeleteTab call, then used to drop the matching control from
    ''' userControl.
    ''' </summary>
    Private RemoveIndex As Integer
    Public ClosedFrm As Boolean = False
    Public ThemesColor As Color
    Public DataChange As Boolean = False
    Private AccountName As String = ""

    Public Sub New()
        InitializeComponent()
        ' Owner drawing sends every header through tabControl1_DrawItem, which is wired on the
        ' next line.
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler TabControl1.DrawItem, AddressOf tabControl1_DrawItem
    End Sub

    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        If My.Settings.Fullversion = True Then
            Call newTab()
        Else
            If TabControl1.TabCount <= 1 Then
                Call newTab()
            Else
                ' Moves off the add page to the existing checking tab. The page is shown again
                ' through BeginInvoke so that it runs after this Enter event has finished.
                TabControl1.SelectedIndex = 1
                Call UpgradeFullVersion()
                BeginInvoke(New MethodInvoker(Sub() ShowSelectedPage(TabControl1)))
            End If
        End If
    End Sub

    Private Sub OpenAccountName()
        Dim nameForm As New AccountName
        nameForm.ShowDialog()
        AccountName = nameForm.a
    End Sub

    Sub newTab()
        Dim Newtap As New TabPage
        Dim GroupButton As New FreeCheckingUserControl

        If TabControl1.TabCount <= 1 Then
            num = 0
        End If
        If MouseOnTab = True Then 'When user click on the nonTab area it will add automatically.
            ' num rises before the caption is built, so the first tab after a reset is captioned
            ' "Checking1 ".
            num += 1
            userControl.Add(GroupButton)
            Newtap.Controls.Add(GroupButton)
            Newtap.Text = "Checking" & num & " "
            TabControl1.TabPages.Add(Newtap)
            GroupButton.Dock = DockStyle.Fill
            TabControl1.SelectedIndex = TabControl1.TabCount - 1
            userControl(userControl.Count - 1).SavingUserControl = SavingUserControl
            userControl(userControl.Count - 1).CreditUserControl = CreditUserControl

        End If

        ' Runs only when the first block added nothing (MouseOnTab False) and no checking tab
        ' remains, since an add in the first block leaves at least two pages.
        If TabControl1.TabCount - 1 < 1 Then 'When delete all tab.it will add automatically                 
            num += 1
            userControl.Add(GroupButton)
            Newtap.Controls.Add(GroupButton)
            Newtap.Text = "Checking" & num & " "
            TabControl1.TabPages.Add(Newtap)
            GroupButton.Dock = DockStyle.Fill
            TabControl1.SelectedIndex = TabControl1.TabCount - 1
            userControl(userControl.Count - 1).SavingUserControl = SavingUserControl
            userControl(userControl.Count - 1).CreditUserControl = CreditUserControl
        End If

        lbTitle.Focus()
    End Sub

    Private Sub tabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        AllFunction.tabControl1_DrawItem(sender, e, TabControl1, LocationX, LWidth, LHeight)
    End Sub

    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Click
        ' The list index is the tab index minus one because page 0 holds no control.
        If TabControl1.SelectedIndex > 0 Then userControl(TabControl1.SelectedIndex - 1).Title = TabControl1.TabPages(TabControl1.SelectedIndex).Text
    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        CalChangeCurrency()
    End Sub

    Private Sub TabControl1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TabControl1.KeyUp
        ' Any AcceptB value other than these two leaves the form's AcceptButton unchanged.
        If TabControl1.SelectedIndex > 0 AndAlso userControl(TabControl1.SelectedIndex - 1).AcceptB = "EnterKey" Then
            Me.AcceptButton = userControl(TabControl1.SelectedIndex - 1).btnEnter
        ElseIf TabControl1.SelectedIndex > 0 AndAlso userControl(TabControl1.SelectedIndex - 1).AcceptB = "PostedKey" Then
            Me.AcceptButton = userControl(TabControl1.SelectedIndex - 1).btnPosted
        End If
    End Sub

    Private Sub TabControl1_MouseClick(sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' We need to see which tab header, if any, has been clicked
            ' Iterate through the tab pages so we can check their headers
            For i As Integer = 0 To TabControl1.TabCount - 1
                ' If the mouse coordinates are within the rectangle of
                ' the tab header, select the tab on which the user clicked
                If TabControl1.GetTabRect(i).Contains(e.Location) Then
                    TabControl1.SelectedIndex = i : Exit For
                End If
            Next
        End If
        ' Called for every mouse button, not only right clicks, and after any header selection
        ' made above.
        TabRight_Click(ContextMenuStrip1, sender, e)
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        ' When DeleteTab reports a removal, the control at RemoveIndex is dropped so the list
        ' stays aligned with the pages, and DataChange flags that data changed.
        If DeleteTab(TabControl1, MouseOnTab, RemoveIndex) = True Then
            userControl.RemoveAt(RemoveIndex)
            DataChange = True
        End If

        ' Reset whether or not a tab was removed, so the next entry to the first page adds a tab
        ' again.
        MouseOnTab = True
    End Sub

    Private Sub RenameToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles RenameToolStripMenuItem.Click
        lbTitle.Focus()

        ' The location must be found before RenameTab places txtRename using those values.
        Call findRenameLocation(LWidth, LHeight, LocationX, TabControl1)
        Call RenameTab(TabControl1, txtRename, LWidth, LHeight, LocationX, 5)
    End Sub

    Private Sub txtRename_Leave(sender As Object, e As System.EventArgs) Handles txtRename.Leave
        ' Three trailing spaces are appended to the caption, and the control's Title is then set
        ' from that same text.
        TabControl1.TabPages(TabControl1.SelectedIndex).Text = txtRename.Text & "   "
        userControl(TabControl1.SelectedIndex - 1).Title = TabControl1.TabPages(TabControl1.SelectedIndex).Text
        txtRename.Visible = False
    End Sub

    Private Sub checking_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        lbTitle.Focus()
        lbTitle.Text = ""
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        lbTitle.Focus()
    End Sub

    Sub CalChangeCurrency()
        ' Page 0 has no control, so nothing is converted while it is selected.
        If TabControl1.SelectedIndex > 0 Then
            userControl(TabControl1.SelectedIndex - 1).ChangeCurrency()
        End If

    End Sub

End Class
