Imports NPOI.SS.UserModel
Imports Excel = Microsoft.Office.Interop.Excel

Public Class FrmSettingKTSPTests
    ''' <summary>
    ''' myID and myNama are set after BasisDataBaru and before Show, so the form loads as this
    ''' school; the exported sheets are later checked for myNama.
    ''' </summary>
    Private Function Buka() As frmSettingKTSP
        BasisDataBaru()
        myID = "131232010001" : myNama = "MA Contoh"
        Dim f As New frmSettingKTSP
        f.Show()
        Return f
    End Function

    ' Types into the name cell of a grid row as a user does, then moves to another row.
    Private Sub Ketik(ByVal g As DataGridView, ByVal baris As Integer, ByVal teks As String)
        g.CurrentCell = g.Rows(baris).Cells(1)
        g.BeginEdit(True)
        g.EditingControl.Text = teks
        ' Marking the cell dirty makes EndEdit commit the typed text as the cell's value, as a
        ' real keystroke would.
        g.NotifyCurrentCellDirty(True)
        g.EndEdit()
        ' On an empty grid the new row is 0, so the move goes to row 1; that row exists because
        ' typing into the new row adds a fresh new row below it.
        g.CurrentCell = g.Rows(If(baris = 0, 1, 0)).Cells(1)
    End Sub

    ' Answers the next InputBox titled judul with teks.
    Private Sub JawabInput(ByVal judul As String, ByVal teks As String)
        ' The ticks of a Windows Forms Timer run on the UI thread while the modal InputBox is
        ' open. This must therefore be started before the click that opens the box, because that
        ' click does not return while the box is showing.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each fm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If fm.Text = judul AndAlso fm.Visible Then
                                       t.Stop()
                                       ' The first TextBox placed directly on the dialog takes the
                                       ' answer; a dialog without one throws inside the tick.
                                       fm.Controls.OfType(Of TextBox)().First().Text = teks
                                       fm.DialogResult = DialogResult.OK
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ' The program writes into template\ beside the running executable (here the test runner).
    Private Function FolderTemplate() As String
        Dim d As String = IO.Path.Combine(Application.StartupPath, "template")
        ' CreateDirectory does nothing when the folder exists, and File.Delete on a missing file
        ' in an existing folder does not throw, so callers can delete an old export safely after
        ' this.
        IO.Directory.CreateDirectory(d)
        Return d
    End Function

    ' A group-A subject whose code holds "010", Mulok subjects (group B below level 1), then a new KTSP template saved through the Template tab.
    Private Function TemplateBaru(ByVal ParamArray mulok() As String) As frmSettingKTSP
        Dim f As frmSettingKTSP = Buka()
        Baris("INSERT INTO mst_r_matapelajaran_ktsp (matapelajaran_kd, matapelajaran_desc, kelompok_kode, kelompok_level) VALUES ('A0104', 'Fikih', 'A', '1')")
        ' Codes are M0 followed by the index: three names give M00, M01 and M02, and an eleventh
        ' would give M010.
        For i = 0 To mulok.Length - 1
            Baris("INSERT INTO mst_r_matapelajaran_ktsp (matapelajaran_kd, matapelajaran_desc, kelompok_kode, kelompok_level) VALUES (?, ?, 'B', '')", "M0" & i, mulok(i))
        Next
        f.TabControl1.SelectedIndex = 4
        f.btnTempT.PerformClick()
        f.txtTempDesc.Text = "X-IPA"
        f.txtTempThn1.Text = "2026" : f.txtTempThn2.Text = "2027"
        f.cboSemester.Text = "Ganjil" : f.cboKelas.Text = "10" : f.cboRombel.Text = "2"
        For i = 0 To f.CheckListMulok.Items.Count - 1
            f.CheckListMulok.SetItemChecked(i, True)
        Next
        f.btnTempS.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub KeterampilanDitambahDiubahDihapus()
        Dim f As frmSettingKTSP = Buka()
        Dim g As DataGridView = f.DataGridView2
        ' The grid starts empty, so NewRowIndex is 0. Typing there adds the record, and typing
        ' into row 0 again renames that same record, leaving one row stored with nss set to myID.
        Ketik(g, g.NewRowIndex, "Pramuka")
        Ketik(g, 0, "Pramuka Penggalang")
        Dim t = Baris("SELECT ekskul_kode, ekskul_desc, nss FROM mst_r_ekskul")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("Pramuka Penggalang", t.Rows(0)("ekskul_desc"))
        Assert.Equal(myID, t.Rows(0)("nss"))
        f.Button1.PerformClick()
        Assert.Equal("Pramuka Penggalang", g.Rows(0).Cells(1).Value)
        g.Rows(0).Selected = True
        f.Button2.PerformClick()
        Assert.Equal(0, Baris("SELECT * FROM mst_r_ekskul").Rows.Count)
        Assert.Equal(1, g.Rows.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DaftarKeterampilanDieksporKeBukuKerja()
        Dim f As frmSettingKTSP = Buka()
        For Each k In {"K1", "K2", "K3", "K4"}
            Baris("INSERT INTO mst_r_ekskul (ekskul_kode, ekskul_desc, nss) VALUES (?, ?, ?)", k, "Ekskul " & k, myID)
        Next
        ' The name carries today's date in ddMMyyyy. Any earlier file of that name is deleted
        ' first, so the workbook read below comes from this click.
        Dim file As String = IO.Path.Combine(FolderTemplate(), "DAFTAR-KETERANGAN-PENGEMBANGAN-SISWa-" & Now.ToString("ddMMyyyy") & ".xls")
        IO.File.Delete(file)
        f.Button5.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("Data disimpan di"))
        Dim wb As IWorkbook = WorkbookFactory.Create(file)
        Dim s As ISheet = wb.GetSheet("KET-PENGEMBANGAN")
        ' NPOI rows and cells are zero-based, so row 4, cell 2 is C5; the " : " before the school
        ' name is stripped.
        Assert.Equal("MA Contoh", s.GetRow(4).GetCell(2).StringCellValue.Replace(" : ", ""))
        ' Rows 11 to 14 are sheet rows 12 to 15, one per skill K1 to K4 in order, with the code in
        ' column B and the name in column C.
        Assert.Equal("K1", s.GetRow(11).GetCell(1).StringCellValue)
        Assert.Equal("Ekskul K4", s.GetRow(14).GetCell(2).StringCellValue)
        Assert.Equal("Tahoma", s.GetRow(0).GetCell(0).CellStyle.GetFont(wb).FontName)
        For r = 11 To 14 ' the skill rows are in the regular face
            Assert.False(s.GetRow(r).GetCell(2).CellStyle.GetFont(wb).IsItalic)
        Next
        f.Dispose()
    End Sub

    <Fact>
    Public Sub MapelKelompokADanBDiubahDihapus()
        Dim f As frmSettingKTSP = Buka()
        f.TabControl1.SelectedIndex = 1
        Dim a As DataGridView = f.GridViewMapelA
        ' Three subjects are present at the start, plus the grid's new row.
        Assert.Equal(3 + 1, a.Rows.Count)
        Ketik(a, a.NewRowIndex, "Fisika")
        Ketik(a, 3, "Fisika Dasar")
        ' The typed subject is stored in group A with an empty level, and renaming it leaves it
        ' the only such row.
        Assert.Equal("Fisika Dasar", Baris("SELECT matapelajaran_desc FROM mst_r_matapelajaran_ktsp WHERE kelompok_kode='A' AND kelompok_level=''").Rows.Cast(Of DataRow).Single()(0))
        a.Rows(0).Selected = True ' a level-1 subject stays
        f.GridViewMapelAHapus.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("tidak dapat dihapus"))
        a.Rows(3).Selected = True
        ' Row 3 is the added subject, which has no level, so this delete goes through and three
        ' group-A rows remain.
        f.GridViewMapelAHapus.PerformClick()
        Assert.Equal(3, Baris("SELECT * FROM mst_r_matapelajaran_ktsp WHERE kelompok_kode='A'").Rows.Count)

        f.TabControl1.SelectedIndex = 2
        Dim b As DataGridView = f.GridViewMapelB
        Ketik(b, b.NewRowIndex, "Tahfidz")
        ' After Button3 the added subject sits on row 2, after the two group-B rows already there,
        ' and is stored with group code B.
        f.Button3.PerformClick()
        Assert.Equal("Tahfidz", b.Rows(2).Cells(1).Value)
        Assert.Equal("B", Baris("SELECT kelompok_kode FROM mst_r_matapelajaran_ktsp WHERE matapelajaran_desc='Tahfidz'").Rows(0)(0))
        b.Rows(2).Selected = True
        f.GridViewMapelBHapus.PerformClick()
        Assert.Equal(2, Baris("SELECT * FROM mst_r_matapelajaran_ktsp WHERE kelompok_kode='B'").Rows.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TemplateDisimpanDipilihDiubahDisalinDihapus()
        Dim f As frmSettingKTSP = TemplateBaru("Tahfidz", "Batik", "Hadroh", "Kaligrafi")
        Dim t = Baris("SELECT * FROM mst_r_template")
        Assert.Equal(1, t.Rows.Count)
        Dim kode As String = t.Rows(0)("kelompok_kode")
        ' Sixteen values match sixteen columns. The two years are joined by a hyphen and the
        ' curriculum is KTSP. A01 to A03 come before the added A0104, and the four Mulok codes
        ' follow B01 and B02 in mapelb03 to mapelb06.
        Assert.Equal({"X-IPA", "KTSP", "2026-2027", "Ganjil", "10", "2", "A01", "A02", "A03", "A0104", "B01", "B02", "M00", "M01", "M02", "M03"},
                     {"kelompok_desc", "kelompok_kurikulum", "mapel_thn", "mapel_semester", "mapel_kelas", "mapel_rombel", "mapela01", "mapela02", "mapela03", "mapela04",
                      "mapelb01", "mapelb02", "mapelb03", "mapelb04", "mapelb05", "mapelb06"}.Select(Function(c) CStr(t.Rows(0)(c))))
        Assert.Equal(1, f.lvTemplate.Items.Count)

        f.btnTempT.PerformClick() : f.btnTempC.PerformClick() ' cancel clears the fields
        Assert.Equal("", f.txtTempKode.Text)
        ' Selecting the list item loads the saved template back: its code, its second year and
        ' four ticked Mulok items.
        f.lvTemplate.Items(0).Selected = True
        Assert.Equal(kode, f.txtTempKode.Text)
        Assert.Equal("2027", f.txtTempThn2.Text)
        Assert.Equal(4, f.CheckListMulok.CheckedItems.Count)

        f.btnTempE.PerformClick()
        f.txtTempDesc.Text = "X-IPA-2"
        ' Unticking M00 leaves M01 to M03, which move up into mapelb03 to mapelb05 while mapelb06
        ' is emptied.
        f.CheckListMulok.SetItemChecked(0, False)
        f.btnTempS.PerformClick()
        t = Baris("SELECT kelompok_desc, mapelb03, mapelb05, mapelb06 FROM mst_r_template")
        Assert.Equal({"X-IPA-2", "M01", "M03", ""}, {t.Rows(0)(0), t.Rows(0)(1), t.Rows(0)(2), t.Rows(0)(3)})

        f.lvTemplate.Items(0).Selected = True
        ' The copy gets a new code but keeps the year, A0104 and M03 from the edited template.
        JawabInput("Nama Template", "Salinan")
        f.btnTempCopy.PerformClick()
        Assert.Equal(2, f.lvTemplate.Items.Count)
        t = Baris("SELECT kelompok_kode, mapel_thn, mapela04, mapelb05 FROM mst_r_template WHERE kelompok_desc='Salinan'")
        Assert.NotEqual(kode, t.Rows(0)(0))
        Assert.Equal({"2026-2027", "A0104", "M03"}, {t.Rows(0)(1), t.Rows(0)(2), t.Rows(0)(3)})

        f.lvTemplate.Items(0).Selected = True
        ' OK goes into Jawaban before the delete click. The code is read after selecting item 0,
        ' so the check targets the template that was removed.
        Jawaban.Enqueue(DialogResult.OK)
        kode = f.txtTempKode.Text
        f.btnTempH.PerformClick()
        Assert.Equal(0, Baris("SELECT * FROM mst_r_template WHERE kelompok_kode=?", kode).Rows.Count)
        Assert.Equal(1, f.lvTemplate.Items.Count)

        ' A second year typed with two digits is stored and shown again as typed.
        f.lvTemplate.Items(0).Selected = True
        f.btnTempE.PerformClick()
        f.txtTempThn2.Text = "28"
        f.btnTempS.PerformClick()
        f.lvTemplate.Items(0).Selected = True
        Assert.Equal("2026", f.txtTempThn1.Text)
        Assert.Equal("28", f.txtTempThn2.Text)

        ' With no group-A subject ticked the template is still saved.
        f.btnTempE.PerformClick()
        For i = 0 To f.CheckListA.Items.Count - 1 : f.CheckListA.SetItemChecked(i, False) : Next
        f.btnTempS.PerformClick()
        t = Baris("SELECT mapela04, mapelb01 FROM mst_r_template")
        Assert.Equal({"", "B01"}, {t.Rows(0)(0), t.Rows(0)(1)})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub BukuKerjaNilaiBerbentukYangDibacaTempKTSP()
        Dim f As frmSettingKTSP = TemplateBaru("Tahfidz")
        f.lvTemplate.Items(0).Selected = True
        ' The export is named TMP-, then the template description, myID and today's date in
        ' ddMMyyyy.
        Dim file As String = IO.Path.Combine(FolderTemplate(), "TMP-X-IPA-" & myID & "-" & Now.ToString("ddMMyyyy") & ".xls")
        IO.File.Delete(file)
        f.btnTempEx.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("disimpan di"))
        ' The file is read back through Excel automation, so Excel must be installed; rg.Cells
        ' counts from the top-left of the used range.
        Dim app As New Excel.Application
        Dim wb As Excel.Workbook = app.Workbooks.Open(file)
        Dim rg As Excel.Range = CType(wb.Worksheets("TEMPLATE-X-IPA"), Excel.Worksheet).UsedRange
        Assert.Equal({" : KTSP", " : --", " : 10", " : 2", " : Ganjil", " : 2026-2027", " : " & f.txtTempKode.Text},
                     Enumerable.Range(6, 7).Select(Function(r) CStr(rg.Cells(r, 3).value)))
        Assert.Equal({67, 69}, {rg.Columns.Count, rg.Rows.Count})
        Assert.Equal({"Nama", "KKM", "Status"}, {rg.Cells(19, 3).value, rg.Cells(19, 4).value, rg.Cells(19, 67).value})
        ' Slot headings sit three columns apart at 43, 46, 49 and 52; with only Tahfidz chosen,
        ' the slot at 52 reads Kosongkan (Mulok).
        Assert.Equal({"Bahasa Arab (Pilihan)", "Keterampilan (Pilihan)", "Tahfidz (Mulok)", "Kosongkan (Mulok)"},
                     {43, 46, 49, 52}.Select(Function(c) CStr(rg.Cells(18, c).value)))
        ' Rows 20 to 69 hold 69 - 20 + 1 = 50 students, so row 69 shows 50.
        Assert.Equal(50.0, rg.Cells(69, 1).value)
        wb.Close()
        Dim s As ISheet = WorkbookFactory.Create(file).GetSheetAt(0)
        ' NPOI is zero-based, so the one-based Excel row r and column c are each shifted down by
        ' one.
        Dim hitam = Function(r As Integer, c As Integer) s.GetRow(r - 1).GetCell(c - 1).CellStyle.FillForegroundColor = 8
        Assert.True({52, 53, 54}.All(Function(c) Enumerable.Range(19, 51).All(Function(r) hitam(r, c)))) ' the empty Mulok slot, rows 19-69
        Assert.False(hitam(69, 49))
        Assert.True(Enumerable.Range(20, 50).All(Function(r) hitam(r, 67))) ' Ganjil: no status for the students
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DaftarGuruBerbentukYangDibacaImpGuru()
        Dim f As frmSettingKTSP = TemplateBaru("Tahfidz")
        f.lvTemplate.Items(0).Selected = True
        Dim file As String = IO.Path.Combine(FolderTemplate(), "TMP-X-IPA-" & myID & "-" & Now.ToString("ddMMyyyy") & "-GURU.xls")
        IO.File.Delete(file)
        f.btnDownloadGuru.PerformClick()
        Assert.Contains(Pesan, Function(p) p.Contains("disimpan di"))
        Dim app As New Excel.Application
        Dim wb As Excel.Workbook = app.Workbooks.Open(file)
        Dim rg As Excel.Range = CType(wb.Worksheets("TEMP-X-IPA-G"), Excel.Worksheet).UsedRange
        Assert.Equal(" : MA Contoh", rg.Cells(5, 3).value)
        Assert.Equal(" : " & f.txtTempKode.Text, rg.Cells(12, 3).value)
        ' Row 19 holds the headings in columns B to E, and each subject of the template takes one
        ' row from row 20, in template order.
        Assert.Equal({"Kode Mapel", "Mapel", "NIP/Nomor Pegawai", "Nama"}, Enumerable.Range(2, 4).Select(Function(c) CStr(rg.Cells(19, c).value)))
        Assert.Equal({"A01", "A02", "A03", "A0104", "B01", "B02", "M00"}, Enumerable.Range(20, 7).Select(Function(r) CStr(rg.Cells(r, 2).value)))
        Assert.Equal({"Pendidikan Agama", "Tahfidz"}, {rg.Cells(20, 3).value, rg.Cells(26, 3).value})
        ' Seven subjects fill rows 20 to 26, so row 27 is empty.
        Assert.Null(rg.Cells(27, 2).value)
        wb.Close()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SalinTanpaTemplateTidakMenjalankanPerintahLama()
        Dim f As frmSettingKTSP = TemplateBaru("Tahfidz")
        f.lvTemplate.Items(0).Selected = True
        FolderTemplate()
        f.btnDownloadGuru.PerformClick()
        ' Edit followed by cancel clears txtTempKode, so the copy below runs with no template code
        ' in the fields.
        f.btnTempE.PerformClick() : f.btnTempC.PerformClick()
        Pesan.Clear()
        JawabInput("Nama Template", "Salinan")
        f.btnTempCopy.PerformClick()
        Assert.DoesNotContain(Pesan, Function(p) p.Contains("berhasil"))
        ' Still one template: the copy adds no row and reports no success.
        Assert.Equal(1, Baris("SELECT * FROM mst_r_template").Rows.Count)
        f.Dispose()
    End Sub
End Class
