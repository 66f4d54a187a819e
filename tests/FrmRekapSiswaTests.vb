Imports System.Reflection

Public Class FrmRekapSiswaTests
    ''' <summary>The box in the row labelled baris and column kolom (0 = Pendaftar Lk ... 3 = Diterima Pr) of a page's table.</summary>
    Private Function Kotak(ByVal halaman As Control, ByVal baris As String, ByVal kolom As Integer) As TextBox
        Dim label As Control = Semua(halaman).First(Function(c) TypeOf c Is Label AndAlso c.Text = baris)
        ' A box counts as on the label's row when its Top is within 5 pixels of the label's. The
        ' boxes are ordered left to right and the kolom-th is taken, so kolom 2 with boxes at Left
        ' 100, 160, 220 and 280 picks the one at 220. A missing label or too few boxes throws.
        Return label.Parent.Controls.OfType(Of TextBox)().Where(Function(t) Math.Abs(t.Top - label.Top) <= 5).OrderBy(Function(t) t.Left).ElementAt(kolom)
    End Function

    ''' <summary>
    ''' Walks the control tree depth first, yielding each child before its own descendants, so
    ''' labels nested in panels inside a tab page are still found.
    ''' </summary>
    Private Iterator Function Semua(ByVal c As Control) As IEnumerable(Of Control)
        For Each anak As Control In c.Controls
            Yield anak
            For Each cucu As Control In Semua(anak)
                Yield cucu
            Next
        Next
    End Function

    Private Function Ditolak(ByVal box As TextBox, ByVal tombol As Char) As Boolean
        Dim e As New KeyPressEventArgs(tombol)
        ' OnKeyPress is protected, so it is called by reflection; it raises the box's KeyPress
        ' handlers, and Handled left True by one of them counts as a rejected key.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, New Object() {e})
        Return e.Handled
    End Function

    <Fact>
    Public Sub RekapDihitungDisimpanDanTampilLagi()
        BasisDataBaru()
        myID = "131232010001" : myNPSN = "20212223" : myPendataanTahun = "2026/2027" : myPendataanSemester = "Ganjil"
        Baris("INSERT INTO ma_ruang_kelas (kelas_nama, kelas_tingkat, kelas_laki, nsm, npsn, statusdatatahun, statusdatasemester) VALUES ('X-1', 'Kelas 10', '10', ?, ?, ?, ?)", myID, myNPSN, myPendataanTahun, myPendataanSemester)
        Dim f As New FrmRekapSiswa
        f.Show()
        f.TextBox157.Text = "100" : f.TextBox158.Text = "80" : f.TextBox156.Text = "60" : f.TextBox155.Text = "35" : f.TextBox159.Text = "20"
        f.TextBox36.Text = "30" : f.TextBox13.Text = "2"
        ' TextBox23 is expected to read 28 as soon as 30 and 2 are typed, before any click.
        Assert.Equal("28", f.TextBox23.Text)
        Kotak(f.TabPage1, "Mu'adalah MTs", 2).Text = "7"
        Kotak(f.TabPage1, "SMP Luar Biasa (SMP LB)", 0).Text = "5"
        Kotak(f.TabPage1, "Pesantren Salafiyah Wustha", 0).Text = "4"
        ' Column 5 of the grid's first row is expected back in kelas_laki of the class row that
        ' was seeded above with 10.
        f.DataGridView1.Item(5, 0).Value = "15"
        f.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Data berhasil disimpan."))
        Dim r As DataRow = Baris("SELECT * FROM rekap_siswa_ma_tahunan").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"7", "5", "4", "28", "100"}, {r("terima_mu_lk"), r("pendaftar_lb_lk"), r("pendaftar_pontren_lk"), r("rekap_siswasaatini_lk"), r("ppdb_daya")})
        Assert.Equal("15", Baris("SELECT kelas_laki FROM ma_ruang_kelas").Rows(0)(0))
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
        Baris("UPDATE rekap_siswa_ma_tahunan SET rekap_thnlaluulang_12agama_pr = '9'") ' a column whose box is on no page

        f = New FrmRekapSiswa
        f.Show()
        Assert.Equal("7", Kotak(f.TabPage1, "Mu'adalah MTs", 2).Text)
        Assert.Equal("5", Kotak(f.TabPage1, "SMP Luar Biasa (SMP LB)", 0).Text)
        Assert.Equal("4", Kotak(f.TabPage1, "Pesantren Salafiyah Wustha", 0).Text)
        Assert.Equal("28", f.TextBox23.Text)
        Assert.Equal("100", f.TextBox157.Text)
        Assert.Equal("15", f.DataGridView1.Item(5, 0).Value)
        Assert.True(Ditolak(f.TextBox36, "a"c))
        Assert.False(Ditolak(f.TextBox36, "5"c))
        ' Saving again must keep the 9 written straight to the table, so a save leaves a column
        ' with no box on any page untouched.
        f.Button1.PerformClick()
        Assert.Equal("9", Baris("SELECT rekap_thnlaluulang_12agama_pr FROM rekap_siswa_ma_tahunan").Rows.Cast(Of DataRow).Single()(0))
        f.Close()
    End Sub
End Class
