' Copies a report template and sets hover tooltips for the template buttons of the settings form.
' The copy handler asks for a name and reads the rows whose kelompok_kode equals the code in
' txtTempKode. It then inserts one new row that keeps that row's subject columns under a generated
' code and the typed name. It relies on names not declared in the handler: the connection myConn,
' the command Cmd, the reader DrOleS and the strings MySQL, strSQL, abc and randomid. The same
' connection is closed and reopened between the read and the insert, and LoadDataTemplate reloads
' the list after every attempt, successful or not.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Windows.Forms


Partial Public Class frmSettingKTSP
    Inherits System.Windows.Forms.Form

#Region "06 Template Rapor"



    Private Sub btnTempCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempCopy.Click
        Try
            ' The tooltip set here differs from the one the hover handler sets, so the text shown
            ' depends on which event fired last.
            ToolTip1.SetToolTip(btnTempCopy, "Copy Template.")
            ' InputBox returns an empty string when the user cancels, so cancelling and leaving
            ' the name blank both stop here; the Finally block still reloads the template list
            ' after this Exit Sub.
            Dim Temp As String = InputBox("Masukan Nama Template Hasil Duplikasi/Copy", "Nama Template")
            If Temp = "" Then
                MessageBox.Show("Nama Template harus diisi")
                Exit Sub
            End If

            abc = SystemSerialNumber()
            Dim rdm1 As New Random
            ' Random.Next excludes its upper bound, so the suffix lies from 100000 to 999998;
            ' joined with the serial number and today's date it becomes the new row's
            ' kelompok_kode.
            randomid = rdm1.Next(100000, 999999)
            randomid = abc + Date.Today.ToString("yyyyMMddHmi") + randomid

            ' OleDb marks parameters with ? and binds them by position, so the name passed to
            ' AddWithValue has no effect and only the order counts.
            MySQL = " select * FROM mst_r_template  where kelompok_kode=?   "

            Cmd = New System.Data.OleDb.OleDbCommand(MySQL, myConn)
            Cmd.Parameters.AddWithValue("?", txtTempKode.Text)
            ' The connection may still be open from an earlier call, so it is opened only when it
            ' is not.
            If myConn.State = ConnectionState.Open Then
            Else
                myConn.Open()
            End If
            DrOleS = Cmd.ExecuteReader

            Dim nilaiTemplate As New List(Of String)
            strSQL = "" ' a code that matches no template leaves nothing to run
            ' Each row read overwrites strSQL and the value list, so when several rows share the
            ' code only the last one is copied.
            While DrOleS.Read
                strSQL = "insert into  mst_r_template (" & _
                   "kelompok_kode, " & _
                   "kelompok_desc, " & _
                   "kelompok_kurikulum, " & _
                   "mapel_thn,  " & _
                   "mapel_semester, " & _
                   "mapel_jurusan, " & _
                   "mapel_kelas, " & _
                   "mapel_rombel, " & _
                   "mapela01, " & _
                   "mapela02, " & _
                   "mapela03, " & _
                   "mapela04, " & _
                    "mapela05, " & _
                    "mapela06, " & _
                    "mapela07, " & _
                    "mapela08, " & _
                    "mapela09, " & _
                    "mapela10,  " & _
                    "mapela011, " & _
                    "mapela012, " & _
                    "mapela013, " & _
                    "mapela014, " & _
                    "mapelb01, " & _
                    "mapelb02, " & _
                    "mapelb03, " & _
                    "mapelb04, mapelb05, mapelb06" & _
                      ") values ( " & _
                      "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                      "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                      "?, ?, ?, ?, ?, ?, ?, ? ) "
                ' The list order must match the insert's column order, 28 values in all. The first
                ' two are the new code and the typed name; the rest are copied from the source
                ' row.
                nilaiTemplate = New List(Of String) From { _
                      randomid, _
                      Temp, _
                      DrOleS.Item("kelompok_kurikulum").ToString, _
                      DrOleS.Item("mapel_thn").ToString, _
                      DrOleS.Item("mapel_semester").ToString, _
                      DrOleS.Item("mapel_jurusan").ToString, _
                      DrOleS.Item("mapel_kelas").ToString, _
                      DrOleS.Item("mapel_rombel").ToString, _
                      DrOleS.Item("mapela01").ToString, _
                      DrOleS.Item("mapela02").ToString, _
                      DrOleS.Item("mapela03").ToString, _
                      DrOleS.Item("mapela04").ToString, _
                    DrOleS.Item("mapela05").ToString, _
                    DrOleS.Item("mapela06").ToString, _
                    DrOleS.Item("mapela07").ToString, _
                    DrOleS.Item("mapela08").ToString, _
                    DrOleS.Item("mapela09").ToString, _
                    DrOleS.Item("mapela10").ToString, _
                    DrOleS.Item("mapela011").ToString, _
                    DrOleS.Item("mapela012").ToString, _
                    DrOleS.Item("mapela013").ToString, _
                    DrOleS.Item("mapela014").ToString, _
                    DrOleS.Item("mapelb01").ToString, _
                    DrOleS.Item("mapelb02").ToString, _
                    DrOleS.Item("mapelb03").ToString, _
                    DrOleS.Item("mapelb04").ToString, _
                    DrOleS.Item("mapelb05").ToString, _
                    DrOleS.Item("mapelb06").ToString}
            End While
            ' Closing and reopening the connection lets the insert run on it after the read; the
            ' same Cmd object is then reused with new text.
            myConn.Close()

            If myConn.State = ConnectionState.Open Then
            Else
                myConn.Open()
            End If

            Cmd.Connection = myConn
            Cmd.CommandText = strSQL
            ' The select's single code parameter must go, or it would bind to the first insert
            ' marker and shift every copied value by one.
            Cmd.Parameters.Clear()
            For Each nilai As String In nilaiTemplate
                Cmd.Parameters.AddWithValue("?", nilai)
            Next
            ' With no matching row strSQL is empty and ExecuteNonQuery throws, so the Catch shows
            ' the error instead of the success message.
            Cmd.ExecuteNonQuery()
            MessageBox.Show("Data berhasil diduplikasi/copy", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            LoadDataTemplate()
        End Try

    End Sub

    Private Sub btnTempCopy_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempCopy.MouseHover
        ToolTip1.SetToolTip(btnTempCopy, "Copy/Duplikat Template.")
    End Sub

    Private Sub btnTempEx_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempEx.MouseHover
        ToolTip1.SetToolTip(btnTempEx, "Eksport Template ke Excel.")
    End Sub

    Private Sub btnDownloadGuru_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownloadGuru.MouseHover
        ToolTip1.SetToolTip(btnDownloadGuru, "Eksport Template Guru Matapelajaran ke Excel.")
    End Sub
    Private Sub btnTempH_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempH.MouseHover
        ToolTip1.SetToolTip(btnTempH, "Hapus Template.")
    End Sub
    Private Sub btnTempC_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempC.MouseHover
        ToolTip1.SetToolTip(btnTempC, "Batal Tambah/Ubah.")
    End Sub
    Private Sub btnTempS_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempS.MouseHover
        ToolTip1.SetToolTip(btnTempS, "Simpan Template.")
    End Sub

    Private Sub btnTempE_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempE.MouseHover
        ToolTip1.SetToolTip(btnTempE, "Ubah Template.")
    End Sub

    Private Sub btnTempT_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempT.MouseHover
        ToolTip1.SetToolTip(btnTempT, "Tambah Template.")
    End Sub
    ''' <summary>
    ''' The check only tests that the code box is not empty, not that the code exists as a template,
    ''' before CreateGuruMapel runs.
    ''' </summary>
    Private Sub btnDownloadGuru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDownloadGuru.Click
        If txtTempKode.Text = "" Then
            MessageBox.Show("Template belum dipilih", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Call CreateGuruMapel()

        End If
    End Sub

#End Region


End Class
