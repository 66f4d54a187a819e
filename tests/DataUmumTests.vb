Public Class DataUmumTests
    ''' <summary>Fills every field DataUmum's Simpan requires, as a user would.</summary>
    Private Sub IsiDataWajib(ByVal f As DataUmum)
        f.TextBox1.Text = "131232010002" : f.ComboBox30.Text = "Swasta" : f.CBoxPenyelenggara.Text = "Yayasan"
        f.TextBox3.Text = "MA Baru" : f.ComboBox6.Text = "Madrasah Reguler" : f.ComboBox13.Text = "Non PNS"
        f.TextBox23.Text = "Kepala" : f.TextBox8.Text = "Jl. Melati 2"
        f.ComboBox2.Text = "JAWA BARAT" : f.ComboBox3.Text = "KOTA BANDUNG" : f.ComboBox4.Text = "SUKASARI"
        f.TextBox9.Text = "Kelurahan" : f.TextBox11.Text = "-6.9" : f.TextBox12.Text = "107.6"
        f.ComboBox16.Text = "Induk" : f.TextBox21.Text = "SK-1" : f.TextBox22.Text = "SK-2"
        f.ComboBox7.Text = "Belum Terakreditasi" : f.asrama_siswacbo.Text = "Tidak Tersedia" : f.ComboBox31.Text = "Tidak"
        f.ComboBox27.Text = "Tidak" : f.ComboBox22.Text = "Belum"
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
        Assert.True(f.GroupBox9.Visible)
        IsiDataWajib(f)
        f.pas1.Text = "rahasia" : f.pas2.Text = "rahasia"
        f.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Data berhasil disimpan"))
        Assert.Equal("131232010002", myID)
        f.Dispose()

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
End Class
