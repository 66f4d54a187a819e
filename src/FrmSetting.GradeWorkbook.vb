' Builds an Excel grade-entry template from the values on this settings form and saves it as an
' .xls file under the application's template folder. One method starts its own Excel instance and
' writes a labelled header block at the top of the sheet. It then lays out a two-row table header
' on rows 18–19, made of six-column subject blocks followed by extracurricular, attendance and
' status columns, and below that a bordered 50-row entry area. The four "(Muatan Lokal)" blocks
' are blacked out when no name was picked for them, and the status column is blacked out for the
' Ganjil semester. Errors are shown in a message box, and the Finally block closes the workbook,
' quits Excel and passes each COM object to releaseObject.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class FrmSetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the form's controls directly, so it must run on the UI thread while the form is still
    ''' alive. The method returns nothing; the saved file and the opened Explorer window are its
    ''' only results.
    ''' </summary>
    Public Sub CreatedExcelTemplate()
        ' All three COM references start as Nothing so that the Finally block can tell which ones
        ' were created before any failure.
        Dim app As Excel.Application = Nothing
        Dim theWorkbook As Excel.Workbook = Nothing
        Dim sheets As Excel.Worksheet = Nothing
        Try
            Dim NamaMulok, NamaPilihan1, NamaPilihan2, NamaPilihan3, Eks1, Eks2 As String
            ' Every name starts as an empty string, so later concatenation never meets Nothing. An
            ' empty name is also the signal, further down, for blacking out a block.
            NamaMulok = "" : NamaPilihan1 = "" : NamaPilihan2 = "" : NamaPilihan3 = "" : Eks1 = "" : Eks2 = ""

            ' Passing Missing.Value to Workbooks.Add creates a default blank workbook rather than
            ' opening one from a template file.
            Dim x As Object = System.Reflection.Missing.Value
            ' The target path is StartupPath\template\TMP-<description>-<myID>-<day, month and
            ' four-digit year with no separators>.xls. Two templates with the same description and
            ' ID made on the same day therefore get the same name.
            Dim fname As String = System.Windows.Forms.Application.StartupPath & "\template\TMP-" & txtTempDesc.Text & "-" & myID & "-" & Now.ToString("ddMMyyyy") & ".xls"
            app = New Excel.ApplicationClass
            theWorkbook = app.Workbooks.Add(x)
            ' The sheet is looked up by the literal name Sheet1. If the new workbook has no sheet
            ' by that name, the call throws and the Catch reports the error.
            sheets = theWorkbook.Sheets("Sheet1")
            ' colAddInd shifts the grid down, below the info block. With 17, the subject-name row
            ' is 18, the sub-column row is 19, and data rows run from 20 to 69.
            Dim colAddInd As Integer = 17

            ' A leading apostrophe makes Excel store the value as text and hides the apostrophe.
            ' Every label and value in this method uses that prefix.
            sheets.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
            sheets.Cells(2, 1).value = "'NILAI RAPORT SISWA CALON PESERTA UN "

            With sheets.Range("A1:B2")
                .Font.Name = "Tahoma"
                .Font.Size = 16
                .Font.Bold = True
            End With

            ' Gridlines are a window setting, not a sheet setting, so they are switched off on the
            ' active window, which belongs to the workbook just added.
            theWorkbook.Worksheets.Application.ActiveWindow.DisplayGridlines = False

            sheets.Cells(4, 1).value = "'NPSN "
            sheets.Cells(5, 1).value = "'Nama Madrasah "
            sheets.Cells(6, 1).value = "'Kurikulum "
            sheets.Cells(7, 1).value = "'Jurusan "
            sheets.Cells(8, 1).value = "'Kelas "
            sheets.Cells(9, 1).value = "'Rombel "
            sheets.Cells(10, 1).value = "'Semester "
            sheets.Cells(11, 1).value = "'Tahun Ajaran "
            sheets.Cells(12, 1).value = "'Temp. ID "

            For i = 1 To 8
            Next

            With sheets.Range("A4:D12")
                .Font.Name = "Arial"
                .Font.Bold = True
            End With

            ' If neither radio button is checked, NamaMulok stays empty and the Kurikulum line
            ' shows only " : ". Here NamaMulok holds the curriculum label; it is reset further
            ' down before being reused for the first local-content name.
            If RadioKtsp.Checked = True Then NamaMulok = "KTSP"
            If RadioKurtilas.Checked = True Then NamaMulok = "K-13"

            ' Column C holds the values matching the labels in column A, rows 4 to 12. Each value
            ' is written as "' : " followed by the form's text, so it always stays text, even when
            ' it looks like a number.
            sheets.Cells(4, 3).value = "' : " & myID
            sheets.Cells(5, 3).value = "' : " & myNama
            sheets.Cells(6, 3).value = "' : " & NamaMulok
            sheets.Cells(7, 3).value = "' : --"
            sheets.Cells(8, 3).value = "' : " & cboKelas.Text
            sheets.Cells(9, 3).value = "' : " & cboRombel.Text
            sheets.Cells(10, 3).value = "' : " & cboSemester.Text
            sheets.Cells(11, 3).value = "' : " & txtTempThn1.Text & "-" & txtTempThn2.Text
            sheets.Cells(12, 3).value = "' : " & txtTempKode.Text

            sheets.Cells(13, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data."
            sheets.Cells(14, 1).value = "'- Nilai dimasukkan dalam rentang 11-100."
            sheets.Cells(15, 1).value = "'- Maksimum 2 angka di belakang koma."

            ' This range overlaps row 12 from the previous bold range. Because it is applied
            ' second, the Temp. ID line ends up italic and not bold, like the three notes below
            ' it.
            With sheets.Range("A12:D15")
                .Font.Name = "Arial"
                .Font.Bold = False
                .Font.Italic = True
            End With
            ' kolom counts the checked local-content items in the loop further down. It is
            ' declared here but not used until then.
            Dim kolom As Integer = 1
            ' The No., NO-REG and Nama headers sit on row 19 only; the merges further down stretch
            ' each of them over rows 18–19.
            sheets.Cells(2 + colAddInd, 1).value = "'No. "
            sheets.Cells(2 + colAddInd, 2).value = "'NO-REG"
            sheets.Cells(2 + colAddInd, 3).value = "'Nama"

            sheets.Range("A1").ColumnWidth = 3
            sheets.Range("B1").ColumnWidth = 12
            sheets.Range("c1").ColumnWidth = 50

            ' Each subject takes six columns: its name on row 18 over KKM, P-A, P-P, K-A, K-P and
            ' S on row 19. For example, this block fills columns 4–9 (D–I), the next starts at 10,
            ' and so on in steps of six.
            sheets.Cells(1 + colAddInd, 4).value = "'Al-Qur'an dan Hadist"
            sheets.Cells(2 + colAddInd, 4).value = "'KKM"
            sheets.Cells(2 + colAddInd, 5).value = "'P-A"
            sheets.Cells(2 + colAddInd, 6).value = "'P-P"
            sheets.Cells(2 + colAddInd, 7).value = "'K-A"
            sheets.Cells(2 + colAddInd, 8).value = "'K-P"
            sheets.Cells(2 + colAddInd, 9).value = "'S"

            sheets.Cells(1 + colAddInd, 10).value = "'Aqidah Akhlak"
            sheets.Cells(2 + colAddInd, 10).value = "'KKM"
            sheets.Cells(2 + colAddInd, 11).value = "'P-A"
            sheets.Cells(2 + colAddInd, 12).value = "'P-P"
            sheets.Cells(2 + colAddInd, 13).value = "'K-A"
            sheets.Cells(2 + colAddInd, 14).value = "'K-P"
            sheets.Cells(2 + colAddInd, 15).value = "'S"

            sheets.Cells(1 + colAddInd, 16).value = "'Fikih"
            sheets.Cells(2 + colAddInd, 16).value = "'KKM"
            sheets.Cells(2 + colAddInd, 17).value = "'P-A"
            sheets.Cells(2 + colAddInd, 18).value = "'P-P"
            sheets.Cells(2 + colAddInd, 19).value = "'K-A"
            sheets.Cells(2 + colAddInd, 20).value = "'K-P"
            sheets.Cells(2 + colAddInd, 21).value = "'S"

            sheets.Cells(1 + colAddInd, 22).value = "'SKI"
            sheets.Cells(2 + colAddInd, 22).value = "'KKM"
            sheets.Cells(2 + colAddInd, 23).value = "'P-A"
            sheets.Cells(2 + colAddInd, 24).value = "'P-P"
            sheets.Cells(2 + colAddInd, 25).value = "'K-A"
            sheets.Cells(2 + colAddInd, 26).value = "'K-P"
            sheets.Cells(2 + colAddInd, 27).value = "'S"

            ' The PKN block uses A and P instead of K-A and K-P in its fifth and sixth columns;
            ' the width of the block is the same.
            sheets.Cells(1 + colAddInd, 28).value = "'PKN"
            sheets.Cells(2 + colAddInd, 28).value = "'KKM"
            sheets.Cells(2 + colAddInd, 29).value = "'P-A"
            sheets.Cells(2 + colAddInd, 30).value = "'P-P"
            sheets.Cells(2 + colAddInd, 31).value = "'A"
            sheets.Cells(2 + colAddInd, 32).value = "'P"
            sheets.Cells(2 + colAddInd, 33).value = "'S"

            sheets.Cells(1 + colAddInd, 34).value = "'B. Indonesia"
            sheets.Cells(2 + colAddInd, 34).value = "'KKM"
            sheets.Cells(2 + colAddInd, 35).value = "'P-A"
            sheets.Cells(2 + colAddInd, 36).value = "'P-P"
            sheets.Cells(2 + colAddInd, 37).value = "'K-A"
            sheets.Cells(2 + colAddInd, 38).value = "'K-P"
            sheets.Cells(2 + colAddInd, 39).value = "'S"

            sheets.Cells(1 + colAddInd, 40).value = "'B. Arab"
            sheets.Cells(2 + colAddInd, 40).value = "'KKM"
            sheets.Cells(2 + colAddInd, 41).value = "'P-A"
            sheets.Cells(2 + colAddInd, 42).value = "'P-P"
            sheets.Cells(2 + colAddInd, 43).value = "'K-A"
            sheets.Cells(2 + colAddInd, 44).value = "'K-P"
            sheets.Cells(2 + colAddInd, 45).value = "'S"

            sheets.Cells(1 + colAddInd, 46).value = "'Matematika"
            sheets.Cells(2 + colAddInd, 46).value = "'KKM"
            sheets.Cells(2 + colAddInd, 47).value = "'P-A"
            sheets.Cells(2 + colAddInd, 48).value = "'P-P"
            sheets.Cells(2 + colAddInd, 49).value = "'K-A"
            sheets.Cells(2 + colAddInd, 50).value = "'K-P"
            sheets.Cells(2 + colAddInd, 51).value = "'S"

            sheets.Cells(1 + colAddInd, 52).value = "'Ilmu Pengetahuan Alam (IPA)"
            sheets.Cells(2 + colAddInd, 52).value = "'KKM"
            sheets.Cells(2 + colAddInd, 53).value = "'P-A"
            sheets.Cells(2 + colAddInd, 54).value = "'P-P"
            sheets.Cells(2 + colAddInd, 55).value = "'K-A"
            sheets.Cells(2 + colAddInd, 56).value = "'K-P"
            sheets.Cells(2 + colAddInd, 57).value = "'S"

            sheets.Cells(1 + colAddInd, 58).value = "'Impu Pengetahuan Sosial (IPS)"
            sheets.Cells(2 + colAddInd, 58).value = "'KKM"
            sheets.Cells(2 + colAddInd, 59).value = "'P-A"
            sheets.Cells(2 + colAddInd, 60).value = "'P-P"
            sheets.Cells(2 + colAddInd, 61).value = "'K-A"
            sheets.Cells(2 + colAddInd, 62).value = "'K-P"
            sheets.Cells(2 + colAddInd, 63).value = "'S"

            sheets.Cells(1 + colAddInd, 64).value = "'Bahsa Inggris"
            sheets.Cells(2 + colAddInd, 64).value = "'KKM"
            sheets.Cells(2 + colAddInd, 65).value = "'P-A"
            sheets.Cells(2 + colAddInd, 66).value = "'P-P"
            sheets.Cells(2 + colAddInd, 67).value = "'K-A"
            sheets.Cells(2 + colAddInd, 68).value = "'K-P"
            sheets.Cells(2 + colAddInd, 69).value = "'S"

            ' D through FM (columns 4 to 169) all get width 5, which covers every table column up
            ' to 123 and more.
            sheets.Range("d1:Fm1").ColumnWidth = 5

            ' merge kolom paling atas
            sheets.Range("a" & (1 + colAddInd) & ":a" & (2 + colAddInd)).MergeCells = True
            ' Columns A, B and C are merged vertically over rows 18–19. Each subject name is
            ' merged horizontally across its six columns on row 18, e.g. D18:I18 for columns 4–9.
            sheets.Range("B" & (1 + colAddInd) & ":B" & (2 + colAddInd)).MergeCells = True
            sheets.Range("c" & (1 + colAddInd) & ":c" & (2 + colAddInd)).MergeCells = True

            sheets.Range("d" & (1 + colAddInd) & ":i" & (1 + colAddInd)).MergeCells = True
            sheets.Range("j" & (1 + colAddInd) & ":o" & (1 + colAddInd)).MergeCells = True

            sheets.Range("p" & (1 + colAddInd) & ":u" & (1 + colAddInd)).MergeCells = True

            sheets.Range("v" & (1 + colAddInd) & ":aa" & (1 + colAddInd)).MergeCells = True
            sheets.Range("ab" & (1 + colAddInd) & ":ag" & (1 + colAddInd)).MergeCells = True
            sheets.Range("ah" & (1 + colAddInd) & ":am" & (1 + colAddInd)).MergeCells = True
            sheets.Range("an" & (1 + colAddInd) & ":as" & (1 + colAddInd)).MergeCells = True
            sheets.Range("at" & (1 + colAddInd) & ":ay" & (1 + colAddInd)).MergeCells = True
            sheets.Range("az" & (1 + colAddInd) & ":be" & (1 + colAddInd)).MergeCells = True
            ' BF:BK is columns 58–63, the IPS block. The Bahasa Inggris block and everything after
            ' it is merged further down.
            sheets.Range("bf" & (1 + colAddInd) & ":bk" & (1 + colAddInd)).MergeCells = True

            ' tambah data mulok
            NamaMulok = "" : NamaPilihan1 = "" : NamaPilihan2 = "" : NamaPilihan3 = "" : Eks1 = "" : Eks2 = ""

            ' The checked items are taken in list order. The first goes to NamaMulok, the second
            ' to NamaPilihan1 and the third to NamaPilihan2; any further checked items are not
            ' used.
            For Each itmChecked As Object In CheckListMulok.CheckedItems
                If kolom = 1 Then NamaMulok = itmChecked.ToString
                If kolom = 2 Then NamaPilihan1 = itmChecked.ToString
                If kolom = 3 Then NamaPilihan2 = itmChecked.ToString
                kolom += 1
            Next

            sheets.Cells(1 + colAddInd, 70).value = "'Seni Budaya"
            sheets.Cells(2 + colAddInd, 70).value = "'KKM"
            sheets.Cells(2 + colAddInd, 71).value = "'P-A"
            sheets.Cells(2 + colAddInd, 72).value = "'P-P"
            sheets.Cells(2 + colAddInd, 73).value = "'K-A"
            sheets.Cells(2 + colAddInd, 74).value = "'K-P"
            sheets.Cells(2 + colAddInd, 75).value = "'S"

            sheets.Cells(1 + colAddInd, 76).value = "'Penjas"
            sheets.Cells(2 + colAddInd, 76).value = "'KKM"
            sheets.Cells(2 + colAddInd, 77).value = "'P-A"
            sheets.Cells(2 + colAddInd, 78).value = "'P-P"
            sheets.Cells(2 + colAddInd, 79).value = "'K-A"
            sheets.Cells(2 + colAddInd, 80).value = "'K-P"
            sheets.Cells(2 + colAddInd, 81).value = "'S"

            sheets.Cells(1 + colAddInd, 82).value = "'Prakarya"
            sheets.Cells(2 + colAddInd, 82).value = "'KKM"
            sheets.Cells(2 + colAddInd, 83).value = "'P-A"
            sheets.Cells(2 + colAddInd, 84).value = "'P-P"
            sheets.Cells(2 + colAddInd, 85).value = "'K-A"
            sheets.Cells(2 + colAddInd, 86).value = "'K-P"
            sheets.Cells(2 + colAddInd, 87).value = "'S"

            ' The header text is built from the name as it stands now, so an empty name gives a
            ' header of just " (Muatan Lokal)". The blocks at columns 88 and 106 use A and P in
            ' place of K-A and K-P.
            sheets.Cells(1 + colAddInd, 88).value = "'" & NamaMulok & " (Muatan Lokal)"
            sheets.Cells(2 + colAddInd, 88).value = "'KKM"
            sheets.Cells(2 + colAddInd, 89).value = "'P-A"
            sheets.Cells(2 + colAddInd, 90).value = "'P-P"
            sheets.Cells(2 + colAddInd, 91).value = "'A"
            sheets.Cells(2 + colAddInd, 92).value = "'P"
            sheets.Cells(2 + colAddInd, 93).value = "'S"

            sheets.Cells(1 + colAddInd, 94).value = "'" & NamaPilihan1 & " (Muatan Lokal)"
            sheets.Cells(2 + colAddInd, 94).value = "'KKM"
            sheets.Cells(2 + colAddInd, 95).value = "'P-A"
            sheets.Cells(2 + colAddInd, 96).value = "'P-P"
            sheets.Cells(2 + colAddInd, 97).value = "'K-A"
            sheets.Cells(2 + colAddInd, 98).value = "'K-P"
            sheets.Cells(2 + colAddInd, 99).value = "'S"

            sheets.Cells(1 + colAddInd, 100).value = "'" & NamaPilihan2 & " (Muatan Lokal)"
            sheets.Cells(2 + colAddInd, 100).value = "'KKM"
            sheets.Cells(2 + colAddInd, 101).value = "'P-A"
            sheets.Cells(2 + colAddInd, 102).value = "'P-P"
            sheets.Cells(2 + colAddInd, 103).value = "'K-A"
            sheets.Cells(2 + colAddInd, 104).value = "'K-P"
            sheets.Cells(2 + colAddInd, 105).value = "'S"

            sheets.Cells(1 + colAddInd, 106).value = "'" & NamaPilihan3 & " (Muatan Lokal)"
            sheets.Cells(2 + colAddInd, 106).value = "'KKM"
            sheets.Cells(2 + colAddInd, 107).value = "'P-A"
            sheets.Cells(2 + colAddInd, 108).value = "'P-P"
            sheets.Cells(2 + colAddInd, 109).value = "'A"
            sheets.Cells(2 + colAddInd, 110).value = "'P"
            sheets.Cells(2 + colAddInd, 111).value = "'S"

            ' These merges continue the six-column pattern from column 64 (BL) to column 111 (DG):
            ' Bahasa Inggris, Seni Budaya, Penjas, Prakarya and the four local-content blocks.
            sheets.Range("bl" & (1 + colAddInd) & ":bq" & (1 + colAddInd)).MergeCells = True
            sheets.Range("br" & (1 + colAddInd) & ":bw" & (1 + colAddInd)).MergeCells = True
            sheets.Range("bx" & (1 + colAddInd) & ":cc" & (1 + colAddInd)).MergeCells = True
            sheets.Range("cd" & (1 + colAddInd) & ":ci" & (1 + colAddInd)).MergeCells = True
            sheets.Range("cj" & (1 + colAddInd) & ":co" & (1 + colAddInd)).MergeCells = True
            sheets.Range("cp" & (1 + colAddInd) & ":cu" & (1 + colAddInd)).MergeCells = True
            sheets.Range("cv" & (1 + colAddInd) & ":da" & (1 + colAddInd)).MergeCells = True
            sheets.Range("db" & (1 + colAddInd) & ":dg" & (1 + colAddInd)).MergeCells = True

            ' When no item filled this name, the whole block at columns 88–93 is filled black
            ' (ColorIndex 1). That covers its header cells on rows 18–19 and the 50 entry rows
            ' below.
            If NamaMulok = "" Then
                NamaMulok = "Kosongkan"

                sheets.Cells(1 + colAddInd, 88).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 88).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 89).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 90).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 91).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 92).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 93).interior.ColorIndex = 1

                ' For ib from 1 to 50, the row 1+17+ib runs from 19 to 68 in column 88, and the
                ' row 2+17+ib runs from 20 to 69 in columns 88–93. Together with the cells above,
                ' this blacks out rows 18–69 of the block.
                For ib = 1 To 50
                    sheets.Cells(1 + colAddInd + ib, 88).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + ib, 88).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + ib, 89).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + ib, 90).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + ib, 91).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + ib, 92).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + ib, 93).interior.ColorIndex = 1
                Next
            End If

            ' The same blackout is applied to columns 94–99 when the second checked item is
            ' missing.
            If NamaPilihan1 = "" Then
                NamaPilihan1 = "Kosongkan"

                sheets.Cells(1 + colAddInd, 94).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 94).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 95).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 96).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 97).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 98).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 99).interior.ColorIndex = 1

                For iC = 1 To 50
                    sheets.Cells(1 + colAddInd + iC, 94).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 94).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 95).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 96).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 97).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 98).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 99).interior.ColorIndex = 1
                Next
            End If

            ' The same blackout is applied to columns 100–105 when fewer than three items were
            ' checked.
            If NamaPilihan2 = "" Then
                NamaPilihan2 = "Kosongkan"

                sheets.Cells(1 + colAddInd, 100).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 100).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 101).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 102).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 103).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 104).interior.ColorIndex = 1
                sheets.Cells(2 + colAddInd, 105).interior.ColorIndex = 1

                For iD = 1 To 50
                    sheets.Cells(1 + colAddInd + iD, 100).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iD, 100).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iD, 101).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iD, 102).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iD, 103).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iD, 104).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iD, 105).interior.ColorIndex = 1
                Next
            End If

            If NamaPilihan3 = "" Then
                NamaPilihan3 = "Kosongkan"

                sheets.Cells(1 + colAddInd, 106).interior.ColorIndex = 1

                ' This loop starts at 0, so it also covers row 18 in column 106 and row 19 in
                ' columns 107–111. Only the header cell in column 106 is set before the loop.
                For iC = 0 To 50
                    sheets.Cells(1 + colAddInd + iC, 106).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 106).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 107).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 108).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 109).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 110).interior.ColorIndex = 1
                    sheets.Cells(2 + colAddInd + iC, 111).interior.ColorIndex = 1
                Next
            End If

            ' Each of the four extracurricular entries takes two columns, KODE and NILAI, from
            ' column 112 (DH) to column 119 (DO). Each title is merged across its pair.
            sheets.Cells(1 + colAddInd, 112).value = "'EKSKUL I"
            sheets.Cells(2 + colAddInd, 112).value = "'KODE"
            sheets.Cells(2 + colAddInd, 113).value = "'NILAI"

            sheets.Cells(1 + colAddInd, 114).value = "'EKSKUL II"
            sheets.Cells(2 + colAddInd, 114).value = "'KODE"
            sheets.Cells(2 + colAddInd, 115).value = "'NILAI"

            sheets.Cells(1 + colAddInd, 116).value = "'EKSKUL III"
            sheets.Cells(2 + colAddInd, 116).value = "'KODE"
            sheets.Cells(2 + colAddInd, 117).value = "'NILAI"

            sheets.Cells(1 + colAddInd, 118).value = "'EKSKUL IV"
            sheets.Cells(2 + colAddInd, 118).value = "'KODE"
            sheets.Cells(2 + colAddInd, 119).value = "'NILAI"

            sheets.Range("dh" & (1 + colAddInd) & ":di" & (1 + colAddInd)).MergeCells = True
            sheets.Range("dj" & (1 + colAddInd) & ":dk" & (1 + colAddInd)).MergeCells = True
            sheets.Range("dl" & (1 + colAddInd) & ":dm" & (1 + colAddInd)).MergeCells = True
            sheets.Range("dn" & (1 + colAddInd) & ":do" & (1 + colAddInd)).MergeCells = True

            ' absensi
            sheets.Cells(1 + colAddInd, 120).value = "'ABSENSI"
            sheets.Cells(2 + colAddInd, 120).value = "'S"
            sheets.Cells(2 + colAddInd, 121).value = "'I"
            sheets.Cells(2 + colAddInd, 122).value = "'A"
            sheets.Range("dp" & (1 + colAddInd) & ":dr" & (1 + colAddInd)).MergeCells = True
            sheets.Cells(1 + colAddInd, 123).value = "'Status"
            sheets.Range("ds" & (1 + colAddInd) & ":ds" & (2 + colAddInd)).MergeCells = True

            ' In the Ganjil semester, column 123 is filled black from row 20 to row 69. The match
            ' is an exact, case-sensitive comparison with the combo text.
            If cboSemester.Text = "Ganjil" Then
                For iW = 1 To 50
                    sheets.Cells(2 + colAddInd + iW, 123).interior.ColorIndex = 1
                Next
            End If

            ' The formatted range runs from row 18 to row 69 (2 + 17 + 50) and from column A to
            ' DS, so it covers every header cell and all 50 entry rows. Solid borders are drawn on
            ' each cell.
            With sheets.Range("A" & (1 + colAddInd) & ":ds" & (2 + colAddInd + 50))
                .Font.Name = "Arial"
                .VerticalAlignment = Excel.Constants.xlCenter
                .HorizontalAlignment = Excel.Constants.xlCenter

                .Borders.LineStyle = Excel.Constants.xlSolid
            End With

            ' This writes the row numbers 1 to 50 into column A on rows 20 to 69; the other entry
            ' cells stay blank.
            For iw = 1 To 50
                sheets.Cells(2 + colAddInd + iw, "A").value = iw
            Next

            ' The tab is renamed using the same description as the file name. Excel rejects sheet
            ' names longer than 31 characters or containing characters such as / or ?, and the
            ' error then goes to the Catch.
            sheets.Name = "TEMPLATE-" & txtTempDesc.Text

            ' xlExcel8 writes the Excel 97–2003 binary format, which matches the .xls extension in
            ' fname.
            sheets.SaveAs(fname, Excel.XlFileFormat.xlExcel8)

            MessageBox.Show("Data yang tidak lulus validasi disimpan di " & fname, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' This opens Explorer on the template folder so that the user can find the saved file.
            Process.Start("explorer.exe", System.Windows.Forms.Application.StartupPath & "\template\")
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Close(False) discards any changes instead of prompting, since the file was already
            ' saved. It runs before Quit so that no save dialog can block the shutdown of Excel.
            If theWorkbook IsNot Nothing Then theWorkbook.Close(False)
            If app IsNot Nothing Then app.Quit()

            ' Each reference that was created is passed to releaseObject, in the order app,
            ' workbook, sheet. References that were never set are skipped.
            If app IsNot Nothing Then releaseObject(app)
            If theWorkbook IsNot Nothing Then releaseObject(theWorkbook)
            If sheets IsNot Nothing Then releaseObject(sheets)
        End Try
    End Sub

End Class
