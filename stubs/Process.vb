' Stand-in, compiled off Windows only, for the one member of System.Diagnostics.Process that Form1
' calls. Mono's Process.Start(url) never hands an address to the desktop, so this hands it to
' xdg-open, the desktop's opener, and returns the process it started.
Public Class Process

    Public Shared Function Start(fileName As String) As System.Diagnostics.Process

        Return System.Diagnostics.Process.Start(New ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False})

    End Function

End Class
