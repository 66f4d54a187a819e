Imports System.IO
Imports NPOI.HSSF.UserModel

Public Class FrmLulusanSiswaTests
    ' One valid row of sheet "Lulusan MA", columns 1-38 ({0} = name).
    Private Const Valid As String = "131232010001|20212223|MA Contoh|1|Jl. Mawar 1|JAWA BARAT|BANDUNG|CIMAHI|Cimahi|40511|001|0012345678|{0}|Bandung|01/02/2000|L|1|250|50|3|5||||3273010101000001|1|01/07/2013|DN0212345678901234AB|1|DNMA12345678901|MA-0123456789|01/06/2016|80|80|80|80|80|80"

    Private Sub Masuk()
        BasisDataBaru()
        myID = "131232010001" : myNPSN = "20212223" : myNama = "MA Contoh" : myAlamat = "Jl. Mawar 1"
        myProvinsi = "JAWA BARAT" : myKabupaten = "BANDUNG" : myKecamatan = "CIMAHI"
        ' The period set here is the one saved rows are filed under. A row from 2025/2026 must
        ' stay out of the list.
        myPendataanTahun = "2026/2027" : myPendataanSemester = "Genap"
    End Sub

    ' Ani and Budi, then Citra going on to a university (U = 1) with an unknown PT code and no PT name,
    ' Dedi with an exam score (column 18) above 999, Eka with an average (column 19) above 99,
    ' Fajar with a short NIK (column 25) and Gita with a birth date written with dashes (column 15).
    Private Function BukuLulusan() As String
        Dim rows As New List(Of String()) From {
            String.Format(Valid, "Ani").Split("|"c), String.Format(Valid, "Budi").Split("|"c), String.Format(Valid, "Citra").Split("|"c), String.Format(Valid, "Dedi").Split("|"c), String.Format(Valid, "Eka").Split("|"c),
            String.Format(Valid, "Fajar").Split("|"c), String.Format(Valid, "Gita").Split("|"c)}
        ' Citra gets index 20 set to "1" and PT code "999" while index 22, the PT name, stays
        ' empty. The grid is expected to mark only cell 22 red, not cell 21.
        rows(2)(20) = "1" : rows(2)(21) = "999"
        ' Columns 18, 19, 25 and 15 are 1-based, so the changes go to indexes 17, 18, 24 and 14.
        rows(3)(17) = "1000" : rows(4)(18) = "100" : rows(5)(24) = "32730101" : rows(6)(14) = "01-02-2000"
        Dim wb As New HSSFWorkbook()
        Dim sh = wb.CreateSheet("Lulusan MA")
        sh.CreateRow(0).CreateCell(0).SetCellValue("Daftar Lulusan Madrasah Aliyah")
        For r = 0 To rows.Count - 1
            ' Data starts at sheet row 4, with only a title in row 0. The failure workbook is
            ' expected to keep Citra at that same row.
            Dim row = sh.CreateRow(4 + r)
            For c = 0 To 37
                ' Empty strings create no cell at all, so the PT name is a missing cell rather
                ' than an empty one.
                If rows(r)(c) <> "" Then row.CreateCell(c).SetCellValue(rows(r)(c))
            Next
        Next
        Dim file As String = Path.Combine(Path.GetDirectoryName(FileDb), "lulusan.xls")
        ' The Using block closes the file before the form opens it.
        Using fs = IO.File.Create(file) : wb.Write(fs) : End Using
        Return file
    End Function

    Private Function Unggah() As frmLulusanSiswa
        Dim f As New frmLulusanSiswa
        f.Show()
        ' Answers the file dialog that Button2 shows. The first test confirms that the chosen path
        ' lands in TextBox1 and enables Button4.
        FrmDataSiswaTests.JawabDialogFile(BukuLulusan())
        f.Button2.PerformClick()
        f.Button4.PerformClick()
        Return f
    End Function

    Private Function Nama(g As DataGridView) As IEnumerable(Of String)
        ' Names are sorted so that the grid order does not matter.
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(12).Value)).OrderBy(Function(n) n)
    End Function

    <Fact>
    Public Sub TitikTigaMemilihBukuKerjaDanMengaktifkanProses()
        Masuk()
        Dim file As String = BukuLulusan()
        Dim f As New frmLulusanSiswa
        f.Show()
        Assert.False(f.Button4.Enabled)
        FrmDataSiswaTests.JawabDialogFile(file)
        f.Button2.PerformClick()
        Assert.Equal(file, f.TextBox1.Text)
        Assert.True(f.Button4.Enabled)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ProsesMenyimpanLulusanValidDanMenandaiYangGagal()
        Masuk()
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "validasi-error"))
        ' Old failure workbooks are deleted so that Assert.Single sees only the one written by
        ' this run.
        For Each lama In FrmDataSiswaTests.BerkasGagal() : File.Delete(lama) : Next
        Dim f As frmLulusanSiswa = Unggah()

        Assert.Equal({"Ani", "Budi"}, Nama(f.DataGridView1))
        Assert.Equal({"Citra", "Dedi", "Eka", "Fajar", "Gita"}, Nama(f.DataGridView2))
        Assert.Equal(Drawing.Color.Red, f.DataGridView2.Rows(0).Cells(22).Style.BackColor)
        Assert.NotEqual(Drawing.Color.Red, f.DataGridView2.Rows(0).Cells(21).Style.BackColor)
        Dim disimpan = Baris("SELECT nama_lengkap, npsn, un_nilai, nilai_kalam, createby FROM rekap_siswa_ma_lulus WHERE nsm=? AND statusdata_tahun=? AND statusdata_semester=? ORDER BY nama_lengkap", myID, "2026/2027", "Genap")
        Assert.Equal(2, disimpan.Rows.Count)
        ' A score written as "250" is expected back as "250.00". nilai_kalam "80" is kept as
        ' written.
        Assert.Equal("250.00", disimpan.Rows(0)("un_nilai"))
        Assert.Equal("80", disimpan.Rows(1)("nilai_kalam"))
        Assert.Equal(myID, disimpan.Rows(1)("createby"))
        Using fs = File.OpenRead(Assert.Single(FrmDataSiswaTests.BerkasGagal()))
            Dim sh = New HSSFWorkbook(fs).GetSheet("Lulusan MA")
            Assert.Equal("Citra", sh.GetRow(4).GetCell(12).StringCellValue)
            Assert.Equal(10S, sh.GetRow(4).GetCell(22).CellStyle.FillForegroundColor) ' Excel red (ColorIndex 3)
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub BukaUlangMenampilkanLulusanPeriodeIni()
        Masuk()
        Unggah().Dispose()
        ' This row is for the previous period and must not appear. Label7 counts only this
        ' period's two graduates.
        Baris("INSERT INTO rekap_siswa_ma_lulus (nsm, nama_lengkap, statusdata_tahun, statusdata_semester) VALUES (?,?,?,?)", myID, "Lama", "2025/2026", "Genap")
        Dim f As New frmLulusanSiswa
        f.Show()
        Assert.Equal({"Ani", "Budi"}, Nama(f.DataGridView1))
        Assert.Equal("2", f.Label7.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RefreshMenampilkanLulusanTersimpan()
        Masuk()
        Dim f As frmLulusanSiswa = Unggah()
        ' The row is deleted behind the form's back. Button1 must then reload from the table,
        ' clear DataGridView2 and update Label7 to "1".
        Baris("DELETE FROM rekap_siswa_ma_lulus WHERE nama_lengkap='Ani'")
        f.Button1.PerformClick()
        Assert.Equal({"Budi"}, Nama(f.DataGridView1))
        Assert.Equal(0, f.DataGridView2.Rows.Count)
        Assert.Equal("1", f.Label7.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub HapusSeluruhDataMengosongkanDaftar()
        Masuk()
        Dim f As frmLulusanSiswa = Unggah()
        Jawaban.Enqueue(DialogResult.OK)
        f.Button3.PerformClick()
        ' count(*) comes back as a 64-bit integer, hence 0L in the comparison.
        Assert.Equal(0L, Baris("SELECT count(*) FROM rekap_siswa_ma_lulus").Rows(0)(0))
        Assert.Equal(0, f.DataGridView1.Rows.Count)
        Assert.Equal("0", f.Label7.Text)
        Assert.Contains(Pesan, Function(p) p.Contains("Berhasil menghapus data lulusan"))
        f.Dispose()
    End Sub
End Class
