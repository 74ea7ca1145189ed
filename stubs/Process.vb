' Stand-in for System.Diagnostics.Process.Start, compiled only where the program is not built for Windows:
' this Mono can't open a link through Process.Start, so the link is handed to xdg-open (Debian's xdg-utils),
' which opens it in the desktop's browser or mail client.
Public Class Process

    Public Shared Sub Start(ByVal fileName As String)
        'quoted, so that & and % in a link reach xdg-open whole
        System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
    End Sub

End Class
