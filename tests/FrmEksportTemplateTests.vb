Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing

Public Class FrmEksportTemplateTests
    ' A grade-entry workbook in the layout that "Raport K-13" exports (FrmSetting.CreatedExcelFailed),
    ' with the given students filled in from row 20; a score in the third student's Fikih P-A is 105.
    Private Shared Sub BukuNilai(file As String, siswa As Integer)
        Dim app As New Excel.Application
        Dim wb As Excel.Workbook = app.Workbooks.Add(System.Reflection.Missing.Value)
        Dim ws As Excel.Worksheet = wb.Sheets("Sheet1")
        ws.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
        Dim kepala() As String = {" : K-13", " : --", " : VII", " : A", " : Ganjil", " : 2015-2016", " : T13"}
        For i = 0 To 6 : ws.Cells(6 + i, 3).value = "'" & kepala(i) : Next
        For n = 1 To 50 : ws.Cells(19 + n, 1).value = n : Next
        For n = 1 To siswa
            ws.Cells(19 + n, 2).value = "'00" & n
            ws.Cells(19 + n, 3).value = "'Siswa " & n
            ' kol runs 4, 10, …, 82, which gives 14 groups of six cells: 75, 80, "B", 82, "B",
            ' "B". The first cell is stored as the group's _kkm (mp14_kkm "75") and the second as
            ' its _pa (mp3_pa "80").
            For kol = 4 To 87 Step 6
                ws.Cells(19 + n, kol).value = 75 : ws.Cells(19 + n, kol + 1).value = 80 : ws.Cells(19 + n, kol + 2).value = "B"
                ws.Cells(19 + n, kol + 3).value = 82 : ws.Cells(19 + n, kol + 4).value = "B" : ws.Cells(19 + n, kol + 5).value = "B"
            Next
            ' Column 113 becomes ek1_n "A" and column 120 becomes ab_s "2".
            ws.Cells(19 + n, 112).value = "1" : ws.Cells(19 + n, 113).value = "A" : ws.Cells(19 + n, 120).value = 2
        Next
        ' Row 22 is the third student. Column 17 is the second cell of the third group (columns
        ' 16–21), which appears as grid column 16, the only red cell in that row.
        If siswa >= 3 Then ws.Cells(22, 17).value = 105
        ws.Name = "TEMPLATE-Kelas 7A"
        ws.SaveAs(file)
        wb.Close() : app.Quit()
    End Sub

    <Fact>
    Public Sub BacaSimpanLihatHapusNilaiK13()
        BasisDataBaru()
        myID = "131232010001" : myNPSN = "20212223" : myNama = "MA Contoh"
        Baris("INSERT INTO mst_r_template (kelompok_kode, kelompok_desc, kelompok_kurikulum) VALUES ('T13', 'Kelas 7A', 'Kurtilas'), ('S01', 'KTSP 7A', 'KTSP')")
        Dim file As String = IO.Path.Combine(IO.Path.GetDirectoryName(FileDb), "TMP-Kelas 7A.xls")
        BukuNilai(file, 3)
        Dim f As New frmEksportTemplate
        f.Show()
        ' Two templates exist, but only T13, of kind Kurtilas, is offered by this form.
        Assert.Equal(1, f.cboTemplate.Items.Count)
        f.cboTemplate.SelectedIndex = 0
        f.txtFileSiswa.Text = file
        f.Button4.PerformClick()
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Assert.Equal(1, f.DataGridView2.Rows.Count)
        Assert.Equal("Siswa 3", f.DataGridView2.Item(2, 0).Value)
        Assert.Equal(Color.Red, f.DataGridView2.Item(16, 0).Style.BackColor)
        Assert.Equal(1, Enumerable.Range(0, 123).Count(Function(k) f.DataGridView2.Item(k, 0).Style.BackColor = Color.Red))
        Assert.False(f.btnSimpan.Enabled)

        ' The user takes the faulty student out of the workbook and reads it again.
        BukuNilai(file, 2)
        f.Button4.PerformClick()
        ' After the reread without the third student, no row is left in DataGridView2.
        Assert.Equal(0, f.DataGridView2.Rows.Count)
        Assert.True(f.btnSimpan.Enabled)
        f.btnSimpan.PerformClick()
        Dim t As DataTable = Baris("SELECT nama_siswa, temp_id, kurikulum, tingkat, semester, tahun, mp3_pa, mp14_kkm, mu1_kkm, ek1_n, ab_s FROM raport WHERE nss = ? ORDER BY norut", myID)
        Assert.Equal(2, t.Rows.Count)
        ' mu1_kkm is never written and is expected as "0". kurikulum is taken from the template
        ' ("Kurtilas"), not from the workbook header.
        Assert.Equal({"Siswa 1", "T13", "Kurtilas", "VII", "Ganjil", "2015-2016", "80", "75", "0", "A", "2"}, t.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
        ' The saved rows are shown under the template, each value under its own column.
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Assert.Equal("Siswa 2", f.DataGridView1.Item(2, 1).Value)
        ' Grid column 81 matches workbook column 82, the KKM of the 14th group. Grid column 87 has
        ' no workbook value and shows "0".
        Assert.Equal("75", f.DataGridView1.Item(81, 0).Value)
        Assert.Equal("0", f.DataGridView1.Item(87, 0).Value)

        Jawaban.Enqueue(DialogResult.OK)
        f.btnHapus.PerformClick()
        Assert.Equal(0, Baris("SELECT * FROM raport").Rows.Count)
        Assert.Equal(0, f.DataGridView1.Rows.Count)
        f.Dispose()
    End Sub
End Class
