Imports System.IO
Imports NPOI.HSSF.UserModel

Public Class FrmEksportPTKTests
    ''' <summary>
    ''' NSM serves both as the logged-in school's id (myID) and as the nss of rows that belong to
    ''' that school. Rows stored with another nss, such as "999", are expected to stay out of the
    ''' form's list.
    ''' </summary>
    Private Const NSM As String = "131232010001"

    ''' <summary>
    ''' Every test starts here. It sets up a new database through BasisDataBaru, then sets the
    ''' school globals. The saved createby is later expected to equal myID.
    ''' </summary>
    Private Sub Sekolah()
        BasisDataBaru()
        myID = NSM : myNPSN = "20212223" : myNama = "MA Contoh"
    End Sub

    ' One .emis line: field 0 decides whether it counts, fields 1-25 are the columns in order.
    Private Function Emis(ByVal nomor As String, ByVal rec As String, ByVal nama As String, ByVal nss As String) As String
        ' With nomor "1" and rec "G001", the line starts 1;"G001";"g2";"Siti";"g4"… and ends with
        ' ;CEKG001, so each column can be told apart by its placeholder.
        Dim f(25) As String
        For k As Integer = 1 To 25 : f(k) = """g" & k & """" : Next
        ' Fields 1, 3 and 9 are quoted, yet the stored values are expected without quotes. Field
        ' 25 is written unquoted and is expected back unchanged as ceksum.
        f(0) = nomor : f(1) = """" & rec & """" : f(3) = """" & nama & """" : f(9) = """" & nss & """" : f(25) = "CEK" & rec
        Return String.Join(";", f)
    End Function

    Private Sub Simpan(ByVal rec As String, ByVal nama As String, ByVal nss As String)
        Baris("INSERT INTO rekap_guru_ma (nomorrecord, nmpeg, nss) VALUES (?,?,?)", rec, nama, nss)
    End Sub

    Private Function Daftar(ByVal f As FrmEksportPTK) As List(Of String)
        ' Column 3 of DataGridView1 holds the teacher name. The grid's empty new-row placeholder
        ' is left out so only stored rows are compared.
        Return f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(3).Value)).ToList()
    End Function

    <Fact>
    Public Sub BacaDanSimpanEmis()
        Sekolah()
        ' G000 is stored before the import. The SELECT below leaves it out, but the final list
        ' still contains Budi, so the list shows every stored row of the school and not only the
        ' imported ones.
        Simpan("G000", "Budi", NSM)
        Dim file As String = Path.Combine(Path.GetDirectoryName(FileDb), "guru.emis")
        ' The header line and the line whose field 0 is a blank are expected to be skipped, which
        ' leaves two rows in DataGridView2.
        IO.File.WriteAllLines(file, {"no;rec;nip;nama", Emis("1", "G001", "Siti", NSM), Emis(" ", "G009", "Lewat", NSM), Emis("2", "G002", "Ahmad", NSM)})
        Dim f As New FrmEksportPTK
        f.Show()
        f.txtFileSiswa.Text = file : f.Button4.Enabled = True ' as "..." leaves them after picking the file
        f.Button4.PerformClick()
        Assert.Equal(2, f.DataGridView2.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' The answer is queued before Button1 is clicked, so that the confirmation shown during
        ' the save has a reply ready.
        Jawaban.Enqueue(DialogResult.Yes)
        f.Button1.PerformClick()
        Dim t As DataTable = Baris("SELECT nomorrecord, nmpeg, nss, ceksum, createby FROM rekap_guru_ma WHERE nomorrecord <> 'G000' ORDER BY nomorrecord")
        Assert.Equal({"G001|Siti|" & NSM & "|CEKG001|" & NSM, "G002|Ahmad|" & NSM & "|CEKG002|" & NSM},
                     t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        ' Ahmad, Budi, Siti is alphabetical rather than insertion order, so the grid is expected
        ' sorted by name.
        Assert.Equal({"Ahmad", "Budi", "Siti"}, Daftar(f))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RefreshMenampilkanDaftarSekali()
        Sekolah()
        Simpan("G001", "Siti", NSM) : Simpan("G002", "Ahmad", NSM) : Simpan("G003", "Lain", "999")
        Dim f As New FrmEksportPTK
        f.Show()
        f.Button3.PerformClick()
        Assert.Equal({"Ahmad", "Siti"}, Daftar(f))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub HapusMengosongkanDaftarSekolah()
        Sekolah()
        Simpan("G001", "Siti", NSM) : Simpan("G003", "Lain", "999")
        Dim f As New FrmEksportPTK
        f.Show()
        Jawaban.Enqueue(DialogResult.OK)
        f.Button6.PerformClick()
        Assert.Empty(Daftar(f))
        Assert.Equal({"999"}, Baris("SELECT nss FROM rekap_guru_ma").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub EksporDaftarGuru()
        Sekolah()
        Simpan("G001", "Siti", NSM) : Simpan("G002", "Ahmad", NSM)
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "template"))
        Dim xls As String = Path.Combine(Application.StartupPath, "template", "DAFTAR-GURU-" & NSM & "-" & Now.ToString("ddMMyyyy") & ".xls")
        IO.File.Delete(xls)
        Dim f As New FrmEksportPTK
        f.Show()
        f.Button5.PerformClick()
        Assert.DoesNotContain(Pesan, Function(p) p.Contains("Kesalahan"))
        Dim s = New HSSFWorkbook(New MemoryStream(IO.File.ReadAllBytes(xls))).GetSheet("DAFTAR-GURU")
        Assert.Equal("DAFTAR GURU MATA PELAJARAN ", s.GetRow(1).GetCell(0).StringCellValue)
        Assert.Equal(" : " & NSM, s.GetRow(3).GetCell(2).StringCellValue)
        Assert.Equal(" : MA Contoh", s.GetRow(4).GetCell(2).StringCellValue)
        Assert.Equal({"G001 Siti", "G002 Ahmad"}, {s.GetRow(19).GetCell(1).StringCellValue & " " & s.GetRow(19).GetCell(2).StringCellValue,
                                                  s.GetRow(20).GetCell(1).StringCellValue & " " & s.GetRow(20).GetCell(2).StringCellValue})
        f.Dispose() : IO.File.Delete(xls)
    End Sub
End Class
