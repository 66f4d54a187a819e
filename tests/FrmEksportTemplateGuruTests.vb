Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing

Public Class FrmEksportTemplateGuruTests
    ' A teacher list in the layout that "Raport K-13" exports (FrmSetting.CreateGuruMapel): one subject a
    ' row from row 20; NIP and teacher name are filled for the first two subjects only.
    Private Shared Sub DaftarGuru(file As String, mapel As Integer)
        ' Drives Excel through COM interop, so Excel must be installed. Quit ends the instance
        ' once the file is saved.
        Dim app As New Excel.Application
        Dim wb As Excel.Workbook = app.Workbooks.Add(System.Reflection.Missing.Value)
        Dim ws As Excel.Worksheet = wb.Sheets("Sheet1")
        ' The leading apostrophe makes Excel store the value as text. That keeps codes such as
        ' "'M01" and the long NIP from being turned into numbers.
        ws.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
        Dim kepala() As String = {" : K-13", " : --", " : VII", " : A", " : Ganjil", " : 2015-2016", " : T13"}
        ' Header values go to C6..C12. The last one, T13, matches the kelompok_kode inserted in
        ' the test, and the K-13 and Ganjil entries come back stripped of " : " in the saved row.
        For i = 0 To 6 : ws.Cells(6 + i, 3).value = "'" & kepala(i) : Next
        ' Rows 20 to 69 are numbered whether or not they have a subject. This checks that numbered
        ' but empty rows are not read as teachers.
        For n = 1 To 50 : ws.Cells(19 + n, 1).value = n : Next
        Dim nama() As String = {"Fikih", "Matematika", "Seni Budaya"}
        For n = 1 To mapel
            ws.Cells(19 + n, 2).value = "'M0" & n
            ws.Cells(19 + n, 3).value = nama(n - 1)
            ' Only subjects 1 and 2 get a NIP and name. For n = 1 the NIP becomes
            ' 198001012005011001, the value the saved row is expected to hold.
            If n < 3 Then ws.Cells(19 + n, 4).value = "'19800101200501100" & n : ws.Cells(19 + n, 5).value = "Guru " & n
        Next
        ws.Name = "TEMP-Kelas 7A-G"
        ws.SaveAs(file)
        wb.Close() : app.Quit()
    End Sub

    <Fact>
    Public Sub BacaSimpanLihatHapusGuruMapel()
        BasisDataBaru()
        myID = "131232010001" : myNPSN = "20212223" : myNama = "MA Contoh"
        Baris("INSERT INTO mst_r_template (kelompok_kode, kelompok_desc, kelompok_kurikulum) VALUES ('T13', 'Kelas 7A', 'Kurtilas')")
        Dim file As String = IO.Path.Combine(IO.Path.GetDirectoryName(FileDb), "TMP-Kelas 7A-GURU.xls")
        DaftarGuru(file, 3)
        Dim f As New frmEksportTemplateGuru
        f.Show()
        f.cboTemplate.SelectedIndex = 0
        f.txtFileSiswa.Text = file
        f.Button4.PerformClick()
        ' The two complete subjects go to DataGridView1 and the third to DataGridView2. Its empty
        ' NIP and name are grid columns 3 and 4 (workbook columns D and E), which are marked red.
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Assert.Equal("Seni Budaya", f.DataGridView2.Item(2, 0).Value)
        Assert.Equal({3, 4}, Enumerable.Range(0, 5).Where(Function(k) f.DataGridView2.Item(k, 0).Style.BackColor = Color.Red).ToArray())
        Assert.False(f.btnSimpan.Enabled)

        ' The user takes the incomplete subject out of the workbook and reads it again.
        DaftarGuru(file, 2)
        f.Button4.PerformClick()
        Assert.True(f.btnSimpan.Enabled)
        f.btnSimpan.PerformClick()
        Dim t As DataTable = Baris("SELECT temp_id, kurikulum, semester, norut, mapel_id, mapel_nama, nip, nama FROM raport_guru WHERE nss = ? ORDER BY norut", myID)
        Assert.Equal(2, t.Rows.Count)
        ' norut is the subject's position starting at 1. kurikulum comes from the header cell " :
        ' K-13" rather than from the template's "Kurtilas".
        Assert.Equal({"T13", "K-13", "Ganjil", "1", "M01", "Fikih", "198001012005011001", "Guru 1"}, t.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())

        f.btnRefresh.PerformClick()
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Assert.Equal("Guru 2", f.DataGridView1.Item(4, 1).Value)

        ' Cancel must leave both rows in place, and OK then removes every raport_guru row.
        Jawaban.Enqueue(DialogResult.Cancel)
        f.btnHapus.PerformClick()
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Jawaban.Enqueue(DialogResult.OK)
        f.btnHapus.PerformClick()
        Assert.Equal(0, Baris("SELECT * FROM raport_guru").Rows.Count)
        Assert.Equal(0, f.DataGridView1.Rows.Count)
        f.Dispose()
    End Sub
End Class
