Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing

Public Class FrmEksportTemplateKTSPTests
    ' A grade-entry workbook in the layout that "Raport KTSP" exports (frmSettingKTSP.CreatedExcelTemplate),
    ' with the given students filled in from row 20; the third student's Pengembangan I code (99) is unknown and the
    ' fourth student's is the activity's name instead of its code.
    Private Shared Sub BukuNilai(file As String, siswa As Integer)
        Dim app As New Excel.Application
        Dim wb As Excel.Workbook = app.Workbooks.Add(System.Reflection.Missing.Value)
        Dim ws As Excel.Worksheet = wb.Sheets("Sheet1")
        ws.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
        ' The last header value, S01, is the KTSP template. Only one combo item is expected
        ' because the other inserted template, T13, is of kind Kurtilas.
        Dim kepala() As String = {" : KTSP", " : --", " : VII", " : A", " : Ganjil", " : 2015-2016", " : S01"}
        For i = 0 To 6 : ws.Cells(6 + i, 3).value = "'" & kepala(i) : Next
        ' Column 67 of row 19 carries a "Status" heading.
        ws.Cells(19, 67).value = "'Status"
        For n = 1 To 50 : ws.Cells(19 + n, 1).value = n : Next
        For n = 1 To siswa
            ws.Cells(19 + n, 2).value = "'00" & n
            ' The first student's name contains an apostrophe and is expected to be stored
            ' unchanged.
            ws.Cells(19 + n, 3).value = If(n = 1, "'Siti O'Neil", "'Siswa " & n)
            ' kol runs 4, 7, …, 40, which gives 13 groups of three cells: 75, 80 and "2". The
            ' second cell of the 13th group (column 41) is the mp13_pa value "80" in the saved
            ' row.
            For kol = 4 To 42 Step 3
                ws.Cells(19 + n, kol).value = 75 : ws.Cells(19 + n, kol + 1).value = 80 : ws.Cells(19 + n, kol + 2).value = "'2"
            Next
            ws.Cells(19 + n, 55).value = If(n = 3, "'99", If(n = 4, "'Pramuka", "'1")) : ws.Cells(19 + n, 56).value = "'A"
            ' An apostrophe-quoted word inside the description must come back intact in ek1_d.
            ws.Cells(19 + n, 57).value = If(n = 2, "'Rajin 'Pramuka' tiap minggu", "'Aktif")
            ' Column 64 becomes ab_s "2" in the saved row.
            ws.Cells(19 + n, 64).value = 2
        Next
        ws.Name = "TEMPLATE-KTSP 7A"
        ws.SaveAs(file)
        wb.Close() : app.Quit()
    End Sub

    <Fact>
    Public Sub BacaSimpanLihatHapusNilaiKTSP()
        BasisDataBaru()
        myID = "131232010001" : myNPSN = "20212223" : myNama = "MA Contoh"
        Baris("INSERT INTO mst_r_template (kelompok_kode, kelompok_desc, kelompok_kurikulum) VALUES ('T13', 'Kelas 7A', 'Kurtilas'), ('S01', 'KTSP 7A', 'KTSP')")
        ' Only code "1" is defined, which is what separates the first two students from the third
        ' and fourth.
        Baris("INSERT INTO mst_r_ekskul (ekskul_kode, ekskul_desc) VALUES ('1', 'Pramuka')")
        Dim file As String = IO.Path.Combine(IO.Path.GetDirectoryName(FileDb), "TMP-KTSP 7A.xls")
        BukuNilai(file, 4)
        Dim f As New frmEksportTemplateKTSP
        f.Show()
        Assert.Equal(1, f.cboTemplate.Items.Count)
        f.cboTemplate.SelectedIndex = 0
        f.txtFileSiswa.Text = file
        f.Button4.PerformClick()
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Assert.Equal("Siswa 3", f.DataGridView2.Item(2, 0).Value)
        Assert.Equal(Color.Red, f.DataGridView2.Item(54, 0).Style.BackColor)
        Assert.Equal("Siswa 4", f.DataGridView2.Item(2, 1).Value)
        Assert.Equal(Color.Red, f.DataGridView2.Item(54, 1).Style.BackColor)
        ' Exactly one cell is red in the third student's row: the unknown code. Every other value
        ' there is valid.
        Assert.Equal(1, Enumerable.Range(0, 67).Count(Function(k) f.DataGridView2.Item(k, 0).Style.BackColor = Color.Red))
        Assert.False(f.btnSimpan.Enabled)

        ' The user takes the faulty student out of the workbook and reads it again.
        BukuNilai(file, 2)
        f.Button4.PerformClick()
        Assert.True(f.btnSimpan.Enabled)
        f.btnSimpan.PerformClick()
        Dim t As DataTable = Baris("SELECT nama_siswa, temp_id, semester, tahun, mp13_pa, mpil1_kkm, ek1_k, ek1_n, ab_s FROM raport_ktsp WHERE nss = ? ORDER BY norut", myID)
        Assert.Equal(2, t.Rows.Count)
        ' mpil1_kkm is never written to the workbook and is expected as "0". ek1_k and ek1_n come
        ' from columns 55 and 56.
        Assert.Equal({"Siti O'Neil", "S01", "Ganjil", "2015-2016", "80", "0", "1", "A", "2"}, t.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
        Assert.Equal("Rajin 'Pramuka' tiap minggu", Baris("SELECT ek1_d FROM raport_ktsp WHERE nama_siswa = 'Siswa 2'").Rows(0)(0))
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Assert.Equal("Siswa 2", f.DataGridView1.Item(2, 1).Value)

        ' This row has another nss and must survive btnHapus, which deletes only the logged-in
        ' school's rows.
        Baris("INSERT INTO raport_ktsp (temp_id, nss, nama_siswa) VALUES ('S01', '131232010002', 'Siswa madrasah lain')")
        Jawaban.Enqueue(DialogResult.OK)
        f.btnHapus.PerformClick()
        Assert.Equal({"Siswa madrasah lain"}, Baris("SELECT nama_siswa FROM raport_ktsp").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Assert.Equal(0, f.DataGridView1.Rows.Count)
        f.Dispose()
    End Sub
End Class
