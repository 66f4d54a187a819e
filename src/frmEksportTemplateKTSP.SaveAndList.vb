' Saves the rows of a student report grid into the raport_ktsp table, and lists, reloads or
' deletes the rows stored for one template. Every query is limited to the school id held in myID
' (nss). Each handler first turns the template description in cboTemplate into a kelompok_kode
' through mst_r_template, and uses that code as temp_id. SimpanDetail takes its header values from
' the form-level fields temp_id through tahun and reports success through simpanOk. TemplateLoad
' rebuilds DataGridView1 in the same column order that the insert uses.
Imports System.Data.OleDb

Partial Public Class frmEksportTemplateKTSP
    Inherits System.Windows.Forms.Form

    Friend WithEvents cboTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents btnSimpan As System.Windows.Forms.Button
    Friend WithEvents txtFileSiswa As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

    Dim strSQL As String
    Public Cmd As OleDbCommand
    ''' <summary>
    ''' Header values written into the first nine columns of every inserted row. A blank tahun is
    ''' written as '0'.
    ''' </summary>
    Dim temp_id, npsn, nama_sekolah, kurikulum, tingkat, jurusan, rombel, semester, tahun As String
    ''' <summary>
    ''' Set to True only at the end of a SimpanDetail run that inserted every row. btnSimpan_Click
    ''' uses it to decide whether to reload.
    ''' </summary>
    Dim simpanOk As Boolean = False

    Private Sub btnSimpan_Click(sender As System.Object, e As System.EventArgs) Handles btnSimpan.Click
        Dim Ide As String = ""
        Dim Nama As String = ""
        ' Saves first, then reloads, so the grid shows what is stored for the template rather than
        ' what was typed. After a failed save the typed rows stay in the grid.
        SimpanDetail()
        If Not simpanOk Then Exit Sub

        txtFileSiswa.Text = ""
        Nama = cboTemplate.Text
        ' The template description is mapped to its kelompok_kode, which raport_ktsp stores as
        ' temp_id. Top 1 picks a single code when several templates share a description.
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & Replace(Nama, "'", "''") & "'   "
        Ide = CariData(strSQL, "kelompok_kode")
        TemplateLoad(" and temp_id='" & Replace(Ide, "'", "''") & "' ")

        ' Disabled after a successful save, which keeps a second click from inserting the same
        ' rows again. This overrides the button state that SimpanDetail set.
        btnSimpan.Enabled = False
    End Sub

    Sub SimpanDetail()
        ' Reset first, so any exception below leaves it False.
        simpanOk = False
        Try
            Dim Komando As OleDbCommand
            Dim NmaFil, ListedNilai, ket As String
            Dim rnd As Random
            Dim Ide, zz As Integer

            Dim Conn As New OleDbConnection(MyconnStr)

            ListedNilai = ""
            NmaFil = ""
            ket = ""
            Komando = New OleDbCommand
            rnd = New Random
            ' ket is the quoted header part of VALUES and is shared by every row. It holds nine
            ' values, each with single quotes doubled, so a rombel of A'1 becomes 'A''1'.
            ket = "'" & Replace(temp_id, "'", "''") & "', '" & Replace(npsn, "'", "''") & "', '" & Replace(nama_sekolah, "'", "''") & "', '" & Replace(kurikulum, "'", "''") & "', '" & Replace(tingkat, "'", "''") & "', '" & Replace(jurusan, "'", "''") & "', '" & Replace(rombel, "'", "''") & "', '" & Replace(semester, "'", "''") & "', '" & If(tahun = "", "0", Replace(tahun, "'", "''")) & "' "
            ' One INSERT per grid row. The insert names 79 columns: 9 from ket, one per grid
            ' column, then createdate, createby and nss. DataGridView1 must therefore have exactly
            ' 67 columns, in the order norut through statussiswa, or the statement fails.
            For Ide = 0 To DataGridView1.Rows.Count - 1

                '' proses insert  data murid
                MySQL = " insert into raport_ktsp (temp_id, npsn, nama_sekolah, kurikulum,  tingkat, jurusan, rombel, semester, tahun, norut, nisn, nama_siswa,  " & _
                        " mp1_kkm, mp1_pa, mp1_pp, mp2_kkm, mp2_pa, mp2_pp,  " & _
                        " mp3_kkm, mp3_pa, mp3_pp, mp4_kkm, mp4_pa, mp4_pp,  " & _
                        " mp5_kkm, mp5_pa, mp5_pp, mp6_kkm, mp6_pa, mp6_pp,  " & _
                        " mp7_kkm, mp7_pa, mp7_pp, mp8_kkm, mp8_pa, mp8_pp, " & _
                        " mp9_kkm, mp9_pa, mp9_pp, mp10_kkm, mp10_pa, mp10_pp,  " & _
                        " mp11_kkm, mp11_pa, mp11_pp, mp12_kkm, mp12_pa, mp12_pp, mp13_kkm, mp13_pa, mp13_pp,  " & _
                        " mpil1_kkm, mpil1_pa, mpil1_pp,  " & _
                        " mpil2_kkm, mpil2_pa, mpil2_pp,  " & _
                        " mul1_kkm, mul1_pa, mul1_pp,  " & _
                        " mul2_kkm, mul2_pa, mul2_pp,  " & _
                        " ek1_k, ek1_n, ek1_d, ek2_k, ek2_n, ek2_d, ek3_k, ek3_n, ek3_d, ab_s, ab_i, ab_a, statussiswa, createdate, createby, nss) " & _
                        "values "

                ' Removes every " : " sequence from the header part, including any inside a header
                ' value.
                ListedNilai = "( " & ket.Replace(" : ", "")
                For zz = 0 To DataGridView1.ColumnCount - 1
                    ' A cell with no value becomes an empty string and then '0' below.
                    If DataGridView1(zz, Ide).Value Is Nothing Then
                        NmaFil = ""
                    Else
                        NmaFil = DataGridView1(zz, Ide).Value
                    End If
                    NmaFil = NmaFil.Replace("'", "''")
                    ' A blank cell is stored as '0'. For example, an empty ab_s cell is stored as 0.
                    If NmaFil = "" Then NmaFil = "0"
                    ListedNilai = ListedNilai & ", '" & NmaFil & "' "
                Next

                '' proses menambakan tanggal
                ListedNilai = ListedNilai & ", date(), '" & Replace(myID, "'", "''") & "', '" & Replace(myID, "'", "''") & "')"

                ListedNilai = MySQL & ListedNilai
                ' Each row gets its own connection and no transaction. If one insert throws, the
                ' rows before it stay stored, the Catch shows the error and simpanOk stays False.
                Conn = New OleDbConnection(MyconnStr)
                Try
                    Conn.Open()
                    ListedNilai = ListedNilai.Replace("(,", "(")
                    Cmd = New OleDbCommand(ListedNilai, Conn)
                    Cmd.ExecuteNonQuery()
                Finally
                    Conn.Close()
                End Try
            Next

            ' Button state after the loop: enabled when only DataGridView1 has rows, and disabled
            ' whenever DataGridView2 has any. With both grids empty the button is left as it was.
            If (DataGridView1.RowCount > 0) And (DataGridView2.RowCount = 0) Then
                btnSimpan.Enabled = True
            End If

            If (DataGridView2.RowCount > 0) Then
                btnSimpan.Enabled = False
            End If

            ' Reached only when every row was inserted. An empty grid also counts as a successful
            ' save.
            simpanOk = True
            MessageBox.Show("Hasil Eksport berhasil disimpan.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView1 from raport_ktsp for the current nss plus strWhere, which callers
    ''' pass as an " and temp_id=..." clause appended verbatim. Both grids are cleared first. On an
    ''' error the grid stays empty or holds only the rows read before the failure, and the error is
    ''' shown rather than raised.
    ''' </summary>
    Sub TemplateLoad(strWhere As String)
        Try
            Dim Konek As OleDbConnection
            Dim read As OleDbDataReader
            Dim ListTmp As String
            Dim Bariz() As String

            DataGridView1.Rows.Clear()
            DataGridView2.Rows.Clear()


            DataGridView1.Refresh()
            DataGridView2.Refresh()

            Konek = New OleDbConnection(MyconnStr)
            ListTmp = "0"
            MySQL = " select npsn, nama_sekolah, norut, kurikulum,tingkat, jurusan, rombel, semester, tahun, norut,  " & _
                    " nisn, nama_siswa,  " & _
                    " mp1_kkm, mp1_pa, mp1_pp, mp2_kkm, mp2_pa, mp2_pp,  " & _
                    " mp3_kkm, mp3_pa, mp3_pp, mp4_kkm, mp4_pa, mp4_pp,  " & _
                    " mp5_kkm, mp5_pa, mp5_pp, mp6_kkm, mp6_pa, mp6_pp,  " & _
                    " mp7_kkm, mp7_pa, mp7_pp, mp8_kkm, mp8_pa, mp8_pp, " & _
                    " mp9_kkm, mp9_pa, mp9_pp, mp10_kkm, mp10_pa, mp10_pp,  " & _
                    " mp11_kkm, mp11_pa, mp11_pp, mp12_kkm, mp12_pa, mp12_pp, mp13_kkm, mp13_pa, mp13_pp,  " & _
                    " mpil1_kkm, mpil1_pa, mpil1_pp,  " & _
                    " mpil2_kkm, mpil2_pa, mpil2_pp,  " & _
                    " mul1_kkm, mul1_pa, mul1_pp,  " & _
                    " mul2_kkm, mul2_pa, mul2_pp,  " & _
                    " ek1_k, ek1_n, ek1_d, ek2_k, ek2_n, ek2_d, ek3_k, ek3_n, ek3_d, ab_s, ab_i, ab_a, statussiswa  " & _
                    " from raport_ktsp " & _
                    " where  " & _
                    " nss='" & Replace(myID, "'", "''") & "' " & strWhere

            Cmd = New OleDbCommand(MySQL, Konek)
            ' Create Data Reader
            Konek.Open()
            Try
            ' Query Database
            read = Cmd.ExecuteReader

            ' Get All Row
            While read.Read
                ' Cell order must match the grid's columns and the insert in SimpanDetail,
                ' starting at norut. The header columns the query also selects are not put into
                ' the grid.
                Bariz = {read("norut"), read("nisn"), read("nama_siswa"), _
                         read("mp1_kkm"), read("mp1_pa"), read("mp1_pp"), read("mp2_kkm"), read("mp2_pa"), read("mp2_pp"), _
                         read("mp3_kkm"), read("mp3_pa"), read("mp3_pp"), read("mp4_kkm"), read("mp4_pa"), read("mp4_pp"), _
                         read("mp5_kkm"), read("mp5_pa"), read("mp5_pp"), read("mp6_kkm"), read("mp6_pa"), read("mp6_pp"), _
                         read("mp7_kkm"), read("mp7_pa"), read("mp7_pp"), read("mp8_kkm"), read("mp8_pa"), read("mp8_pp"), _
                         read("mp9_kkm"), read("mp9_pa"), read("mp9_pp"), read("mp10_kkm"), read("mp10_pa"), read("mp10_pp"), _
                         read("mp11_kkm"), read("mp11_pa"), read("mp11_pp"), read("mp12_kkm"), read("mp12_pa"), read("mp12_pp"), _
                         read("mp13_kkm"), read("mp13_pa"), read("mp13_pp"), read("mpil1_kkm"), read("mpil1_pa"), read("mpil1_pp"), _
                         read("mpil2_kkm"), read("mpil2_pa"), read("mpil2_pp"), _
                         read("mul1_kkm"), read("mul1_pa"), read("mul1_pp"), read("mul2_kkm"), read("mul2_pa"), read("mul2_pp"), _
                         read("ek1_k"), read("ek1_n"), read("ek1_d"), read("ek2_k"), read("ek2_n"), read("ek2_d"), read("ek3_k"), read("ek3_n"), read("ek3_d"), _
                         read("ab_s"), read("ab_i"), read("ab_a"), read("statussiswa")}
                With DataGridView1
                    .Rows.Add(Bariz)
                End With
            End While
            Finally
                ' read is Nothing when ExecuteReader itself threw, hence the check before closing.
                If read IsNot Nothing Then read.Close()
                Konek.Close()
            End Try


        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menampilkan data template", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Reloads from the database, which drops any unsaved edits in the grid.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        Dim Ide As String = ""
        Dim Nama As String = ""
        Nama = cboTemplate.Text
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & Replace(Nama, "'", "''") & "'   "
        Ide = CariData(strSQL, "kelompok_kode")
        TemplateLoad(" and temp_id='" & Replace(Ide, "'", "''") & "' ")
    End Sub

    Private Sub btnHapus_Click(sender As System.Object, e As System.EventArgs) Handles btnHapus.Click
        Dim Ide As String = ""
        Dim Nama As String = ""
        Nama = cboTemplate.Text
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & Replace(Nama, "'", "''") & "'   "
        Ide = CariData(strSQL, "kelompok_kode")
        ' The grid is reloaded whether or not the delete was confirmed, so after a cancel it shows
        ' the stored rows again.
        HapusData(Ide)
        TemplateLoad(" and temp_id='" & Replace(Ide, "'", "''") & "' ")

    End Sub

    ''' <summary>
    ''' Asks for confirmation and deletes only on OK. Cancel does nothing. Any failure is shown in a
    ''' message box and not raised to the caller.
    ''' </summary>
    Sub HapusData(Ide As String)
        Try
            Dim respon As DialogResult
            Dim Konek As OleDbConnection

            respon = MsgBox("Anda yakin akan hapus Template ?  ", MsgBoxStyle.Question + _
                MsgBoxStyle.OkCancel, "Hapus Data Template")
            Select Case respon
                Case DialogResult.OK
                    Konek = New OleDbConnection(MyconnStr)
                    ' Like the load, the delete is limited to this school's rows (nss) for the template.
                    MySQL = " delete FROM raport_ktsp  where nss=? and temp_id='" & Replace(Ide, "'", "''") & "'   "
                    Konek = New OleDbConnection(MyconnStr)
                    Konek.Open()
                    Cmd = New OleDbCommand(MySQL, Konek)
                    ' OleDb parameters bind by position, so this single value fills the nss=?
                    ' placeholder. temp_id is inlined into the SQL with its quotes doubled.
                    Cmd.Parameters.AddWithValue("?", myID)
                    Cmd.ExecuteNonQuery()
                    Konek.Close()
                    MessageBox.Show("Data Template telah dihapus.", "Informasi penghapusan Data Template", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case Else

            End Select

        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menghapus Template", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Changing the selected template shows its stored rows, replacing whatever was in the grid.
    ''' </summary>
    Private Sub cboTemplate_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboTemplate.SelectedIndexChanged
        Dim Ide As String = ""
        Dim Nama As String = ""
        Nama = cboTemplate.Text
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & Replace(Nama, "'", "''") & "'   "
        Ide = CariData(strSQL, "kelompok_kode")
        TemplateLoad(" and temp_id='" & Replace(Ide, "'", "''") & "' ")

    End Sub

End Class
