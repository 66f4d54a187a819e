Imports System.IO
Imports Excel = Microsoft.Office.Interop.Excel

Public Class FrmDataPTKTests
    ''' <summary>
    ''' The same NSM is myID in Masuk, nss in every stored row, column 1 of the sheet and part of
    ''' the failed workbook's file name.
    ''' </summary>
    Private Const Nsm As String = "131232010001"

    ''' <summary>
    ''' Starts each test on a fresh database with this school signed in for 2026/2027 Genap, then
    ''' shows the form with these globals set.
    ''' </summary>
    Private Function Masuk() As FrmDataPTK
        BasisDataBaru()
        myID = Nsm : myNPSN = "20212223" : myNama = "MA Contoh"
        myPendataanTahun = "2026/2027" : myPendataanSemester = "Genap"
        Dim f As New FrmDataPTK
        f.Show()
        Return f
    End Function

    ' Two stored personal, as an upload leaves them, except that the columns no upload of this test needs stay NULL.
    Private Sub DuaPersonal()
        For Each nama As String In {"Ani", "Budi"}
            Baris("INSERT INTO rekap_guru_ma (nss, lembaga_nama, lembaga_prov, lembaga_kab, lembaga_kec, nmpeg, tglhr, kdseks, managerial_status, kewirausahaan_status, statusdatatahun, statusdatasemester) VALUES (?,?,?,?,?,?,?,?,?,?,?,?)",
                  Nsm, "MA Contoh", "JAWA BARAT", "KOTA BANDUNG", "SUKASARI", nama, "01/02/1980", "L", "M", "K", myPendataanTahun, myPendataanSemester)
        Next
    End Sub

    <Fact>
    Public Sub ProsesMenyimpanBarisLengkapDanMenandaiBarisSalah()
        Dim f As FrmDataPTK = Masuk()
        Dim berkas As String = Path.Combine(Path.GetDirectoryName(FileDb), "personal.xls")
        Dim xl As New Excel.Application
        Dim wb As Excel.Workbook = xl.Workbooks.Add()
        Dim sh As Excel.Worksheet = wb.Sheets("Sheet1")
        sh.Cells(1, 1).value = "Daftar Personal Madrasah Aliyah"
        ' Each tuple is a sheet row, a name and a birth date; rows 5 to 7 get "x1" to "x102"
        ' across, then the NSM in column 1, the name in 13 and the birth date in 16, so only
        ' Citra's row has an empty birth date.
        For Each baris As Object() In {New Object() {5, "Ani", "01/02/1980"}, New Object() {6, "Budi", "03/04/1985"}, New Object() {7, "Citra", ""}}
            For c As Integer = 1 To 102
                sh.Cells(baris(0), c).value = "x" & c
            Next
            sh.Cells(baris(0), 1).value = Nsm
            sh.Cells(baris(0), 13).value = baris(1)
            sh.Cells(baris(0), 16).value = baris(2)
        Next
        ' The sheet is renamed "Personal MA", the name by which the failed workbook is reopened
        ' below.
        sh.Name = "Personal MA"
        sh.SaveAs(berkas)
        ' The failed workbook's name carries the NSM and today's date as ddMMyyyy; deleting it
        ' first means the File.Exists check can only pass on a file this run wrote.
        Dim gagal As String = Path.Combine(Application.StartupPath, "validasi-Error", "Validasi personal (error) " & Nsm & " -- " & Now.ToString("ddMMyyyy") & ".xls")
        Directory.CreateDirectory(Path.GetDirectoryName(gagal)) ' beside the program, here the test runner
        File.Delete(gagal)

        f.TextBox1.Text = berkas
        f.Button4.PerformClick()

        Dim tersimpan As DataTable = Baris("SELECT nmpeg, tglhr, lptk_nama FROM rekap_guru_ma WHERE nss=? AND statusdatatahun=? ORDER BY nmpeg", Nsm, "2026/2027")
        ' Only Ani and Budi are stored; Budi's birth date stays the text "03/04/1985", and his
        ' lptk_nama takes the "x102" from sheet column 102.
        Assert.Equal({"Ani", "Budi"}, tersimpan.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
        Assert.Equal("03/04/1985", tersimpan.Rows(1)(1))
        Assert.Equal("x102", tersimpan.Rows(1)(2))
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Assert.Equal(1, f.DataGridView2.Rows.Count)
        ' Grid columns count from 0, so column 12 is sheet column 13 (the name) and column 15 is
        ' sheet column 16, the empty birth date, which is coloured red while the name is not.
        Assert.Equal("Citra", f.DataGridView2.Item(12, 0).Value)
        Assert.Equal(Drawing.Color.Red, f.DataGridView2.Item(15, 0).Style.BackColor)
        Assert.NotEqual(Drawing.Color.Red, f.DataGridView2.Item(12, 0).Style.BackColor)
        Assert.Equal("2", f.Label2.Text)
        Assert.True(File.Exists(gagal), gagal)
        Assert.Contains(Pesan, Function(p) p.Contains("Data gagal validasi disimpan di"))
        Dim ulang As Excel.Worksheet = xl.Workbooks.Open(gagal).Worksheets("Personal MA")
        ' The failed row is written back at sheet row 5, the first data row, with the name still
        ' in column 13.
        Assert.Equal("Citra", ulang.Cells(5, 13).value)
        File.Delete(gagal)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RefreshMenampilkanPersonalSekaliSaja()
        Dim f As FrmDataPTK = Masuk()
        DuaPersonal()
        ' One male civil-servant staff member and two female non-civil-servant teachers: three staff in all.
        Dim kolom = Baris("SELECT * FROM ma_rekap_ptk").Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).Where(Function(c) c.StartsWith("Jumlah") Or c.StartsWith("jml_")).ToList()
        Baris("INSERT INTO ma_rekap_ptk (nss, tahun, semester) VALUES (?,?,?)", Nsm, myPendataanTahun, myPendataanSemester)
        Baris("UPDATE ma_rekap_ptk SET " & String.Join(", ", kolom.Select(Function(k) k & " = '0'")))
        ' With all other counts at 0, these two give 1 + 2, and the test expects Label1 to read 3.
        Baris("UPDATE ma_rekap_ptk SET JumlahTenagaKependidikan_PNS_LK = '1', JumlahPendidikTotaltermasukKepala_NPNS_PR = '2'")
        f.Button1.PerformClick()
        ' Refresh is pressed twice; two grid rows and an empty Pesan show that the second press
        ' does not add the personal again.
        f.Button1.PerformClick()
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Assert.Equal("2", f.Label2.Text)
        Assert.Equal("3", f.Label1.Text)
        Assert.Equal("Ani", f.DataGridView1.Item(12, 0).Value)
        Assert.Equal("M", f.DataGridView1.Item(63, 0).Value) ' under "Managerial"
        Assert.Equal("K", f.DataGridView1.Item(65, 0).Value) ' under "Kewirausahaan"
        Assert.Empty(Pesan)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PersonalDiklikGandaDiubahDanDisimpan()
        Dim f As FrmDataPTK = Masuk()
        DuaPersonal()
        f.Button1.PerformClick()
        ' Raises the protected OnCellDoubleClick by reflection for column 2 of row 1, Budi's, as a
        ' double-click would.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(2, 1)})
        Dim u As FrmDataPTK_Update = Application.OpenForms.OfType(Of FrmDataPTK_Update)().Single()
        Assert.Equal(Nsm, u.TextBox1.Text)
        Assert.Equal("Budi", u.TextBox6.Text)
        Assert.Equal("KOTA BANDUNG", u.ComboBox3.Text)
        Assert.Equal("SUKASARI", u.ComboBox4.Text)
        Assert.Equal(2, u.ComboBox3.Items.Count) ' the province's kabupaten
        u.TextBox6.Text = "Budi Santoso"
        u.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Update Sukses"))
        u.Button2.PerformClick()
        Assert.True(u.IsDisposed)

        f.Button1.PerformClick()
        Assert.Equal("Budi Santoso", f.DataGridView1.Item(12, 1).Value)
        Assert.Equal("Ani", f.DataGridView1.Item(12, 0).Value)
        Assert.Equal("KOTA BANDUNG", Baris("SELECT lembaga_kab FROM rekap_guru_ma WHERE nmpeg=?", "Budi Santoso").Rows(0)(0))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub HapusSeluruhDataSetelahDisetujui()
        Dim f As FrmDataPTK = Masuk()
        DuaPersonal()
        f.Button1.PerformClick()
        ' OK is queued before the click so it is ready when Button3 asks to confirm the delete.
        Jawaban.Enqueue(DialogResult.OK)
        f.Button3.PerformClick()
        Assert.Equal(0, f.DataGridView1.Rows.Count)
        Assert.Equal("0", f.Label2.Text)
        Assert.Equal(0, Baris("SELECT * FROM rekap_guru_ma").Rows.Count)
        f.Dispose()
    End Sub
End Class
