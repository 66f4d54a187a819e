' Shows and deletes the raport rows for the current nss and one chosen template. Choosing a
' template in cboTemplate clears both grids and looks up the template's kelompok_kode by its
' description with CariData. It then calls TemplateLoad with an extra "and temp_id=..." filter.
' The delete button resolves the same code and lets SiswaData delete the matching rows after
' confirmation, then reloads the grid from the database. Both queries bind myID to the nss
' placeholder and append the caller's filter text right after it, sharing the MySQL string and the
' Cmd field.
Imports System.Data.OleDb

Partial Public Class frmEksportTemplate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the template lookup query that each handler builds before passing it to CariData.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Shared by TemplateLoad and SiswaData; each call replaces it with a new command on its own
    ''' connection.
    ''' </summary>
    Public Cmd As OleDbCommand
    Dim temp_id, npsn, nama_sekolah, kurikulum, tingkat, jurusan, rombel, semester, tahun As String

    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnHapus As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' strWhere is appended directly after "nss=?", so it must be empty or begin with " and ". An
    ''' empty string loads every row for the nss. Rows are added to DataGridView1 without clearing
    ''' it first, so callers clear the grid before calling.
    ''' </summary>
    Public Sub TemplateLoad(ByVal strWhere As String)
        Dim MyDataReader As OleDbDataReader = Nothing
        Dim MyConnection As OleDbConnection = Nothing

        Try
            Dim normal As String = "0"
            Dim dtrow As String()

            MyConnection = New OleDbConnection(MyconnStr)
            ' The grid takes only norut onward, in exactly the order of the dtrow array below: 3
            ' identity values, 14 mp subjects of 6 values (84), 4 mu subjects of 6 (24), 8 ek
            ' values and 3 ab values, 122 in all. DataGridView1's columns must line up with that
            ' order.
            MySQL = " select npsn, nama_sekolah, norut, kurikulum," & _
                 "tingkat, jurusan, rombel, semester, tahun, norut,   " & _
                  "nisn, nama_siswa, mp1_kkm, mp1_pa, mp1_pp, mp1_ka, mp1_kp, " & _
                " mp1_s, mp2_kkm, mp2_pa, mp2_pp, mp2_ka, mp2_kp," & _
                " mp2_s, mp3_kkm, mp3_pa, mp3_pp, " & _
                " mp3_ka, mp3_kp, mp3_s, mp4_kkm, mp4_pa, mp4_pp," & _
                " mp4_ka, mp4_kp, mp4_s, mp5_kkm, " & _
                " mp5_pa, mp5_pp, mp5_ka, mp5_kp, mp5_s, mp6_kkm," & _
                " mp6_pa, mp6_pp, mp6_ka, mp6_kp, " & _
                " mp6_s, mp7_kkm, mp7_pa, mp7_pp," & _
                " mp7_ka, mp7_kp, mp7_s, mp8_kkm, mp8_pa, mp8_pp, " & _
                " mp8_ka, mp8_kp, mp8_s, mp9_kkm," & _
                " mp9_pa, mp9_pp, mp9_ka, mp9_kp, mp9_s, mp10_kkm, " & _
                " mp10_pa, mp10_pp, mp10_ka, mp10_kp, mp10_s, mp11_kkm," & _
                " mp11_pa, mp11_pp, mp11_ka, " & _
                " mp11_kp, mp11_s, mp12_kkm, mp12_pa, mp12_pp, mp12_ka," & _
                " mp12_kp, mp12_s, " & _
                " mp13_kkm, mp13_pa, mp13_pp, mp13_ka, mp13_kp, mp13_s,  " & _
                " mp14_kkm, mp14_pa, mp14_pp, mp14_ka, mp14_kp, mp14_s,  " & _
                " mu1_kkm, mu1_pa, mu1_pp, mu1_ka, mu1_kp, mu1_s, " & _
                " mu2_kkm, mu2_pa, mu2_pp, mu2_ka, mu2_kp, mu2_s, mu3_kkm, mu3_pa, mu3_pp, " & _
                " mu3_ka, mu3_kp, mu3_s, " & _
                " mu4_kkm, mu4_pa, mu4_pp, mu4_ka, mu4_kp, mu4_s, " & _
                " ek1_k, ek1_n, ek2_k, ek2_n, ek3_k, ek3_n, ek4_k, ek4_n, ab_s, ab_i, ab_a  " & _
                " from raport " & _
                " where  " & _
                " nss=? " _
                & strWhere
            Cmd = New OleDbCommand(MySQL, MyConnection)
            ' OleDb binds parameters by position, not by name, so this single value fills the one
            ' "?" in the query. A filter that added its own "?" would have no value bound to it.
            Cmd.Parameters.AddWithValue("?", myID)
            MyConnection.Open()
            MyDataReader = Cmd.ExecuteReader()
            While (MyDataReader.Read)
                ' Each field is converted to String as the array is filled. A DBNull in any
                ' selected column makes the conversion fail and jumps to the Catch. Rows already
                ' added for earlier records stay in the grid.
                dtrow = New String() {MyDataReader("norut"), MyDataReader("nisn"), MyDataReader("nama_siswa"), MyDataReader("mp1_kkm"), MyDataReader("mp1_pa"),
                    MyDataReader("mp1_pp"), MyDataReader("mp1_ka"), MyDataReader("mp1_kp"), MyDataReader("mp1_s"), MyDataReader("mp2_kkm"),
                    MyDataReader("mp2_pa"), MyDataReader("mp2_pp"), MyDataReader("mp2_ka"), MyDataReader("mp2_kp"), MyDataReader("mp2_s"),
                    MyDataReader("mp3_kkm"), MyDataReader("mp3_pa"), MyDataReader("mp3_pp"), MyDataReader("mp3_ka"), MyDataReader("mp3_kp"),
                    MyDataReader("mp3_s"), MyDataReader("mp4_kkm"), MyDataReader("mp4_pa"), MyDataReader("mp4_pp"), MyDataReader("mp4_ka"),
                    MyDataReader("mp4_kp"), MyDataReader("mp4_s"), MyDataReader("mp5_kkm"), MyDataReader("mp5_pa"), MyDataReader("mp5_pp"),
                    MyDataReader("mp5_ka"), MyDataReader("mp5_kp"), MyDataReader("mp5_s"), MyDataReader("mp6_kkm"), MyDataReader("mp6_pa"),
                    MyDataReader("mp6_pp"), MyDataReader("mp6_ka"), MyDataReader("mp6_kp"), MyDataReader("mp6_s"), MyDataReader("mp7_kkm"),
                    MyDataReader("mp7_pa"), MyDataReader("mp7_pp"), MyDataReader("mp7_ka"), MyDataReader("mp7_kp"), MyDataReader("mp7_s"),
                    MyDataReader("mp8_kkm"), MyDataReader("mp8_pa"), MyDataReader("mp8_pp"), MyDataReader("mp8_ka"), MyDataReader("mp8_kp"),
                    MyDataReader("mp8_s"), MyDataReader("mp9_kkm"), MyDataReader("mp9_pa"), MyDataReader("mp9_pp"), MyDataReader("mp9_ka"),
                    MyDataReader("mp9_kp"), MyDataReader("mp9_s"), MyDataReader("mp10_kkm"), MyDataReader("mp10_pa"), MyDataReader("mp10_pp"),
                    MyDataReader("mp10_ka"), MyDataReader("mp10_kp"), MyDataReader("mp10_s"), MyDataReader("mp11_kkm"), MyDataReader("mp11_pa"),
                    MyDataReader("mp11_pp"), MyDataReader("mp11_ka"), MyDataReader("mp11_kp"), MyDataReader("mp11_s"), MyDataReader("mp12_kkm"),
                    MyDataReader("mp12_pa"), MyDataReader("mp12_pp"), MyDataReader("mp12_ka"), MyDataReader("mp12_kp"), MyDataReader("mp12_s"),
                     MyDataReader("mp13_kkm"), MyDataReader("mp13_pa"), MyDataReader("mp13_pp"), MyDataReader("mp13_ka"), MyDataReader("mp13_kp"),
                     MyDataReader("mp13_s"),
                     MyDataReader("mp14_kkm"), MyDataReader("mp14_pa"), MyDataReader("mp14_pp"), MyDataReader("mp14_ka"),
                    MyDataReader("mp14_kp"), MyDataReader("mp14_s"), MyDataReader("mu1_kkm"),
                    MyDataReader("mu1_pa"), MyDataReader("mu1_pp"), MyDataReader("mu1_ka"), MyDataReader("mu1_kp"), MyDataReader("mu1_s"), MyDataReader("mu2_kkm"),
                    MyDataReader("mu2_pa"), MyDataReader("mu2_pp"), MyDataReader("mu2_ka"), MyDataReader("mu2_kp"), MyDataReader("mu2_s"), MyDataReader("mu3_kkm"),
                    MyDataReader("mu3_pa"), MyDataReader("mu3_pp"), MyDataReader("mu3_ka"), MyDataReader("mu3_kp"), MyDataReader("mu3_s"),
                    MyDataReader("mu4_kkm"), MyDataReader("mu4_pa"), MyDataReader("mu4_pp"), MyDataReader("mu4_ka"), MyDataReader("mu4_kp"), MyDataReader("mu4_s"),
                    MyDataReader("ek1_k"), MyDataReader("ek1_n"), MyDataReader("ek2_k"), MyDataReader("ek2_n"), MyDataReader("ek3_k"),
                    MyDataReader("ek3_n"), MyDataReader("ek4_k"), MyDataReader("ek4_n"),
                      MyDataReader("ab_s"), MyDataReader("ab_i"), MyDataReader("ab_a")
                    }
                DataGridView1.Rows.Add(dtrow)
            End While
            MyConnection.Close()
        Catch ex As Exception
            ' The error is shown and swallowed, so the caller goes on as if loading had finished.
            MessageBox.Show("Kesalahan : " & ex.Message, _
             "Kesalahan dalam menampilkan data template", _
             MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If MyDataReader IsNot Nothing Then MyDataReader.Close()
            If MyConnection IsNot Nothing Then MyConnection.Close()

        End Try

    End Sub

    Private Sub btnHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHapus.Click
        Dim temp_desc As String
        Dim temp_id As String = ""

        temp_desc = ""
        temp_desc = cboTemplate.Text
        ' Doubling apostrophes keeps a template name such as O'Brien inside the SQL literal. "top
        ' 1" picks one code if several templates share a description.
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & Replace(temp_desc, "'", "''") & "'   "
        temp_id = CariData(strSQL, "kelompok_kode")
        ' SiswaData asks for confirmation itself. If the user cancels, nothing is deleted, but the
        ' next two lines still clear the grid and reload it from the database.
        SiswaData(" and temp_id='" & Replace(temp_id, "'", "''") & "' ")
        DataGridView1.Rows.Clear()
        TemplateLoad(" and temp_id='" & Replace(temp_id, "'", "''") & "' ")
    End Sub

    ''' <summary>
    ''' Deletes every raport row for the current nss that also matches strWhere, after the user
    ''' confirms with OK. With an empty strWhere, every row for that nss would be deleted.
    ''' </summary>
    Public Sub SiswaData(ByVal strWhere As String)
        Dim result As DialogResult
        Dim MyConnection As OleDbConnection = Nothing
        Try
            ' MsgBox returns a MsgBoxResult, which is stored as a DialogResult and compared
            ' through CInt. Both enums give OK the value 1 and Cancel the value 2, so vbOK and
            ' vbCancel match.
            result = MsgBox("Anda yakin akan hapus isi data template " + cboTemplate.Text + " ?  ", _
             MsgBoxStyle.OkCancel _
             Or MsgBoxStyle.Question _
             , "Hapus Data Siswa")
            Select Case CInt(result)
                Case vbOK
                    MySQL = "delete from raport" & _
                            " where nss=?  " _
                            & strWhere

                    MyConnection = New OleDbConnection(MyconnStr)
                    MyConnection.Open()
                    Cmd = New OleDbCommand(MySQL, MyConnection)
                    Cmd.Parameters.AddWithValue("?", myID)
                    Cmd.ExecuteNonQuery()
                    MyConnection.Close()
                    MessageBox.Show("Isitemplate " + cboTemplate.Text + "  telah dihapus.", _
                       "Informasi penghapusan data ", _
                       MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Once the rows are gone from the table, both grids are emptied so they show
                    ' no deleted data.
                    DataGridView1.Rows.Clear()
                    DataGridView1.Refresh()
                    DataGridView2.Rows.Clear()
                    DataGridView2.Refresh()
                ' Exit Sub inside Try still runs the Finally block; the connection is still
                ' Nothing there, so nothing is closed.
                Case vbCancel
                    Exit Sub
            End Select
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, _
             "Kesalahan dalam menghapus data ", _
             MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()

        End Try
    End Sub

    Private Sub btnRefresh_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.MouseHover
        ' The tooltip text is set again on each hover; the same text replaces itself each time.
        ToolTip1.SetToolTip(btnRefresh, "Refresh Data.")
    End Sub
    Private Sub btnHapus_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHapus.MouseHover
        ToolTip1.SetToolTip(btnHapus, "Hapus data.")
    End Sub

    ''' <summary>
    ''' Both grids are cleared first so rows from the previously chosen template do not remain next
    ''' to the new ones. TemplateLoad only appends rows, and in this class only DataGridView1 is
    ''' refilled.
    ''' </summary>
    Private Sub cboTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTemplate.SelectedIndexChanged
        Dim temp_desc As String
        Dim temp_id As String = ""

        temp_desc = ""
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()

        temp_desc = cboTemplate.Text
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & Replace(temp_desc, "'", "''") & "'   "
        temp_id = CariData(strSQL, "kelompok_kode")
        ' The looked-up code is quoted the same way as the description, so the filter stays a
        ' single string literal.
        TemplateLoad(" and temp_id='" & Replace(temp_id, "'", "''") & "' ")
    End Sub
End Class
