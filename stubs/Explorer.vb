' Stand-in for Windows' Process.Start as the program calls it: Process.Start("explorer.exe",
' StartupPath & "\template\"). Windows hands the folder to Explorer as written; Mono parses it as a
' shell line, where the trailing backslash is an unfinished escape, and the start fails. This
' passes the folder as one quoted word with / for \ and starts the program found on PATH
' (stubs/bin/explorer.exe).
Public Class Process
    Public Shared Function Start(ByVal fileName As String, ByVal arguments As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start(New ProcessStartInfo(fileName, """" & arguments.Replace("\", "/") & """") With {.UseShellExecute = False})
    End Function
End Class
