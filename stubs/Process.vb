' Stand-in for System.Diagnostics.Process.Start(address), which under Mono on Linux fails to
' open a web address. Built only off Windows; hands the address to xdg-open, which passes it to
' the desktop's browser or to the command named in $BROWSER.
Public Class Process

    Public Shared Function Start(address As String) As Diagnostics.Process
        Return Diagnostics.Process.Start("xdg-open", address)
    End Function
End Class
