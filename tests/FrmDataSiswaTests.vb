Imports System.IO
Imports System.Reflection
Imports NPOI.HSSF.UserModel

''' <summary>
''' Each upload test builds the same five-row "Siswa MA" workbook with NPOI, loads it through
''' FrmDataSiswa's Button4 and checks the grids, the rekap_siswa_ma rows and the workbook of failed
''' rows.
''' </summary>
Public Class FrmDataSiswaTests
    ' One valid row of sheet "Siswa MA", columns 1-88 ({0} = name, {1} = NPSN of the previous school).
    Private Const Valid As String = "131232010001|20212223|MA Contoh|1|Jl. Mawar 1|JAWA BARAT|BANDUNG|CIMAHI|Cimahi|40511|001|0012345678|3273010101050001|{0}|Bandung|01/02/2005|L|10|1|A|1|1|1|1|Membaca|Guru|2|1|1|Bandung||Jl. Melati|JAWA BARAT|KOTA BANDUNG|SUKASARI|Sukasari|40151|1|1|0|0|0|0|0|0|0|0|0|3273010101050002|Ahmad|3273010101700001|3|2|Siti|3273010101750001|3|1|2||||0|||||||0|||||1|Pak Wali|{1}|||250|01/06/2004|||||||1|"

    ''' <summary>
    ''' Signs in the school whose NSM and NPSN lead Valid, for 2026/2027 Ganjil, on a fresh
    ''' database.
    ''' </summary>
    Private Sub Masuk()
        BasisDataBaru()
        myID = "131232010001" : myNPSN = "20212223" : myNama = "MA Contoh" : myAlamat = "Jl. Mawar 1"
        myProvinsi = "JAWA BARAT" : myKabupaten = "BANDUNG" : myKecamatan = "CIMAHI"
        myPendataanTahun = "2026/2027" : myPendataanSemester = "Ganjil"
    End Sub

    ' Ani (NPSN P..., with a guardian), Budi (numeric NPSN, with a scholarship, no guardian), Citra with no sex (column Q)
    ' and an empty cell there, then Dedi in class 13, which mst_kelas does not hold, and Eka, Ani's twin whose guardian's NIK is short.
    Private Function BukuSiswa() As String
        Dim rows As New List(Of String()) From {
            String.Format(Valid, "Ani", "P0012345").Split("|"c),
            String.Format(Valid, "Budi", "20212345").Split("|"c),
            String.Format(Valid, "Citra", "P0012345").Split("|"c),
            String.Format(Valid, "Dedi", "P0012345").Split("|"c)}
        ' Indexes count from 0, so index 13 is the name and 16 the sex of column Q; Ani's guardian
        ' goes in 80 to 85 with the NIK at 82, and Budi's scholarship goes in 68 to 72.
        rows(0)(80) = "Pak Umar" : rows(0)(81) = "1970" : rows(0)(82) = "3273010101700009" : rows(0)(83) = "3" : rows(0)(84) = "2" : rows(0)(85) = "1"
        rows(1)(68) = "1" : rows(1)(69) = "Pemda" : rows(1)(70) = "1" : rows(1)(71) = "12" : rows(1)(72) = "1000000"
        rows(2)(16) = ""
        rows(3)(17) = "13"
        ' Eka copies Ani's row after Ani's guardian is set, so only the name and the eight-digit
        ' guardian NIK differ.
        rows.Add(CType(rows(0).Clone(), String())) : rows(4)(13) = "Eka" : rows(4)(82) = "32730101"
        Dim wb As New HSSFWorkbook()
        Dim sh = wb.CreateSheet("Siswa MA")
        sh.CreateRow(0).CreateCell(0).SetCellValue("Daftar Siswa Madrasah Aliyah")
        Dim head = sh.CreateRow(1)
        ' Row 1 gets placeholder headers K1 to K88; data starts at row index 4, sheet row 5.
        For c = 0 To 87 : head.CreateCell(c).SetCellValue("K" & (c + 1)) : Next
        For r = 0 To rows.Count - 1
            Dim row = sh.CreateRow(4 + r)
            For c = 0 To 87
                ' Empty strings create no cell, so Citra's sex cell is absent rather than blank.
                If rows(r)(c) <> "" Then row.CreateCell(c).SetCellValue(rows(r)(c))
            Next
        Next
        Dim file As String = Path.Combine(Path.GetDirectoryName(FileDb), "siswa.xls")
        Using fs = IO.File.Create(file) : wb.Write(fs) : End Using
        Return file
    End Function

    Private Sub Unggah(f As FrmDataSiswa)
        f.Show()
        f.TextBox1.Text = BukuSiswa()
        f.Button4.PerformClick()
    End Sub

    Private Sub Unggah()
        Using f As New FrmDataSiswa
            Unggah(f)
        End Using
    End Sub

    ' The failed-row workbook of today (MONO_IOMAP may put it in validasi-error or validasi-Error).
    Friend Shared Function BerkasGagal() As String()
        ' Searches every folder under StartupPath, since the case of the failed-row folder's name
        ' may differ.
        Return Directory.GetFiles(Application.StartupPath, "Validasi siswa (error) " & myID & " -- " & Now.ToString("ddMMyyyy") & ".xls", SearchOption.AllDirectories)
    End Function

    ' Answers the next file dialog with the given file, as a user typing its name and pressing Open.
    Friend Shared Sub JawabDialogFile(namaFile As String)
        ' Polls every 50 ms for a visible form whose type is named DialogForm, then reaches
        ' through the non-public fields owner, fileNameComboBox and openSaveButton to type the
        ' name and press Open; the timer is stopped first so a later tick cannot answer another
        ' dialog.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If d.GetType().Name = "DialogForm" AndAlso d.Visible Then
                                       t.Stop()
                                       Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
                                       Dim dlg As Object = d.GetType().GetField("owner", flags).GetValue(d)
                                       CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dlg), ComboBox).Text = namaFile
                                       CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dlg), Button).PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub TitikTigaMemilihBukuKerja()
        Masuk()
        Dim file As String = BukuSiswa()
        Dim f As New FrmDataSiswa
        f.Show()
        ' The responder is armed before the click because Button2's dialog is modal and
        ' PerformClick returns only after it closes; the timer ticks inside the dialog's message
        ' loop.
        JawabDialogFile(file)
        f.Button2.PerformClick()
        Assert.Equal(file, f.TextBox1.Text)
        Assert.True(f.Button4.Enabled)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ProsesMemisahkanSiswaValidDanGagal()
        Masuk()
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "validasi-error"))
        ' Any failed workbook left from an earlier run today is deleted so that Assert.Single
        ' below finds only this upload's file.
        For Each lama In BerkasGagal() : File.Delete(lama) : Next
        Dim f As New FrmDataSiswa
        Unggah(f)

        ' Ani and Budi pass; Citra (no sex), Dedi (class 13) and Eka (short guardian NIK) fail, in
        ' sheet order.
        Assert.Equal({"Ani", "Budi"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(13).Value)))
        ' Budi's numeric previous-school NPSN is kept as given at column 75.
        Assert.Equal("20212345", f.DataGridView1.Rows(1).Cells(75).Value)
        Assert.Equal({"Citra", "Dedi", "Eka"}, f.DataGridView2.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(13).Value)))
        ' Only the bad cell is red: Dedi's class at 17 and Citra's sex at 16, but not her birth
        ' date at 15.
        Assert.Equal(Drawing.Color.Red, f.DataGridView2.Rows(1).Cells(17).Style.BackColor)
        Assert.Equal(Drawing.Color.Red, f.DataGridView2.Rows(0).Cells(16).Style.BackColor)
        Assert.NotEqual(Drawing.Color.Red, f.DataGridView2.Rows(0).Cells(15).Style.BackColor)

        Dim disimpan = Baris("SELECT nama_lengkap, nss, npsn, ibu_nik, beasiswa_jenis, wali_nama FROM rekap_siswa_ma WHERE statusdata_tahun=? AND statusdata_semester=? ORDER BY nama_lengkap", "2026/2027", "Ganjil")
        Assert.Equal(2, disimpan.Rows.Count)
        ' Only Ani's guardian name was set, so Budi's wali_nama reads as an empty string.
        Assert.Equal({"Pak Umar", ""}, disimpan.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("wali_nama"))))
        ' npsn holds 20212223, the school NPSN of column 2 and myNPSN, not Ani's P0012345 from
        ' column 75; the mother's NIK comes from column 54.
        Assert.Equal("20212223", disimpan.Rows(0)("npsn"))
        Assert.Equal("3273010101750001", disimpan.Rows(0)("ibu_nik"))
        Assert.Equal("1", disimpan.Rows(1)("beasiswa_jenis"))

        Using fs = File.OpenRead(Assert.Single(BerkasGagal()))
            Dim sh = New HSSFWorkbook(fs).GetSheet("Siswa MA")
            ' The failed workbook also starts data at row index 4 with Citra first, and its header
            ' row names the columns (Rangking, NIK, and so on) instead of copying K1 to K88.
            Assert.Equal("Citra", sh.GetRow(4).GetCell(13).StringCellValue)
            Assert.Equal(10S, sh.GetRow(4).GetCell(16).CellStyle.FillForegroundColor) ' Excel red (ColorIndex 3)
            Assert.Equal("Rangking", sh.GetRow(1).GetCell(21).StringCellValue)
            Assert.Equal("NIK", sh.GetRow(1).GetCell(50).StringCellValue)
            Assert.Equal("Wali - Penghasilan", sh.GetRow(1).GetCell(85).StringCellValue)
            Assert.Equal("Status Tempat Tinggal Siswa", sh.GetRow(1).GetCell(86).StringCellValue)
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RefreshMenampilkanSiswaPeriodeIni()
        Masuk()
        Unggah()
        ' A yearly summary row for the period with all six counts at 1; the test expects Label5 to
        ' read 6 and Label7 to show the 2 stored students.
        Baris("INSERT INTO rekap_siswa_ma_tahunan (rekap_nss, rekap_tahun, rekap_semester, rekap_siswasaatini_11_lk, rekap_siswasaatini_11_pr, rekap_siswasaatini_12_lk, rekap_siswasaatini_12_pr, rekap_siswasaatini_lk, rekap_siswasaatini_pr) VALUES (?,?,?,?,?,?,?,?,?)",
              myID, "2026/2027", "Ganjil", "1", "1", "1", "1", "1", "1")
        Dim f As New FrmDataSiswa
        f.Show()
        f.Button1.PerformClick()
        Assert.Equal({"Ani", "Budi"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(13).Value)).OrderBy(Function(n) n))
        Assert.Equal("2", f.Label7.Text)
        Assert.Equal("6", f.Label5.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SiswaDiklikDuaKaliDiubahLaluTampilSetelahTutup()
        Masuk()
        Unggah()
        ' The default instance from My.Forms is used; after the update form closes, its grid
        ' already shows the new name without pressing Refresh.
        Dim f As FrmDataSiswa = Raport.My.MyProject.Forms.FrmDataSiswa
        f.Show()
        f.Button1.PerformClick()
        Dim i As Integer = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(13).Value) = "Budi").Index
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(13, i)})

        Dim u As FrmDataSiswa_Update = Raport.My.MyProject.Forms.FrmDataSiswa_Update
        Assert.True(u.Visible)
        ' Double-clicking stores the row's recid in MyRecId before the update form shows Budi.
        Assert.Equal(Baris("SELECT recid FROM rekap_siswa_ma WHERE nama_lengkap='Budi'").Rows(0)(0), MyRecId)
        Assert.Equal("Budi", u.Nama_lengkapTextBox.Text)
        Assert.Equal("SUKASARI", u.KecamatanTextBox.Text)
        Assert.Equal("1", u.Sekolah_asalTextBox.Text)
        u.Nama_lengkapTextBox.Text = "Budi Santoso"
        u.Button1.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Update Sukses"))
        u.Button2.PerformClick()

        Assert.Equal({"Ani", "Budi Santoso"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(13).Value)).OrderBy(Function(n) n))
        Dim budi = Baris("SELECT kecamatan, nis_nasional, lahir_tanggal FROM rekap_siswa_ma WHERE nama_lengkap='Budi Santoso'")
        Assert.Equal("SUKASARI", budi.Rows(0)("kecamatan"))
        ' nis_nasional keeps its leading zeros, and the edit leaves the kecamatan unchanged.
        Assert.Equal("0012345678", budi.Rows(0)("nis_nasional"))
        ' Dropping the default instance lets a later test get a fresh FrmDataSiswa.
        Raport.My.MyProject.Forms.FrmDataSiswa = Nothing
    End Sub

    <Fact>
    Public Sub HapusSeluruhDataMengosongkanDaftar()
        Masuk()
        Dim f As New FrmDataSiswa
        Unggah(f)
        Jawaban.Enqueue(DialogResult.OK)
        f.Button3.PerformClick()
        ' count(*) comes back as a Long, hence 0L.
        Assert.Equal(0L, Baris("SELECT count(*) FROM rekap_siswa_ma").Rows(0)(0))
        Assert.Equal(0, f.DataGridView1.Rows.Count)
        Assert.Equal("0", f.Label7.Text)
        Assert.Contains(Pesan, Function(p) p.Contains("Berhasil menghapus data siswa"))
        f.Dispose()
    End Sub
End Class
