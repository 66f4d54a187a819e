''' <summary>
''' Drives the DataUmum registration and edit form as a user would. Each test calls BasisDataBaru,
''' sets the period and myID globals, fills controls through IsiDataWajib and clicks Button1 to
''' save, then checks the strings gathered in Pesan, the globals and the rows Baris reads back. A
''' myID of "Pengguna Baru" puts the form in registration mode, and a successful save replaces it
''' with the NSM from TextBox1, which FrmLogin then accepts with the chosen password. DaftarDanMasuk
''' leaves a registered school behind for the edit test.
''' </summary>
Public Class DataUmumTests
    ''' <summary>Fills every field DataUmum's Simpan requires, as a user would.</summary>
    Private Sub IsiDataWajib(ByVal f As DataUmum)
        ' TextBox1 holds the NSM that a first save turns into myID and that FrmLogin takes as the
        ' login name, and ComboBox4's kecamatan comes back as myKecamatan after login.
        f.TextBox1.Text = "131232010002" : f.ComboBox30.Text = "Swasta" : f.CBoxPenyelenggara.Text = "Yayasan"
        f.TextBox3.Text = "MA Baru" : f.ComboBox6.Text = "Madrasah Reguler" : f.ComboBox13.Text = "Non PNS"
        f.TextBox23.Text = "Kepala" : f.TextBox8.Text = "Jl. Melati 2"
        f.ComboBox2.Text = "JAWA BARAT" : f.ComboBox3.Text = "KOTA BANDUNG" : f.ComboBox4.Text = "SUKASARI"
        f.TextBox9.Text = "Kelurahan" : f.TextBox11.Text = "-6.9" : f.TextBox12.Text = "107.6"
        f.ComboBox16.Text = "Induk" : f.TextBox21.Text = "SK-1" : f.TextBox22.Text = "SK-2"
        f.ComboBox7.Text = "Belum Terakreditasi" : f.asrama_siswacbo.Text = "Tidak Tersedia" : f.ComboBox31.Text = "Tidak"
        f.ComboBox27.Text = "Tidak" : f.ComboBox22.Text = "Belum"
        ' The eight distance boxes all get "< 1 Km"; PendaftaranDitolakTetapPenggunaBaru clears
        ' ComboBox19 alone to trip the "Pilih Jarak ke SMA Terdekat" check.
        For Each c As ComboBox In {f.ComboBox18, f.ComboBox11, f.ComboBox10, f.ComboBox21, f.ComboBox20, f.ComboBox19, f.ComboBox24, f.ComboBox23}
            c.Text = "< 1 Km"
        Next
    End Sub

    <Fact>
    Public Sub PenggunaBaruTerdaftarLaluBisaMasuk()
        BasisDataBaru()
        myPendataanTahun = "2026/2027" : myPendataanSemester = "Ganjil"
        myID = "Pengguna Baru"
        Dim f As New DataUmum
        f.Show()
        ' The group is visible while myID is "Pengguna Baru"; once the school is registered,
        ' UbahDataDanAkreditasiTersimpan expects it hidden.
        Assert.True(f.GroupBox9.Visible)
        IsiDataWajib(f)
        f.pas1.Text = "rahasia" : f.pas2.Text = "rahasia"
        f.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Data berhasil disimpan"))
        Assert.Equal("131232010002", myID)
        f.Dispose()

        ' Clearing myID first means the checks after login prove that FrmLogin set it, not the
        ' save above.
        myID = ""
        Dim l As New FrmLogin
        l.Show()
        l.txtNSM.Text = "131232010002" : l.txtPassword.Text = "rahasia"
        l.btnMasuk.PerformClick()
        Assert.Equal(DialogResult.OK, l.DialogResult)
        Assert.Equal("131232010002", myID)
        Assert.Equal("MA Baru", myNama)
        Assert.Equal("SUKASARI", myKecamatan)
        l.Dispose()
    End Sub

    ''' <summary>Registers a school through DataUmum and signs it in as FrmLogin does.</summary>
    Private Sub DaftarDanMasuk()
        BasisDataBaru()
        myPendataanTahun = "2026/2027" : myPendataanSemester = "Ganjil"
        myID = "Pengguna Baru"
        Dim f As New DataUmum
        f.Show()
        IsiDataWajib(f)
        f.ComboBox25.Text = "Daerah Perbatasan" : f.TextBox34.Text = "022-111"
        f.ComboBox27.Text = "Ya" : f.TextBox13.Text = "Bendahara" : f.TextBox14.Text = "123" : f.TextBox15.Text = "Cabang"
        f.TextBox16.Text = "Atas Nama" : f.ComboBox15.Text = "BRI"
        f.pas1.Text = "rahasia" : f.pas2.Text = "rahasia"
        f.Button1.PerformClick()
        f.Dispose()
        ' myNPSN is read back from the stored row, since DaftarDanMasuk never sets it itself.
        myNPSN = Baris("SELECT npsn FROM ma_umum WHERE nss_baru=?", myID).Rows(0)(0).ToString
        TutupPesan()
    End Sub

    <Fact>
    Public Sub UbahDataDanAkreditasiTersimpan()
        DaftarDanMasuk()
        Dim f As New DataUmum
        f.Show()
        Assert.False(f.GroupBox9.Visible)
        Assert.Equal("MA Baru", f.TextBox3.Text)
        Assert.Equal("SUKASARI", f.ComboBox4.Text)
        Assert.Equal("Daerah Perbatasan", f.ComboBox25.Text)
        Assert.Equal("022-111", f.TextBox34.Text)
        Assert.Equal("Bendahara", f.TextBox13.Text)
        Assert.Equal("Atas Nama", f.TextBox16.Text)
        ' TextBox17 was never filled in DaftarDanMasuk, so it loads as an empty string.
        Assert.Equal("", f.TextBox17.Text)
        f.TextBox3.Text = "MA Baru Sekali"
        f.TabControl1.SelectedIndex = 2 ' Dokumen dan Perizinan
        f.ComboBox7.Text = "A" : f.TextBox24.Text = "SK-A"
        f.DateTimePicker2.Value = New Date(2025, 1, 1) : f.DateTimePicker4.Value = New Date(2030, 1, 1)
        ' Two accreditation history rows go in as B, then A, and after reloading the test expects
        ' row 0 to hold SK-B again.
        f.DataGridView1.Rows.Add("B", "SK-B", "01/01/2020", "01/01/2025", "80")
        f.DataGridView1.Rows.Add("A", "SK-A", "01/01/2025", "01/01/2030", "90")
        f.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Data berhasil disimpan"))
        f.Button2.PerformClick()

        f = New DataUmum
        f.Show()
        Assert.Equal("MA Baru Sekali", f.TextBox3.Text)
        Assert.Equal("SK-A", f.TextBox24.Text)
        Assert.Equal(2, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("SK-B", f.DataGridView1.Item(1, 0).Value)
        Assert.Equal("Bendahara", f.TextBox13.Text)

        Pesan.Clear()
        f.TextBox3.Text = ""
        f.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Masukan Nama Madrasah"))
        ' An empty name stops the save with focus back on TextBox3, and the stored name stays the
        ' one saved before.
        Assert.True(f.TextBox3.Focused)
        Assert.Equal("MA Baru Sekali", Baris("SELECT nama_ma FROM ma_umum WHERE nss_baru=?", myID).Rows(0)(0))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PendaftaranDitolakTetapPenggunaBaru()
        BasisDataBaru()
        myID = "Pengguna Baru"
        Dim f As New DataUmum
        f.Show()
        IsiDataWajib(f)
        ' Each click below fixes the previous error and breaks one more field, so the messages are
        ' checked in turn: distance, then accreditation, then mismatched passwords; myID and
        ' ma_umum stay untouched through all three.
        f.ComboBox19.Text = ""
        f.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Pilih Jarak ke SMA Terdekat"))
        f.ComboBox19.Text = "< 1 Km" : f.ComboBox7.SelectedIndex = -1
        f.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Pilih Status Akraditasi Madrasah"))
        f.ComboBox7.Text = "Belum Terakreditasi"
        f.pas1.Text = "rahasia" : f.pas2.Text = "lain"
        f.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Password yang anda masukan salah"))
        Assert.Equal("Pengguna Baru", myID)
        Assert.Equal(0, Baris("SELECT * FROM ma_umum").Rows.Count)
        f.Dispose()
    End Sub
End Class
