' Stands in for System.Diagnostics.Process.Start(fileName, arguments) as the program calls it (explorer.exe
' on a folder): .NET hands the arguments to the program as they are, while Mono splits them like a shell, a
' backslash escaping the next character and a trailing one failing with "Unfinished escape". On Mono the
' text goes as one argument, quoted, as it is.
Public Class Process
    Public Shared Function Start(ByVal fileName As String, ByVal arguments As String) As Diagnostics.Process
        If Type.GetType("Mono.Runtime") IsNot Nothing Then arguments = """" & arguments.Replace("\", "\\").Replace("""", "\""") & """"
        Return Diagnostics.Process.Start(fileName, arguments)
    End Function
End Class
