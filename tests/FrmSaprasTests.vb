''' <summary>
''' Walks the five FrmSapras pages through the project's default form instances while MDIMain is
''' shown. Button2 moves forward and Button4 moves back, and a value typed on a page must still be
''' there when the walk returns to it. After Button3 on the first and last pages and Button1 on the
''' last page, ma_sarana must hold exactly one row, and every entry in Pesan must contain "Simpan
''' Data Sukses".
''' </summary>
Public Class FrmSaprasTests
    <Fact>
    Public Sub HalamanMenyimpanDanBerjalanMajuMundur()
        Dim Halaman = Raport.My.MyProject.Forms ' the default instances the pages open each other by
        BasisDataBaru()
        myID = "131232010001"
        Halaman.MDIMain.Show()
        Halaman.FrmSapras.Show()
        Halaman.FrmSapras.Milik_sendiri_sudah_sertifikatTextBox.Text = "1200"
        Halaman.FrmSapras.Button2.PerformClick()            ' A -> B
        Halaman.FrmSapras1.RuangKelas_baikTextBox.Text = "6"
        Halaman.FrmSapras1.Button2.PerformClick()           ' B -> C
        Halaman.FrmSapras2.Button2.PerformClick()           ' C -> D
        Halaman.FrmSapras3.Laptop_rTextBox.Text = "2"
        Halaman.FrmSapras3.Button2.PerformClick()           ' D -> E
        Halaman.FrmSapras4.SumberListrikComboBox.Text = "PLN"
        Halaman.FrmSapras4.Button1.PerformClick()
        Halaman.FrmSapras4.Button4.PerformClick()           ' E -> D
        Assert.Equal("2", Halaman.FrmSapras3.Laptop_rTextBox.Text)
        Halaman.FrmSapras3.Button4.PerformClick()           ' D -> C
        Halaman.FrmSapras2.Button4.PerformClick()           ' C -> B
        Assert.Equal("6", Halaman.FrmSapras1.RuangKelas_baikTextBox.Text)
        Halaman.FrmSapras1.Button4.PerformClick()           ' B -> A
        Assert.Equal("1200", Halaman.FrmSapras.Milik_sendiri_sudah_sertifikatTextBox.Text)
        Halaman.FrmSapras.Button3.PerformClick()
        ' Showing the last page again must bring back PLN.
        Halaman.FrmSapras4.Show()
        Assert.Equal("PLN", Halaman.FrmSapras4.SumberListrikComboBox.Text)
        Halaman.FrmSapras4.Button3.PerformClick()
        Assert.Equal(1, Baris("SELECT * FROM ma_sarana").Rows.Count)
        Assert.DoesNotContain(Pesan, Function(p) Not p.Contains("Simpan Data Sukses"))
        Halaman.MDIMain.Dispose()
    End Sub
End Class
