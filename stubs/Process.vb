' Stand-in for the Windows shell, compiled only when not building on Windows (see
' src/WindowsApplication1.vbproj). Form1 opens every link with Process.Start(strURL); on Windows
' the shell hands it to the browser or the ed2k client. Under Mono, Process.Start of a link always
' throws "Cannot find the specified file", even where xdg-open is on PATH. Visual Basic finds this
' class in the root namespace before the imported System.Diagnostics.Process, so Form1's own call
' binds here unchanged and hands the link to the desktop's link handler, xdg-open.
Public Class Process
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
    End Function
End Class
