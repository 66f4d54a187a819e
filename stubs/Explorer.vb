' Stand-in for System.Diagnostics.Process.Start as the exports call it, Process.Start("explorer.exe",
' StartupPath & "\template\"), to open Windows Explorer on a folder. Mono splits the argument string
' with backslash escapes, so a Windows folder ending in "\" fails there ("Unfinished escape"). This
' hands the folder on with its backslashes turned to slashes and quoted; stubs/bin/explorer.exe then
' stands in for Explorer itself. Calls written System.Diagnostics.Process.Start do not come here.
Public Class Process
    Public Shared Function Start(ByVal fileName As String, ByVal arguments As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start(fileName, """" & arguments.Replace("\", "/") & """")
    End Function
End Class
