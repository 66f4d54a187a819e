' Edits one student record of the rekap_siswa_ma table. The form's boxes supply 44 column values,
' and Button1 writes them back with one UPDATE on the row whose recid equals MyRecId. On load the
' form attaches autocomplete suggestion lists to the coded fields, some fixed in code and some
' read from master tables, and fills the province list. The province selection drives the
' kabupaten list, and the kabupaten selection drives the kecamatan list. KeyPress handlers drop
' keystrokes outside each field's digit range, and several TextChanged handlers cut a coded field
' to its first character, so a chosen suggestion such as "1 Ya" is kept as "1". Button1 checks the
' coded fields before touching the database and stops at the first bad one, while Button2 closes
' the form and asks FrmDataSiswa to reload its grid.
Imports System.Data.OleDb

Public Class FrmDataSiswa_Update

    ''' <summary>
    ''' Connection used by the master-table lookups that run during Load; each adapter opens it for
    ''' its Fill and closes it again. Button1 replaces this field with a fresh connection, so after
    ''' a save the field refers to that new connection, which has already been closed.
    ''' </summary>
    Dim myConn As New OleDbConnection(MyconnStr)

    ''' <summary>
    ''' Close button. The form is closed first and RefreshGrid on FrmDataSiswa is called afterwards;
    ''' Close does not end this handler, so the refresh call still runs.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

        FrmDataSiswa.RefreshGrid()
    End Sub

    ''' <summary>
    ''' Save button. Validation is one If/ElseIf chain, so only the first failing field is reported
    ''' and focused, and nothing is written until every checked field passes. Each test joins
    ''' &lt;&gt; comparisons with And, which means the text matches none of the allowed strings: "5"
    ''' or an empty box fails the jurusan test, while "3" passes. The checks compare whole strings,
    ''' which is why the one-character cuts in the TextChanged handlers matter.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If (Me.Status_aktif_jurusanTextBox.Text.ToString <> "0" And Me.Status_aktif_jurusanTextBox.Text.ToString <> "1" And Me.Status_aktif_jurusanTextBox.Text.ToString <> "2" And Me.Status_aktif_jurusanTextBox.Text.ToString <> "3" And Me.Status_aktif_jurusanTextBox.Text.ToString <> "4") Then
            ' Jurusan must be exactly one of 0 to 4, the same range its KeyPress handler lets
            ' through.
            MsgBox("Anda belum menentukan Jurusan dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0, 1, 2, 3 ATAU 4 !")
            Me.Status_aktif_jurusanTextBox.Focus()
            Exit Sub
        ElseIf (Me.Sekolah_asalTextBox.Text.ToString <> "1" And Me.Sekolah_asalTextBox.Text.ToString <> "2" And Me.Sekolah_asalTextBox.Text.ToString <> "3" And Me.Sekolah_asalTextBox.Text.ToString <> "4" And _
                   Me.Sekolah_asalTextBox.Text.ToString <> "5" And Me.Sekolah_asalTextBox.Text.ToString <> "6" And Me.Sekolah_asalTextBox.Text.ToString <> "7" And Me.Sekolah_asalTextBox.Text.ToString <> "8") Then
            ' Asal sekolah accepts 1 to 8; unlike the yes/no flags below, 0 is not allowed here.
            MsgBox("Anda belum mengisi Asal Sekolah dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 1 sampai 8 !")
            Me.Sekolah_asalTextBox.Focus()
            Exit Sub
        ElseIf (Me.Tuna_daksaTextBox.Text.ToString <> "0" And Me.Tuna_daksaTextBox.Text.ToString <> "1") Then
            MsgBox("Anda belum mengisi dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0 untuk TIDAK dan 1 untuk YA ")
            Me.Tuna_daksaTextBox.Focus()
            Exit Sub
        ElseIf (Me.Tuna_grahitaTextBox.Text.ToString <> "0" And Me.Tuna_grahitaTextBox.Text.ToString <> "1") Then
            MsgBox("Anda belum mengisi dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0 untuk TIDAK dan 1 untuk YA ")
            Me.Tuna_grahitaTextBox.Focus()
            Exit Sub
        ElseIf (Me.Tuna_larasTextBox.Text.ToString <> "0" And Me.Tuna_larasTextBox.Text.ToString <> "1") Then
            MsgBox("Anda belum mengisi dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0 untuk TIDAK dan 1 untuk YA ")
            Me.Tuna_larasTextBox.Focus()
            Exit Sub
        ElseIf (Me.Tuna_netraTextBox.Text.ToString <> "0" And Me.Tuna_netraTextBox.Text.ToString <> "1") Then
            MsgBox("Anda belum mengisi dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0 untuk TIDAK dan 1 untuk YA ")
            Me.Tuna_netraTextBox.Focus()
            Exit Sub
        ElseIf (Me.Tuna_runguTextBox.Text.ToString <> "0" And Me.Tuna_runguTextBox.Text.ToString <> "1") Then
            MsgBox("Anda belum mengisi dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0 untuk TIDAK dan 1 untuk YA ")
            Me.Tuna_runguTextBox.Focus()
            Exit Sub
        ElseIf (Me.Lamban_belajarTextBox.Text.ToString <> "0" And Me.Lamban_belajarTextBox.Text.ToString <> "1") Then
            MsgBox("Anda belum mengisi dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0 untuk TIDAK dan 1 untuk YA ")
            Me.Lamban_belajarTextBox.Focus()
            Exit Sub
        ElseIf (Me.Sulit_belajarTextBox.Text.ToString <> "0" And Me.Sulit_belajarTextBox.Text.ToString <> "1") Then
            MsgBox("Anda belum mengisi dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0 untuk TIDAK dan 1 untuk YA ")
            Me.Sulit_belajarTextBox.Focus()
            Exit Sub
        ElseIf (Me.Gangguan_komunikasiTextBox.Text.ToString <> "0" And Me.Gangguan_komunikasiTextBox.Text.ToString <> "1") Then
            MsgBox("Anda belum mengisi dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0 untuk TIDAK dan 1 untuk YA ")
            Me.Gangguan_komunikasiTextBox.Focus()
            Exit Sub
        ElseIf (Me.Bakat_luar_biasaTextBox.Text.ToString <> "0" And Me.Bakat_luar_biasaTextBox.Text.ToString <> "1") Then
            MsgBox("Anda belum mengisi dengan benar. " & vbNewLine & "HANYA DAPAT DIISI DENGAN 0 untuk TIDAK dan 1 untuk YA ")
            Me.Bakat_luar_biasaTextBox.Focus()
            Exit Sub
        End If

        ' Anything thrown while opening the connection, building the command or running it is
        ' caught below, so a failed save ends in a message box rather than leaving the handler
        ' with an exception.
        Try

            ' A new connection replaces the field on every save, so each save opens its own
            ' connection and closes it either after the update or in the Catch.
            myConn = New OleDbConnection(MyconnStr)
            ' A connection that has just been constructed is Closed, so in practice the Else
            ' branch runs and opens it.
            If myConn.State = ConnectionState.Open Then
                myConn.Close()
            Else
                myConn.Open()
            End If
            ' Cmd is not created in this method, so its connection, command text and parameters
            ' are each set afresh here before it runs.
            Cmd.Connection = myConn

            ' Clearing first drops any parameters left from an earlier command; with positional
            ' binding, leftovers would take the first placeholders and shift every new value by
            ' one or more columns.
            Cmd.Parameters.Clear()
            ' OleDb binds ? placeholders by position, not by name, so the 44 AddWithValue calls
            ' below must stay in exactly the same order as the columns in this SET list; the names
            ' given to AddWithValue act only as labels. The target row is chosen by MyRecId joined
            ' into the text rather than by a parameter.
            Cmd.CommandText = "update rekap_siswa_ma set " & _
                            " nss = ?   , lembaga_nama = ?   , lembaga_status = ?   , lembaga_alamat = ?   , lembaga_prov = ?   , lembaga_kab = ?   , lembaga_kec = ?   , nis_lokal = ?   , nis_nasional = ?   , nama_lengkap = ?   , lahir_tempat = ?   , lahir_tanggal = ?   , jenis_kelamin = ?   , status_aktif_tingkat = ?   , status_aktif_jurusan = ?   , status_aktif = ?   , sekolah_asal = ?   , alamat = ?   , propinsi = ?   , kabupaten = ?   , kecamatan = ?   , tuna_rungu = ?   , tuna_netra = ?   , tuna_daksa = ?   , tuna_grahita = ?   , tuna_laras = ?   , lamban_belajar = ?   , sulit_belajar = ?   , gangguan_komunikasi = ?   , bakat_luar_biasa = ?   , no_kk = ?   , ayah_nama = ?   , ayah_pendidikan = ?   , ayah_pekerjaan = ?   , ibu_nama = ?   , ibu_pendidikan = ?   , ibu_pekerjaan = ?   , penghasilan_ortu = ?   , bsm = ?   , bsm_alasan = ?   , no_kps = ?   , bsm_no = ?   , no_kph = ?   , bsm_periode = ?   where (recid = " & MyRecId & ")"
            ' Every value goes in as the box's Text, a String, so all 44 parameters are typed as
            ' text and any conversion to a column's own type is left to the database.
            Cmd.Parameters.AddWithValue("nss", NssTextBox.Text)
            Cmd.Parameters.AddWithValue("lembaga_nama", Lembaga_namaTextBox.Text)
            Cmd.Parameters.AddWithValue("lembaga_status", Lembaga_statusTextBox.Text)
            Cmd.Parameters.AddWithValue("lembaga_alamat", Lembaga_alamatTextBox.Text)
            Cmd.Parameters.AddWithValue("lembaga_prov", Lembaga_provTextBox.Text)
            Cmd.Parameters.AddWithValue("lembaga_kab", Lembaga_kabTextBox.Text)
            Cmd.Parameters.AddWithValue("lembaga_kec", Lembaga_kecTextBox.Text)
            Cmd.Parameters.AddWithValue("nis_lokal", Nis_lokalTextBox.Text)
            Cmd.Parameters.AddWithValue("nis_nasional", Nis_nasionalTextBox.Text)
            Cmd.Parameters.AddWithValue("nama_lengkap", Nama_lengkapTextBox.Text)
            Cmd.Parameters.AddWithValue("lahir_tempat", Lahir_tempatTextBox.Text)
            Cmd.Parameters.AddWithValue("lahir_tanggal", Lahir_tanggalTextBox.Text)
            Cmd.Parameters.AddWithValue("jenis_kelamin", Jenis_kelaminTextBox.Text)
            Cmd.Parameters.AddWithValue("status_aktif_tingkat", Status_aktif_tingkatTextBox.Text)
            Cmd.Parameters.AddWithValue("status_aktif_jurusan", Status_aktif_jurusanTextBox.Text)
            Cmd.Parameters.AddWithValue("status_aktif", Status_aktifTextBox.Text)
            Cmd.Parameters.AddWithValue("sekolah_asal", Sekolah_asalTextBox.Text)
            Cmd.Parameters.AddWithValue("alamat", AlamatTextBox.Text)
            Cmd.Parameters.AddWithValue("propinsi", PropinsiTextBox.Text)
            Cmd.Parameters.AddWithValue("kabupaten", KabupatenTextBox.Text)
            Cmd.Parameters.AddWithValue("kecamatan", KecamatanTextBox.Text)
            ' The flag columns are bound here in SET order (rungu, netra, daksa, grahita, laras),
            ' which differs from the order validation checks them; only this order matters for
            ' binding.
            Cmd.Parameters.AddWithValue("tuna_rungu", Tuna_runguTextBox.Text)
            Cmd.Parameters.AddWithValue("tuna_netra", Tuna_netraTextBox.Text)
            Cmd.Parameters.AddWithValue("tuna_daksa", Tuna_daksaTextBox.Text)
            Cmd.Parameters.AddWithValue("tuna_grahita", Tuna_grahitaTextBox.Text)
            Cmd.Parameters.AddWithValue("tuna_laras", Tuna_larasTextBox.Text)
            Cmd.Parameters.AddWithValue("lamban_belajar", Lamban_belajarTextBox.Text)
            Cmd.Parameters.AddWithValue("sulit_belajar", Sulit_belajarTextBox.Text)
            Cmd.Parameters.AddWithValue("gangguan_komunikasi", Gangguan_komunikasiTextBox.Text)
            Cmd.Parameters.AddWithValue("bakat_luar_biasa", Bakat_luar_biasaTextBox.Text)
            Cmd.Parameters.AddWithValue("no_kk", No_kkTextBox.Text)
            Cmd.Parameters.AddWithValue("ayah_nama", Ayah_namaTextBox.Text)
            Cmd.Parameters.AddWithValue("ayah_pendidikan", Ayah_pendidikanTextBox.Text)
            Cmd.Parameters.AddWithValue("ayah_pekerjaan", Ayah_pekerjaanTextBox.Text)
            Cmd.Parameters.AddWithValue("ibu_nama", Ibu_namaTextBox.Text)
            Cmd.Parameters.AddWithValue("ibu_pendidikan", Ibu_pendidikanTextBox.Text)
            Cmd.Parameters.AddWithValue("ibu_pekerjaan", Ibu_pekerjaanTextBox.Text)
            Cmd.Parameters.AddWithValue("penghasilan_ortu", Penghasilan_ortuTextBox.Text)
            Cmd.Parameters.AddWithValue("bsm", BsmTextBox.Text)
            Cmd.Parameters.AddWithValue("bsm_alasan", Bsm_alasanTextBox.Text)
            Cmd.Parameters.AddWithValue("no_kps", No_kpsTextBox.Text)
            Cmd.Parameters.AddWithValue("bsm_no", Bsm_noTextBox.Text)
            Cmd.Parameters.AddWithValue("no_kph", No_kphTextBox.Text)
            Cmd.Parameters.AddWithValue("bsm_periode", Bsm_periodeTextBox.Text)
            ' The affected-row count returned here is not read, so the success message below
            ' follows any run that does not throw, even one that matches no row.
            Cmd.ExecuteNonQuery()
            ' Clearing again after a successful run keeps this record's values off Cmd; if
            ' ExecuteNonQuery throws, this line is skipped and the Clear at the top of the next
            ' save removes them.
            Cmd.Parameters.Clear()

            myConn.Close()
            MsgBox("Update Sukses")

        Catch ex As Exception

            ' Closing here means a connection opened above is not left open when a later step
            ' fails; Close on a connection that never opened does nothing.
            myConn.Close()
            ' In Visual Basic, catching an exception also fills Err, so Number and Description
            ' describe the caught exception; both are appended to the Indonesian error text with
            ' no separator.
            MsgBox("Terjadi kesalahan" & Err.Number & Err.Description)

            ' Err is reset once the message has been shown, so its Number and Description no
            ' longer describe this failure.
            Err.Clear()

        End Try

    End Sub
    ''' <summary>
    ''' Fills a suggestion list with the two values offered for jenis kelamin.
    ''' </summary>
    Public Sub JKItems(ByVal col As AutoCompleteStringCollection)
        col.Add("Laki-laki")
        col.Add("Perempuan")
    End Sub
    ''' <summary>
    ''' Attaches those suggestions in Suggest mode, which shows a drop-down without completing text
    ''' inline. Because this box's TextChanged handler keeps only the first character, choosing
    ''' "Laki-laki" leaves "L" and choosing "Perempuan" leaves "P".
    ''' </summary>
    Public Sub JKel()
        Jenis_kelaminTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Jenis_kelaminTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        JKItems(StrCollection)
        Jenis_kelaminTextBox.AutoCompleteCustomSource = StrCollection
    End Sub

    ''' <summary>
    ''' Shared by the yes/no flag boxes. Each entry starts with the digit validation expects, so
    ''' after the one-character cut "0 Tidak" becomes "0" and "1 Ya" becomes "1".
    ''' </summary>
    Public Sub KebutuhanItems(ByVal col As AutoCompleteStringCollection)
        col.Add("0 Tidak")
        col.Add("1 Ya")
    End Sub
    ''' <summary>
    ''' This method and the eight after it each give one flag box its own new collection filled by
    ''' KebutuhanItems, rather than one collection shared among them.
    ''' </summary>
    Public Sub TunaRungu()
        Tuna_runguTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Tuna_runguTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        KebutuhanItems(StrCollection)
        Tuna_runguTextBox.AutoCompleteCustomSource = StrCollection
    End Sub
    Public Sub TunaNetra()
        Tuna_netraTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Tuna_netraTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        KebutuhanItems(StrCollection)
        Tuna_netraTextBox.AutoCompleteCustomSource = StrCollection
    End Sub
    Public Sub TunaDaksa()
        Tuna_daksaTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Tuna_daksaTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        KebutuhanItems(StrCollection)
        Tuna_daksaTextBox.AutoCompleteCustomSource = StrCollection
    End Sub
    Public Sub TunaGrahita()
        Tuna_grahitaTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Tuna_grahitaTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        KebutuhanItems(StrCollection)
        Tuna_grahitaTextBox.AutoCompleteCustomSource = StrCollection
    End Sub
    Public Sub TunaLaras()
        Tuna_larasTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Tuna_larasTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        KebutuhanItems(StrCollection)
        Tuna_larasTextBox.AutoCompleteCustomSource = StrCollection
    End Sub
    Public Sub LambanBelajar()
        Lamban_belajarTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Lamban_belajarTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        KebutuhanItems(StrCollection)
        Lamban_belajarTextBox.AutoCompleteCustomSource = StrCollection
    End Sub
    Public Sub SulitBelajar()
        Sulit_belajarTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Sulit_belajarTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        KebutuhanItems(StrCollection)
        Sulit_belajarTextBox.AutoCompleteCustomSource = StrCollection
    End Sub
    Public Sub Gangguan()
        Gangguan_komunikasiTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Gangguan_komunikasiTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        KebutuhanItems(StrCollection)
        Gangguan_komunikasiTextBox.AutoCompleteCustomSource = StrCollection
    End Sub
    Public Sub Bakat()
        Bakat_luar_biasaTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Bakat_luar_biasaTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim StrCollection As New AutoCompleteStringCollection()
        KebutuhanItems(StrCollection)
        Bakat_luar_biasaTextBox.AutoCompleteCustomSource = StrCollection
    End Sub
    ''' <summary>
    ''' Reads kelas_desc from mst_kelas through the form's myConn and adds each row's text; an empty
    ''' table adds nothing. Because myConn is closed before the call, the adapter opens it for the
    ''' Fill and closes it afterwards. MySQL is overwritten with this query text.
    ''' </summary>
    Public Sub TingkatItems(ByVal dataCollection As AutoCompleteStringCollection)
        Dim dsData As New DataSet
        Dim strSQL As String
        strSQL = ""
        MySQL = "Select kelas_desc from mst_kelas "

        Dim adtTemp As New OleDbDataAdapter(MySQL, myConn)
        adtTemp.Fill(dsData)
        ' Tables(0) is the table Fill has just created; only its first column is used, so these
        ' entries are descriptions with no code in front.
        For Each x As DataRow In dsData.Tables(0).Rows
            dataCollection.Add(x(0).ToString())
        Next

    End Sub
    ''' <summary>
    ''' Suggestions here are plain kelas_desc texts, while the box's KeyPress handler admits only 0
    ''' to 2 and Backspace, so typed text can contain only those digits.
    ''' </summary>
    Public Sub Tingkat()
        Status_aktif_tingkatTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Status_aktif_tingkatTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection As New AutoCompleteStringCollection()
        TingkatItems(dataCollection)
        Status_aktif_tingkatTextBox.AutoCompleteCustomSource = dataCollection
    End Sub
    ''' <summary>
    ''' Builds each entry as code, a space, then the description; a row with jurusan_kd 2 becomes "2
    ''' " followed by its jurusan_desc, and the jurusan box's TextChanged cut keeps just "2".
    ''' </summary>
    Public Sub JurusanItems(ByVal dataCollection As AutoCompleteStringCollection)
        Dim dsData As New DataSet
        Dim strSQL As String
        strSQL = ""
        MySQL = "Select jurusan_kd, jurusan_desc from mst_jurusan "

        Dim adtTemp As New OleDbDataAdapter(MySQL, myConn)
        adtTemp.Fill(dsData)
        For Each x As DataRow In dsData.Tables(0).Rows
            dataCollection.Add(x(0).ToString() & " " & x(1).ToString())
        Next

    End Sub
    ''' <summary>
    ''' With the one-character cut, only the first character of a chosen entry survives, so the text
    ''' after the leading code is dropped before Button1 compares it with 0 to 4.
    ''' </summary>
    Public Sub Jurusan()
        Status_aktif_jurusanTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        Status_aktif_jurusanTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection As New AutoCompleteStringCollection()
        JurusanItems(dataCollection)
        Status_aktif_jurusanTextBox.AutoCompleteCustomSource = dataCollection
    End Sub
    ''' <summary>
    ''' Same pattern as JurusanItems, against mst_status: status_kd and status_desc joined by a
    ''' space.
    ''' </summary>
    Public Sub StatusItems(ByVal dataCollection As AutoCompleteStringCollection)
        Dim dsData As New DataSet
        Dim strSQL As String
        strSQL = ""
        MySQL = "Select status_kd, status_desc from mst_status "

        Dim adtTemp As New OleDbDataAdapter(MySQL, myConn)
        adtTemp.Fill(dsData)
        For Each x As DataRow In dsData.Tables(0).Rows
            dataCollection.Add(x(0).ToString() & " " & x(1).ToString())
        Next

    End Sub
    ''' <summary>
    ''' SuggestAppend, unlike the Suggest mode used for jurusan, also fills in the rest of the first
    ''' matching entry as the user types.
    ''' </summary>
    Public Sub Sts()
        Status_aktifTextBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Status_aktifTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection As New AutoCompleteStringCollection()
        StatusItems(dataCollection)
        Status_aktifTextBox.AutoCompleteCustomSource = dataCollection
    End Sub
    ''' <summary>
    ''' Same pattern again, against mst_asal_sekolah: asal_kd, a space, then asal_desc.
    ''' </summary>
    Public Sub AsalItems(ByVal dataCollection As AutoCompleteStringCollection)
        Dim dsData As New DataSet
        Dim strSQL As String
        strSQL = ""
        MySQL = "Select asal_kd, asal_desc from mst_asal_sekolah "

        Dim adtTemp As New OleDbDataAdapter(MySQL, myConn)
        adtTemp.Fill(dsData)
        For Each x As DataRow In dsData.Tables(0).Rows
            dataCollection.Add(x(0).ToString() & " " & x(1).ToString())
        Next

    End Sub
    ''' <summary>
    ''' Uses SuggestAppend like the status box; Button1 later requires the remaining single
    ''' character to be 1 to 8.
    ''' </summary>
    Public Sub Asal()
        Sekolah_asalTextBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Sekolah_asalTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim dataCollection As New AutoCompleteStringCollection()
        AsalItems(dataCollection)
        Sekolah_asalTextBox.AutoCompleteCustomSource = dataCollection
    End Sub
    ''' <summary>
    ''' Setting Handled stops the character from reaching the box. And binds tighter than Or, so the
    ''' test reads (key from "0" to "2") Or Backspace: typing 3 is dropped, while 2 and Backspace go
    ''' through. Each KeyPress handler in this form uses this same shape with its own range.
    ''' </summary>
    Private Sub Status_aktif_tingkatTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Status_aktif_tingkatTextBox.KeyPress
        'hanya angka 0-2
        If Not (e.KeyChar >= "0" And e.KeyChar <= "2" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The range 0 to 4 matches the values Button1 accepts for jurusan.
    ''' </summary>
    Private Sub Status_aktif_jurusanTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Status_aktif_jurusanTextBox.KeyPress
        'hanya angka 0-4
        If Not (e.KeyChar >= "0" And e.KeyChar <= "4" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Status allows 1 to 4, so 0 is refused at the keyboard.
    ''' </summary>
    Private Sub Status_aktifTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Status_aktifTextBox.KeyPress
        'hanya angka 1-4
        If Not (e.KeyChar >= "1" And e.KeyChar <= "4" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps only the first character. Assigning Text may raise TextChanged again, but that pass
    ''' finds at most one character and leaves it unchanged, so it cannot loop; an empty box stays
    ''' empty.
    ''' </summary>
    Private Sub Status_aktifTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Status_aktifTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Status_aktifTextBox.Text, 1)
        Status_aktifTextBox.Text = strLeft
    End Sub

    ''' <summary>
    ''' The range 1 to 8 matches the asal sekolah values Button1 accepts.
    ''' </summary>
    Private Sub Sekolah_asalTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sekolah_asalTextBox.KeyPress
        'hanya angka 1-8
        If Not (e.KeyChar >= "1" And e.KeyChar <= "8" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Cuts the text to its first character, like the status box, so an autocomplete pick keeps
    ''' only its leading code.
    ''' </summary>
    Private Sub Sekolah_asalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sekolah_asalTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Sekolah_asalTextBox.Text, 1)
        Sekolah_asalTextBox.Text = strLeft
    End Sub

    ''' <summary>
    ''' Yes/no flag: only 0, 1 and Backspace get through, and with the TextChanged cut below the box
    ''' holds at most one of those digits.
    ''' </summary>
    Private Sub Tuna_runguTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tuna_runguTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' With the caret after a typed 1, typing 0 gives "10", which this handler cuts back to "1";
    ''' with the caret at the start the result would be "0".
    ''' </summary>
    Private Sub Tuna_runguTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tuna_runguTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Tuna_runguTextBox.Text, 1)
        Tuna_runguTextBox.Text = strLeft
    End Sub

    Private Sub Tuna_netraTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tuna_netraTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Tuna_netraTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tuna_netraTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Tuna_netraTextBox.Text, 1)
        Tuna_netraTextBox.Text = strLeft
    End Sub

    Private Sub Tuna_daksaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tuna_daksaTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Tuna_daksaTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tuna_daksaTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Tuna_daksaTextBox.Text, 1)
        Tuna_daksaTextBox.Text = strLeft
    End Sub

    Private Sub Tuna_grahitaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tuna_grahitaTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Tuna_grahitaTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tuna_grahitaTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Tuna_grahitaTextBox.Text, 1)
        Tuna_grahitaTextBox.Text = strLeft
    End Sub

    Private Sub Tuna_larasTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tuna_larasTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Tuna_larasTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tuna_larasTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Tuna_larasTextBox.Text, 1)
        Tuna_larasTextBox.Text = strLeft
    End Sub

    Private Sub Lamban_belajarTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Lamban_belajarTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Lamban_belajarTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lamban_belajarTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Lamban_belajarTextBox.Text, 1)
        Lamban_belajarTextBox.Text = strLeft
    End Sub

    Private Sub Sulit_belajarTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sulit_belajarTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Sulit_belajarTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sulit_belajarTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Sulit_belajarTextBox.Text, 1)
        Sulit_belajarTextBox.Text = strLeft
    End Sub

    Private Sub Gangguan_komunikasiTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Gangguan_komunikasiTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Gangguan_komunikasiTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gangguan_komunikasiTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Gangguan_komunikasiTextBox.Text, 1)
        Gangguan_komunikasiTextBox.Text = strLeft
    End Sub

    Private Sub Bakat_luar_biasaTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Bakat_luar_biasaTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Last of the flag boxes cut to one character; Button1 checks this box last, so its message
    ''' appears only when every earlier field has passed.
    ''' </summary>
    Private Sub Bakat_luar_biasaTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bakat_luar_biasaTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Bakat_luar_biasaTextBox.Text, 1)
        Bakat_luar_biasaTextBox.Text = strLeft
    End Sub

    ''' <summary>
    ''' Education codes take any digit 0 to 9 per keystroke. The TextChanged handler below is empty,
    ''' so the box can hold several digits, and Button1 does not check it, so the text is saved as
    ''' typed.
    ''' </summary>
    Private Sub Ayah_pendidikanTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ayah_pendidikanTextBox.KeyPress
        'hanya angka 0-9
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Ayah_pendidikanTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ayah_pendidikanTextBox.TextChanged

    End Sub

    Private Sub Ayah_pekerjaanTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ayah_pekerjaanTextBox.KeyPress
        'hanya angka 0-9
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Ayah_pekerjaanTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ayah_pekerjaanTextBox.TextChanged

    End Sub

    Private Sub Ibu_pendidikanTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ibu_pendidikanTextBox.KeyPress
        'hanya angka 0-9
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Ibu_pendidikanTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ibu_pendidikanTextBox.TextChanged

    End Sub

    Private Sub Ibu_pekerjaanTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ibu_pekerjaanTextBox.KeyPress
        'hanya angka 0-9
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Ibu_pekerjaanTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ibu_pekerjaanTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Penghasilan ortu accepts only the digits 1 to 6 per keystroke; its TextChanged handler is
    ''' empty, so a value such as "16" can still be entered and saved.
    ''' </summary>
    Private Sub Penghasilan_ortuTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Penghasilan_ortuTextBox.KeyPress
        'hanya angka 1-6
        If Not (e.KeyChar >= "1" And e.KeyChar <= "6" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Penghasilan_ortuTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Penghasilan_ortuTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' bsm is another 0/1 flag, but unlike the special-needs flags it is neither cut to one
    ''' character nor checked in Button1.
    ''' </summary>
    Private Sub BsmTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BsmTextBox.KeyPress
        'hanya angka 0-1
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub BsmTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BsmTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' bsm alasan takes 1 to 9; 0 is refused at the keyboard.
    ''' </summary>
    Private Sub Bsm_alasanTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Bsm_alasanTextBox.KeyPress
        'hanya angka 1-9
        If Not (e.KeyChar >= "1" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Bsm_alasanTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bsm_alasanTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' nss takes digits only, with no length limit here, and goes to the database as that text.
    ''' </summary>
    Private Sub NssTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NssTextBox.KeyPress
        'hanya angka 0-9
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub NssTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NssTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Runs every autocomplete setup, then fills the province list. Tingkat, Jurusan, Sts and Asal
    ''' query the database through myConn, so an exception from any of those queries ends this
    ''' handler at that call and the setups after it do not run.
    ''' </summary>
    Private Sub FrmDataSiswa_Update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        JKel()
        Tingkat()
        Jurusan()
        Sts()
        Asal()
        TunaRungu()
        TunaNetra()
        TunaDaksa()
        TunaGrahita()
        TunaLaras()
        LambanBelajar()
        SulitBelajar()
        Gangguan()
        Bakat()
        FillProvinsi()
    End Sub

    ''' <summary>
    ''' Cuts jenis kelamin to one character, so a chosen suggestion is saved as a single letter such
    ''' as "L" or "P".
    ''' </summary>
    Private Sub Jenis_kelaminTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jenis_kelaminTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Jenis_kelaminTextBox.Text, 1)
        Jenis_kelaminTextBox.Text = strLeft
    End Sub

    ''' <summary>
    ''' Attaches the hint texts to the jurusan box and the five tuna boxes each time the jurusan box
    ''' gets focus; SetToolTip replaces any earlier text for a control, so repeated focus does not
    ''' pile up hints.
    ''' </summary>
    Private Sub Status_aktif_jurusanTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Status_aktif_jurusanTextBox.GotFocus
        ToolTip1.SetToolTip(Status_aktif_jurusanTextBox, "diisi dengan 0, 1, 2, 3, atau 4")
        ToolTip1.SetToolTip(Tuna_runguTextBox, "diisi dengan 0 untuk Tidak dan 1 untuk Ya")
        ToolTip1.SetToolTip(Tuna_daksaTextBox, "diisi dengan 0 untuk Tidak dan 1 untuk Ya")
        ToolTip1.SetToolTip(Tuna_grahitaTextBox, "diisi dengan 0 untuk Tidak dan 1 untuk Ya")
        ToolTip1.SetToolTip(Tuna_larasTextBox, "diisi dengan 0 untuk Tidak dan 1 untuk Ya")
        ToolTip1.SetToolTip(Tuna_netraTextBox, "diisi dengan 0 untuk Tidak dan 1 untuk Ya")
    End Sub

    ''' <summary>
    ''' Same first-character cut; Button1 then compares this single character against 0 to 4.
    ''' </summary>
    Private Sub Status_aktif_jurusanTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Status_aktif_jurusanTextBox.TextChanged
        Dim strLeft As String = Microsoft.VisualBasic.Left(Status_aktif_jurusanTextBox.Text, 1)
        Status_aktif_jurusanTextBox.Text = strLeft

    End Sub
    ''' <summary>
    ''' Loads the province list through its own connection, which the adapter opens and closes
    ''' during Fill. Both the shown text and the value are the propinsi name, so the kabupaten and
    ''' kecamatan queries filter by name, not by cprov.
    ''' </summary>
    Public Sub FillProvinsi()

        Dim adtTemp As OleDbDataAdapter
        Dim dtTemp As DataTable
        Dim connTemp As OleDbConnection = New OleDbConnection(MyconnStr)
        Dim strSQL As String

        strSQL = ""
        MySQL = "Select cprov, propinsi from mst_propinsi order by cprov"

        dtTemp = New DataTable
        adtTemp = New OleDbDataAdapter(MySQL, connTemp)
        adtTemp.Fill(dtTemp)

        PropinsiTextBox.DataSource = dtTemp
        PropinsiTextBox.DisplayMember = "propinsi"
        PropinsiTextBox.ValueMember = "propinsi"
        PropinsiTextBox.Text = ""

        ' Dropping these local references does not unbind the list; the control keeps its own
        ' reference to the table as its DataSource.
        dtTemp = Nothing
        adtTemp = Nothing

    End Sub
    ''' <summary>
    ''' The query's only placeholder gets PropinsiTextBox.Text, read directly from the box, and
    ''' strProv is not used. Rows come in cdist order, and the box is bound by kabupaten name, which
    ''' FillKecamatan in turn uses as a filter.
    ''' </summary>
    Public Sub FillKabupaten(ByVal strProv As String)

        Dim adtTemp As OleDbDataAdapter
        Dim dtTemp As DataTable
        Dim connTemp As OleDbConnection = New OleDbConnection(MyconnStr)
        Dim strSQL As String

        strSQL = ""
        MySQL = "Select cdist, kabupaten from mst_kabupaten where propinsi=? order by cdist"

        dtTemp = New DataTable
        adtTemp = New OleDbDataAdapter(MySQL, connTemp)
        adtTemp.SelectCommand.Parameters.AddWithValue("propinsi", PropinsiTextBox.Text)
        adtTemp.Fill(dtTemp)

        KabupatenTextBox.DataSource = dtTemp
        KabupatenTextBox.DisplayMember = "kabupaten"
        KabupatenTextBox.ValueMember = "kabupaten"
        KabupatenTextBox.Text = ""

        dtTemp = Nothing
        adtTemp = Nothing

    End Sub
    ''' <summary>
    ''' The two positional placeholders are bound in the order propinsi then kabupaten, as they
    ''' appear in the WHERE clause; both values are read from the boxes, not from strProv or strKab.
    ''' The list binds to the kecamatan name.
    ''' </summary>
    Public Sub FillKecamatan(ByVal strProv As String, ByVal strKab As String)

        Dim adtTemp As OleDbDataAdapter
        Dim dtTemp As DataTable
        Dim connTemp As OleDbConnection = New OleDbConnection(MyconnStr)
        Dim strSQL As String

        strSQL = ""
        MySQL = "Select ckec, kecamatan from mst_kecamatan where propinsi=? and  kabupaten=? order by cdist"

        dtTemp = New DataTable
        adtTemp = New OleDbDataAdapter(MySQL, connTemp)
        adtTemp.SelectCommand.Parameters.AddWithValue("propinsi", PropinsiTextBox.Text)
        adtTemp.SelectCommand.Parameters.AddWithValue("kabupaten", KabupatenTextBox.Text)
        adtTemp.Fill(dtTemp)

        KecamatanTextBox.DataSource = dtTemp
        KecamatanTextBox.DisplayMember = "kecamatan"
        KecamatanTextBox.ValueMember = "kecamatan"
        KecamatanTextBox.Text = ""

        dtTemp = Nothing
        adtTemp = Nothing

    End Sub
    ''' <summary>
    ''' Each province change rebuilds the kabupaten list from the newly shown province; the
    ''' kecamatan list is rebuilt only when the kabupaten selection changes.
    ''' </summary>
    Private Sub PropinsiTextBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PropinsiTextBox.SelectedIndexChanged

        FillKabupaten(PropinsiTextBox.Text)

    End Sub
    ''' <summary>
    ''' Passes the current province and kabupaten texts; FillKecamatan reads the same values from
    ''' the boxes itself.
    ''' </summary>
    Private Sub KabupatenTextBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KabupatenTextBox.SelectedIndexChanged

        FillKecamatan(PropinsiTextBox.Text, KabupatenTextBox.Text)

    End Sub

End Class
