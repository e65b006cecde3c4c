Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal dialogs (message boxes and ShowDialog forms) that open while a test runs,
''' each time one is shown, and keeps "caption: text" of each. By default a dialog gets OK, No
''' or Cancel; a test's own answer returns True when it has dealt with the dialog.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answer As Func(Of Form, Boolean)
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents Timer1 As New Timer With {.Interval = 50}

    ' The test runner's first start would show the first-run upgrade prompt; the tests start as a returning user.
    ' The tests run in the runner's own AppDomain (xunit.runner.json: Mono hangs unloading a test domain), whose
    ' entry assembly is the runner; My.Application.Info describes the program's exe, as when it runs.
    ' The lite start hands the vendor's page to xdg-open, which runs $BROWSER; "true" opens none.
    Shared Sub New()
        Environment.SetEnvironmentVariable("BROWSER", "true")
        Global.BookAccounts.My.Settings.OpenWebpage = False
        GetType(ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Global.BookAccounts.My.Application, New ApplicationServices.AssemblyInfo(GetType(GAccountMain).Assembly))
    End Sub

    Public Sub New(Optional ByVal answer As Func(Of Form, Boolean) = Nothing)
        Me.answer = answer
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        answered.RemoveWhere(Function(f) Not f.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.Modal AndAlso f.Visible AndAlso answered.Add(f) Then
                Seen.Add(f.Text & ": " & MessageText(f))
                If answer Is Nothing OrElse Not answer(f) Then
                    If Not (Press(f, "OK") OrElse Press(f, "No") OrElse Press(f, "Cancel")) Then f.Close()
                End If
            End If
        Next
    End Sub

    ''' <summary>The text of a message box (Mono keeps it in msgbox_text), or the form's own text.</summary>
    Public Shared Function MessageText(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, f.Text, CStr(field.GetValue(f)))
    End Function

    ''' <summary>Clicks the button of the dialog whose text (without the access key) is caption.</summary>
    Public Shared Function Press(ByVal parent As Control, ByVal caption As String) As Boolean
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = caption Then
                CType(c, Button).PerformClick()
                Return True
            End If
            If Press(c, caption) Then Return True
        Next
        Return False
    End Function

    ' Types a path into Mono's file dialog and presses Save or Open.
    Friend Shared Function FileBox(ByVal f As Form, ByVal path As String) As Boolean
        For Each c As Control In f.Controls
            If c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then
                c.Text = path
                Return Press(f, "Save") OrElse Press(f, "Open")
            End If
        Next
        Return False
    End Function

    ' The test host's own arguments would reach GAccountMain_Load as a file to open; f runs with the given ones.
    Friend Shared Sub WithArguments(ByVal f As Action, ByVal ParamArray arguments As String())
        Dim p = GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim args = Global.BookAccounts.My.Application.CommandLineArgs
        p.SetValue(Global.BookAccounts.My.Application, New ObjectModel.ReadOnlyCollection(Of String)(arguments))
        Try
            f()
        Finally
            p.SetValue(Global.BookAccounts.My.Application, args)
        End Try
    End Sub

    ' Presses a key on a control as the keyboard does: its KeyDown handlers, then the control's own handling.
    Friend Shared Sub PressKey(ByVal c As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New KeyEventArgs(key)})
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer1.Dispose()
    End Sub
End Class
