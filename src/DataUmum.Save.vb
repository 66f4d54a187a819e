Imports System.Data.OleDb
Partial Public Class DataUmum
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the form in a fixed order, stops at the first failure, shows its message and
    ''' focuses that field. The record is saved only when every check passes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each ElseIf runs only when every earlier check passed, so this order is the order in
        ' which errors are reported. On any failure the handler ends without saving.
        Dim pesan As String = ""
        Dim nssSebelumnya As String
        ' The NSM must be exactly 12 characters of any kind, since only Length is tested. An
        ' 11-character entry fails here.
        If TextBox1.Text.Length <> 12 Then
            MessageBox.Show("Panjang Karakter NSM yang dimasukan salah.", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Focus()
        ElseIf (ComboBox30.Text <> "Negeri") And (ComboBox30.Text <> "Swasta") Then
            MessageBox.Show("Pilih Status Madrasah.", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ComboBox30.Focus()
        ElseIf TextBox3.Text = "" Or TextBox3.Text = Nothing Then
            MessageBox.Show("Masukan Nama Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox3.Focus()
        ElseIf ComboBox30.Text = "Negeri" And (TextBox6.Text = "" Or TextBox7.Text = "" Or ComboBox1.Text = "") Then
            MessageBox.Show("Masukan Kode Satker, Penempatan Dipa dan Nomor Dipa", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox6.Focus()
        ElseIf ComboBox30.Text = "Swasta" And CBoxPenyelenggara.Text = "" Then
            MessageBox.Show("Pilih penyelenggara Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CBoxPenyelenggara.Focus()
        ElseIf ComboBox6.Text = "" Then
            MessageBox.Show("Pilih Kategori Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ComboBox6.Focus()
        ElseIf ComboBox13.Text = "" Then
            MessageBox.Show("Pilih status kepegawaian Kepala Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ComboBox13.Focus()
        ElseIf TextBox23.Text = "" Or TextBox23.Text = Nothing Then
            MessageBox.Show("Masukan Nama Kepala Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox23.Focus()
        ElseIf TextBox8.Text = "" Or TextBox8.Text = Nothing Then
            MessageBox.Show("Masukan Alamat Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox8.Focus()
        ElseIf ComboBox2.Text = "" Or ComboBox2.Text = Nothing Then
            MessageBox.Show("Pilih Provinsi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ComboBox2.Focus()
        ElseIf ComboBox3.Text = "" Or ComboBox3.Text = Nothing Then
            MessageBox.Show("Pilih Kabupaten/Kota", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ComboBox3.Focus()
        ElseIf ComboBox4.Text = "" Or ComboBox4.Text = Nothing Then
            MessageBox.Show("Pilih Kecamatan", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ComboBox4.Focus()
        ElseIf TextBox9.Text = "" Or TextBox9.Text = Nothing Then
            MessageBox.Show("Masukan Kelurahan", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox9.Focus()
        ElseIf TextBox11.Text = "" Or TextBox11.Text = Nothing Or Not IsNumeric(TextBox11.Text) Then
            MessageBox.Show("Masukan Latitude Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox11.Focus()
        ElseIf TextBox12.Text = "" Or TextBox12.Text = Nothing Or Not IsNumeric(TextBox12.Text) Then
            MessageBox.Show("Masukan Longitude Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox12.Focus()
        ElseIf Convert.ToDecimal(TextBox11.Text) < -14 Or Convert.ToDecimal(TextBox11.Text) > 14 Then
            MessageBox.Show("Latitude yang dimasukan salah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox11.Focus()
        ElseIf Convert.ToDecimal(TextBox12.Text) < 89 Or Convert.ToDecimal(TextBox12.Text) > 143 Then
            MessageBox.Show("Longitude yang dimasukan salah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox12.Focus()
        ElseIf ComboBox7.Text = "" Then
            MessageBox.Show("Pilih Status Akraditasi Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ComboBox7.Focus()
        ElseIf TextBox21.Text = "" Or TextBox21.Text = Nothing Then
            MessageBox.Show("SK Pendirian Belum Diisi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox21.Focus()
        ElseIf TextBox22.Text = "" Or TextBox22.Text = Nothing Then
            MessageBox.Show("SK Operasional Belum Diisi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox22.Focus()
        ElseIf TextBox24.Text = "" And ComboBox7.Text <> "Belum Terakreditasi" Then
            MessageBox.Show("SK Akreditasi Belum Diisi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox24.Focus()
        ElseIf asrama_siswacbo.Text = "" Then
            MessageBox.Show("Asrama Siswa Belum dipilih", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            asrama_siswacbo.Focus()
        ElseIf asrama_siswacbo.Text = "Tersedia" And TextBox37.Text = "" Then
            MessageBox.Show("Daya Tampung Asrama Siswa Belum diisi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox37.Focus()
        ElseIf TextBox29.Text = "" And ComboBox31.Text = "Ya" Then
            MessageBox.Show("NSPP Belum Diisi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox29.Focus()
        ElseIf TextBox18.Text = "" And ComboBox31.Text = "Ya" Then
            MessageBox.Show("Nama Pondok Pesantren Belum Diisi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox18.Focus()
        ElseIf TextBox28.Text = "" And ComboBox12.Text.ToUpper = "LAINNYA" Then
            MessageBox.Show("Organisasi Keagamaan lainnya belum diisi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox28.Focus()
        ElseIf (ComboBox7.Text.ToUpper = "A" Or ComboBox7.Text.ToUpper = "B" Or ComboBox7.Text.ToUpper = "C") And TextBox24.Text = "" Then
            MessageBox.Show("Masukan Nomor SK Akreditasi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox24.Focus()
        ElseIf (ComboBox7.Text.ToUpper = "A" Or ComboBox7.Text.ToUpper = "B" Or ComboBox7.Text.ToUpper = "C") And DateTimePicker2.Text = "" Then
            MessageBox.Show("Masukan Tanggal Mulai Berlaku Akreditasi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            DateTimePicker2.Focus()
        ElseIf (ComboBox7.Text.ToUpper = "A" Or ComboBox7.Text.ToUpper = "B" Or ComboBox7.Text.ToUpper = "C") And DateTimePicker4.Text = "" Then
            MessageBox.Show("Masukan Tanggal Selesai Berlaku Akreditasi", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            DateTimePicker4.Focus()
        Else
            ' The bank-account checks sit outside the main ElseIf chain, so each failure needs
            ' Exit Sub; without it the distance checks below would still run and could reach the
            ' save.
            If ComboBox27.Text = "Ya" Then
                If TextBox13.Text = "" Or TextBox13.Text = Nothing Then
                    MessageBox.Show("Masukan Nama Bendahara BOS", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    TextBox13.Focus()
                    Exit Sub
                ElseIf TextBox14.Text = "" Or TextBox14.Text = Nothing Then
                    MessageBox.Show("Masukan Nomor Rekening BOS", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    TextBox14.Focus()
                    Exit Sub
                ElseIf TextBox15.Text = "" Or TextBox15.Text = Nothing Then
                    MessageBox.Show("Masukan Cabang Nomor Rekening Bank", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    TextBox15.Focus()
                    Exit Sub
                End If
            End If
            ' This second chain is reached only after all checks above and the optional
            ' bank-account checks have passed.
            If ComboBox18.Text = "" Then
                MessageBox.Show("Pilih Jarak ke Kanwil Kemenag", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ComboBox18.Focus()
            ElseIf ComboBox11.Text = "" Then
                MessageBox.Show("Pilih Jarak ke Kemenag", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ComboBox11.Focus()
            ElseIf ComboBox10.Text = "" Then
                MessageBox.Show("Pilih Jarak ke MTS Terdekat", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ComboBox10.Focus()
            ElseIf ComboBox21.Text = "" Then
                MessageBox.Show("Pilih Jarak ke SMP Terdekat", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ComboBox21.Focus()
            ElseIf ComboBox20.Text = "" Then
                MessageBox.Show("Pilih Jarak ke MA Terdekat", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ComboBox20.Focus()
            ElseIf ComboBox19.Text = "" Then
                MessageBox.Show("Pilih Jarak ke SMA Terdekat", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ComboBox19.Focus()
            ElseIf ComboBox24.Text = "" Then
                MessageBox.Show("Pilih Jarak ke PTAI Terdekat", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ComboBox24.Focus()
            ElseIf ComboBox23.Text = "" Then
                MessageBox.Show("Pilih Jarak ke PTU Terdekat", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ComboBox23.Focus()
            ElseIf TextBox26.Text = "" And ComboBox16.Text = "Anggota" Then
                MessageBox.Show("Masukan Nama Induk KKM", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                TextBox26.Focus()
            ElseIf TextBox31.Text = "" And ComboBox16.Text = "Anggota" Then
                MessageBox.Show("Masukan NSM Induk KKM", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                TextBox31.Focus()
            ElseIf ComboBox16.Text = "Anggota" And TextBox31.Text.Length <> 12 Then
                MessageBox.Show("Masukan NSM Induk KKM", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                TextBox31.Focus()
            ElseIf ComboBox22.Text = "" Then
                MessageBox.Show("Pilih Status Sertifikasi Kepala Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ComboBox22.Focus()
            ElseIf TextBox33.Text = "" And ComboBox13.Text = "PNS" Then
                MessageBox.Show("Masukan NIP Kepala Madrasah", "Kesalahan pengisisan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                TextBox33.Focus()
            Else
                ' Cleared so a stale result cannot reach the duplicate test below.
                nssSebelumnya = ""
                ' Only a new record ("Pengguna Baru") is checked for a duplicate NSM; editing an
                ' existing record skips the lookup and saves directly.
                If myID = "Pengguna Baru" Then
                    MySQL = "Select nss_baru from ma_umum where nss_baru= ?  "
                    ' The lookup uses the NSM typed in TextBox1, since myID still holds the
                    ' placeholder "Pengguna Baru" at this point.
                    nssSebelumnya = CekStatus(MySQL, "nss_baru", TextBox1.Text)
                    ' A result of "1" from CekStatus is treated as the NSM already existing, and
                    ' nothing is saved.
                    If nssSebelumnya = "1" Then
                        MessageBox.Show("NSM yang dimasukan sudah ada.", "Pesan : NSM Ganda", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    Else
                        ' This path writes only the ma_umum row. InsertDetail then sets myID to
                        ' the new NSM, so a later save takes the Else branch and stores the
                        ' accreditation rows.
                        Call InsertDetail()
                    End If
                Else
                    ' A successful InsertDetail copies the form's NSM and NPSN into myID and
                    ' myNPSN before returning. The delete and insert that follow key on those
                    ' values.
                    Call InsertDetail()
                    ' For an existing record, the accreditation rows for this NSM, NPSN and data
                    ' period are deleted before SimpanAkreditasi, so the saved rows replace the
                    ' old ones instead of adding to them. AkreditasiLoad then shows the stored
                    ' result.
                    Call HapusAkreditasi()
                    Call SimpanAkreditasi()
                    AkreditasiLoad()
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes the accreditation rows matching the current NSM, NPSN, data year and semester.
    ''' Deleting no rows is not an error.
    ''' </summary>
    Sub HapusAkreditasi()
        ' Each call works through its own connection, which is closed again after the delete.
        Dim conn As New OleDbConnection(MyconnStr)
        Dim command As New OleDbCommand
        MySQL = " delete from ma_akreditasi where nsm=?  and npsn=?    " & _
                " AND statusdatatahun=? and statusdatasemester=? "
        conn = New OleDbConnection(MyconnStr)
        ' Opened only if closed, so the command below always has an open connection.
        If conn.State = ConnectionState.Closed Then conn.Open()
        Cmd = New OleDbCommand(MySQL, conn)
        ' OLE DB parameters bind by position, not name, so these four must be added in the same
        ' order as the ? markers in MySQL. If(x, "") passes an empty string when a value is
        ' Nothing.
        Cmd.Parameters.AddWithValue("?", If(myID, ""))
        Cmd.Parameters.AddWithValue("?", If(myNPSN, ""))
        Cmd.Parameters.AddWithValue("?", If(myPendataanTahun, ""))
        Cmd.Parameters.AddWithValue("?", If(myPendataanSemester, ""))
        ' Deleting no rows is not an error. Exceptions are not caught in this method and pass to
        ' its caller.
        Cmd.ExecuteNonQuery()
        conn.Close()
    End Sub


End Class
