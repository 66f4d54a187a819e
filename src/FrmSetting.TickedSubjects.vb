' Saves the template settings form into mst_r_template. For each checked subject in the group
' checklists, it looks up the subject code by its description and builds a "column = 'code'"
' fragment. It then runs one parameterized update keyed on the template code. Checked order
' decides the slot number, so the first checked item of a list fills slot 01. strA and strB go
' into the update, and the Mulok list continues B's numbering into strB.
Imports System.Data.OleDb
Partial Public Class FrmSetting
    Inherits System.Windows.Forms.Form

    Sub CariDalamCheckListChecked()
        Dim strA As String
        Dim strB As String
        Dim strC As String
        Dim strD As String

        Dim nomor As Integer = 1
        nomor = 1
        ' Apostrophes in the description are doubled to keep the SQL literal valid. A CariData
        ' result equal to the column name counts as no match, and that slot is left out. nomor
        ' still advances, so later items keep their checked positions.
        For Each per In Me.CheckListA.CheckedItems
            Dim Item As String = Nothing
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran where matapelajaran_desc='" & CStr(per).Replace("'", "''") & "'   "
            Item = CariData(strSQL, "matapelajaran_kd")
            If Item <> "matapelajaran_kd" Then
                ' The tenth subject's column is mapela10, not mapela010.
                strA = strA & ", " & ("mapela0" & nomor).Replace("010", "10") & " = '" & Item & "' "
            End If
            nomor = nomor + 1
        Next

        nomor = 1
        For Each per In Me.CheckListB.CheckedItems
            Dim Item As String = Nothing
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran where matapelajaran_desc='" & CStr(per).Replace("'", "''") & "'   "
            Item = CariData(strSQL, "matapelajaran_kd")
            If Item <> "matapelajaran_kd" Then
                strB = strB & ", mapelb0" & nomor & " = '" & Item & "' "
            End If
            nomor = nomor + 1
        Next

        ' nomor is not reset here, so local-content subjects follow group B in the mapelb columns:
        ' with three B items checked, the first Mulok item becomes mapelb04.
        For Each per In Me.CheckListMulok.CheckedItems
            Dim Item As String = Nothing
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran where matapelajaran_desc='" & CStr(per).Replace("'", "''") & "'   "
            Item = CariData(strSQL, "matapelajaran_kd")
            If Item <> "matapelajaran_kd" Then
                strB = strB & ", mapelb0" & nomor & " = '" & Item & "' "
            End If
            nomor = nomor + 1
        Next

        nomor = 1
        For Each per In Me.CheckListC.CheckedItems
            Dim Item As String = Nothing
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran where matapelajaran_desc='" & CStr(per).Replace("'", "''") & "'   "
            Item = CariData(strSQL, "matapelajaran_kd")
            If Item <> "matapelajaran_kd" Then
                strC = strC & ", mapelc0" & nomor & " = '" & Item & "' "
            End If
            nomor = nomor + 1
        Next

        nomor = 1
        For Each per In Me.CheckListD.CheckedItems
            Dim Item As String = Nothing
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran where matapelajaran_desc='" & CStr(per).Replace("'", "''") & "'   "
            Item = CariData(strSQL, "matapelajaran_kd")
            If Item <> "matapelajaran_kd" Then
                strD = strD & ", lintas0" & nomor & " = '" & Item & "' "
            End If
            nomor = nomor + 1
        Next

        ' Stays empty if neither option is checked; if both were checked, Kurtilas would win
        ' because it is tested last.
        Dim VarKurtilas As String = ""
        If RadioKtsp.Checked = True Then
            VarKurtilas = "KTSP"
        End If

        If RadioKurtilas.Checked = True Then
            VarKurtilas = "Kurtilas"
        End If

        Dim conn As New OleDbConnection(MyconnStr)
        Dim command As New OleDbCommand
        If conn.State <> ConnectionState.Open Then conn.Open()
        command.Connection = conn
        ' strA and strB each start with a comma, so either may be empty.
        strSQL = "update mst_r_template set  kelompok_kode=?, kelompok_desc=?, " & _
                 " kelompok_kurikulum=?,  mapel_thn=?, " & _
                 "mapel_semester=?,  mapel_jurusan='--', mapel_kelas=?,  " & _
                 "mapel_rombel=? " & strA & strB & " where kelompok_kode=? "
        ' OleDb binds ? markers by position, so these parameters must be added in the same order
        ' as the markers: seven SET values, then the template code again for the WHERE clause.
        command.Connection = conn
        command.CommandText = strSQL
        command.Parameters.AddWithValue("?", txtTempKode.Text)
        command.Parameters.AddWithValue("?", txtTempDesc.Text)
        command.Parameters.AddWithValue("?", VarKurtilas)
        ' The year range is stored as the two year boxes joined by a hyphen.
        command.Parameters.AddWithValue("?", txtTempThn1.Text & "-" & txtTempThn2.Text)
        command.Parameters.AddWithValue("?", cboSemester.Text)
        command.Parameters.AddWithValue("?", cboKelas.Text)
        command.Parameters.AddWithValue("?", cboRombel.Text)
        command.Parameters.AddWithValue("?", txtTempKode.Text)
        command.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' The export runs through CreatedExcelTemplate without saving this form's settings first.
    ''' </summary>
    Private Sub btnTempEx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempEx.Click
        CreatedExcelTemplate()
    End Sub

End Class
