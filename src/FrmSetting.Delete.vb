' Deletes templates, subject rows and mst_r_ekskul rows, reloads the grids, sets tooltips and
' starts the teacher-subject export for the settings form. Each grid's delete button takes the
' first cell of the one selected row as the key, passes it to a delete routine, and then reloads
' that grid whether or not a row was removed. Each delete opens its own OleDb connection from
' MyconnStr, runs one DELETE with a positional parameter and reports the result in a message box.
' Exceptions are caught and shown to the user, so none reach the caller.
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports System.IO
Partial Public Class FrmSetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloading and clearing run after HapusData returns, even when the user cancelled, so the
    ''' template list and text boxes are refreshed either way.
    ''' </summary>
    Private Sub btnTempH_Click(sender As System.Object, e As System.EventArgs) Handles btnTempH.Click
        HapusData()
        LoadDataTemplate()
        ClearTextBox()
    End Sub

    Private Sub btnTempC_Click(sender As System.Object, e As System.EventArgs) Handles btnTempC.Click
        ' Cancels an add or edit by passing fixed on/off flag sets to the helpers that set the
        ' state of the text boxes, buttons and check lists, and then clears the inputs.
        txtTempKondisi(False, False, False, False, False, False, False, False)
        btnTempKondisi(True, True, False, True, True, True, False, True)
        CheckListKondisi(False, False, False, False, False)
        ClearTextBox()
    End Sub
    ''' <summary>
    ''' Asks for confirmation and then removes every mst_r_template row whose kelompok_kode equals
    ''' the code in txtTempKode, so one code can remove several rows.
    ''' </summary>
    Sub HapusData()
        Try
            Dim DLG As DialogResult
            DLG = MsgBox("Anda yakin akan hapus Template ?  ", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Hapus Data Template")
            Select Case DLG
                Case Windows.Forms.DialogResult.OK
                    Dim MyConn As New OleDb.OleDbConnection(MyconnStr)
                    MySQL = " delete FROM mst_r_template  where kelompok_kode=?   "
                    Dim MyConn2 = New OleDbConnection(MyconnStr)
                    MyConn2.Open()
                    Cmd = New OleDbCommand(MySQL, MyConn2)
                    ' OleDb binds "?" placeholders by position, not by name, so this single value
                    ' fills the only placeholder.
                    Cmd.Parameters.AddWithValue("?", txtTempKode.Text)
                    Cmd.ExecuteNonQuery()
                    MyConn2.Close()
                    MessageBox.Show("Template telah dihapus.", "Informasi penghapusan Template", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Case Windows.Forms.DialogResult.Cancel
                    ' Cancel only leaves the method; the caller still reloads and clears.
                    Exit Sub
            End Select
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menghapus Template", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    Private Sub GridViewMapelCHapus_Click(sender As System.Object, e As System.EventArgs) Handles GridViewMapelCHapus.Click
        If GridViewMapelC.SelectedRows.Count = 1 Then
            ' Only exactly one selected row is accepted; zero or several show a prompt instead,
            ' and the grid is reloaded in both cases.
            DeleteRowTemplate(GridViewMapelC.SelectedRows(0).Cells(0).Value.ToString)
        Else
            MessageBox.Show("Pilih baris yang akan dihapus (Mapel Kelompok C).")
        End If
        MapelLoad("C")
    End Sub
    ''' <summary>
    ''' Deletes a subject row, but only after a lookup limited to kelompok_level '1' whose result
    ''' decides the branch.
    ''' </summary>
    Sub DeleteRowTemplate(ByVal strROwID As String)
        Try
            Dim CekData As String
            strSQL = " select top 1 matapelajaran_kd from mst_r_matapelajaran  where " & _
                           "matapelajaran_kd='" & strROwID.Replace("'", "''") & "' and kelompok_level='1'  "
            CekData = CariData(strSQL, "matapelajaran_kd")
            ' The delete runs only when CariData returns the literal text "matapelajaran_kd". A
            ' result equal to the row code shows the refusal below instead. Any other result
            ' matches neither block, so nothing is deleted and no message appears.
            Select Case CekData
                Case "matapelajaran_kd"
                    Dim Cn As OleDbConnection
                    Cn = New OleDbConnection(MyconnStr)
                    Dim cmdHapus As New OleDbCommand
                    If Cn.State <> ConnectionState.Open Then
                        Cn.Open()
                    End If
                    cmdHapus.Connection = Cn
                    ' The delete itself uses a bound parameter instead of the escaped literal used
                    ' in the lookup.
                    strSQL = "delete from  mst_r_matapelajaran   where matapelajaran_kd=? "
                    cmdHapus.Connection = Cn
                    cmdHapus.CommandText = strSQL
                    cmdHapus.Parameters.AddWithValue("?", strROwID)
                    cmdHapus.ExecuteNonQuery()
                    Cn.Close()
                    MessageBox.Show("Data berhasil dihapus.", "Hapus Data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
            ' This block is checked after the delete block, so both are evaluated in turn on every
            ' call.
            Select Case CekData
                Case strROwID
                    MessageBox.Show("Data Utama Master Pelajaran tidak dapat dihapus.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
            End Select
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    Private Sub GridViewMapelBHapus_Click(sender As System.Object, e As System.EventArgs) Handles GridViewMapelBHapus.Click
        If GridViewMapelB.SelectedRows.Count = 1 Then
            DeleteRowTemplate(GridViewMapelB.SelectedRows(0).Cells(0).Value.ToString)
        Else
            MessageBox.Show("Pilih baris yang akan dihapus (Mapel Kelompok B).")
        End If
        MapelLoad("B")
    End Sub

    Private Sub GridViewMapelAHapus_Click(sender As System.Object, e As System.EventArgs) Handles GridViewMapelAHapus.Click
        If GridViewMapelA.SelectedRows.Count = 1 Then
            DeleteRowTemplate(GridViewMapelA.SelectedRows(0).Cells(0).Value.ToString)
        Else
            MessageBox.Show("Pilih baris yang akan dihapus (Mapel Kelompok A).")
        End If
        MapelLoad("A")
    End Sub

    Private Sub btnARefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnARefresh.Click
        MapelLoad("A")
    End Sub

    Private Sub btnTempC_MouseHover(sender As Object, e As EventArgs) Handles btnTempC.MouseHover
        ToolTip1.SetToolTip(btnTempC, "Batal Tambah/Ubah.")
    End Sub
    Private Sub btnTempCopy_MouseHover(sender As Object, e As EventArgs) Handles btnTempCopy.MouseHover
        ToolTip1.SetToolTip(btnTempCopy, "Copy/Duplikat Template.")
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If DataGridView2.SelectedRows.Count = 1 Then
            ' Unlike the template delete, this removes the mst_r_ekskul row at once with no
            ' confirmation, keyed by the first cell of the selected row.
            DeleteRowTemplateEkskul(DataGridView2.SelectedRows(0).Cells(0).Value.ToString)
        Else
            MessageBox.Show("Pilih baris yang akan dihapus (Keterampilan).")
        End If
        LoadMapelRef()
    End Sub
    ''' <summary>
    ''' Any failure, such as an open error or a rejected delete, shows a single generic message and
    ''' discards the exception text.
    ''' </summary>
    Sub DeleteRowTemplateEkskul(ByVal strROwID As String)
        Try
            Dim Cn As OleDbConnection
            Cn = New OleDbConnection(MyconnStr)
            Dim cmdHapus As New OleDbCommand
            If Cn.State <> ConnectionState.Open Then
                Cn.Open()
            End If
            cmdHapus.Connection = Cn
            strSQL = "delete from  mst_r_ekskul   where ekskul_kode=? "
            cmdHapus.Connection = Cn
            cmdHapus.CommandText = strSQL
            cmdHapus.Parameters.AddWithValue("?", strROwID)
            cmdHapus.ExecuteNonQuery()
            Cn.Close()
            MessageBox.Show("Data berhasil dihapus.", "Hapus Data", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Data tidak dapat dihapus.", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Reloads the reference list shown in DataGridView2 without changing any data.
        LoadMapelRef()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        MapelLoad("B")
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        MapelLoad("C")
    End Sub

    Private Sub btnDownloadGuru_MouseHover(sender As Object, e As EventArgs) Handles btnDownloadGuru.MouseHover
        ToolTip1.SetToolTip(btnDownloadGuru, "Eksport Template Guru Matapelajaran ke Excel.")
    End Sub
    Private Sub btnDownloadGuru_Click(sender As System.Object, e As System.EventArgs) Handles btnDownloadGuru.Click
        ' Hands the export to CreateGuruMapel; the button's tooltip describes it as an Excel
        ' export of the teacher-subject template.
        CreateGuruMapel()
    End Sub
End Class
