' Stand-in for System.Diagnostics.Process.Start(url): Mono 6.8 cannot hand a URL to the desktop
' (its shell-execute always throws Win32Exception for "http://..."). This class, in the program's
' own namespace, takes the program's Process.Start lines and hands the address to xdg-open.
Public Class Process
    Public Shared Sub Start(ByVal url As String)
        Dim info As New System.Diagnostics.ProcessStartInfo("xdg-open", url)
        info.UseShellExecute = False
        System.Diagnostics.Process.Start(info)
    End Sub
End Class
