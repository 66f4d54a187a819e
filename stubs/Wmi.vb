' Stand-in for Windows Management Instrumentation (GetObject("WinMgmts:")), which Mono cannot
' create. The program asks it only for InstancesOf("Win32_BaseBoard") and each item's
' SerialNumber; this answers with this machine's board serial read from
' /sys/class/dmi/id/board_serial (empty when it cannot be read). Any other path goes on to
' Microsoft.VisualBasic's GetObject.
Public Module Wmi
    Public Function GetObject(ByVal PathName As String, Optional ByVal [Class] As String = Nothing) As Object
        If String.Equals(PathName, "WinMgmts:", StringComparison.OrdinalIgnoreCase) Then Return New WmiService
        Return Interaction.GetObject(PathName, [Class])
    End Function

    Public Class WmiService
        Public Function InstancesOf(ByVal className As String) As Object
            Dim items As New List(Of BaseBoard)
            If String.Equals(className, "Win32_BaseBoard", StringComparison.OrdinalIgnoreCase) Then items.Add(New BaseBoard)
            Return items
        End Function
    End Class

    Public Class BaseBoard
        Public ReadOnly Property SerialNumber As String
            Get
                Try
                    Return IO.File.ReadAllText("/sys/class/dmi/id/board_serial").Trim()
                Catch ex As Exception
                    Return ""
                End Try
            End Get
        End Property
    End Class
End Module
