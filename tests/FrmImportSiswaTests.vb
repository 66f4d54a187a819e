Imports System.IO
Imports NPOI.HSSF.UserModel

Public Class FrmImportSiswaTests
    ''' <summary>
    ''' The school's id. Rows stored with nss "999" belong to another school.
    ''' </summary>
    Private Const NSM As String = "131232010001"

    Private Sub Sekolah()
        BasisDataBaru()
        myID = NSM : myNPSN = "20212223" : myNama = "MA Contoh"
    End Sub

    ' One .emis line: field 0 decides whether it counts, fields 1-30 are the columns in order.
    Private Function Emis(ByVal nomor As String, ByVal id As String, ByVal nama As String, ByVal nss As String) As String
        ' The layout is as in the teacher import, with 30 fields. The nss is field 12, and fields
        ' 16, 24 and 28 carry the values the stored row and grid are checked against.
        Dim f(30) As String
        For k As Integer = 1 To 30 : f(k) = """f" & k & """" : Next
        f(0) = nomor : f(1) = """" & id & """" : f(2) = """" & nama & """" : f(12) = """" & nss & """"
        f(16) = """SERI-" & id & """" : f(24) = """IPA""" : f(28) = """X IPA 1"""
        Return String.Join(";", f)
    End Function

    Private Sub Simpan(ByVal id As String, ByVal nama As String, ByVal nss As String)
        ' Writes straight to the table, bypassing the form, with the same seri, jurusan and rombel
        ' values an imported line would give.
        Baris("INSERT INTO rekap_siswa_ma (siswa_id_emis, nama_lengkap, nss, nis_lokal, sebelum_seri, jurusan_desc, nama_rombel_custom) VALUES (?,?,?,?,?,?,?)",
              id, nama, nss, "N" & id, "SERI-" & id, "IPA", "X IPA 1")
    End Sub

    <Fact>
    Public Sub BacaDanSimpanEmis()
        Sekolah()
        Dim file As String = Path.Combine(Path.GetDirectoryName(FileDb), "siswa.emis")
        ' P003 has nss "999". It is still expected among the three grid rows and the three stored
        ' rows, but not in the school's list.
        IO.File.WriteAllLines(file, {"no;id;nama", Emis("1", "P001", "Budi", NSM), Emis(" ", "P009", "Lewat", NSM),
                                     Emis("2", "P002", "Ani", NSM), Emis("3", "P003", "Lain", "999")})
        Dim f As New FrmImportSiswa
        f.Show()
        f.txtFileSiswa.Text = file : f.Button4.Enabled = True ' as "..." leaves them after picking the file
        f.Button4.PerformClick()
        Assert.Equal(3, f.DataGridView2.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Jawaban.Enqueue(DialogResult.Yes)
        f.Button1.PerformClick()
        Dim t As DataTable = Baris("SELECT siswa_id_emis, nama_lengkap, nss, sebelum_seri, jurusan_desc, createby FROM rekap_siswa_ma ORDER BY siswa_id_emis")
        Assert.Equal({"P001", "P002", "P003"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Assert.Equal({"Budi", NSM, "SERI-P001", "IPA", NSM}, {t.Rows(0)(1), t.Rows(0)(2), t.Rows(0)(3), t.Rows(0)(4), t.Rows(0)(5)})
        ' daftar is a deferred LINQ query. It is enumerated again after the second import, so each
        ' assertion sees the grid as it is at that moment.
        Dim daftar = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value))
        Assert.Equal({"Ani", "Budi"}, daftar.OrderBy(Function(n) n))

        ' A second file with one new student: the list shows each stored student once.
        IO.File.WriteAllLines(file, {"no;id;nama", Emis("1", "P004", "Dewi", NSM)})
        f.txtFileSiswa.Text = file : f.Button4.Enabled = True
        f.Button4.PerformClick()
        Jawaban.Enqueue(DialogResult.Yes)
        f.Button1.PerformClick()
        Assert.Equal({"Ani", "Budi", "Dewi"}, daftar.OrderBy(Function(n) n))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RefreshMenampilkanDaftarSekali()
        Sekolah()
        Simpan("P001", "Budi", NSM) : Simpan("P002", "Ani", NSM) : Simpan("P003", "Lain", "999")
        Dim f As New FrmImportSiswa
        f.Show()
        ' Button7 reloads only this school's rows, so two rows are expected from the three stored.
        f.Button7.PerformClick()
        Dim rows = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
        Assert.Equal(2, rows.Count)
        ' Cell 15 holds sebelum_seri. The row is looked up by id in cell 0 because the grid order
        ' is not checked here.
        Assert.Equal("SERI-P001", rows.First(Function(r) CStr(r.Cells(0).Value) = "P001").Cells(15).Value)
        Assert.Equal("IPA", rows(0).Cells(23).Value) ' the visible "Jurusan" column
        f.Dispose()
    End Sub

    <Fact>
    Public Sub HapusMengosongkanDaftarSekolah()
        Sekolah()
        Simpan("P001", "Budi", NSM) : Simpan("P003", "Lain", "999")
        Dim f As New FrmImportSiswa
        f.Show()
        Jawaban.Enqueue(DialogResult.OK)
        ' With OK queued, Button6 is expected to delete this school's rows and leave the "999" row
        ' in place.
        f.Button6.PerformClick()
        Assert.Equal(0, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal({"999"}, Baris("SELECT nss FROM rekap_siswa_ma").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub EksporDaftarSiswa()
        Sekolah()
        Simpan("P001", "Budi", NSM) : Simpan("P002", "Ani", NSM)
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "template"))
        Dim xls As String = Path.Combine(Application.StartupPath, "template", "DAFTAR-SISWA-" & NSM & "-" & Now.ToString("ddMMyyyy") & ".xls")
        IO.File.Delete(xls)
        Dim f As New FrmImportSiswa
        f.Show()
        f.Button5.PerformClick()
        ' The success message is expected to name the exported file.
        Assert.Contains(Pesan, Function(p) p.Contains("DAFTAR-SISWA-" & NSM))
        Dim s = New HSSFWorkbook(New MemoryStream(IO.File.ReadAllBytes(xls))).GetSheet("DAFTAR-SISWA")
        Assert.Equal("EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)", s.GetRow(0).GetCell(0).StringCellValue)
        Assert.Equal(" : " & NSM, s.GetRow(3).GetCell(2).StringCellValue)
        Assert.Equal(" : MA Contoh", s.GetRow(4).GetCell(2).StringCellValue)
        ' Sheet rows 19 and 20 (Excel rows 20 and 21) hold Ani before Budi, so the export is
        ' sorted by name.
        Assert.Equal({"Ani", "Budi"}, {s.GetRow(19).GetCell(2).StringCellValue, s.GetRow(20).GetCell(2).StringCellValue})
        f.Dispose() : IO.File.Delete(xls)
    End Sub
End Class
