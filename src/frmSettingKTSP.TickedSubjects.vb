' Saves the subject selections of a template from four checked lists into a row of mst_r_template,
' and deletes a template after the user confirms. CariDalamCheckListChecked looks up each checked
' subject's code by its description, builds one numbered column assignment per item, and splices
' them into a parameterized UPDATE keyed on txtTempKode. The delete path also keys on txtTempKode,
' so that box must still hold the code when the delete runs. The button handlers chain helper
' calls in a fixed order.
Imports System.Data.OleDb
Imports System.Data
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing

Partial Public Class frmSettingKTSP
    Inherits System.Windows.Forms.Form

    Sub CariDalamCheckListChecked()
        Dim StrA, strB, strC As String
        Dim c As Integer = 1
        c = 1


        ' c counts checked items, not matches. An item whose lookup fails leaves its column unset,
        ' but the item still uses up its number.
        For Each item In CheckListA.CheckedItems
            Dim aa As String
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran_ktsp where matapelajaran_desc='" & Replace(CStr(item), "'", "''") & "'   "
            aa = CariData(strSQL, "matapelajaran_kd")

            ' The lookup result is only used when it is not the literal column name.
            If aa <> "matapelajaran_kd" Then
                ' For example, a third checked item with code K appends ", mapela03 = 'K'".
                StrA &= ", mapela0" & c & " = '" & aa & "' "
            End If
            c = c + 1
        Next
        c = 1

        For Each item In CheckListB.CheckedItems
            Dim aa As String
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran_ktsp where matapelajaran_desc='" & Replace(CStr(item), "'", "''") & "'   "
            aa = CariData(strSQL, "matapelajaran_kd")

            If aa <> "matapelajaran_kd" Then
                strB &= ", mapelb0" & c & " = '" & aa & "' "
            End If
            c = c + 1
        Next
        ' c is not reset before this loop, so Mulok items continue the mapelb numbering after
        ' CheckListB. With two B items, the first Mulok item becomes mapelb03.
        For Each item In CheckListMulok.CheckedItems
            Dim aa As String
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran_ktsp where matapelajaran_desc='" & Replace(CStr(item), "'", "''") & "'   "
            aa = CariData(strSQL, "matapelajaran_kd")

            If aa <> "matapelajaran_kd" Then
                strB &= ", mapelb0" & c & " = '" & aa & "' "
            End If
            c = c + 1
        Next

        c = 1

        For Each item In CheckListC.CheckedItems
            Dim aa As String
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran_ktsp where matapelajaran_desc='" & Replace(CStr(item), "'", "''") & "'   "

            aa = CariData(strSQL, "matapelajaran_kd")

            If aa <> "matapelajaran_kd" Then
                strC &= ", mapelc0" & c & " = '" & aa & "' "
            End If
            c = c + 1
        Next
        '-----------------------------------UPDATE--------------------------------------

        Dim Konek As New OleDbConnection(MyconnStr)
        Dim Cmd As New OleDbCommand
        If Konek.State <> ConnectionState.Open Then Konek.Open()
        Dim kurikulum As String = ""
        ' kurikulum stays empty when neither radio button is checked.
        If RadioKtsp.Checked Then
            kurikulum = "KTSP"
        End If
        If RadioKurtilas.Checked Then
            kurikulum = "Kurtilas"
        End If

        Cmd.Connection = Konek
        ' For the tenth A item, "mapela010" is rewritten to "mapela10". Empty lists add nothing
        ' here, because a Nothing string concatenates as empty.
        strSQL = "update mst_r_template set  kelompok_kode=?, kelompok_desc=?, " _
       & " kelompok_kurikulum=?, " _
               & " mapel_thn=?, mapel_semester=?, " _
               & " mapel_jurusan='--', mapel_kelas=?, " _
               & " mapel_rombel=? " _
               & Replace(StrA, "mapela010", "mapela10") _
               & StrB _
               & StrC & " where kelompok_kode=? "
        Cmd.Connection = Konek
        Cmd.CommandText = strSQL
        ' OleDb fills the ? placeholders by position, not by name, so these eight AddWithValue
        ' calls must stay in the order of the ? marks.
        Cmd.Parameters.AddWithValue("@kelompok_kode", txtTempKode.Text)
        Cmd.Parameters.AddWithValue("@kelompok_desc", txtTempDesc.Text)
        Cmd.Parameters.AddWithValue("@kelompok_kurikulum", kurikulum)
        Cmd.Parameters.AddWithValue("@mapel_thn", txtTempThn1.Text & "-" & txtTempThn2.Text)
        Cmd.Parameters.AddWithValue("@mapel_semester", cboSemester.Text)
        Cmd.Parameters.AddWithValue("@mapel_kelas", cboKelas.Text)
        Cmd.Parameters.AddWithValue("@mapel_rombel", cboRombel.Text)
        ' The WHERE value is the same text that is written to kelompok_kode, so the update keeps
        ' the template's existing code.
        Cmd.Parameters.AddWithValue("@kode_lama", txtTempKode.Text)
        Cmd.ExecuteNonQuery()
    End Sub

    Private Sub btnTempEx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempEx.Click
        CreatedExcelTemplate()
    End Sub

    Private Sub btnTempC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempC.Click
        txtTempKondisi(False, False, False, False, False, False, False, False)
        btnTempKondisi(True, True, False, True, True, True, False, True)
        CheckListKondisi(False, False, False, False, False)
        ClearTextBox()
    End Sub

    Private Sub btnTempH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempH.Click
        ' ClearTextBox must run after HapusData, because the delete reads txtTempKode.Text. The
        ' list is reloaded even when the user cancels.
        HapusData()
        LoadDataTemplate()
        ClearTextBox()
    End Sub

    Sub HapusData()
        Try
            Dim b As DialogResult
            ' MsgBox returns a MsgBoxResult. Its OK and Cancel values equal those of DialogResult,
            ' so the cases below match.
            b = MsgBox("Anda yakin akan hapus Template ?  ", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Hapus Data Template")
            Select Case b
                Case DialogResult.OK ' Jika User mengeklik Ok / Yes / Y
                    Dim MyConnect As New OleDbConnection(MyconnStr)
                    MySQL = " delete " _
              & "FROM mst_r_template  where kelompok_kode=?   "
                    Dim Konek As New OleDbConnection(MyconnStr)
                    Konek.Open()
                    Cmd = New OleDbCommand(MySQL, Konek)
                    Cmd.Parameters.AddWithValue("@kelompok_kode", txtTempKode.Text)
                    Cmd.ExecuteNonQuery()
                    Konek.Close()
                    MessageBox.Show("Template telah dihapus.", "Informasi penghapusan Template", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case DialogResult.Cancel 'Langsung keluar
            End Select
        Catch ex As Exception
            ' Any failure while opening the connection or deleting is shown to the user instead of
            ' being raised.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menghapus Template", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
End Class
