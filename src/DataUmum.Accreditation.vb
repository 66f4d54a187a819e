Imports System.Data.OleDb

Partial Public Class DataUmum
    Inherits System.Windows.Forms.Form

    Sub SimpanAkreditasi()
        Try

            ' LKetengahan holds each cell's text as it is bound, LFormat holds the row's first
            ' cell, and asda holds the placeholder list that is joined to the SQL prefix.
            Dim LKetengahan, LFormat, asda As String
            ' Nothing is written unless the grid reports more than one row. With one row or none
            ' the method returns without opening a connection.
            If DataGridView1.Rows.Count > 1 Then
                ' insert  detail
                asda = "" : LFormat = "" : LKetengahan = ""
                Dim KonAkre As New OleDbConnection(MyconnStr)
                Dim CmdAkre As New OleDbCommand
                ' Every row index from 0 to Rows.Count - 1 is visited. A row is written only if
                ' its first cell has text, as tested further down.
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    ' The SQL prefix is rebuilt for every row and joined to that row's own
                    ' placeholder list just before it runs, so each row is a separate INSERT.
                    MySQL = " insert into ma_akreditasi (nsm, npsn,  akreditasi, akreditasi_nomor, akreditasi_tanggal, " & _
            "  akreditasi_akhir, akreditasi_nilai, " & _
             "   statusdatatahun, statusdatasemester, create_date, create_by ) values "

                    ' Placeholders and values are built in step. The two leading ? markers match
                    ' myID and myNPSN in Nilai, and each grid column then adds one ? and one
                    ' value, so the list order must follow the column order of the INSERT.
                    asda = "(? , ?  "
                    Dim Nilai As New List(Of String) From {myID, myNPSN}

                    ' Column f of the grid fills the f-th column after npsn in the INSERT. With
                    ' five grid columns the statement gets 2 + 5 + 3 bound values plus date(),
                    ' which covers all eleven listed columns. AkreditasiLoad fills rows with
                    ' exactly five cells in the same order.
                    For f As Integer = 0 To DataGridView1.ColumnCount - 1
                        If f = CDbl("0") Then
                            ' The first cell is kept in LFormat and decides below whether this row
                            ' is saved at all.
                            LFormat = Me.DataGridView1.Item(f, i).Value
                        End If
                        ' A cell whose Value is Nothing is bound as an empty string, not as a
                        ' database null.
                        If DataGridView1.Item(f, i).Value Is Nothing Then
                            LKetengahan = ""
                        Else
                            LKetengahan = DataGridView1.Item(f, i).Value
                        End If
                        ' Apostrophes in each cell become backticks before binding, so Ma'arif is
                        ' stored as Ma`arif.
                        LKetengahan = LKetengahan.ToString.Replace("'", "`")
                        asda = asda & ", ? "
                        Nilai.Add(LKetengahan)
                    Next
                    ' In VB a Nothing string compares equal to "", so a row whose first cell is
                    ' blank or Nothing is skipped. A row with text there is inserted even when its
                    ' other cells are empty.
                    If LFormat <> "" Then
                        ' date() is evaluated by the database when the INSERT runs, giving
                        ' create_date. The three remaining ? markers take the data year, the
                        ' semester and myID as create_by, in that order.
                        asda = asda & ", ?, ?, date(), ?)"
                        Nilai.Add(myPendataanTahun)
                        Nilai.Add(myPendataanSemester)
                        Nilai.Add(myID)
                        asda = MySQL & asda

                        ' Each row gets its own connection, opened here and closed right after its
                        ' insert.
                        KonAkre = New OleDbConnection(MyconnStr)
                        If KonAkre.State = ConnectionState.Closed Then
                            KonAkre.Open()
                        End If
                        Cmd = New OleDbCommand(asda, KonAkre)
                        ' OLE DB binds ? markers by position, not name, so Nilai is added in
                        ' exactly the order it was built. Every value is passed as a string.
                        For Each v As String In Nilai
                            Cmd.Parameters.AddWithValue("?", v)
                        Next
                        Cmd.ExecuteNonQuery()
                        KonAkre.Close()
                    End If
                Next
            End If
            Exit Sub
        Catch ex As Exception
            ' Any exception ends the loop, so later rows are not written while rows already
            ' inserted remain. The error text is shown in a message box.
            MessageBox.Show("Kesalahan : " + ex.Message, "Kesalahan menyimpan data akreditasi", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Refills DataGridView1 from ma_akreditasi with the rows stored for the current myID, myNPSN,
    ''' data year and semester. Button1_Click calls it after SimpanAkreditasi so the grid shows what
    ''' the database now holds.
    ''' </summary>
    Sub AkreditasiLoad()
        Try
            Dim MyconnStr2 As New OleDbConnection(MyconnStr)
            Dim Nourutsemester As String = "0"

            ' The grid is emptied first, so it shows only the rows read below. If the query finds
            ' none, the grid stays empty.
            DataGridView1.Rows.Clear()
            DataGridView1.Refresh()

            MySQL = " insert into ma_akreditasi (nsm, npsn,  akreditasi, akreditasi_nomor, akreditasi_tanggal, " & _
        "  akreditasi_akhir, akreditasi_nilai, " & _
         "   statusdatatahun, statusdatasemester, create_date, create_by ) values "

            ' The four ? markers are bound below in the same order: nsm, npsn, statusdatatahun,
            ' statusdatasemester.
            MySQL = "select * from ma_akreditasi where nsm =? and npsn= ?  " & _
            "AND statusdatatahun=? and statusdatasemester=? "
            Cmd = New OleDbCommand(MySQL, MyconnStr2)
            Cmd.Parameters.AddWithValue("?", myID)
            Cmd.Parameters.AddWithValue("?", myNPSN)
            Cmd.Parameters.AddWithValue("?", myPendataanTahun)
            Cmd.Parameters.AddWithValue("?", myPendataanSemester)
            MyconnStr2.Open()
            Dr = Cmd.ExecuteReader
            While (Dr.Read)
                ' Each record becomes a five-cell row in the column order that SimpanAkreditasi
                ' reads back by index, so loading and then saving keeps each value in its column.
                ' ToString turns a database null into an empty string.
                Dim rowNew As String() = {Dr("akreditasi").ToString, _
                        Dr("akreditasi_nomor").ToString, _
                        Dr("akreditasi_tanggal").ToString, _
                        Dr("akreditasi_akhir").ToString, _
                        Dr("akreditasi_nilai").ToString}
                DataGridView1.Rows.Add(rowNew)
            End While
            MyconnStr2.Close()
            Exit Sub
        Catch ex As Exception
            ' A failure while querying or filling is shown in a message box, and the grid keeps
            ' whatever rows were added before it.
            MessageBox.Show("Kesalahan : " + ex.Message, "Kesalahan dalam menghitung rekap data Personal", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Saves the ma_umum record from the form's controls. It chooses UPDATE or INSERT by whether
    ''' the current myID already exists, and on success copies the saved NSM, NPSN, name, province
    ''' and regency into the global login values. Button1_Click runs it only after its checks pass.
    ''' </summary>
    Sub InsertDetail()
        Try

            Dim KonAdmin As New OleDbConnection(MyconnStr)
            Dim CmdAdmin As New OleDbCommand
            Dim VerifID, VerifPas, VerifDPM, PasHash As String
            Dim Nilai As String() = Nothing
            VerifID = "" : VerifDPM = "" : VerifPas = ""
            ' *************  Check Informasi Pengguna **************************************************
            MySQL = "Select nss_baru from ma_umum where nss_baru= ?  "
            ' CekStatus receives the lookup SQL, the column name and myID, or "" when myID is
            ' Nothing. A result of "1" is taken to mean the record exists, and any other result
            ' leads to the INSERT branch.
            VerifID = CekStatus(MySQL, "nss_baru", If(myID, ""))
            If VerifID = "1" Then
                ' The UPDATE sets nss_baru from TextBox1 but locates the row by the old myID in
                ' its final ?, so an NSM changed on the form is written into the existing row.
                MySQL = " update    ma_umum set    nss_baru=?,  npsn=?, STATUS=?,  " & _
            " waktu_belajar=?, nama_ma=?, npwp=?, telepon=?,  kode_satker=?, " & _
            "no_dipa=?, tempat_dipa=? , website=?,  " & _
            "email=?, alamat=?, propinsi=?, kabupaten=?,  " & _
            " kecamatan=?, kelurahan=?, kodepos=?,  " & _
            " lat=?, lng=?,  " & _
            " no_sk=?,  tgl_sk=?,  no_sk_lembaga=?,  tanggal_sk=?,  status_akreditasi=?,  " & _
            "  kkm_status=?, kkm_anak_jumlah=?,  kkm_madrasah_induk=?, komite=?, " & _
            " madrasah_penyelenggara=?, madrasah_organisasi=?, madrasah_organisasi_nama=?, madrasah_pontren=?,  " & _
            " madrasah_pontren_nama=?, kepala_nama=?, kepala_jnskelamin=?, kepala_status=?,  " & _
             " kepala_pendidikan=?, kepala_telp=?,  " & _
             " berdiri_sk=?, berdiri_tgl=?,  " & _
            " bos_bendahara=?, bos_rekening=?,  " & _
            " bos_info=?,    bos_bank=?, bos_bank_lain=?,  " & _
             " bos_rekening_milik=?,    jarak_prov=?, jarak_kab=?,  " & _
            " jarak_mts=?, jarak_smp=?,  " & _
            " jarak_ma=?, jarak_sma=?,  " & _
            " jarak_ptai=?, jarak_ptu=?,  " & _
            " geografis=?,  jipa=?,  " & _
             " madrasah_pontren_nspp=?, kategorimadrasah=?,  " & _
            " jips=?, jbahasa=?,  " & _
            " jagama=?, asrama_siswa=?,  " & _
            " kkm_induk_nsm=?,     " & _
            " tanggal_sk_akhir=?,     " & _
            " kategori_wilayah=?,     " & _
            " kepala_setifikasi=?, kepala_nip=?,  " & _
            " n_iso=?, n_akreditasi_nilai=?,  " & _
            " n_tampung_asrama=?, n_is_bos=?,  " & _
            " n_fax=?,      n_kepala_dpn=?, n_kepala_blk=?  " & _
           " where nss_baru= ? "
                ' Nilai must hold one value per ? in the UPDATE, in the same order, ending with
                ' myID for the WHERE clause. Name, address, pontren name, head name and BOS
                ' treasurer have apostrophes turned into backticks. CStr of a CheckState yields
                ' its numeric value as text, such as "1" for Checked.
                Nilai = {TextBox1.Text, TextBox2.Text, ComboBox30.Text, _
            ComboBox5.Text, TextBox3.Text.Replace("'", "`"), TextBox4.Text, TextBox5.Text, TextBox6.Text, _
            TextBox7.Text, ComboBox1.Text, TextBox19.Text, _
            TextBox20.Text, TextBox8.Text.Replace("'", "`"), ComboBox2.Text, ComboBox3.Text, _
            ComboBox4.Text, TextBox9.Text, TextBox10.Text, _
            TextBox11.Text, TextBox12.Text, _
            TextBox22.Text, DateTimePicker1.Text, TextBox24.Text, DateTimePicker2.Text, ComboBox7.Text, _
            ComboBox16.Text, TextBox25.Text, TextBox26.Text, ComboBox8.Text, _
            CBoxPenyelenggara.Text, ComboBox12.Text, TextBox28.Text, ComboBox31.Text, _
            TextBox18.Text.Replace("'", "`"), TextBox23.Text.Replace("'", "`"), ComboBox9.Text, ComboBox13.Text, _
            ComboBox14.Text, TextBox27.Text, _
            TextBox21.Text, DateTimePicker3.Text, _
            TextBox13.Text.Replace("'", "`"), TextBox14.Text, _
            TextBox15.Text, ComboBox15.Text, TextBox17.Text, _
            TextBox16.Text, ComboBox18.Text, ComboBox11.Text, _
            ComboBox10.Text, ComboBox21.Text, _
            ComboBox20.Text, ComboBox19.Text, _
            ComboBox24.Text, ComboBox23.Text, _
            ComboBox17.Text, CStr(CheckBox1.CheckState), _
            TextBox29.Text, ComboBox6.Text, _
            CStr(CheckBox2.CheckState), CStr(CheckBox3.CheckState), _
            CStr(CheckBox4.CheckState), asrama_siswacbo.Text, _
            TextBox31.Text, _
            DateTimePicker4.Text, _
            ComboBox25.Text, _
            ComboBox22.Text, TextBox33.Text, _
            ComboBox26.Text, TextBox36.Text, _
            TextBox37.Text, ComboBox27.Text, _
            TextBox34.Text, TextBox39.Text, TextBox38.Text, _
            myID}

            Else
                ' Cek Registrasi User
                If pas1.Text <> pas2.Text Or (pas1.Text = "" Or pas2.Text = "") Then
                    ' A new record needs a password: both boxes must be filled and equal.
                    ' Otherwise a message is shown and the method returns before any database
                    ' work.
                    MessageBox.Show("Password yang anda masukan salah", "Password", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                Dim autho As New MD5Class
                ' Only the hash from GetMd5Hash is bound, never pas1.Text itself.
                PasHash = autho.GetMd5Hash(pas1.Text)
                ' This column list is ordered differently from the UPDATE, with kategori_wilayah
                ' early and the n_ columns reordered. One column takes the literal 'Lembaga Baru'
                ' instead of a ? marker, so the values array has one entry fewer than the column
                ' list.
                MySQL = " insert into ma_umum (   nss_baru, npsn, STATUS, " & _
                "  waktu_belajar, nama_ma, npwp, telepon, " & _
                " kode_satker, no_dipa, tempat_dipa , website, " & _
                " email, alamat, propinsi, kabupaten,  " & _
                " kecamatan, kelurahan, kodepos,  " & _
                " lat, lng, " & _
                "   kategori_wilayah, " & _
                " no_sk, " & _
                " tgl_sk, " & _
                " no_sk_lembaga, " & _
                " tanggal_sk, " & _
                " status_akreditasi,  " & _
                "  kkm_status, kkm_anak_jumlah, " & _
                " kkm_madrasah_induk, komite, " & _
                " madrasah_penyelenggara, madrasah_organisasi, madrasah_organisasi_nama, madrasah_pontren, " & _
                "  madrasah_pontren_nama, kepala_nama, kepala_jnskelamin, kepala_status,  " & _
                " kepala_pendidikan, kepala_telp, berdiri_sk, berdiri_tgl, field3, field1,  " & _
                " bos_bendahara, bos_rekening, bos_info,  " & _
                " bos_bank, bos_bank_lain, bos_rekening_milik,  " & _
                " jarak_prov, jarak_kab, jarak_mts,  " & _
                " jarak_smp, jarak_ma, jarak_sma,  " & _
                " jarak_ptai, jarak_ptu, geografis, jipa,  " & _
                " jips, jbahasa, jagama, kategorimadrasah, madrasah_pontren_nspp,  " & _
                " asrama_siswa, kkm_induk_nsm,  " & _
                " kepala_setifikasi, kepala_nip, tanggal_sk_akhir,  " & _
                " n_iso, n_akreditasi_nilai, n_tampung_asrama, n_is_bos, n_kepala_dpn, n_kepala_blk, n_fax  " & _
                " ) values (?, ?, ?,  " & _
                "  ?, ?, ?, ?,  " & _
                " ?, ?, ?, ?,  " & _
                " ?, ?, ?, ?,   " & _
                " ?, ?, ?,   " & _
                " ?, ?,  " & _
                " ?,  " & _
                " ?,  " & _
                " ?,  " & _
                " ?,  " & _
                " ?,  " & _
                " ?,  ?, ?,   " & _
                "?, ?,   " & _
                "?, ?, ?, ?, " & _
                " ?, ?, ?, ?, " & _
                " ?, ?, ?, ?, 'Lembaga Baru', ?,  " & _
                "?, ?, ?,  " & _
                " ?, ?,   " & _
                " ?,   ?, ?,  " & _
                " ?, ?,  " & _
                " ?, ?,   " & _
                "?, ?,  " & _
                " ?, ?,  " & _
                " ?, ?,  " & _
                " ?, ?, ?,  " & _
                " ?, ?,  " & _
                " ?, ?, ?,  " & _
                " ?, ?, ?, ?, " & _
                " ?, ?, ? )"
                ' Each entry lines up with one ? marker in order. PasHash follows DateTimePicker3,
                ' landing on the marker after 'Lembaga Baru', which matches the field1 column.
                Nilai = {TextBox1.Text, TextBox2.Text, ComboBox30.Text, _
                ComboBox5.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, _
                TextBox6.Text, TextBox7.Text, ComboBox1.Text, TextBox19.Text, _
                TextBox20.Text, TextBox8.Text, ComboBox2.Text, ComboBox3.Text, _
                ComboBox4.Text, TextBox9.Text, TextBox10.Text, _
                TextBox11.Text, TextBox12.Text, _
                ComboBox25.Text, _
                TextBox22.Text, _
                DateTimePicker1.Text, _
                TextBox24.Text, _
                DateTimePicker2.Text, _
                ComboBox7.Text, ComboBox16.Text, TextBox25.Text, _
                TextBox26.Text, ComboBox8.Text, _
                CBoxPenyelenggara.Text, ComboBox12.Text, TextBox28.Text, ComboBox31.Text, _
                TextBox18.Text, TextBox23.Text, ComboBox9.Text, ComboBox13.Text, _
                ComboBox14.Text, TextBox27.Text, TextBox21.Text, DateTimePicker3.Text, PasHash, _
                TextBox13.Text, TextBox14.Text, TextBox15.Text, _
                ComboBox15.Text, TextBox17.Text, _
                TextBox16.Text, ComboBox18.Text, ComboBox11.Text, _
                ComboBox10.Text, ComboBox21.Text, _
                ComboBox20.Text, ComboBox19.Text, _
                ComboBox24.Text, ComboBox23.Text, _
                ComboBox17.Text, CStr(CheckBox1.CheckState), _
                CStr(CheckBox2.CheckState), CStr(CheckBox3.CheckState), _
                CStr(CheckBox4.CheckState), ComboBox6.Text, TextBox29.Text, _
                asrama_siswacbo.Text, TextBox31.Text, _
                ComboBox22.Text, TextBox33.Text, DateTimePicker4.Text, _
                ComboBox26.Text, TextBox36.Text, TextBox37.Text, ComboBox27.Text, _
                TextBox39.Text, TextBox38.Text, TextBox34.Text}
            End If
            ' Tabel
            KonAdmin = New OleDbConnection(MyconnStr)
            If KonAdmin.State = ConnectionState.Open Then
                KonAdmin.Close()
            Else
                KonAdmin.Open()
            End If
            Cmd = New OleDbCommand(MySQL, KonAdmin)
            ' Both branches share this step: the chosen SQL and its Nilai array are bound by
            ' position and run once.
            For Each v As String In Nilai
                Cmd.Parameters.AddWithValue("?", v)
            Next
            Cmd.ExecuteNonQuery()
            KonAdmin.Close()
            ' The group box is hidden only after the statement has run without error.
            GroupBox9.Visible = False
            ' Smpn Informasi Login 
            myID = TextBox1.Text : myProvinsi = ComboBox2.Text : myKabupaten = ComboBox3.Text
            ' The globals now follow what was just saved, so the later calls in Button1_Click,
            ' HapusAkreditasi and SimpanAkreditasi, key on the new NSM and NPSN.
            myNama = TextBox3.Text
            myNPSN = TextBox2.Text
            MDIMain.ToolStripStatusLabel.Text = "Anda Login Dengan NSM : " & myID & " Untuk Tahun Pelajaran : " & myPendataanTahun & " Semester : " & myPendataanSemester
            MessageBox.Show("Data berhasil disimpan.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Catch ex As Exception
            ' On a database error the message is shown and the global login values keep their
            ' previous contents, since they are assigned only after ExecuteNonQuery returns.
            MessageBox.Show("Kesalahan : " + ex.Message, "Kesalahan dalam menyimpan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Choosing "Swasta" clears and locks the fields bound to kode_satker, no_dipa and tempat_dipa,
    ''' which Button1_Click requires only for "Negeri". Any other status unlocks them. Either way
    ''' the BOS treasurer, account and bank text boxes are emptied.
    ''' </summary>
    Private Sub ComboBox30_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox30.SelectedIndexChanged
        If ComboBox30.Text = "Swasta" Then
            TextBox6.Text = "" : TextBox7.Text = "" : ComboBox1.Text = ""
            TextBox6.Enabled = False : TextBox7.Enabled = False : ComboBox1.Enabled = False
            TextBox13.Text = "" : TextBox14.Text = "" : TextBox15.Text = "" : TextBox16.Text = "" : TextBox17.Text = ""
        Else
            TextBox6.Enabled = True : TextBox7.Enabled = True : ComboBox1.Enabled = True
            TextBox13.Text = "" : TextBox14.Text = "" : TextBox15.Text = "" : TextBox16.Text = "" : TextBox17.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' A status that is neither empty nor "Belum Terakreditasi" unlocks the accreditation number,
    ''' both dates, the grid and the score box. The two conditions are exact opposites, so one block
    ''' runs per change. Locking also clears the values, which Button1_Click does not require for
    ''' that status.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        If ComboBox7.Text <> "" And ComboBox7.Text <> "Belum Terakreditasi" Then
            TextBox24.Enabled = True
            DateTimePicker2.Enabled = True
            DateTimePicker4.Enabled = True
            DataGridView1.Enabled = True
            TextBox36.Enabled = True
        End If
        If ComboBox7.Text = "" Or ComboBox7.Text = "Belum Terakreditasi" Then
            TextBox24.Enabled = False
            DateTimePicker2.Enabled = False
            DateTimePicker4.Enabled = False
            DataGridView1.Enabled = False
            TextBox36.Enabled = False

            TextBox36.Text = ""
            TextBox24.Text = ""
            DateTimePicker2.Text = ""
            DateTimePicker4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' "Lainnya" unlocks TextBox16. Any other choice clears and locks it.
    ''' </summary>
    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComboBox15.Text = "Lainnya" Then
            TextBox16.Enabled = True
        Else
            TextBox16.Text = ""
            TextBox16.Enabled = False
            TextBox16.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A key is rejected when it is neither backspace nor a digit or dot, or when it is a dot and
    ''' TextBox26 already holds one. VB's And binds tighter than Or, which groups the test this way.
    ''' For example "a" is rejected, while "7" and backspace pass.
    ''' </summary>
    Private Sub TextBox26_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox31.KeyPress
        If Not e.KeyChar = ChrW(Keys.Back) And "0123456789.".IndexOf(e.KeyChar) = -1 _
        Or e.KeyChar = "." And _
        TextBox26.Text.ToCharArray().Count(Function(c As Char) c = "."c) > 0 Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' "." is absent from the allowed list here, so the first clause already rejects it. Only
    ''' digits and backspace reach the field bound to kepala_nip.
    ''' </summary>
    Private Sub TextBox33_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox33.KeyPress
        If Not e.KeyChar = ChrW(Keys.Back) And "0123456789".IndexOf(e.KeyChar) = -1 _
        Or e.KeyChar = "." And _
        TextBox33.Text.ToCharArray().Count(Function(c As Char) c = "."c) > 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Latitude accepts digits, dot and minus, with at most one dot. A minus is not limited in
    ''' position or count, so Button1_Click's IsNumeric test is what turns away text such as "6-2".
    ''' </summary>
    Private Sub TextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        If Not e.KeyChar = ChrW(Keys.Back) And "0123456789.-".IndexOf(e.KeyChar) = -1 _
        Or e.KeyChar = "." And _
        TextBox11.Text.ToCharArray().Count(Function(c As Char) c = "."c) > 0 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same filter for longitude. Button1_Click then requires the value to lie between 89 and 143.
    ''' </summary>
    Private Sub TextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        If Not e.KeyChar = ChrW(Keys.Back) And "0123456789.-".IndexOf(e.KeyChar) = -1 _
        Or e.KeyChar = "." And _
        TextBox12.Text.ToCharArray().Count(Function(c As Char) c = "."c) > 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The form is closed and then disposed, so its controls cannot be reused after this
        ' handler.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' "Ya" unlocks the fields bound to madrasah_pontren_nspp and madrasah_pontren_nama. Other
    ''' choices clear and lock them, matching the two Button1_Click checks that apply only for "Ya".
    ''' </summary>
    Private Sub ComboBox31_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox31.SelectedIndexChanged
        If ComboBox31.Text = "Ya" Then
            TextBox29.Enabled = True
            TextBox18.Enabled = True
        Else
            TextBox29.Enabled = False
            TextBox18.Enabled = False
            TextBox29.Text = ""
            TextBox18.Text = ""
        End If
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        ' Only a "PNS" head gets the NIP box unlocked, matching the Button1_Click check that
        ' requires it for "PNS". Other choices empty it.
        If ComboBox13.Text = "PNS" Then
            TextBox33.Enabled = True
        Else
            TextBox33.Enabled = False
            TextBox33.Text = ""
        End If
    End Sub

    Private Sub ComboBox15_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        ' "Lainnya" clears and unlocks the other-bank box. Other choices lock it but leave its
        ' text in place.
        If ComboBox15.Text = "Lainnya" Then
            TextBox17.Text = ""
            TextBox17.Enabled = True
        Else
            TextBox17.Enabled = False
        End If
    End Sub

    Private Sub TextBox36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        ' The accreditation score box accepts digits and backspace, plus one dot while its text
        ' has none.
        If Not e.KeyChar = ChrW(Keys.Back) And "0123456789.".IndexOf(e.KeyChar) = -1 _
        Or e.KeyChar = "." And _
        TextBox36.Text.ToCharArray().Count(Function(c As Char) c = "."c) > 0 Then
            e.Handled = True
        End If
    End Sub

End Class
