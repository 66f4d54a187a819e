''' <summary>
''' Checks the four counts typed on FrmRekapPTK for the period in myID, myPendataanTahun and
''' myPendataanSemester. Button1 saves them, reopening the form shows them again, and changing one
''' value then saving again updates the single stored row rather than adding another.
''' </summary>
Public Class FrmRekapPTKTests
    Private Function Buka() As FrmRekapPTK
        Dim f As New FrmRekapPTK
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub EmpatJumlahTersimpanTampilLagiDanSimpanUlangMengubah()
        BasisDataBaru()
        myID = "131232010001" : myPendataanTahun = "2026/2027" : myPendataanSemester = "Genap"
        Dim f As FrmRekapPTK = Buka()
        f.TextBox1.Text = "10" : f.TextBox2.Text = "12" : f.TextBox3.Text = "3" : f.TextBox4.Text = "4"
        f.Button1.PerformClick()
        f.Dispose()

        f = Buka()
        Assert.Equal({"10", "12", "3", "4"}, {f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text})
        f.TextBox2.Text = "13"
        f.Button1.PerformClick()
        f.Dispose()

        ' Exactly one row for this school, year and semester after two saves, holding 13 rather
        ' than 12, shows that the second click updated the row.
        Dim t As DataTable = Baris("SELECT rekaptp_lk, rekaptp_pr, rekaptk_lk, rekaptk_pr FROM rekap_personel_ma_tahunan WHERE rekaptptk_nss=? AND rekaptptk_tahun=? AND rekaptptk_semester=?", myID, myPendataanTahun, myPendataanSemester)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal({"10", "13", "3", "4"}, t.Rows(0).ItemArray.Select(Function(v) v.ToString()))
        Assert.Equal(2, Pesan.Where(Function(p) p.Contains("Data berhasil disimpan.")).Count())
        f = Buka()
        Assert.Equal("13", f.TextBox2.Text)
        f.Dispose()
    End Sub
End Class
