' Builds a blank grade-entry Excel workbook for up to 50 students from the form's current
' selections, saves it as an .xls file under the application's template folder, and opens that
' folder in Explorer. CreatedExcelTemplate drives Excel through Interop in one pass: it writes the
' school and class header block, lays out a two-row table heading at rows 18–19, fills in up to
' two optional-subject and two local-content column groups from the checked list boxes, then draws
' borders and row numbers over rows 20–69. Any exception along the way is reported in a message
' box.
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports Microsoft.Office

Partial Public Class frmSettingKTSP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every text written below begins with an apostrophe, which Excel keeps as a text-prefix
    ''' marker rather than showing it, so values such as IDs or year ranges stay literal text.
    ''' </summary>
    Sub CreatedExcelTemplate()
        Try
            ' i is reused as the position counter for the checked optional subjects, j walks the
            ' 50 student rows, and x is the row offset of the table, so (1 + x) and (2 + x) are
            ' the two heading rows.
            Dim i, j, x As Integer
            Dim strKtsp As String = ""
            Dim strPilihanIPS As String = ""
            Dim strMulok1 As String = ""
            Dim strMulok2 As String = ""
            Dim strMulok3 As String = ""
            Dim strMulok4 As String = ""
            ' The result is StartupPath\template\TMP-<description>-<myID>-<day month year>.xls;
            ' the description text goes into the path unchanged.
            Dim FILE_NAME As String = Application.StartupPath & "\template\" & "TMP" & "-" & txtTempDesc.Text & "-" & ModGlobal.myID & "-" & Now.ToString("ddMMyyyy") & ".xls"
            Dim MyMissing As Object = System.Reflection.Missing.Value
            'START EXCEL
            Dim ExcelApp As New Excel.ApplicationClass()
            Dim ExcelWb As Excel.Workbook
            Dim ExcelWs As Excel.Worksheet

            ' Passing Missing.Value creates a workbook from Excel's default template, which
            ' supplies the sheet named "Sheet1" fetched next.
            ExcelWb = ExcelApp.Workbooks.Add(MyMissing)
            'provide sheet naming
            ExcelWs = ExcelWb.Sheets("Sheet1")
            'Write some text to sheet

            x = 17 'variable to set position in table

            ExcelWs.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
            ExcelWs.Cells(2, 1).value = "'NILAI RAPORT SISWA CALON PESERTA UN "
            With ExcelWs.Range("A1:B2")
                .Font.Size = 16
                .Font.Bold = True
            End With

            ' The setting is made on the active window, which at this point shows the newly
            ' created workbook.
            ExcelWb.Worksheets.Application.ActiveWindow.DisplayGridlines = False
            ExcelWs.Cells(4, 1).value = "'NPSN "
            ExcelWs.Cells(5, 1).value = "'Nama Madrasah "
            ExcelWs.Cells(6, 1).value = "'Kurikulum "
            ExcelWs.Cells(7, 1).value = "'Jurusan "
            ExcelWs.Cells(8, 1).value = "'Kelas "
            ExcelWs.Cells(9, 1).value = "'Rombel "
            ExcelWs.Cells(10, 1).value = "'Semester "
            ExcelWs.Cells(11, 1).value = "'Tahun Ajaran "
            ExcelWs.Cells(12, 1).value = "'Kode Temp. "
            For i = 1 To 8 Step 1
            Next

            ' Bolds the labels in A4:A12 together with the values later written into column C of
            ' the same rows.
            With ExcelWs.Range("A4:D12")
                .Font.Bold = True
            End With


            ' If neither radio button is checked, strKtsp stays empty and the curriculum cell
            ' shows only " : ".
            If (RadioKtsp.Checked = True) Then
                strKtsp = "KTSP"

            End If
            If (RadioKurtilas.Checked = True) Then
                strKtsp = "K-13"
            End If
            ' Values go in column C next to the labels in column A.
            ExcelWs.Cells(4, 3).value = "' : " & ModGlobal.myID
            ExcelWs.Cells(5, 3).value = "' : " & ModGlobal.myNama
            ExcelWs.Cells(6, 3).value = "' : " & strKtsp
            ExcelWs.Cells(7, 3).value = "' : --"
            ExcelWs.Cells(8, 3).value = "' : " & cboKelas.Text
            ExcelWs.Cells(9, 3).value = "' : " & cboRombel.Text
            ExcelWs.Cells(10, 3).value = "' : " & cboSemester.Text
            ExcelWs.Cells(11, 3).value = "' : " & txtTempThn1.Text & "-" & txtTempThn2.Text
            ExcelWs.Cells(12, 3).value = "' : " & txtTempKode.Text

            'attention
            ExcelWs.Cells(13, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data."
            ExcelWs.Cells(14, 1).value = "'- Nilai dimasukkan dalam rentang 11-100."
            ExcelWs.Cells(15, 1).value = "'- Maksimum 2 angka di belakang koma."
            ' This runs after the bold range above, so row 12 (the template-code line) ends up
            ' italic and not bold, like the three notes.
            With ExcelWs.Range("A12:D15")
                .Font.Bold = False
                .Font.Italic = True
            End With

            ' Reset to 1 so the loop over CheckListB can tell the first checked item from the
            ' second.
            i = 1
            ' With x = 17 the column headings land on row 19, under the subject titles on row 18.
            ExcelWs.Cells(2 + x, 1).value = "'No. "
            ExcelWs.Cells(2 + x, 2).value = "'NO-REG"
            ExcelWs.Cells(2 + x, 3).value = "'Nama"


            ' Widths for columns A–C only; columns D onward are set to 10 near the end, after the
            ' table exists.
            ExcelWs.Range("A1").ColumnWidth = 3
            ExcelWs.Range("B1").ColumnWidth = 12
            ExcelWs.Range("c1").ColumnWidth = 50


            'tabel
            ExcelWs.Cells(1 + x, 4).value = "'Al-Qur'an dan Hadist"
            ExcelWs.Cells(2 + x, 4).value = "'KKM"
            ExcelWs.Cells(2 + x, 5).value = "'Angka"
            ExcelWs.Cells(2 + x, 6).value = "'Deskripsi"
            ExcelWs.Range("a" & (1 + x) & ":a" & (2 + x)).MergeCells = True
            ExcelWs.Range("B" & (1 + x) & ":B" & (2 + x)).MergeCells = True
            ExcelWs.Range("c" & (1 + x) & ":c" & (2 + x)).MergeCells = True
            ExcelWs.Range("d" & (1 + x) & ":f" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 7).value = "'Aqidah Akhlak"
            ExcelWs.Cells(2 + x, 7).value = "'KKM"
            ExcelWs.Cells(2 + x, 8).value = "'Angka"
            ExcelWs.Cells(2 + x, 9).value = "'Deskripsi"
            ExcelWs.Range("g" & (1 + x) & ":i" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 10).value = "'Fikih"
            ExcelWs.Cells(2 + x, 10).value = "'KKM"
            ExcelWs.Cells(2 + x, 11).value = "'Angka"
            ExcelWs.Cells(2 + x, 12).value = "'Deskripsi"
            ExcelWs.Range("j" & (1 + x) & ":l" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 13).value = "'SKI"
            ExcelWs.Cells(2 + x, 13).value = "'KKM"
            ExcelWs.Cells(2 + x, 14).value = "'Angka"
            ExcelWs.Cells(2 + x, 15).value = "'Deskripsi"
            ExcelWs.Range("m" & (1 + x) & ":o" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 16).value = "'PKN"
            ExcelWs.Cells(2 + x, 16).value = "'KKM"
            ExcelWs.Cells(2 + x, 17).value = "'Angka"
            ExcelWs.Cells(2 + x, 18).value = "'Deskripsi"
            ExcelWs.Range("p" & (1 + x) & ":r" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 19).value = "'B. Indonesia"
            ExcelWs.Cells(2 + x, 19).value = "'KKM"
            ExcelWs.Cells(2 + x, 20).value = "'Angka"
            ExcelWs.Cells(2 + x, 21).value = "'Deskripsi"
            ExcelWs.Range("s" & (1 + x) & ":u" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 22).value = "'Bhs. Arab"
            ExcelWs.Cells(2 + x, 22).value = "'KKM"
            ExcelWs.Cells(2 + x, 23).value = "'Angka"
            ExcelWs.Cells(2 + x, 24).value = "'Deskripsi"
            ExcelWs.Range("v" & (1 + x) & ":x" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 25).value = "'Bhs. Inggris"
            ExcelWs.Cells(2 + x, 25).value = "'KKM"
            ExcelWs.Cells(2 + x, 26).value = "'Angka"
            ExcelWs.Cells(2 + x, 27).value = "'Deskripsi"
            ExcelWs.Range("y" & (1 + x) & ":aa" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 28).value = "'Matematika"
            ExcelWs.Cells(2 + x, 28).value = "'KKM"
            ExcelWs.Cells(2 + x, 29).value = "'Angka"
            ExcelWs.Cells(2 + x, 30).value = "'Deskripsi"
            ExcelWs.Range("ab" & (1 + x) & ":ad" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 31).value = "'IPA"
            ExcelWs.Cells(2 + x, 31).value = "'KKM"
            ExcelWs.Cells(2 + x, 32).value = "'Angka"
            ExcelWs.Cells(2 + x, 33).value = "'Deskripsi"
            ExcelWs.Range("ae" & (1 + x) & ":ag" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 34).value = "'IPS"
            ExcelWs.Cells(2 + x, 34).value = "'KKM"
            ExcelWs.Cells(2 + x, 35).value = "'Angka"
            ExcelWs.Cells(2 + x, 36).value = "'Deskripsi"
            ExcelWs.Range("ah" & (1 + x) & ":aj" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 37).value = "'Seni Budaya"
            ExcelWs.Cells(2 + x, 37).value = "'KKM"
            ExcelWs.Cells(2 + x, 38).value = "'Angka"
            ExcelWs.Cells(2 + x, 39).value = "'Deskripsi"
            ExcelWs.Range("ak" & (1 + x) & ":am" & (1 + x)).MergeCells = True
            ExcelWs.Cells(1 + x, 40).value = "'Pendidikan Jasmani"
            ExcelWs.Cells(2 + x, 40).value = "'KKM"
            ExcelWs.Cells(2 + x, 41).value = "'Angka"
            ExcelWs.Cells(2 + x, 42).value = "'Deskripsi"
            ExcelWs.Range("an" & (1 + x) & ":ap" & (1 + x)).MergeCells = True

            strKtsp = ""
            strPilihanIPS = ""
            ' Only the first two checked items count: the first becomes the group at columns 43–45
            ' (AQ–AS), the second the group at 46–48 (AT–AV); further checked items are ignored.
            For Each item In CheckListB.CheckedItems
                If (i = 1) Then
                    strKtsp = item.ToString

                End If
                If (i = 2) Then
                    strPilihanIPS = item.ToString

                End If
                i += 1
            Next
            ' When nothing is checked the heading reads "Kosongkan (Pilihan)" and the group is
            ' filled with color index 1: row 18 of column 43, row 19 of columns 44–45, and rows
            ' 19–69 of column 43 together with rows 20–69 of columns 44–45.
            If (strKtsp = "") Then
                strKtsp = "Kosongkan"
                ExcelWs.Cells(1 + x, 43).interior.ColorIndex = 1
                ExcelWs.Cells(2 + x, 44).interior.ColorIndex = 1
                ExcelWs.Cells(2 + x, 45).interior.ColorIndex = 1
                For j = 1 To 50 Step 1
                    ExcelWs.Cells(1 + x + j, 43).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 43).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 44).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 45).interior.ColorIndex = 1
                Next
            End If
            ' Headings are written even for an unused group, so the column layout is the same for
            ' every template.
            ExcelWs.Cells(1 + x, 43).value = "'" & strKtsp & " (Pilihan)"
            ExcelWs.Cells(2 + x, 43).value = "'KKM"
            ExcelWs.Cells(2 + x, 44).value = "'Angka"
            ExcelWs.Cells(2 + x, 45).value = "'Deskripsi"
            ExcelWs.Range("aq" & (1 + x) & ":as" & (1 + x)).MergeCells = True

            ' Same handling for the second optional slot, columns 46–48; it is empty whenever
            ' fewer than two items were checked.
            If (strPilihanIPS = "") Then
                strPilihanIPS = "Kosongkan"
                ExcelWs.Cells(1 + x, 46).interior.ColorIndex = 1
                ExcelWs.Cells(2 + x, 47).interior.ColorIndex = 1
                ExcelWs.Cells(2 + x, 48).interior.ColorIndex = 1
                For j = 1 To 50 Step 1
                    ExcelWs.Cells(1 + x + j, 46).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 46).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 47).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 48).interior.ColorIndex = 1
                Next
            End If
            ExcelWs.Cells(1 + x, 46).value = "'" & strPilihanIPS & " (Pilihan)"
            ExcelWs.Cells(2 + x, 46).value = "'KKM"
            ExcelWs.Cells(2 + x, 47).value = "'Angka"
            ExcelWs.Cells(2 + x, 48).value = "'Deskripsi"
            ExcelWs.Range("at" & (1 + x) & ":av" & (1 + x)).MergeCells = True

            ' The same variables are reused for the local-content (Mulok) groups, so their earlier
            ' values are cleared first.
            strKtsp = ""
            strPilihanIPS = ""
            strMulok1 = ""
            strMulok2 = ""
            strMulok3 = ""
            strMulok4 = ""
            ' The first non-empty checked item goes to columns 49–51; the next non-empty item that
            ' differs from it goes to columns 52–54. Example: checked "A", "A", "B", "C" gives "A"
            ' and "B"; on the first pass the second test fails because strKtsp was just set to the
            ' same item.
            For Each item In CheckListMulok.CheckedItems
                If (item <> "" And strKtsp = "") Then
                    strKtsp = item.ToString

                End If
                If (item <> "" And strPilihanIPS = "" And strKtsp <> item) Then
                    strPilihanIPS = item.ToString

                End If
                i += 1
            Next
            ' Unfilled Mulok slots are labelled "Kosongkan" and filled with color index 1 the same
            ' way as the optional slots above.
            If (strKtsp = "") Then
                strKtsp = "Kosongkan"
                ExcelWs.Cells(1 + x, 49).interior.ColorIndex = 1
                ExcelWs.Cells(2 + x, 50).interior.ColorIndex = 1
                ExcelWs.Cells(2 + x, 51).interior.ColorIndex = 1
                For j = 1 To 50 Step 1
                    ExcelWs.Cells(1 + x + j, 49).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 49).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 50).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 51).interior.ColorIndex = 1
                Next
            End If
            ExcelWs.Cells(1 + x, 49).value = "'" & strKtsp & " (Mulok)"
            ExcelWs.Cells(2 + x, 49).value = "'KKM"
            ExcelWs.Cells(2 + x, 50).value = "'Angka"
            ExcelWs.Cells(2 + x, 51).value = "'Deskripsi"
            ExcelWs.Range("aw" & (1 + x) & ":ay" & (1 + x)).MergeCells = True

            If (strPilihanIPS = "") Then
                strPilihanIPS = "Kosongkan"
                ExcelWs.Cells(1 + x, 52).interior.ColorIndex = 1
                ExcelWs.Cells(2 + x, 53).interior.ColorIndex = 1
                ExcelWs.Cells(2 + x, 54).interior.ColorIndex = 1
                For j = 1 To 50 Step 1
                    ExcelWs.Cells(1 + x + j, 52).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 52).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 53).interior.ColorIndex = 1
                    ExcelWs.Cells(2 + x + j, 54).interior.ColorIndex = 1
                Next
            End If
            ExcelWs.Cells(1 + x, 52).value = "'" & strPilihanIPS & " (Mulok)"
            ExcelWs.Cells(2 + x, 52).value = "'KKM"
            ExcelWs.Cells(2 + x, 53).value = "'Angka"
            ExcelWs.Cells(2 + x, 54).value = "'Deskripsi"
            ExcelWs.Range("az" & (1 + x) & ":bb" & (1 + x)).MergeCells = True


            ' Three extension groups (columns 55–63) use KODE/NILAI/Deskripsi subheadings instead
            ' of the KKM triple.
            ExcelWs.Cells(1 + x, 55).value = "'Pengembangan I"
            ExcelWs.Cells(2 + x, 55).value = "'KODE"
            ExcelWs.Cells(2 + x, 56).value = "'NILAI"
            ExcelWs.Cells(2 + x, 57).value = "'Deskripsi"
            ExcelWs.Cells(1 + x, 58).value = "'Pengembangan II"
            ExcelWs.Cells(2 + x, 58).value = "'KODE"
            ExcelWs.Cells(2 + x, 59).value = "'NILAI"
            ExcelWs.Cells(2 + x, 60).value = "'Deskripsi"
            ExcelWs.Cells(1 + x, 61).value = "'Pengembangan III"
            ExcelWs.Cells(2 + x, 61).value = "'KODE"
            ExcelWs.Cells(2 + x, 62).value = "'NILAI"
            ExcelWs.Cells(2 + x, 63).value = "'Deskripsi"
            ExcelWs.Range("bc" & (1 + x) & ":be" & (1 + x)).MergeCells = True
            ExcelWs.Range("bf" & (1 + x) & ":bh" & (1 + x)).MergeCells = True
            ExcelWs.Range("bi" & (1 + x) & ":bk" & (1 + x)).MergeCells = True

            ExcelWs.Cells(1 + x, 64).value = "'ABSENSI"
            ExcelWs.Cells(2 + x, 64).value = "'S"
            ExcelWs.Cells(2 + x, 65).value = "'I"
            ExcelWs.Cells(2 + x, 66).value = "'A"
            ExcelWs.Range("bl" & (1 + x) & ":bn" & (1 + x)).MergeCells = True


            ' Status sits alone in column 67 (BO); its heading is written on row 19 and then
            ' merged with row 18.
            ExcelWs.Cells(2 + x, 67).value = "'Status"
            'colorblank
            ExcelWs.Range("bo" & (1 + x) & ":bo" & (2 + x)).MergeCells = True
            ' For the "Ganjil" semester the Status cells of all 50 student rows (20–69) are filled
            ' with color index 1.
            If (cboSemester.Text = "Ganjil") Then
                For j = 1 To 50 Step 1
                    ExcelWs.Cells(2 + x + j, 67).interior.ColorIndex = 1
                Next
            End If
            'add borders
            With ExcelWs.Range("A" & (1 + x) & ":bo" & ((2 + x) + 50))
                .VerticalAlignment = -4108
                .HorizontalAlignment = -4108
                .Borders.LineStyle = 1
            End With

            'no urut
            For j = 1 To 50 Step 1
                ' Numbers rows 20–69 from 1 to 50 in column A; Cells also accepts the column
                ' letter in place of an index.
                ExcelWs.Cells(2 + x + j, "A").value = j
            Next

            ExcelWs.Range("d1:bo1").ColumnWidth = 10

            ' Excel rejects sheet names over 31 characters or containing characters such as / \ ?
            ' * [ ], so a long or unusual description makes this assignment throw into the Catch.
            ExcelWs.Name = "TEMPLATE-" & txtTempDesc.Text
            ' xlExcel8 matches the .xls extension in FILE_NAME; the save throws if the template
            ' folder does not exist.
            ExcelWs.SaveAs(FILE_NAME, Excel.XlFileFormat.xlExcel8, MyMissing, MyMissing, MyMissing, MyMissing, MyMissing, MyMissing, MyMissing, MyMissing)
            ExcelWb.Close(MyMissing, MyMissing, MyMissing)
            ' Excel is quit only after the workbook is closed, and the COM objects are passed to
            ' releaseObject after the quit.
            ExcelApp.Quit()
            releaseObject(ExcelApp)
            releaseObject(ExcelWb)
            releaseObject(ExcelWs)
            MessageBox.Show("Data  disimpan di " & FILE_NAME, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            'open destination dir
            Process.Start("explorer.exe", Application.StartupPath & "\template\")
            Exit Sub
        Catch ex As Exception
            ' Every failure, from Excel startup to the save, ends here and is shown only as a
            ' message box.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
