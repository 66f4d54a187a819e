' Stands in for the part of .NET's DataGridView that Mono's lacks: Mono never raises RowValidated.
' .NET raises it when the current cell moves to another row, after the edit is committed and RowLeave
' is raised; Mono raises RowLeave there (and on every move between cells), so on Mono each grid on the
' control given raises RowValidated for the row it left once the new current cell is in another row.
Public Module MonoGrid
    Public Sub RowValidatedOnLeave(ByVal parent As Control)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        For Each c As Control In parent.Controls
            Dim g As DataGridView = TryCast(c, DataGridView)
            If g IsNot Nothing Then
                Dim left As DataGridViewCellEventArgs = Nothing
                AddHandler g.RowLeave, Sub(s, e) left = e
                AddHandler g.CurrentCellChanged,
                    Sub(s, e)
                        Dim r As DataGridViewCellEventArgs = left
                        left = Nothing
                        If r IsNot Nothing AndAlso r.RowIndex < g.Rows.Count AndAlso (g.CurrentCell Is Nothing OrElse g.CurrentCell.RowIndex <> r.RowIndex) Then
                            GetType(DataGridView).GetMethod("OnRowValidated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(g, {r})
                        End If
                    End Sub
            End If
            RowValidatedOnLeave(c)
        Next
    End Sub
End Module
