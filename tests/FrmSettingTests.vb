Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Public Class FrmSettingTests
    ''' <summary>
    ''' Buka creates this folder, and BacaBuku reads each export from it and then deletes it.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(Application.StartupPath, "template")

    ''' <summary>Signed in as a school; FrmSetting shown (it loads the skills grid).</summary>
    Private Function Buka() As FrmSetting
        BasisDataBaru()
        myID = "131232010001" : myNama = "MA Contoh"
        IO.Directory.CreateDirectory(Folder)
        Dim f As New FrmSetting
        f.Show()
        Return f
    End Function

    ''' <summary>Types a name into the grid's row (its new row when baris is NewRowIndex), then leaves the row.</summary>
    Private Sub Ketik(ByVal g As DataGridView, ByVal baris As Integer, ByVal teks As String)
        g.CurrentCell = g.Rows(baris).Cells(1)
        g.BeginEdit(True)
        g.EditingControl.Text = teks
        g.NotifyCurrentCellDirty(True)
        g.EndEdit()
        ' After typing into the new row, NewRowIndex moves one row down, so this move lands on the
        ' fresh new row and commits the typed one.
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(1)
    End Sub

    Private Function Hitung(ByVal sql As String, ParamArray nilai() As Object) As Integer
        ' Takes the first cell of the first row, as count(*) returns it, through CInt; a query
        ' with no rows throws.
        Return CInt(Baris(sql, nilai).Rows(0)(0))
    End Function

    ''' <summary>A saved K-13 template with A01, A02 and the B/Mulok codes given.</summary>
    Private Sub TemplateAda(ByVal ParamArray mapelB() As String)
        ' Eight slots, 0 to 7, match mapelb01 to mapelb08. Missing codes become empty strings and
        ' codes beyond eight are ignored, so TemplateAda("B01", "B02") stores B01, B02 and six
        ' empty slots.
        Dim b(7) As String
        For i = 0 To 7 : b(i) = If(i < mapelB.Length, mapelB(i), "") : Next
        ' All other columns are fixed: code T1, Kelas10A, Kurtilas, 2025-2026, Ganjil, --, class
        ' 10, rombel 1, and A01 and A02.
        Baris("INSERT INTO mst_r_template (kelompok_kode, kelompok_desc, kelompok_kurikulum, mapel_thn, mapel_semester, mapel_jurusan, mapel_kelas, mapel_rombel, " &
              "mapela01, mapela02, mapelb01, mapelb02, mapelb03, mapelb04, mapelb05, mapelb06, mapelb07, mapelb08) VALUES ('T1','Kelas10A','Kurtilas','2025-2026','Ganjil','--','10','1','A01','A02',?,?,?,?,?,?,?,?)",
              b(0), b(1), b(2), b(3), b(4), b(5), b(6), b(7))
    End Sub

    ''' <summary>Opens tab Template K-13 and clicks the first template of the list.</summary>
    Private Sub PilihTemplate(ByVal f As FrmSetting)
        f.TabControl1.SelectedIndex = 4
        f.lvTemplate.Items(0).Selected = True
    End Sub

    Private Function Tercentang(ByVal c As CheckedListBox) As String
        ' Item texts are joined with commas. An item that itself holds a comma, such as Pendidikan
        ' Jasmani, Olahraga dan Kesehatan, makes the joined text ambiguous, so expected strings
        ' are compared whole.
        Return String.Join(",", c.CheckedItems.Cast(Of Object)().Select(Function(o) o.ToString()))
    End Function

    Private Function BacaBuku(ByVal nama As String) As IWorkbook
        Dim jalur As String = IO.Path.Combine(Folder, nama)
        Assert.True(IO.File.Exists(jalur), jalur)
        Dim wb As IWorkbook
        ' Using closes the stream before the file is deleted. Deleting it keeps an old export from
        ' passing the next run's existence check.
        Using s As IO.FileStream = IO.File.OpenRead(jalur)
            wb = New HSSFWorkbook(s)
        End Using
        IO.File.Delete(jalur)
        Return wb
    End Function

    Private Function Sel(ByVal ws As ISheet, ByVal alamat As String) As String
        ' An address such as DS18 becomes zero-based row 17 and column 122: D is letter 4 and S is
        ' letter 19, 4 × 26 + 19 = 123, less one.
        Dim r As New NPOI.SS.Util.CellReference(alamat)
        ' A missing row or cell reads as an empty string instead of throwing.
        Dim c As ICell = ws.GetRow(r.Row)?.GetCell(r.Col)
        Return If(c Is Nothing, "", c.ToString())
    End Function

    <Fact>
    Public Sub KeterampilanDitambahDiubahDihapus()
        Dim f As FrmSetting = Buka()
        Dim g As DataGridView = f.DataGridView2
        Ketik(g, g.NewRowIndex, "Pramuka")
        g.CurrentCell = g.Rows(0).Cells(1) ' back to the new row and away again: still one row
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(1)
        ' Counting by name and myID shows that the skill is stored with nss set to the signed-in
        ' school.
        Assert.Equal(1, Hitung("SELECT count(*) FROM mst_r_ekskul WHERE ekskul_desc='Pramuka' AND nss=?", myID))
        f.Button1.PerformClick()
        Assert.Equal("Pramuka", g.Rows(0).Cells(1).Value)
        Ketik(g, 0, "Pramuka Penggalang")
        Assert.Equal("Pramuka Penggalang", Baris("SELECT ekskul_desc FROM mst_r_ekskul").Rows(0)(0))
        g.Rows(0).Selected = True
        f.Button2.PerformClick()
        Assert.Equal(0, Hitung("SELECT count(*) FROM mst_r_ekskul"))
        Assert.Equal(1, g.Rows.Count) ' only the new row
        Assert.Contains(Pesan, Function(p) p.Contains("Data berhasil dihapus"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DaftarKeterampilanDiunduh()
        Dim f As FrmSetting = Buka()
        ' E2 is inserted before E1, yet the sheet is expected to list E1 on row 12 and E2 on row
        ' 13, numbered from 1 in column A.
        Baris("INSERT INTO mst_r_ekskul (ekskul_kode, ekskul_desc, nss) VALUES ('E2','Tahfidz',?), ('E1','Pramuka',?)", myID, myID)
        f.Button5.PerformClick()
        Dim ws As ISheet = BacaBuku("DAFTAR-KETERANGAN-PENGEMBANGAN-SISWa-" & Now.ToString("ddMMyyyy") & ".xls").GetSheet("KET-PENGEMBANGAN")
        Assert.Equal(" : 131232010001", Sel(ws, "C4"))
        Assert.Equal(" : MA Contoh", Sel(ws, "C5"))
        Assert.Equal("E1|Pramuka|E2|Tahfidz|1", Sel(ws, "B12") & "|" & Sel(ws, "C12") & "|" & Sel(ws, "B13") & "|" & Sel(ws, "C13") & "|" & Sel(ws, "A12"))
        Assert.True(ws.GetRow(8).GetCell(0).CellStyle.GetFont(ws.Workbook).IsItalic) ' the note in A9
        Assert.DoesNotContain(Pesan, Function(p) p.Contains("Kesalahan"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub MapelKelompokADanBDitambahDiubahDihapus()
        Dim f As FrmSetting = Buka()
        ' Each entry pairs a tab index with its grid, refresh button, delete button and group
        ' code, so the same steps run for group A on tab 1 and group B on tab 2.
        For Each k In {New With {.Tab = 1, .Grid = f.GridViewMapelA, .Refresh = f.btnARefresh, .Hapus = f.GridViewMapelAHapus, .Kode = "A"},
                       New With {.Tab = 2, .Grid = f.GridViewMapelB, .Refresh = f.Button3, .Hapus = f.GridViewMapelBHapus, .Kode = "B"}}
            f.TabControl1.SelectedIndex = k.Tab
            Dim g As DataGridView = k.Grid
            Dim n As Integer = g.Rows.Count
            Ketik(g, g.NewRowIndex, "Tarikh " & k.Kode)
            ' After typing at n - 1, that row holds the subject and the new row is at n. Visiting
            ' the typed row and leaving it again must not add a second record.
            g.CurrentCell = g.Rows(n - 1).Cells(1)
            g.CurrentCell = g.Rows(g.NewRowIndex).Cells(1)
            Assert.Equal(1, Hitung("SELECT count(*) FROM mst_r_matapelajaran WHERE matapelajaran_desc=? AND kelompok_kode=? AND nss=?", "Tarikh " & k.Kode, k.Kode, myID))
            k.Refresh.PerformClick()
            ' After the refresh, the row is found by its text rather than assumed to be at n - 1.
            Dim i As Integer = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Tarikh " & k.Kode).Index
            Ketik(g, i, "Sejarah " & k.Kode)
            Assert.Equal(1, Hitung("SELECT count(*) FROM mst_r_matapelajaran WHERE matapelajaran_desc=?", "Sejarah " & k.Kode))
            g.Rows(i).Selected = True
            k.Hapus.PerformClick()
            Assert.Equal(0, Hitung("SELECT count(*) FROM mst_r_matapelajaran WHERE matapelajaran_desc=?", "Sejarah " & k.Kode))
            Assert.Equal(n, g.Rows.Count)
        Next
        f.Dispose()
    End Sub

    <Fact>
    Public Sub MapelTingkatSatuTidakDihapus()
        Dim f As FrmSetting = Buka()
        f.TabControl1.SelectedIndex = 1
        f.GridViewMapelA.Rows(0).Selected = True
        f.GridViewMapelAHapus.PerformClick()
        ' Deleting the first row's subject is refused: A01 is still counted once, and Pesan holds
        ' tidak dapat dihapus.
        Assert.Equal(1, Hitung("SELECT count(*) FROM mst_r_matapelajaran WHERE matapelajaran_kd='A01'"))
        Assert.Contains(Pesan, Function(p) p.Contains("tidak dapat dihapus"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TemplateBaruDisimpanDanDitampilkan()
        Dim f As FrmSetting = Buka()
        ' X0101 is a level-1 group-A subject with an empty nss. M01 is a group-B subject with no
        ' level for this school, and it shows up as the first Mulok item.
        Baris("INSERT INTO mst_r_matapelajaran (matapelajaran_kd, matapelajaran_desc, kelompok_kode, kelompok_level, nss) VALUES ('X0101','Tarikh','A','1',''), ('M01','Bahasa Sunda','B','',?)", myID)
        f.TabControl1.SelectedIndex = 4
        f.btnTempT.PerformClick()
        Assert.NotEqual("", f.txtTempKode.Text)
        f.txtTempDesc.Text = "Kelas10A" : f.txtTempThn1.Text = "2025" : f.txtTempThn2.Text = "2026"
        f.cboSemester.Text = "Ganjil" : f.cboKelas.Text = "10" : f.cboRombel.Text = "1"
        ' Before any tick, two group-B items are already ticked; the second contains a comma, so
        ' the joined text has three comma-separated parts.
        Assert.Equal("Seni Budaya,Pendidikan Jasmani, Olahraga dan Kesehatan", Tercentang(f.CheckListB))
        f.CheckListMulok.SetItemChecked(0, True)
        f.btnTempS.PerformClick()
        Dim t As DataRow = Baris("SELECT * FROM mst_r_template").Rows(0)
        Assert.Equal("Kelas10A|Kurtilas|2025-2026|Ganjil|10|1", String.Join("|", t("kelompok_desc"), t("kelompok_kurikulum"), t("mapel_thn"), t("mapel_semester"), t("mapel_kelas"), t("mapel_rombel")))
        ' A01 to A05 come before the added X0101 in mapela01 to mapela06.
        Assert.Equal("A01,A02,A03,A04,A05,X0101", String.Join(",", (From c In {"mapela01", "mapela02", "mapela03", "mapela04", "mapela05", "mapela06"} Select t(c))))
        Assert.Equal("B01,B02,M01", String.Join(",", t("mapelb01"), t("mapelb02"), t("mapelb03")))
        Assert.Equal("Kelas10A", f.lvTemplate.Items(0).SubItems(1).Text)
        f.btnTempC.PerformClick()
        ' After cancel, unticking and then selecting the item must restore the ticks from the
        ' saved row.
        f.CheckListB.SetItemChecked(0, False) : f.CheckListMulok.SetItemChecked(0, False)
        f.lvTemplate.Items(0).Selected = True
        Assert.Equal("Kelas10A", f.txtTempDesc.Text)
        Assert.Equal("Seni Budaya,Pendidikan Jasmani, Olahraga dan Kesehatan", Tercentang(f.CheckListB))
        Assert.Equal("Bahasa Sunda", Tercentang(f.CheckListMulok))
        ' Both export buttons are enabled once a saved template is selected.
        Assert.True(f.btnTempEx.Enabled AndAlso f.btnDownloadGuru.Enabled)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DelapanMapelBDanMulokDisimpanDanDitampilkan()
        Dim f As FrmSetting = Buka()
        Baris("INSERT INTO mst_r_matapelajaran (matapelajaran_kd, matapelajaran_desc, kelompok_kode, kelompok_level, nss) VALUES " &
              "('B03','B3','B','1',''), ('B04','B4','B','1',''), ('B05','B5','B','1',''), ('B06','B6','B','1',''), ('M01','M1','B','',''), ('M02','M2','B','','')")
        TemplateAda("B01")
        PilihTemplate(f)
        f.btnTempE.PerformClick()
        For i = 0 To 5 : f.CheckListB.SetItemChecked(i, True) : Next
        f.CheckListMulok.SetItemChecked(0, True) : f.CheckListMulok.SetItemChecked(1, True)
        ' Six group-B codes plus two Mulok codes fill all eight slots, so M01 and M02 land in
        ' mapelb07 and mapelb08.
        f.btnTempS.PerformClick()
        Assert.Equal("M01,M02", String.Join(",", Baris("SELECT mapelb07, mapelb08 FROM mst_r_template").Rows(0).ItemArray))
        f.lvTemplate.Items(0).Selected = False
        f.lvTemplate.Items(0).Selected = True
        Assert.Equal(6, f.CheckListB.CheckedItems.Count)
        Assert.Equal("M1,M2", Tercentang(f.CheckListMulok))
        f.btnTempE.PerformClick() ' saving again with fewer clears the slots left over
        f.CheckListMulok.SetItemChecked(0, False) : f.CheckListMulok.SetItemChecked(1, False)
        f.btnTempS.PerformClick()
        ' Both slots are empty, so the join is a single comma.
        Assert.Equal(",", String.Join(",", Baris("SELECT mapelb07, mapelb08 FROM mst_r_template").Rows(0).ItemArray))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TemplateDiubahDanDibatalkan()
        Dim f As FrmSetting = Buka()
        TemplateAda("B01", "B02")
        PilihTemplate(f)
        f.btnTempE.PerformClick()
        Assert.True(f.txtTempDesc.Enabled AndAlso f.btnTempS.Enabled)
        f.txtTempDesc.Text = "Kelas10B" : f.cboSemester.Text = "Genap" : f.txtTempThn2.Text = "26"
        ' Unticking index 1 drops B02, so mapelb02 is saved empty while the template keeps code
        ' T1.
        f.CheckListB.SetItemChecked(1, False)
        f.btnTempS.PerformClick()
        Dim t As DataRow = Baris("SELECT * FROM mst_r_template").Rows(0)
        Assert.Equal("T1|Kelas10B|Genap|B01|", String.Join("|", t("kelompok_kode"), t("kelompok_desc"), t("mapel_semester"), t("mapelb01"), t("mapelb02")))
        Assert.Equal("Kelas10B", f.lvTemplate.Items(0).SubItems(1).Text)
        f.lvTemplate.Items(0).Selected = False ' a two-digit second year is shown again as typed
        f.lvTemplate.Items(0).Selected = True
        Assert.Equal("2025|26", f.txtTempThn1.Text & "|" & f.txtTempThn2.Text)
        f.btnTempE.PerformClick() ' no group-A subject ticked: still saved
        For i = 0 To f.CheckListA.Items.Count - 1 : f.CheckListA.SetItemChecked(i, False) : Next
        f.btnTempS.PerformClick()
        Assert.Equal("|B01", String.Join("|", Baris("SELECT mapela01, mapelb01 FROM mst_r_template").Rows(0).ItemArray))
        f.btnTempE.PerformClick()
        f.txtTempDesc.Text = "Batal"
        ' Cancel clears the description and disables the fields and btnTempS; Batal is never
        ' saved.
        f.btnTempC.PerformClick()
        Assert.Equal("", f.txtTempDesc.Text)
        Assert.False(f.txtTempDesc.Enabled OrElse f.btnTempS.Enabled)
        Assert.Equal(1, Hitung("SELECT count(*) FROM mst_r_template WHERE kelompok_desc='Kelas10B'"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TemplateDihapus()
        Dim f As FrmSetting = Buka()
        TemplateAda("B01")
        PilihTemplate(f)
        Jawaban.Enqueue(DialogResult.OK)
        f.btnTempH.PerformClick()
        Assert.Equal(0, Hitung("SELECT count(*) FROM mst_r_template"))
        Assert.Equal(0, f.lvTemplate.Items.Count)
        Assert.Contains(Pesan, Function(p) p.Contains("Template telah dihapus"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TemplateDisalinDenganNamaBaru()
        Dim f As FrmSetting = Buka()
        TemplateAda("B01", "B02", "", "", "M01", "M02")
        PilihTemplate(f)
        ' This works like JawabInput in the KTSP tests: it is started before btnTempCopy and
        ' disposed only after the click returns.
        Dim isi As New Timer With {.Interval = 50}
        AddHandler isi.Tick, Sub()
                                 For Each fm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                     If fm.Text = "Nama Template" AndAlso fm.Visible Then
                                         isi.Stop()
                                         fm.Controls.OfType(Of TextBox)().First().Text = "Kelas10C"
                                         fm.DialogResult = DialogResult.OK
                                     End If
                                 Next
                             End Sub
        isi.Start()
        f.btnTempCopy.PerformClick()
        isi.Dispose()
        Dim t As DataRow = Baris("SELECT * FROM mst_r_template WHERE kelompok_desc='Kelas10C'").Rows(0)
        Assert.NotEqual("T1", t("kelompok_kode"))
        Assert.Equal("2025-2026|Ganjil|10|1|A01|A02", String.Join("|", t("mapel_thn"), t("mapel_semester"), t("mapel_kelas"), t("mapel_rombel"), t("mapela01"), t("mapela02")))
        ' The empty mapelb03 and mapelb04 are copied as empty, so M01 and M02 keep their slots.
        Assert.Equal("B01,B02,,,M01,M02", String.Join(",", (From c In {"mapelb01", "mapelb02", "mapelb03", "mapelb04", "mapelb05", "mapelb06"} Select t(c))))
        Assert.Contains("Kelas10C", f.lvTemplate.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TemplateNilaiDiunduh()
        Dim f As FrmSetting = Buka()
        TemplateAda("B01", "B02")
        PilihTemplate(f)
        f.btnTempEx.PerformClick()
        Dim wb As IWorkbook = BacaBuku("TMP-Kelas10A-" & myID & "-" & Now.ToString("ddMMyyyy") & ".xls")
        Dim ws As ISheet = wb.GetSheet("TEMPLATE-Kelas10A")
        Assert.NotNull(ws)
        ' Rows 4 to 12 of column C give nine values, each prefixed with " : "; the curriculum
        ' shows as K-13 although the row holds Kurtilas.
        Assert.Equal(" : 131232010001| : MA Contoh| : K-13| : --| : 10| : 1| : Ganjil| : 2025-2026| : T1",
                     String.Join("|", (From r In Enumerable.Range(4, 9) Select Sel(ws, "C" & r))))
        ' Headings sit in rows 18 and 19. The first subject's name is in D18 over its KKM in D19,
        ' and the second subject starts at J18, six columns later.
        Assert.Equal("No. |NO-REG|Nama|Al-Qur'an dan Hadist|KKM|P-A|S|Aqidah Akhlak|Status",
                     String.Join("|", Sel(ws, "A19"), Sel(ws, "B19"), Sel(ws, "C19"), Sel(ws, "D18"), Sel(ws, "D19"), Sel(ws, "E19"), Sel(ws, "I19"), Sel(ws, "J18"), Sel(ws, "DS18")))
        ' Student numbers run from 1 in A20 to 50 in A69.
        Assert.Equal("1|50", Sel(ws, "A20") & "|" & Sel(ws, "A69"))
        ' In the odd semester the Status column (DS) is black on the fifty student rows, not on its heading.
        Dim hitam = Function(r As Integer) ws.GetRow(r - 1).GetCell(122).CellStyle.FillForegroundColor = 8S ' Excel black (ColorIndex 1)
        Assert.Equal({False, True, True}, {hitam(19), hitam(20), hitam(69)})
        Assert.Contains(Pesan, Function(p) p.Contains("TMP-Kelas10A"))
        Assert.DoesNotContain(Pesan, Function(p) p.Contains("Kesalahan"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DaftarGuruMapelDiunduh()
        Dim f As FrmSetting = Buka()
        TemplateAda("B01", "B02")
        PilihTemplate(f)
        f.btnDownloadGuru.PerformClick()
        Dim ws As ISheet = BacaBuku("TMP-Kelas10A-" & myID & "-" & Now.ToString("ddMMyyyy") & "-GURU.xls").GetSheet("TEMP-Kelas10A-G")
        Assert.NotNull(ws)
        ' C5 shows the school name and C12 the template code, both prefixed with " : ".
        Assert.Equal(" : MA Contoh| : T1", Sel(ws, "C5") & "|" & Sel(ws, "C12"))
        ' Rows 20 to 27 are read as code plus name. Seven subject rows are expected, A01 to A05
        ' and then B01 and B02, and the empty eighth row makes the joined text end in a bare
        ' separator.
        Assert.Equal("A01 Al-Qur'an Hadis|A02 Akidah Akhlak|A03 Fikih|A04 Bahasa Indonesia|A05 Matematika|B01 Seni Budaya|B02 Pendidikan Jasmani, Olahraga dan Kesehatan|",
                     String.Join("|", (From r In Enumerable.Range(20, 8) Select (Sel(ws, "B" & r) & " " & Sel(ws, "C" & r)).Trim())))
        Assert.DoesNotContain(Pesan, Function(p) p.Contains("Kesalahan"))
        f.Dispose()
    End Sub
End Class
