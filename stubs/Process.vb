' Stand-in for Process.Start(target) of System.Diagnostics, which on Windows opens a file or a
' link with its default program. Mono here throws for both, so this hands the target to
' xdg-open, the desktop's way of opening it. A path built with backslashes is handed on as the
' real file's path on this system.
Public Class Process

    Public Shared Function Start(ByVal target As String) As System.Diagnostics.Process

        If System.IO.File.Exists(target) Then target = target.Replace("\", "/")
        Return System.Diagnostics.Process.Start("xdg-open", ControlChars.Quote & target & ControlChars.Quote)

    End Function

End Class
