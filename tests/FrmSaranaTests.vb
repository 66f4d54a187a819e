''' <summary>
''' Saves sarana values with Button1 for one school, year and semester, then reopens FrmSarana and
''' expects them loaded again. Changing one value and saving keeps a single ma_sarana row. Switching
''' myPendataanSemester to Genap must show empty boxes, and the two saves must leave exactly two
''' Pesan entries, each containing "Data berhasil disimpan.".
''' </summary>
Public Class FrmSaranaTests
    Private Function Buka() As FrmSarana
        Dim f As New FrmSarana
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub SimpanTampilLagiLaluUbahDanSemesterLainKosong()
        BasisDataBaru()
        myID = "131232010001" : myPendataanTahun = "2026/2027" : myPendataanSemester = "Ganjil"
        Dim f As FrmSarana = Buka()
        f.txtBox1.Text = "1500" : f.txtBox5.Text = "2" : f.txtBox47.Text = "1" : f.ComboBox7.Text = "PLN"
        f.Button1.PerformClick()
        f.Close()
        f = Buka()
        Assert.Equal("1500", f.txtBox1.Text)
        Assert.Equal("2", f.txtBox5.Text)
        Assert.Equal("1", f.txtBox47.Text)
        Assert.Equal("PLN", f.ComboBox7.Text)
        f.txtBox1.Text = "1600"
        f.Button1.PerformClick()
        f.Close()
        Assert.Equal(1, Baris("SELECT * FROM ma_sarana").Rows.Count)
        f = Buka()
        Assert.Equal("1600", f.txtBox1.Text)
        f.Close()
        myPendataanSemester = "Genap"
        f = Buka()
        Assert.Equal("", f.txtBox1.Text)
        Assert.Equal("", f.ComboBox7.Text)
        f.Close()
        Assert.Equal(2, Pesan.Count)
        Assert.All(Pesan, Sub(p) Assert.Contains("Data berhasil disimpan.", p))
    End Sub
End Class
