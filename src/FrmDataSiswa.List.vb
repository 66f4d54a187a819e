' Lists one school's student records for the selected data year and semester in DataGridView1,
' shows two student counts, lets the user choose an Excel file, open a row for editing and delete
' the period's records. Every query is filtered by the same three values, myID, myPendataanTahun
' and myPendataanSemester, and opens its connection from MyconnStr. A refresh clears the grids and
' then runs SiswaLoad and SiswareFresh in that order. SiswaLoad stores each row's recid in its
' Tag, and the double-click handler reads it back into MyRecId. The double-click handler also
' reads cells by position, so it depends on SiswaLoad's column order.
Imports System.Data.OleDb
Imports System.AppDomain
Partial Public Class FrmDataSiswa
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Holds whichever scalar query SiswareFresh is about to run.
    ''' </summary>
    Dim mystrSQL As String

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InsertDetail()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' ---Initialize the control values ---

        ProgressBar1.Value = 0

        ' Both grids are cleared first because SiswaLoad only appends rows, so a second refresh
        ' would otherwise duplicate every student.
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()

        SiswaLoad()
        SiswareFresh()

    End Sub

    'Memuat ulang daftar dan jumlah siswa, seperti tombol Refresh
    Public Sub RefreshGrid()
        Button1_Click(Button1, EventArgs.Empty)
    End Sub

    'Memilih file Excel yang akan diupload
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only .xlsx and .xls files are offered, and Button4 is enabled only after a file is
        ' actually chosen.
        OpenFileDialog1.Filter = "Excel > 2007 (*.xlsx)|*.xlsx| Excel < 2007 Files (*.xls)|*.xls"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = OpenFileDialog1.FileName
            Button4.Enabled = True
        End If
    End Sub

    'Membuka form update untuk siswa yang diklik dua kali, dengan isian dari baris itu
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click on the column header gives RowIndex -1, which has no data row.
        If e.RowIndex < 0 Then Exit Sub
        Dim baris As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        ' The Tag holds the recid that SiswaLoad stored for this row.
        MyRecId = baris.Tag
        Dim f As FrmDataSiswa_Update = FrmDataSiswa_Update
        f.Show()
        ' Kolom grid untuk tiap kotak, urut seperti daftar SET pada Simpan (bsm_no tidak ada di grid)
        Dim kotak() As Control = {f.NssTextBox, f.Lembaga_namaTextBox, f.Lembaga_statusTextBox, f.Lembaga_alamatTextBox, f.Lembaga_provTextBox, f.Lembaga_kabTextBox, f.Lembaga_kecTextBox, f.Nis_lokalTextBox, f.Nis_nasionalTextBox, f.Nama_lengkapTextBox, f.Lahir_tempatTextBox, f.Lahir_tanggalTextBox, f.Jenis_kelaminTextBox, f.Status_aktif_tingkatTextBox, f.Status_aktif_jurusanTextBox, f.Status_aktifTextBox, f.Sekolah_asalTextBox, f.AlamatTextBox, f.PropinsiTextBox, f.KabupatenTextBox, f.KecamatanTextBox,
            f.Tuna_runguTextBox, f.Tuna_netraTextBox, f.Tuna_daksaTextBox, f.Tuna_grahitaTextBox, f.Tuna_larasTextBox, f.Lamban_belajarTextBox, f.Sulit_belajarTextBox, f.Gangguan_komunikasiTextBox, f.Bakat_luar_biasaTextBox, f.No_kkTextBox, f.Ayah_namaTextBox, f.Ayah_pendidikanTextBox, f.Ayah_pekerjaanTextBox, f.Ibu_namaTextBox, f.Ibu_pendidikanTextBox, f.Ibu_pekerjaanTextBox, f.Penghasilan_ortuTextBox, f.BsmTextBox, f.Bsm_alasanTextBox, f.No_kpsTextBox, f.No_kphTextBox, f.Bsm_periodeTextBox}
        ' Each entry is a position in SiswaLoad's row array, paired by index with kotak. For
        ' example, kotak(9) is Nama_lengkapTextBox, kolom(9) is 13, and row(13) is nama_lengkap.
        ' Both arrays hold 43 entries and must grow or shrink together, or the loop below reads
        ' past the end of kolom.
        Dim kolom() As Integer = {0, 2, 3, 4, 5, 6, 7, 10, 11, 13, 14, 15, 16, 17, 18, 22, 23, 31, 32, 33, 34, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 51, 52, 53, 55, 56, 57, 61, 62, 58, 59, 63}
        For k As Integer = 0 To kotak.Length - 1
            kotak(k).Text = baris.Cells(kolom(k)).Value
        Next
    End Sub

    Sub SiswareFresh()

        'Rekap Siswa Input
        mystrSQL = "select  count(*) as nilaiku from rekap_siswa_ma  WHERE  nss =?  AND   statusdata_tahun =?  AND  statusdata_semester=? ; "
        ' Label7 shows how many student rows exist for this school and period.
        Label7.Text = AmbilNilaiku(mystrSQL)

        'Rekap Siswa total
        mystrSQL = "select  ( rekap_siswasaatini_11_lk + rekap_siswasaatini_11_pr + rekap_siswasaatini_12_lk + rekap_siswasaatini_12_pr +  rekap_siswasaatini_lk+rekap_siswasaatini_pr) as nilaiku from rekap_siswa_ma_tahunan  WHERE  rekap_nss =?  AND   rekap_tahun =?  AND  rekap_semester=? ; "
        ' Label5 shows the total from the yearly recap, which is the sum of six boy/girl columns.
        ' In SQL, a NULL in any one of them makes the whole sum NULL.
        Label5.Text = AmbilNilaiku(mystrSQL)

        ' AmbilNilaiku returns the text "nilaiku" when no row matches, the value is NULL or the
        ' query fails, so these lines show 0 instead.
        If Label7.Text = "nilaiku" Then Label7.Text = "0"
        If Label5.Text = "nilaiku" Then Label5.Text = "0"

    End Sub

    Private Function AmbilNilaiku(ByVal sql As String) As String
        Try
            Using conn As New OleDbConnection(MyconnStr)
                Using command As New OleDbCommand(sql, conn)
                    ' OleDb binds the ? placeholders by position, not by name. The parameters are
                    ' added as nss, year, semester because both queries in SiswareFresh list their
                    ' conditions in that order.
                    command.Parameters.AddWithValue("@nss", myID)
                    command.Parameters.AddWithValue("@tahun", myPendataanTahun)
                    command.Parameters.AddWithValue("@semester", myPendataanSemester)
                    conn.Open()
                    Dim hasil As Object = command.ExecuteScalar()
                    ' ExecuteScalar gives Nothing when no row matches and DBNull when the column
                    ' value is NULL. Both cases map to the same "nilaiku" result.
                    If hasil Is Nothing OrElse IsDBNull(hasil) Then Return "nilaiku"
                    Return hasil.ToString()
                End Using
            End Using
        Catch ex As Exception
            Return "nilaiku"
        End Try
    End Function

    Sub SiswaLoad()
        Try
            Dim tconn As New OleDbConnection(MyconnStr)
            Dim totalsiswa As String = "0"

            ' The placeholders here are in the order year, semester, nss, so the parameters below
            ' are added in that same order.
            MySQL = "select * from rekap_siswa_ma where statusdata_tahun=? and statusdata_semester=? and nss=? "

            Cmd = New OleDbCommand(MySQL, tconn)
            Cmd.Parameters.AddWithValue("@statusdata_tahun", myPendataanTahun)
            Cmd.Parameters.AddWithValue("@statusdata_semester", myPendataanSemester)
            Cmd.Parameters.AddWithValue("@nss", myID)
            tconn.Open()
            Dr = Cmd.ExecuteReader

            Do While Dr.Read()
                ' Each array position becomes the grid column with the same index. The
                ' double-click handler's kolom table refers to these positions, so inserting or
                ' reordering a field here shifts every mapping after it.
                Dim row As String() = New String() {Dr("nss"), Dr("npsn"), Dr("lembaga_nama"), Dr("lembaga_status"), Dr("lembaga_alamat"), Dr("lembaga_prov"), Dr("lembaga_kab"), Dr("lembaga_kec"), Dr("lembaga_kel"), Dr("lembaga_kdpos"), Dr("nis_lokal"), Dr("nis_nasional"), Dr("nik"), Dr("nama_lengkap"), Dr("lahir_tempat"), Dr("lahir_tanggal"), Dr("jenis_kelamin"), Dr("status_aktif_tingkat"), Dr("status_aktif_jurusan"), Dr("kelas_paralel"), Dr("no_absen"), Dr("rangking"), Dr("status_aktif"), Dr("sekolah_asal"), Dr("hobi"), Dr("citacita"), Dr("saudara_jumlah"), Dr("asal_jenis"), Dr("asal_status"), Dr("asal_kabupaten"), Dr("asal_skhun"), Dr("alamat"), Dr("propinsi"), Dr("kabupaten"), Dr("kecamatan"), Dr("kelurahan"), Dr("kdpos"), Dr("jarak_rumah"), Dr("transportasi"), Dr("tuna_rungu"), Dr("tuna_netra"), Dr("tuna_daksa"), Dr("tuna_grahita"), Dr("tuna_laras"), Dr("lamban_belajar"), Dr("sulit_belajar"), Dr("gangguan_komunikasi"), Dr("bakat_luar_biasa"), Dr("no_kk"), Dr("ayah_nama"), Dr("ayah_nik"), Dr("ayah_pendidikan"), Dr("ayah_pekerjaan"), Dr("ibu_nama"), Dr("ibu_nik"), Dr("ibu_pendidikan"), Dr("ibu_pekerjaan"), Dr("penghasilan_ortu"), Dr("no_kps"), Dr("no_kph"), Dr("no_kip"), Dr("bsm"), Dr("bsm_alasan"), Dr("bsm_periode"), Dr("prestasi_bidang"), Dr("prestasi_tingkat"), Dr("prestasi_peringkat"), Dr("prestasi_tahun"), Dr("beasiswa_status"), Dr("beasiswa_sumber"), Dr("beasiswa_jenis"), Dr("beasiswa_waktu"), Dr("beasiswa_besar"), Dr("agama"), Dr("walikelas"), Dr("sebelum_npsn"), Dr("sebelum_npsp"), Dr("sebelum_seri"), Dr("sebelum_nilai"), Dr("sebelum_lulus"), Dr("wali_nama"), Dr("wali_tahun"), Dr("wali_nik"), Dr("wali_pendidikan"), Dr("wali_pekerjaan"), Dr("wali_penghasilan"), Dr("tinggal_status"), Dr("bhs_pilih")}
                ' Rows.Add returns the new row's index, which is used at once to store recid in
                ' that row's Tag for later edits.
                DataGridView1.Rows(DataGridView1.Rows.Add(row)).Tag = Dr("recid")


            Loop
            tconn.Close()

        Catch ex As Exception
            ' Any read or conversion error stops the load and leaves the rows added so far in the
            ' grid.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menampilkan data siswa", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The grid is cleared and reloaded here whether the user confirmed the delete or cancelled
        ' it.
        SiswaHapus()
        DataGridView1.Rows.Clear()
        SiswaLoad()
        SiswareFresh()
    End Sub

    Sub SiswaHapus()
        Try
            Dim Response As DialogResult
            Response = MsgBox("Anda yakin akan hapus data siswa Tahun Pelajaran  " & myPendataanTahun & " semester " & myPendataanSemester, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Hapus Data siswa : " & myPendataanTahun & " semester " & myPendataanSemester)
            Select Case Response
                Case DialogResult.OK
                    'user choose OK

                    Dim connectionManager As New OleDbConnection(MyconnStr)
                    ' Removes every student row for this school, year and semester at once, not
                    ' only the selected row.
                    MySQL = "delete from rekap_siswa_ma where statusdata_tahun=? and statusdata_semester=? and nss=?"

                    Dim myConnection As OleDbConnection = New OleDb.OleDbConnection(MyconnStr)
                    ' A newly created connection is always closed, so this check always takes the
                    ' Else branch and opens it.
                    If myConnection.State = ConnectionState.Open Then

                        myConnection.Close()
                    Else
                        myConnection.Open()
                    End If

                    Cmd = New OleDbCommand(MySQL, myConnection)
                    Cmd.Parameters.AddWithValue("@statusdata_tahun", myPendataanTahun)
                    Cmd.Parameters.AddWithValue("@statusdata_semester", myPendataanSemester)
                    Cmd.Parameters.AddWithValue("@nss", myID)
                    Cmd.ExecuteNonQuery()
                    myConnection.Close()

                    ' The grid and counts are reloaded straight after the delete, before the
                    ' success message is shown.
                    RefreshGrid()
                    Label8.Text = "   "


                    MessageBox.Show("Berhasil menghapus data siswa", "Informasi penghapusan data", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Case Else
                    'user choose Cancel


            End Select
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Informasi penghapusan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    Private Sub SplitContainer1_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Paint
        ' Label3 is hidden again every time the split container repaints.
        Me.Label3.Visible = False
    End Sub

End Class
