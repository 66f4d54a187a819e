' Loads, saves and deletes staff personal records in rekap_guru_ma for the current nss (myID),
' data year and semester, with DataGridView1 as the editing surface. PersonelLoad reads the
' matching rows into the grid in a fixed 102-field order and tags each row with its recid.
' SimpanDetail writes every grid row back as a new insert in that same order, so the grid's column
' order must match both the SELECT mapping and the INSERT column list. PersonelHapus deletes all
' rows for the same key after asking for confirmation, and both buttons clear the grids before
' reloading because loading only appends rows. PersonalRefresh puts two counts into the labels,
' and a double-click hands a tagged row to FrmDataPTK_Update.
Partial Public Class FrmDataPTK
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Holds the last SQL text built by PersonalRefresh, and only that method uses it.
    ''' </summary>
    Dim mystrSQL As String
    ''' <summary>
    ''' Inserts every DataGridView1 row as a new record and never updates existing ones, so calling
    ''' it twice stores each row twice, each time with a different random suffix in nomorrecord.
    ''' </summary>
    Public Sub SimpanDetail()
        Try
            Dim strSQL, strBaris, strField As String
            Dim x, u As Integer
            Dim myrand As Integer
            Dim rnd As New Random()

            strSQL = ""
            strField = ""
            strBaris = ""
            Dim conn As New OleDb.OleDbConnection(MyconnStr)

            Dim Cm As New OleDb.OleDbCommand


            ' Each row opens its own connection and runs its own insert, with no transaction. If a
            ' row fails, the Catch below ends the whole loop, and rows inserted before it stay in
            ' the table.
            For u = 0 To DataGridView1.Rows.Count - 1
                'membuat field


                MySQL = " insert into rekap_guru_ma (nomorrecord," &
                " nss,  npsn, lembaga_nama, lembaga_status, lembaga_alamat, lembaga_prov, lembaga_kab," &
                 "lembaga_kec, lembaga_kel, lembaga_kdpos, nip, nuptk, nmpeg, noktp,  " &
                 "lolhr, tglhr, kdseks, ibu_kandung, pendidikan, pendidikan_jur, statusguru,  " &
                 "inpassing_status, inspassing_tmt,  statusgolongan,  cpns_tmt, tgupd, " &
                 "statustmt, statusinstansi, status_penugasan,  gaji_pokok,  " &
                 "statustugaspersonal, satminkal_jns, satminkal_npsn, tugasutama, status_keaktifan, " &
        " pendidikmapelutama, pendidikjammapelutama, tugaskependidikan, " &
        " satminkal_jenis, satminkal_jam,  satminkal_lain_jenis," &
        " satminkal_lain_nsm, satminkal_lain_mapel, satminkal_lain_jam, " &
        " sertifikasipeserta, sertifikasistatus,  sertifikasilulustahun, sertifikasimapel, " &
        " sertifikasinrg, sertifikasinrg_nomor,  sertifikasinrg_tahun, " &
        " tpg_status, tpg_mulai, tpg_nilai,  " &
        " tfg_status, tfg_mulai, tfg_nilai, " &
        " penghargaan_status, penghargaan_bidang, penghargaan_tingkat, penghargaan_tahun,  " &
        " kepribadian_status, kepribadian_tahun,  " &
        " managerial_status, managerial_tahun,  " &
        " kewirausahaan_status, kewirausahaan_tahun,  " &
        " supervisi_status, supervisi_tahun,  " &
        " sosial_status, sosial_tahun,  " &
        " personal_alamat, personal_provinsi, personal_kabupaten, personal_kecamatan, personal_kelurahan,  " &
        " personal_kd_pos, personal_jarak, personal_transportasi, personal_hp,  " &
        " rumah_status, agama, s1_prodi, s1_gelar, s1_thn, s2_prodi, s2_gelar, s2_thn, " &
        " s3_prodi, s3_gelar, s3_thn, non_pns_sk, non_pns_tgl, inpassing_no, inpassing_tgl, " &
        " sertifikat_no_peserta, sertifikat_jalur, sertifikat_lulus, sertifikat_no, sertifikat_tanggal, " &
        " lptk_kode, lptk_nama, " &
        " statusdatatahun, statusdatasemester," &
        " createdate," &
        " createby ) values "

                strSQL = "(? "
                Dim nilaiField As New System.Collections.Generic.List(Of String)
                For x = 0 To DataGridView1.ColumnCount - 1
                    ' Column 0 holds nss in PersonelLoad's layout and starts the nomorrecord key.
                    ' The Integer x is compared with the string "0" through implicit conversion.
                    If x = "0" Then
                        strBaris = DataGridView1.Item(x, u).Value
                    End If
                    ' Column 15 holds tglhr in PersonelLoad's layout. Its slashes are stripped and
                    ' the result is appended to the key, so an empty cell here throws on ToString
                    ' and aborts the save.
                    If x = "15" Then
                        strBaris = strBaris + DataGridView1.Item(x, u).Value.ToString.Replace("/", "")
                    End If

                    ' Empty cells are stored as empty strings, not as NULL.
                    If DataGridView1.Item(x, u).Value Is Nothing Then
                        strField = ""
                    Else
                        strField = DataGridView1.Item(x, u).Value
                    End If
                    ' Apostrophes are stored as backticks even though the values go in as
                    ' parameters, so saved text can differ from what was typed.
                    strField = strField.ToString.Replace("'", "`")
                    strSQL = strSQL & ", ? "
                    nilaiField.Add(strField)


                Next
                ' The suffix is drawn from 1000 to 9998, because Random.Next excludes its upper
                ' bound. It keeps two saves of the same nss and birth date apart, but it does not
                ' rule out a repeated key.
                myrand = rnd.Next(1000, 9999)
                ' date() is evaluated by the database engine for createdate, and createby is
                ' always written as an empty string literal rather than a parameter.
                strSQL = strSQL & ", ?, ?, date(), '')"

                strSQL = MySQL & strSQL

                conn = New OleDb.OleDbConnection(MyconnStr)
                conn.Open()
                Cmd = New OleDb.OleDbCommand(strSQL, conn)
                ' OleDb binds "?" placeholders by position and ignores the names, so the
                ' parameters must be added in this order: key, then every grid column, then year
                ' and semester.
                Cmd.Parameters.AddWithValue("@nomorrecord", strBaris & myrand)
                For i As Integer = 0 To nilaiField.Count - 1
                    Cmd.Parameters.AddWithValue("@field" & i, nilaiField(i))
                Next
                ' If() turns a Nothing year or semester into "", so the parameter is never null.
                Cmd.Parameters.AddWithValue("@tahun", If(myPendataanTahun, ""))
                Cmd.Parameters.AddWithValue("@semester", If(myPendataanSemester, ""))
                Cmd.ExecuteNonQuery()
                conn.Close()
            Next

        Catch ex As Exception

            MessageBox.Show("Kesalahan : " + ex.Message, "Kesalahan menyimpan database Personal", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally


        End Try
    End Sub
    Public Sub PersonalRefresh()
        ' Here the values are concatenated into the SQL rather than passed as parameters, so each
        ' one goes through SqlTeks to stay inside its quoted literal.
        mystrSQL = "select  count(*) as nilaiku from rekap_guru_ma  " &
         "WHERE  nss ='" & SqlTeks(myID) & "'  AND   statusdatatahun ='" & SqlTeks(myPendataanTahun) & "'  AND  statusdatasemester='" & SqlTeks(myPendataanSemester) & "' ; "
        Label2.Text = CariData(mystrSQL, "nilaiku")

        ' Adds four count columns of the yearly recap row into one total. A NULL in any of them
        ' makes the sum NULL.
        mystrSQL = "select  (rekaptp_lk+rekaptp_pr+rekaptk_lk+rekaptk_pr) as nilaiku from rekap_personel_ma_tahunan  " &
       "WHERE  rekaptptk_nss ='" & SqlTeks(myID) & "'  AND   rekaptptk_tahun ='" & SqlTeks(myPendataanTahun) & "'  AND  rekaptptk_semester='" & SqlTeks(myPendataanSemester) & "' ; "
        Label1.Text = CariData(mystrSQL, "nilaiku")
        ' When CariData hands back the column name itself, the code treats that as having no value
        ' and shows 0 instead.
        If Label2.Text = "nilaiku" Then Label2.Text = "0"
        If Label1.Text = "nilaiku" Then Label1.Text = "0"
    End Sub
    ''' <summary>
    ''' Turns Nothing into "" and doubles each single quote, so O'Neil becomes O''Neil and stays one
    ''' literal inside '...'.
    ''' </summary>
    Private Shared Function SqlTeks(nilai As Object) As String
        If nilai Is Nothing Then Return ""
        Return nilai.ToString().Replace("'", "''")
    End Function
    Public Sub PersonelLoad()
        Try

            Dim strval As String
            Dim conn As OleDb.OleDbConnection
            Dim r() As String


            conn = New OleDb.OleDbConnection(MyconnStr)

            strval = "0"

            ' The query selects the same nss, year and semester key that PersonalRefresh counts
            ' and PersonelHapus deletes.
            MySQL = "select * from rekap_guru_ma where nss =? " &
             " AND statusdatatahun=? and statusdatasemester=? "
            Cmd = New OleDb.OleDbCommand(MySQL, conn)
            Cmd.Parameters.AddWithValue("@nss", If(myID, ""))
            Cmd.Parameters.AddWithValue("@tahun", If(myPendataanTahun, ""))
            Cmd.Parameters.AddWithValue("@semester", If(myPendataanSemester, ""))
            conn.Open()
            Dr = Cmd.ExecuteReader

            While Dr.Read
                ' ReDim gives 102 elements (indices 0 to 101) in the same order as the field list
                ' in SimpanDetail's INSERT, so a loaded grid can be saved back column for column.
                ReDim r(101)

                ' A NULL column yields DBNull, whose ToString is "", so the grid gets empty text
                ' rather than an exception.
                r(0) = Dr.Item("nss").ToString
                r(1) = Dr.Item("npsn").ToString
                r(2) = Dr.Item("lembaga_nama").ToString
                r(3) = Dr.Item("lembaga_status").ToString
                r(4) = Dr.Item("lembaga_alamat").ToString
                r(5) = Dr.Item("lembaga_prov").ToString
                r(6) = Dr.Item("lembaga_kab").ToString
                r(7) = Dr.Item("lembaga_kec").ToString
                r(8) = Dr.Item("lembaga_kel").ToString
                r(9) = Dr.Item("lembaga_kdpos").ToString
                r(10) = Dr.Item("nip").ToString
                r(11) = Dr.Item("nuptk").ToString
                r(12) = Dr.Item("nmpeg").ToString
                r(13) = Dr.Item("noktp").ToString
                r(14) = Dr.Item("lolhr").ToString
                r(15) = Dr.Item("tglhr").ToString
                r(16) = Dr.Item("kdseks").ToString
                r(17) = Dr.Item("ibu_kandung").ToString
                r(18) = Dr.Item("pendidikan").ToString
                r(19) = Dr.Item("pendidikan_jur").ToString
                r(20) = Dr.Item("statusguru").ToString
                r(21) = Dr.Item("inpassing_status").ToString
                r(22) = Dr.Item("inspassing_tmt").ToString
                r(23) = Dr.Item("statusgolongan").ToString
                r(24) = Dr.Item("cpns_tmt").ToString
                r(25) = Dr.Item("tgupd").ToString
                r(26) = Dr.Item("statustmt").ToString
                r(27) = Dr.Item("statusinstansi").ToString
                r(28) = Dr.Item("status_penugasan").ToString
                r(29) = Dr.Item("gaji_pokok").ToString
                r(30) = Dr.Item("statustugaspersonal").ToString
                r(31) = Dr.Item("satminkal_jns").ToString
                r(32) = Dr.Item("satminkal_npsn").ToString
                r(33) = Dr.Item("tugasutama").ToString
                r(34) = Dr.Item("status_keaktifan").ToString
                r(35) = Dr.Item("pendidikmapelutama").ToString
                r(36) = Dr.Item("pendidikjammapelutama").ToString
                r(37) = Dr.Item("tugaskependidikan").ToString
                r(38) = Dr.Item("satminkal_jenis").ToString
                r(39) = Dr.Item("satminkal_jam").ToString
                r(40) = Dr.Item("satminkal_lain_jenis").ToString
                r(41) = Dr.Item("satminkal_lain_nsm").ToString
                r(42) = Dr.Item("satminkal_lain_mapel").ToString
                r(43) = Dr.Item("satminkal_lain_jam").ToString
                r(44) = Dr.Item("sertifikasipeserta").ToString
                r(45) = Dr.Item("sertifikasistatus").ToString
                r(46) = Dr.Item("sertifikasilulustahun").ToString
                r(47) = Dr.Item("sertifikasimapel").ToString
                r(48) = Dr.Item("sertifikasinrg").ToString
                r(49) = Dr.Item("sertifikasinrg_nomor").ToString
                r(50) = Dr.Item("sertifikasinrg_tahun").ToString
                r(51) = Dr.Item("tpg_status").ToString
                r(52) = Dr.Item("tpg_mulai").ToString
                r(53) = Dr.Item("tpg_nilai").ToString
                r(54) = Dr.Item("tfg_status").ToString
                r(55) = Dr.Item("tfg_mulai").ToString
                r(56) = Dr.Item("tfg_nilai").ToString
                r(57) = Dr.Item("penghargaan_status").ToString
                r(58) = Dr.Item("penghargaan_bidang").ToString
                r(59) = Dr.Item("penghargaan_tingkat").ToString
                r(60) = Dr.Item("penghargaan_tahun").ToString
                r(61) = Dr.Item("kepribadian_status").ToString
                r(62) = Dr.Item("kepribadian_tahun").ToString
                r(63) = Dr.Item("managerial_status").ToString
                r(64) = Dr.Item("managerial_tahun").ToString
                r(65) = Dr.Item("kewirausahaan_status").ToString
                r(66) = Dr.Item("kewirausahaan_tahun").ToString
                r(67) = Dr.Item("supervisi_status").ToString
                r(68) = Dr.Item("supervisi_tahun").ToString
                r(69) = Dr.Item("sosial_status").ToString
                r(70) = Dr.Item("sosial_tahun").ToString
                r(71) = Dr.Item("personal_alamat").ToString
                r(72) = Dr.Item("personal_provinsi").ToString
                r(73) = Dr.Item("personal_kabupaten").ToString
                r(74) = Dr.Item("personal_kecamatan").ToString
                r(75) = Dr.Item("personal_kelurahan").ToString
                r(76) = Dr.Item("personal_kd_pos").ToString
                r(77) = Dr.Item("personal_jarak").ToString
                r(78) = Dr.Item("personal_transportasi").ToString
                r(79) = Dr.Item("personal_hp").ToString
                r(80) = Dr.Item("rumah_status").ToString
                r(81) = Dr.Item("agama").ToString
                r(82) = Dr.Item("s1_prodi").ToString.ToString
                r(83) = Dr.Item("s1_gelar").ToString
                r(84) = Dr.Item("s1_thn").ToString
                r(85) = Dr.Item("s2_prodi").ToString
                r(86) = Dr.Item("s2_gelar").ToString
                r(87) = Dr.Item("s2_thn").ToString.ToString
                r(88) = Dr.Item("s3_prodi").ToString
                r(89) = Dr.Item("s3_gelar").ToString
                r(90) = Dr.Item("s3_thn").ToString
                r(91) = Dr.Item("non_pns_sk").ToString
                r(92) = Dr.Item("non_pns_tgl").ToString
                r(93) = Dr.Item("inpassing_no").ToString
                r(94) = Dr.Item("inpassing_tgl").ToString
                r(95) = Dr.Item("sertifikat_no_peserta").ToString
                r(96) = Dr.Item("sertifikat_jalur").ToString
                r(97) = Dr.Item("sertifikat_lulus").ToString
                r(98) = Dr.Item("sertifikat_no").ToString
                r(99) = Dr.Item("sertifikat_tanggal").ToString
                r(100) = Dr.Item("lptk_kode").ToString
                r(101) = Dr.Item("lptk_nama").ToString

                ' Rows.Add returns the new row's index, which is used here to set its Tag. Only
                ' rows loaded this way carry a recid, and the double-click handler ignores rows
                ' without one.
                DataGridView1.Rows(DataGridView1.Rows.Add(r)).Tag = Dr.Item("recid") ' the row FrmDataPTK_Update edits

            End While

            conn.Close()

        Catch ex As Exception

            MessageBox.Show("Kesalahan : " + ex.Message, "Kesalahan dalam menghitung rekap data Personal", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally


        End Try
    End Sub
    Public Sub PersonelHapus()

        Try
            Dim response As DialogResult
            Dim myCommand As DialogResult
            Dim conn As OleDb.OleDbConnection
            ' MsgBox returns MsgBoxResult, which is stored as a DialogResult. This works because
            ' Ok and Cancel have the same numeric values in both enums.
            response = MsgBox("Anda yakin akan hapus data semester " & myPendataanSemester & "   tahun='" & myPendataanTahun & "  ", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Hapus Data Personal")


            myCommand = response
            Select Case myCommand
                Case DialogResult.OK

                    conn = New OleDb.OleDbConnection(MyconnStr)

                    ' Removes every row for this nss, year and semester in one statement, not just
                    ' the rows shown in the grid.
                    MySQL = "delete from rekap_guru_ma where nss=?" &
                        " and statusdatatahun=? and statusdatasemester=? "

                    conn = New OleDb.OleDbConnection(MyconnStr)
                    conn.Open()
                    Cmd = New OleDb.OleDbCommand(MySQL, conn)
                    Cmd.Parameters.AddWithValue("@nss", If(myID, ""))
                    Cmd.Parameters.AddWithValue("@tahun", If(myPendataanTahun, ""))
                    Cmd.Parameters.AddWithValue("@semester", If(myPendataanSemester, ""))
                    Cmd.ExecuteNonQuery()
                    conn.Close()

                    MessageBox.Show("Data Personal telah dihapus.", "Informasi penghapusan data Personal", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Case DialogResult.Cancel

            End Select

        Catch ex As Exception

            MessageBox.Show("Kesalahan : " + ex.Message, "Kesalahan dalam menghapus data Personal", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally


        End Try
    End Sub


    ''' <summary>
    ''' The grids are reloaded even when the deletion is cancelled. Clearing first matters because
    ''' PersonelLoad only appends, and skipping it would show duplicate rows.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        PersonelHapus()
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()
        PersonelLoad()
        refreshJumlah()

    End Sub

    ''' <summary>
    ''' Reloads from the database and discards any unsaved edits in both grids.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ProgressBar1.Value = 0
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()
        PersonelLoad()
        refreshJumlah()

    End Sub

    ''' <summary>
    ''' Opens a stored personal (a row that Refresh listed) in FrmDataPTK_Update.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A negative RowIndex means a header click. A row with no Tag did not come from
        ' PersonelLoad and has no record to edit.
        If e.RowIndex < 0 OrElse DataGridView1.Rows(e.RowIndex).Tag Is Nothing Then Exit Sub
        ' MyRecId is set before the edit form is created, so that form can read which record it is
        ' editing.
        MyRecId = DataGridView1.Rows(e.RowIndex).Tag
        Dim f As New FrmDataPTK_Update
        f.MdiParent = MdiParent
        f.Show()
        ' Isi runs after Show and receives the row's cells, in the same 102-column order
        ' PersonelLoad used.
        f.Isi(DataGridView1.Rows(e.RowIndex).Cells)
    End Sub

End Class
