''' <summary>
''' Walks the three-page school profile through the MDI menu using the My.Forms default instances:
''' Button2 on each page leads to the next, and Button3 on the last page closes it. The test edits a
''' field on each page, expects one save confirmation per page, then reopens the pages to check the
''' values reload. A login with the new NSM then has to reject the old password and accept the one
''' typed on page three. A second test checks that the province list is filled even when no profile
''' row exists.
''' </summary>
Public Class FrmProfilLembagaTests
    <Fact>
    Public Sub TigaHalamanTersimpanDanPasswordBaruDipakaiMasuk()
        BasisDataBaru()
        ' field1 holds the MD5 hash of "lama" made by DataUmum.MD5Class, and that password must
        ' stop working after the change.
        Baris("INSERT INTO ma_umum (nss_baru, nama_ma, propinsi, kabupaten, kecamatan, website, kepala_nama, field1) VALUES (?,?,?,?,?,?,?,?)",
              "131232010001", "MA Contoh", "JAWA BARAT", "KOTA BANDUNG", "SUKASARI", "ma.sch.id", "Kepala Lama", New DataUmum.MD5Class().GetMd5Hash("lama"))
        myID = "131232010001"
        ' These default instances are the same objects on the second pass through the menu, so the
        ' second pass reads from the same forms.
        Dim halaman = Raport.My.MyProject.Forms
        halaman.MDIMain.Show()
        halaman.MDIMain.MenuProfilLembaga.PerformClick()
        Assert.Equal("MA Contoh", halaman.FrmProfilLembaga.Nama_maTextBox.Text)
        Assert.Equal("SUKASARI", halaman.FrmProfilLembaga.kecamatanComboBox.Text)
        ' The NSM is changed, and both login attempts use the new value.
        halaman.FrmProfilLembaga.Nss_baruTextBox.Text = "131232010009"
        halaman.FrmProfilLembaga.Nama_maTextBox.Text = "MA Contoh Baru"
        halaman.FrmProfilLembaga.Button2.PerformClick() ' Halaman Berikutnya

        Assert.Equal("ma.sch.id", halaman.FrmProfilLembaga_1.WebsiteTextBox.Text)
        halaman.FrmProfilLembaga_1.WebsiteTextBox.Text = "baru.sch.id"
        halaman.FrmProfilLembaga_1.Button2.PerformClick()

        Dim p3 = halaman.FrmProfilLembaga_2
        Assert.Equal("Kepala Lama", p3.Kepala_namaTextBox.Text)
        p3.Kepala_namaTextBox.Text = "Kepala Baru"
        ' With CheckBox1 ticked, the text in Field1TextBox is expected to become the password, as
        ' the login loop shows.
        p3.CheckBox1.Checked = True
        p3.Field1TextBox.Text = "baru"
        p3.Button1.PerformClick()
        p3.Button3.PerformClick()
        ' Three "Simpan Data Sukses" messages are expected, one for each page.
        Assert.Equal(3, Pesan.Where(Function(p) p.Contains("Simpan Data Sukses")).Count)

        halaman.MDIMain.MenuProfilLembaga.PerformClick()
        Assert.Equal("MA Contoh Baru", halaman.FrmProfilLembaga.Nama_maTextBox.Text)
        halaman.FrmProfilLembaga.Button2.PerformClick()
        Assert.Equal("baru.sch.id", halaman.FrmProfilLembaga_1.WebsiteTextBox.Text)
        halaman.FrmProfilLembaga_1.Button2.PerformClick()
        Assert.Equal("Kepala Baru", halaman.FrmProfilLembaga_2.Kepala_namaTextBox.Text)
        halaman.FrmProfilLembaga_2.Button3.PerformClick()
        halaman.MDIMain.Dispose()

        For Each pw As String In {"lama", "baru"}
            ' myID is cleared before each attempt, so the final check shows that the successful
            ' login set it to the new NSM.
            myID = ""
            Dim l As New FrmLogin
            l.Show()
            l.txtNSM.Text = "131232010009" : l.txtPassword.Text = pw
            l.btnMasuk.PerformClick()
            Assert.Equal(pw = "baru", l.DialogResult = DialogResult.OK)
            l.Dispose()
        Next
        Assert.Equal("131232010009", myID)
    End Sub

    <Fact>
    Public Sub LembagaBaruBisaMemilihPropinsi()
        BasisDataBaru()
        myID = ""
        Dim f As New FrmProfilLembaga
        f.Show()
        ' BasisDataBaru adds no ma_umum row here, yet provinces must still be listed.
        Assert.NotEqual(0, f.propinsiComboBox.Items.Count)
        f.Dispose()
    End Sub
End Class
