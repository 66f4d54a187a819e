' Reads a filled-in grade template from an Excel workbook through Office interop, checks each cell
' of each student row, and sorts the rows into two grids: DataGridView1 for rows that pass every
' check, and DataGridView2 for rows with at least one failing cell, which is coloured red. The
' click handler opens the workbook and confirms that a worksheet named after the chosen template
' exists. It then copies header values from column 3 of rows 6 to 12 into fields and walks the
' data rows from row 20. Each cell lands in a VarN field with a matching StatVarN flag, where 1
' means the cell passed, and KosongkanVariabel is called before the header is read and after each
' row. Reading ends at the first row whose columns 2 to 7 are all empty, or at the last used row;
' either way Excel is closed, the row total is reported, and the save button is enabled only when
' there are valid rows and none failed.
Imports Microsoft.Office.Interop

Partial Public Class frmEksportTemplateKTSP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the import button. It returns early with a message when no path is set or when the
    ''' workbook lacks the expected worksheet; otherwise it reads the data rows, fills both grids
    ''' and reports the total. All per-row state lives in fields declared outside this method (VarN,
    ''' StatVarN, KetemuAngkaHuruf and the header fields), not in locals, so their values outlive
    ''' each call.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        ' Checked before Excel is started, so this return has nothing to close or release.
        If txtFileSiswa.Text = "" Then
            MessageBox.Show("Anda belum memilih file Template", "Pesan Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        ElseIf txtFileSiswa.Text <> "" Then
            ' The percentage label is reset and hidden at the start of each import; nothing in
            ' this method updates it afterwards.
            Label3.Text = "0.00%"
            Label3.Visible = False

            ' The sheet name is built from the template picked in cboTemplate. If the combo shows
            ' A, the workbook must contain a sheet named TEMPLATE-A, which the loop below matches
            ' exactly.
            Dim nm_worksheet As String = "TEMPLATE-" & cboTemplate.Text
            ' Both grids are emptied first. RSubjRecordNo starts at 0 and serves as the index of
            ' the row just added to DataGridView2, which only holds when that grid starts empty;
            ' leftover rows would make the red colouring land on the wrong rows.
            DataGridView1.Rows.Clear()
            DataGridView1.Refresh()

            DataGridView2.Rows.Clear()
            DataGridView2.Refresh()

            ' Every exit path from here on closes the workbook, quits this Excel instance and
            ' passes the COM objects to releaseObject. Any new early return needs the same steps,
            ' or the Excel process can stay running in the background.
            Dim exceliDs As New Excel.Application
            Dim workbookiDs As Excel.Workbook = exceliDs.Workbooks.Open(txtFileSiswa.Text)
            Dim RperkawRecordNo As Integer
            Dim RSubjRecordNo As Integer = 0

            Dim wsFound As Boolean = False
            Dim wstermP As String
            ' The sheet names are scanned first because indexing Worksheets by a name that does
            ' not exist raises a COM error rather than returning Nothing. The flag lets the code
            ' report a wrong template with a message instead. worksheetTest is typed Object, so
            ' Name is resolved at run time.
            For Each worksheetTest As Object In workbookiDs.Sheets
                If worksheetTest.Name = nm_worksheet Then wsFound = True
            Next
            If wsFound = False Then
                MessageBox.Show("Pastikan file template yang diupload benar (nama worksheet sudah sesuai dengan pilihan template).", "Kesalahan nama worksheet", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The worksheet has not been obtained yet, so only the workbook and the
                ' application are closed and released.
                workbookiDs.Close()
                exceliDs.Quit()
                releaseObject(exceliDs)
                releaseObject(workbookiDs)
                Exit Sub
            End If

            ' Indexed by name only after the scan above has confirmed that the sheet exists.
            Dim excelWorksheetiDs As Excel.Worksheet = workbookiDs.Worksheets(nm_worksheet)
            ' Cells on a Range are indexed relative to its top-left cell. Every Cells(row, col)
            ' below therefore addresses sheet coordinates only when the used range starts at A1;
            ' if the first used cell is elsewhere, every header and data position shifts.
            Dim excelRangeliDs As Excel.Range = excelWorksheetiDs.UsedRange
            ' The used row count also bounds the data loop. Example: if the used range is A1 to
            ' BO45, rowsiDs is 45 and colsiDs is 67, so rows 20 to 45 are read across all 67
            ' columns. When the used range is narrower than 67 columns, the blocks for the missing
            ' columns never run for any row.
            Dim rowsiDs As Integer = excelRangeliDs.Rows.Count
            Dim rowsiMaped As Integer = excelRangeliDs.Rows.Count - 4
            Dim colsiDs As Integer = excelRangeliDs.Columns.Count

            ' Most checks below only set a flag to 1 and never back to 0, so a row's verdict
            ' depends on the state KosongkanVariabel leaves the fields in. It is called here,
            ' before the header is read, and again after every data row.
            KosongkanVariabel()

            ' Header values sit in column 3: kurikulum in row 6, jurusan in row 7, tingkat in row
            ' 8, rombel in row 9, semester in row 10, tahun in row 11 and temp_id in row 12. A
            ' cell is copied only when it is neither DBNull nor empty (an empty cell compares
            ' equal to Nothing); otherwise the field keeps its earlier value.
            Dim cell1 As Excel.Range = excelRangeliDs.Cells(6, 3)
            If Not IsDBNull(cell1.value) And cell1.value <> Nothing Then kurikulum = cell1.value
            cell1 = excelRangeliDs.Cells(8, 3)
            If Not IsDBNull(cell1.value) And cell1.value <> Nothing Then tingkat = cell1.value
            cell1 = excelRangeliDs.Cells(7, 3)
            If Not IsDBNull(cell1.value) And cell1.value <> Nothing Then jurusan = cell1.value
            cell1 = excelRangeliDs.Cells(9, 3)
            If Not IsDBNull(cell1.value) And cell1.value <> Nothing Then rombel = cell1.value
            cell1 = excelRangeliDs.Cells(10, 3)
            If Not IsDBNull(cell1.value) And cell1.value <> Nothing Then semester = cell1.value
            cell1 = excelRangeliDs.Cells(11, 3)
            If Not IsDBNull(cell1.value) And cell1.value <> Nothing Then tahun = cell1.value
            cell1 = excelRangeliDs.Cells(12, 3)
            ' temp_id is the only header value that is not passed through the " : " removal below.
            If Not IsDBNull(cell1.value) And cell1.value <> Nothing Then temp_id = cell1.value

            ' npsn and nama_sekolah are taken from myNPSN and myNama rather than from the sheet,
            ' so the workbook cannot change them.
            npsn = myNPSN
            nama_sekolah = myNama

            ' Every occurrence of space-colon-space is removed from each of these header fields,
            ' wherever it sits in the text. Example: a semester cell reading " : Genap" becomes
            ' Genap, the exact text that the column 67 rule compares against; a cell reading Genap
            ' stays as it is.
            kurikulum = kurikulum.Replace(" : ", "")
            tingkat = tingkat.Replace(" : ", "")
            jurusan = jurusan.Replace(" : ", "")
            rombel = rombel.Replace(" : ", "")
            semester = semester.Replace(" : ", "")
            tahun = tahun.Replace(" : ", "")

            ' Data starts at sheet row 20, so rows 13 to 19 are never read. The loop runs to the
            ' used row count, but the all-empty test after the column loop can end it sooner.
            For rowiDs As Integer = 20 To rowsiDs

                ' Each pass reads one cell. Because every column block tests colnO, only the block
                ' for that column runs, plus the three triple checks for columns 55 to 63, which
                ' sit outside any column test. Columns are read left to right, and the group rules
                ' rely on that order: the check in a group's last column uses values already
                ' stored from earlier columns of the same row.
                For colnO As Integer = 1 To colsiDs
                    Dim cell2 As Excel.Range = excelRangeliDs.Cells(rowiDs, colnO)
                    ' Columns 1 and 2 exclude only DBNull. Excel interop reports an empty cell as
                    ' Nothing rather than DBNull, so both columns pass even when blank; a blank
                    ' Var1 or Var2 is turned into an empty string before the row is added.
                    If colnO = 1 Then
                        If Not IsDBNull(cell2.value) Then
                            Var1 = cell2.value
                            StatVar1 = 1
                        End If
                    End If
                    If colnO = 2 Then
                        If Not IsDBNull(cell2.value) Then
                            Var2 = cell2.value
                            StatVar2 = 1
                        End If
                    End If
                    ' sIndG is declared per column pass and reset to 0 before each block. A value
                    ' that IsNumeric rejects never reaches Decimal.Parse and leaves sIndG at 0,
                    ' which is below the lower bound of the 10 to 100 checks, so text and blank
                    ' cells fail those columns.
                    Dim sIndG As Decimal = 0
                    ' Column 3 needs a non-empty value.
                    If colnO = 3 Then
                        If Not IsDBNull(cell2.value) And cell2.value <> Nothing Then
                            Var3 = cell2.value
                            StatVar3 = 1
                        End If
                    End If
                    sIndG = 0
                    ' Columns 4, 5, 7, 8 and so on up to 52 and 53 take a number from 10 to 100
                    ' inclusive, and their flags are only ever set to 1 here. Example: a parsed
                    ' value of 85 sets StatVar4, while 9 or 101 leaves it at its row-start value.
                    ' A blank cell gives Nothing, which IsNumeric rejects, so the flag is not set
                    ' either.
                    If colnO = 4 Then
                        If Not IsDBNull(cell2.value) Then
                            Var4 = cell2.value
                            If IsNumeric(Var4) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var4))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar4 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 5 Then
                        If Not IsDBNull(cell2.value) Then
                            Var5 = cell2.value
                            If IsNumeric(Var5) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var5))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar5 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    ' Columns 6, 9, 12 and every third column up to 54 hold a description. The
                    ' cell passes only when NilaiDeskripsi returns exactly the text it was given;
                    ' unlike in the numeric columns, any other result sets the flag to 0
                    ' explicitly.
                    If colnO = 6 Then
                        If Not IsDBNull(cell2.value) Then
                            Var6 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var6)
                            If KetemuAngkaHuruf = Var6 Then
                                StatVar6 = 1
                            Else
                                StatVar6 = 0
                            End If
                            ' Forced to 0 after the comparison, so blank text fails even if
                            ' NilaiDeskripsi returns an empty string for it.
                            If Var6 = "" Then StatVar6 = 0
                        End If
                    End If
                    sIndG = 0
                    ' Columns 4 to 54 form seventeen triples of two numeric cells followed by one
                    ' description cell: 4 to 6, 7 to 9, and so on to 52 to 54. Adding or moving a
                    ' template column means changing this sequence, the flag list in the verdict
                    ' and the colouring indexes together.
                    If colnO = 7 Then
                        If Not IsDBNull(cell2.value) Then
                            Var7 = cell2.value
                            If IsNumeric(Var7) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var7))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar7 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 8 Then
                        If Not IsDBNull(cell2.value) Then
                            Var8 = cell2.value
                            If IsNumeric(Var8) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var8))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar8 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 9 Then
                        If Not IsDBNull(cell2.value) Then
                            Var9 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var9)
                            If KetemuAngkaHuruf = Var9 Then
                                StatVar9 = 1
                            Else
                                StatVar9 = 0
                            End If
                            If Var9 = "" Then StatVar9 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 10 Then
                        If Not IsDBNull(cell2.value) Then
                            Var10 = cell2.value
                            If IsNumeric(Var10) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var10))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar10 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 11 Then
                        If Not IsDBNull(cell2.value) Then
                            Var11 = cell2.value
                            If IsNumeric(Var11) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var11))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar11 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 12 Then
                        If Not IsDBNull(cell2.value) Then
                            Var12 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var12)
                            If KetemuAngkaHuruf = Var12 Then
                                StatVar12 = 1
                            Else
                                StatVar12 = 0
                            End If
                            If Var12 = "" Then StatVar12 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 13 Then
                        If Not IsDBNull(cell2.value) Then
                            Var13 = cell2.value
                            If IsNumeric(Var13) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var13))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar13 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 14 Then
                        If Not IsDBNull(cell2.value) Then
                            Var14 = cell2.value
                            If IsNumeric(Var14) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var14))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar14 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 15 Then
                        If Not IsDBNull(cell2.value) Then
                            Var15 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var15)
                            If KetemuAngkaHuruf = Var15 Then
                                StatVar15 = 1
                            Else
                                StatVar15 = 0
                            End If
                            If Var15 = "" Then StatVar15 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 16 Then
                        If Not IsDBNull(cell2.value) Then
                            Var16 = cell2.value
                            If IsNumeric(Var16) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var16))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar16 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 17 Then
                        If Not IsDBNull(cell2.value) Then
                            Var17 = cell2.value
                            If IsNumeric(Var17) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var17))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar17 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 18 Then
                        If Not IsDBNull(cell2.value) Then
                            Var18 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var18)
                            If KetemuAngkaHuruf = Var18 Then
                                StatVar18 = 1
                            Else
                                StatVar18 = 0
                            End If
                            If Var18 = "" Then StatVar18 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 19 Then
                        If Not IsDBNull(cell2.value) Then
                            Var19 = cell2.value
                            If IsNumeric(Var19) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var19))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar19 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 20 Then
                        If Not IsDBNull(cell2.value) Then
                            Var20 = cell2.value
                            If IsNumeric(Var20) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var20))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar20 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 21 Then
                        If Not IsDBNull(cell2.value) Then
                            Var21 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var21)
                            If KetemuAngkaHuruf = Var21 Then
                                StatVar21 = 1
                            Else
                                StatVar21 = 0
                            End If
                            If Var21 = "" Then StatVar21 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 22 Then
                        If Not IsDBNull(cell2.value) Then
                            Var22 = cell2.value
                            If IsNumeric(Var22) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var22))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar22 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 23 Then
                        If Not IsDBNull(cell2.value) Then
                            Var23 = cell2.value
                            If IsNumeric(Var23) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var23))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar23 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 24 Then
                        If Not IsDBNull(cell2.value) Then
                            Var24 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var24)
                            If KetemuAngkaHuruf = Var24 Then
                                StatVar24 = 1
                            Else
                                StatVar24 = 0
                            End If
                            If Var24 = "" Then StatVar24 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 25 Then
                        If Not IsDBNull(cell2.value) Then
                            Var25 = cell2.value
                            If IsNumeric(Var25) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var25))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar25 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 26 Then
                        If Not IsDBNull(cell2.value) Then
                            Var26 = cell2.value
                            If IsNumeric(Var26) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var26))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar26 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 27 Then
                        If Not IsDBNull(cell2.value) Then
                            Var27 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var27)
                            If KetemuAngkaHuruf = Var27 Then
                                StatVar27 = 1
                            Else
                                StatVar27 = 0
                            End If
                            If Var27 = "" Then StatVar27 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 28 Then
                        If Not IsDBNull(cell2.value) Then
                            Var28 = cell2.value
                            If IsNumeric(Var28) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var28))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar28 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 29 Then
                        If Not IsDBNull(cell2.value) Then
                            Var29 = cell2.value
                            If IsNumeric(Var29) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var29))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar29 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 30 Then
                        If Not IsDBNull(cell2.value) Then
                            Var30 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var30)
                            If KetemuAngkaHuruf = Var30 Then
                                StatVar30 = 1
                            Else
                                StatVar30 = 0
                            End If
                            If Var30 = "" Then StatVar30 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 31 Then
                        If Not IsDBNull(cell2.value) Then
                            Var31 = cell2.value
                            If IsNumeric(Var31) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var31))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar31 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 32 Then
                        If Not IsDBNull(cell2.value) Then
                            Var32 = cell2.value
                            If IsNumeric(Var32) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var32))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar32 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 33 Then
                        If Not IsDBNull(cell2.value) Then
                            Var33 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var33)
                            If KetemuAngkaHuruf = Var33 Then
                                StatVar33 = 1
                            Else
                                StatVar33 = 0
                            End If
                            If Var33 = "" Then StatVar33 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 34 Then
                        If Not IsDBNull(cell2.value) Then
                            Var34 = cell2.value
                            If IsNumeric(Var34) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var34))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar34 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 35 Then
                        If Not IsDBNull(cell2.value) Then
                            Var35 = cell2.value
                            If IsNumeric(Var35) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var35))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar35 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 36 Then
                        If Not IsDBNull(cell2.value) Then
                            Var36 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var36)
                            If KetemuAngkaHuruf = Var36 Then
                                StatVar36 = 1
                            Else
                                StatVar36 = 0
                            End If
                            If Var36 = "" Then StatVar36 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 37 Then
                        If Not IsDBNull(cell2.value) Then
                            Var37 = cell2.value
                            If IsNumeric(Var37) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var37))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar37 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 38 Then
                        If Not IsDBNull(cell2.value) Then
                            Var38 = cell2.value
                            If IsNumeric(Var38) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var38))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar38 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 39 Then
                        If Not IsDBNull(cell2.value) Then
                            Var39 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var39)
                            If KetemuAngkaHuruf = Var39 Then
                                StatVar39 = 1
                            Else
                                StatVar39 = 0
                            End If
                            If Var39 = "" Then StatVar39 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 40 Then
                        If Not IsDBNull(cell2.value) Then
                            Var40 = cell2.value
                            If IsNumeric(Var40) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var40))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar40 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 41 Then
                        If Not IsDBNull(cell2.value) Then
                            Var41 = cell2.value
                            If IsNumeric(Var41) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var41))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar41 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    ' Column 42 closes the triple 40 to 42, the last one with no all-empty
                    ' exemption, so every triple from 4 to 42 must be filled and valid for the row
                    ' to pass.
                    If colnO = 42 Then
                        If Not IsDBNull(cell2.value) Then
                            Var42 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var42)
                            If KetemuAngkaHuruf = Var42 Then
                                StatVar42 = 1
                            Else
                                StatVar42 = 0
                            End If
                            If Var42 = "" Then StatVar42 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 43 Then
                        If Not IsDBNull(cell2.value) Then
                            Var43 = cell2.value
                            If IsNumeric(Var43) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var43))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar43 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 44 Then
                        If Not IsDBNull(cell2.value) Then
                            Var44 = cell2.value
                            If IsNumeric(Var44) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var44))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar44 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 45 Then
                        If Not IsDBNull(cell2.value) Then
                            Var45 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var45)
                            If KetemuAngkaHuruf = Var45 Then
                                StatVar45 = 1
                            Else
                                StatVar45 = 0
                            End If
                            If Var45 = "" Then StatVar45 = 0
                        End If

                        ' Columns 43 to 45 may be left blank together. When all three are empty,
                        ' their flags are set to 1 after the column 45 check, overriding any
                        ' failure. The test sits outside the DBNull check and compares with "",
                        ' which also matches Nothing in Visual Basic string comparison. If only
                        ' one of them is filled, for example Var43 holds 80 while 44 and 45 are
                        ' blank, the rule does not apply and the blank ones fail their own checks.
                        If Var43 = "" And Var44 = "" And Var45 = "" Then
                            StatVar43 = 1
                            StatVar44 = 1
                            StatVar45 = 1
                        End If
                    End If
                    sIndG = 0
                    If colnO = 46 Then
                        If Not IsDBNull(cell2.value) Then
                            Var46 = cell2.value
                            If IsNumeric(Var46) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var46))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar46 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 47 Then
                        If Not IsDBNull(cell2.value) Then
                            Var47 = cell2.value
                            If IsNumeric(Var47) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var47))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar47 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 48 Then
                        If Not IsDBNull(cell2.value) Then
                            Var48 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var48)
                            If KetemuAngkaHuruf = Var48 Then
                                StatVar48 = 1
                            Else
                                StatVar48 = 0
                            End If
                            If Var48 = "" Then StatVar48 = 0
                        End If
                        ' The same optional rule covers columns 46 to 48. It runs in the column 48
                        ' pass, after 46 and 47 have been read; moved into an earlier column
                        ' block, it would test values not yet read for this row.
                        If Var46 = "" And Var47 = "" And Var48 = "" Then
                            StatVar46 = 1
                            StatVar47 = 1
                            StatVar48 = 1
                        End If
                    End If
                    sIndG = 0
                    If colnO = 49 Then
                        If Not IsDBNull(cell2.value) Then
                            Var49 = cell2.value
                            If IsNumeric(Var49) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var49))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar49 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 50 Then
                        If Not IsDBNull(cell2.value) Then
                            Var50 = cell2.value
                            If IsNumeric(Var50) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var50))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar50 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 51 Then
                        If Not IsDBNull(cell2.value) Then
                            Var51 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var51)
                            If KetemuAngkaHuruf = Var51 Then
                                StatVar51 = 1
                            Else
                                StatVar51 = 0
                            End If
                            If Var51 = "" Then StatVar51 = 0
                        End If
                        ' Columns 49 to 51 are optional as a group in the same way. A row where 49
                        ' holds a valid grade but 50 and 51 are blank fails on 50 and 51, because
                        ' the group is not all empty.
                        If Var49 = "" And Var50 = "" And Var51 = "" Then
                            StatVar49 = 1
                            StatVar50 = 1
                            StatVar51 = 1
                        End If
                    End If
                    sIndG = 0
                    If colnO = 52 Then
                        If Not IsDBNull(cell2.value) Then
                            Var52 = cell2.value
                            If IsNumeric(Var52) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var52))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar52 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 53 Then
                        If Not IsDBNull(cell2.value) Then
                            Var53 = cell2.value
                            If IsNumeric(Var53) Then
                                sIndG = Decimal.Parse(CleanDesimal(Var53))
                            End If
                            If sIndG >= 10 And sIndG <= 100 Then
                                StatVar53 = 1
                            End If
                        End If
                    End If
                    sIndG = 0
                    If colnO = 54 Then
                        If Not IsDBNull(cell2.value) Then
                            Var54 = cell2.value
                            KetemuAngkaHuruf = NilaiDeskripsi(Var54)
                            If KetemuAngkaHuruf = Var54 Then
                                StatVar54 = 1
                            Else
                                StatVar54 = 0
                            End If
                            If Var54 = "" Then StatVar54 = 0
                        End If
                        ' Columns 52 to 54 are the last optional triple of grades; no column after
                        ' 54 is checked with NilaiDeskripsi.
                        If Var52 = "" And Var53 = "" And Var54 = "" Then
                            StatVar52 = 1
                            StatVar53 = 1
                            StatVar54 = 1
                        End If
                    End If
                    sIndG = 0
                    If colnO = 55 Then
                        ' Only the code column of each extracurricular triple clears its flag when
                        ' read. That matters because the all-empty test below also runs on earlier
                        ' column passes, when Var55 to Var57 may still be empty and their flags
                        ' may already have been set to 1.
                        StatVar55 = 0
                        If Not IsDBNull(cell2.value) Then
                            Var55 = cell2.value
                            ' Extracurricular entries come in triples from column 55 to 63: a
                            ' code, a grade and free text. The code's flag is set from CekStatus
                            ' against mst_r_ekskul.ekskul_kode, and the query runs only when the
                            ' code is numeric. A non-numeric code never queries, so the flag stays
                            ' at 0 unless the all-empty rule below sets it.
                            If IsNumeric(Var55) Then StatVar55 = CekStatus("select ekskul_kode from mst_r_ekskul where ekskul_kode='" & Var55.Replace("'", "''") & "'", "ekskul_kode")
                        End If
                    End If
                    sIndG = 0
                    If colnO = 56 Then
                        If Not IsDBNull(cell2.value) Then
                            Var56 = cell2.value
                            ' The grade column of this triple is checked against NilaiAngka, not
                            ' NilaiDeskripsi. It passes only when the function returns exactly the
                            ' cell text, and blank text fails.
                            KetemuAngkaHuruf = NilaiAngka(Var56)
                            If KetemuAngkaHuruf = Var56 Then
                                StatVar56 = 1
                            Else
                                StatVar56 = 0
                            End If
                            If Var56 = "" Then StatVar56 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 57 Then
                        If Not IsDBNull(cell2.value) Then
                            Var57 = cell2.value
                            StatVar57 = 1
                            ' Any value in this column is accepted.
                        End If
                    End If
                    ' This test sits outside the column blocks, so it runs on every pass of the
                    ' row, not only after column 57. Example: in the passes for columns 1 to 54,
                    ' Var55 to Var57 can still be empty, so their flags become 1 early. Once
                    ' column 55 is read and holds a code, the column checks decide the flags, and
                    ' this test no longer changes them because Var55 is no longer empty.
                    If (Var55 = "" Or Var55 = Nothing) And (Var56 = "" Or Var56 = Nothing) And (Var57 = "" Or Var57 = Nothing) Then
                        StatVar55 = 1
                        StatVar56 = 1
                        StatVar57 = 1
                    End If
                    sIndG = 0
                    If colnO = 58 Then
                        StatVar58 = 0
                        If Not IsDBNull(cell2.value) Then
                            Var58 = cell2.value
                            ' The second extracurricular triple, columns 58 to 60, is checked like
                            ' 55 to 57. The code is embedded in the query text with each single
                            ' quote doubled, so an apostrophe in the cell stays inside the SQL
                            ' string literal; the query runs only when IsNumeric accepts the text.
                            If IsNumeric(Var58) Then StatVar58 = CekStatus("select ekskul_kode from mst_r_ekskul where ekskul_kode='" & Var58.Replace("'", "''") & "'", "ekskul_kode")
                        End If
                    End If
                    sIndG = 0
                    If colnO = 59 Then
                        If Not IsDBNull(cell2.value) Then
                            Var59 = cell2.value
                            KetemuAngkaHuruf = NilaiAngka(Var59)
                            If KetemuAngkaHuruf = Var59 Then
                                StatVar59 = 1
                            Else
                                StatVar59 = 0
                            End If
                            If Var59 = "" Then StatVar59 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 60 Then
                        If Not IsDBNull(cell2.value) Then
                            Var60 = cell2.value
                            StatVar60 = 1
                        End If
                    End If
                    ' As with 55 to 57, this runs on every column pass, and a row with all of 58
                    ' to 60 blank passes all three.
                    If (Var58 = "" Or Var58 = Nothing) And (Var59 = "" Or Var59 = Nothing) And (Var60 = "" Or Var60 = Nothing) Then
                        StatVar58 = 1
                        StatVar59 = 1
                        StatVar60 = 1
                    End If
                    sIndG = 0
                    If colnO = 61 Then
                        StatVar61 = 0
                        If Not IsDBNull(cell2.value) Then
                            Var61 = cell2.value
                            If IsNumeric(Var61) Then StatVar61 = CekStatus("select ekskul_kode from mst_r_ekskul where ekskul_kode='" & Var61.Replace("'", "''") & "'", "ekskul_kode")
                        End If
                    End If
                    sIndG = 0
                    If colnO = 62 Then
                        If Not IsDBNull(cell2.value) Then
                            Var62 = cell2.value
                            KetemuAngkaHuruf = NilaiAngka(Var62)
                            If KetemuAngkaHuruf = Var62 Then
                                StatVar62 = 1
                            Else
                                StatVar62 = 0
                            End If
                            If Var62 = "" Then StatVar62 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 63 Then
                        If Not IsDBNull(cell2.value) Then
                            Var63 = cell2.value
                            StatVar63 = 1
                        End If
                    End If
                    ' The third and last extracurricular triple, columns 61 to 63, has the same
                    ' blank-group exemption, evaluated on every pass.
                    If (Var61 = "" Or Var61 = Nothing) And (Var62 = "" Or Var62 = Nothing) And (Var63 = "" Or Var63 = Nothing) Then
                        StatVar61 = 1
                        StatVar62 = 1
                        StatVar63 = 1
                    End If
                    sIndG = 0
                    ' Columns 64 to 66 accept any present value and fail only a number of 100 or
                    ' more. Example: a parsed 3 passes and a parsed 100 fails, while a dash or a
                    ' blank passes because IsNumeric rejects it and sIndG stays 0. Unlike the
                    ' grade columns, the flag is set to 1 first and only lowered.
                    If colnO = 64 Then
                        If Not IsDBNull(cell2.value) Then
                            StatVar64 = 1
                            Var64 = cell2.value
                            If IsNumeric(Var64) Then sIndG = Decimal.Parse(CleanDesimal(Var64))
                            If sIndG >= 100 Then StatVar64 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 65 Then
                        If Not IsDBNull(cell2.value) Then
                            Var65 = cell2.value
                            StatVar65 = 1
                            If IsNumeric(Var65) Then sIndG = Decimal.Parse(CleanDesimal(Var65))
                            If sIndG >= 100 Then StatVar65 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 66 Then
                        If Not IsDBNull(cell2.value) Then
                            Var66 = cell2.value
                            StatVar66 = 1
                            If IsNumeric(Var66) Then sIndG = Decimal.Parse(CleanDesimal(Var66))
                            If sIndG >= 100 Then StatVar66 = 0
                        End If
                    End If
                    sIndG = 0
                    If colnO = 67 Then
                        If Not IsDBNull(cell2.value) Then
                            Var67 = cell2.value
                            ' Column 67 passes only when StatusNaik returns exactly the cell text,
                            ' and blank text fails; the semester rules below then override that
                            ' result.
                            KetemuAngkaHuruf = StatusNaik(Var67)
                            If KetemuAngkaHuruf = Var67 Then
                                StatVar67 = 1
                            Else
                                StatVar67 = 0
                            End If
                            If Var67 = "" Then StatVar67 = 0
                        End If
                        ' The semester header decides column 67 last. For Ganjil the cell must be
                        ' blank, so any text fails even if StatusNaik accepted it; for Genap a
                        ' blank cell fails. Example: Ganjil with a blank cell gives 1, Ganjil with
                        ' text gives 0, and Genap with accepted text keeps 1. For any other
                        ' semester text, only the StatusNaik check counts.
                        If Var67 = "" And semester = "Ganjil" Then StatVar67 = 1
                        If Var67 <> "" And semester = "Ganjil" Then StatVar67 = 0
                        If Var67 = "" And semester = "Genap" Then StatVar67 = 0
                    End If
                Next

                ' A row whose columns 2 to 7 are all empty marks the end of the data; column 1 and
                ' the rest of the row play no part in this test. Reading stops here even if used
                ' rows follow, and this empty row goes into neither grid.
                If Var2 = "" And Var3 = "" And Var4 = "" And Var5 = "" And Var6 = "" And Var7 = "" Then
                    workbookiDs.Close()
                    exceliDs.Quit()
                    releaseObject(exceliDs)
                    releaseObject(workbookiDs)
                    ' Unlike the missing-sheet exit, the worksheet object is released here as
                    ' well.
                    releaseObject(excelWorksheetiDs)

                    ' The error message appears only when at least one row failed, and btnSimpan
                    ' is enabled only when there are valid rows and no failed rows. This method
                    ' never disables btnSimpan, so otherwise it keeps its earlier state. The total
                    ' shown is the sum of both grids, so it includes failed rows.
                    If DataGridView2.RowCount > 0 Then MessageBox.Show("Data belum valid, silakan perbaiki data yang diberu warna merah.", "Terjadi Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    If DataGridView1.RowCount > 0 And DataGridView2.RowCount = 0 Then btnSimpan.Enabled = True
                    MessageBox.Show("Jumlah Data dibaca : " & DataGridView1.RowCount + DataGridView2.RowCount, "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Label1.Text = "Jumlah Data dibaca : " & DataGridView1.RowCount + DataGridView2.RowCount
                    ' The blank row is added to DataGridView2 after the total and the label are
                    ' set, so it is not counted. It is added only on this exit, not when the loop
                    ' runs to the last used row.
                    DataGridView2.Rows.Add(New String() {"", ""})
                    Exit Sub
                Else
                    ' Cells that were never read, or were empty, hold Nothing. Each is turned into
                    ' an empty string so the grid row receives text in all 67 positions. This runs
                    ' after the flags are final, so it changes no verdict.
                    If Var1 = Nothing Then Var1 = ""
                    If Var2 = Nothing Then Var2 = ""
                    If Var3 = Nothing Then Var3 = ""
                    If Var4 = Nothing Then Var4 = ""
                    If Var5 = Nothing Then Var5 = ""
                    If Var6 = Nothing Then Var6 = ""
                    If Var7 = Nothing Then Var7 = ""
                    If Var8 = Nothing Then Var8 = ""
                    If Var9 = Nothing Then Var9 = ""
                    If Var10 = Nothing Then Var10 = ""
                    If Var11 = Nothing Then Var11 = ""
                    If Var12 = Nothing Then Var12 = ""
                    If Var13 = Nothing Then Var13 = ""
                    If Var14 = Nothing Then Var14 = ""
                    If Var15 = Nothing Then Var15 = ""
                    If Var16 = Nothing Then Var16 = ""
                    If Var17 = Nothing Then Var17 = ""
                    If Var18 = Nothing Then Var18 = ""
                    If Var19 = Nothing Then Var19 = ""
                    If Var20 = Nothing Then Var20 = ""
                    If Var21 = Nothing Then Var21 = ""
                    If Var22 = Nothing Then Var22 = ""
                    If Var23 = Nothing Then Var23 = ""
                    If Var24 = Nothing Then Var24 = ""
                    If Var25 = Nothing Then Var25 = ""
                    If Var26 = Nothing Then Var26 = ""
                    If Var27 = Nothing Then Var27 = ""
                    If Var28 = Nothing Then Var28 = ""
                    If Var29 = Nothing Then Var29 = ""
                    If Var30 = Nothing Then Var30 = ""
                    If Var31 = Nothing Then Var31 = ""
                    If Var32 = Nothing Then Var32 = ""
                    If Var33 = Nothing Then Var33 = ""
                    If Var34 = Nothing Then Var34 = ""
                    If Var35 = Nothing Then Var35 = ""
                    If Var36 = Nothing Then Var36 = ""
                    If Var37 = Nothing Then Var37 = ""
                    If Var38 = Nothing Then Var38 = ""
                    If Var39 = Nothing Then Var39 = ""
                    If Var40 = Nothing Then Var40 = ""
                    If Var41 = Nothing Then Var41 = ""
                    If Var42 = Nothing Then Var42 = ""
                    If Var43 = Nothing Then Var43 = ""
                    If Var44 = Nothing Then Var44 = ""
                    If Var45 = Nothing Then Var45 = ""
                    If Var46 = Nothing Then Var46 = ""
                    If Var47 = Nothing Then Var47 = ""
                    If Var48 = Nothing Then Var48 = ""
                    If Var49 = Nothing Then Var49 = ""
                    If Var50 = Nothing Then Var50 = ""
                    If Var51 = Nothing Then Var51 = ""
                    If Var52 = Nothing Then Var52 = ""
                    If Var53 = Nothing Then Var53 = ""
                    If Var54 = Nothing Then Var54 = ""
                    If Var55 = Nothing Then Var55 = ""
                    If Var56 = Nothing Then Var56 = ""
                    If Var57 = Nothing Then Var57 = ""
                    If Var58 = Nothing Then Var58 = ""
                    If Var59 = Nothing Then Var59 = ""
                    If Var60 = Nothing Then Var60 = ""
                    If Var61 = Nothing Then Var61 = ""
                    If Var62 = Nothing Then Var62 = ""
                    If Var63 = Nothing Then Var63 = ""
                    If Var64 = Nothing Then Var64 = ""
                    If Var65 = Nothing Then Var65 = ""
                    If Var66 = Nothing Then Var66 = ""
                    If Var67 = Nothing Then Var67 = ""

                    ' A row goes to the error grid when any of the 67 flags is 0. Or evaluates
                    ' every operand, which here is just a series of plain comparisons.
                    If StatVar1 = 0 Or StatVar2 = 0 Or StatVar3 = 0 Or StatVar4 = 0 Or StatVar5 = 0 Or StatVar6 = 0 Or StatVar7 = 0 Or StatVar8 = 0 Or
                        StatVar9 = 0 Or StatVar10 = 0 Or StatVar11 = 0 Or StatVar12 = 0 Or StatVar13 = 0 Or StatVar14 = 0 Or StatVar15 = 0 Or StatVar16 = 0 Or
                        StatVar17 = 0 Or StatVar18 = 0 Or StatVar19 = 0 Or StatVar20 = 0 Or StatVar21 = 0 Or StatVar22 = 0 Or StatVar23 = 0 Or StatVar24 = 0 Or
                        StatVar25 = 0 Or StatVar26 = 0 Or StatVar27 = 0 Or StatVar28 = 0 Or StatVar29 = 0 Or StatVar30 = 0 Or StatVar31 = 0 Or StatVar32 = 0 Or
                        StatVar33 = 0 Or StatVar34 = 0 Or StatVar35 = 0 Or StatVar36 = 0 Or StatVar37 = 0 Or StatVar38 = 0 Or StatVar39 = 0 Or StatVar40 = 0 Or
                        StatVar41 = 0 Or StatVar42 = 0 Or StatVar43 = 0 Or StatVar44 = 0 Or StatVar45 = 0 Or StatVar46 = 0 Or StatVar47 = 0 Or StatVar48 = 0 Or
                        StatVar49 = 0 Or StatVar50 = 0 Or StatVar51 = 0 Or StatVar52 = 0 Or StatVar53 = 0 Or StatVar54 = 0 Or StatVar55 = 0 Or StatVar56 = 0 Or
                        StatVar57 = 0 Or StatVar58 = 0 Or StatVar59 = 0 Or StatVar60 = 0 Or StatVar61 = 0 Or StatVar62 = 0 Or StatVar63 = 0 Or StatVar64 = 0 Or
                        StatVar65 = 0 Or StatVar66 = 0 Or StatVar67 = 0 Then

                        ' The same 67 values go to both grids in the same order, so grid column k
                        ' holds VarN with N equal to k plus 1.
                        DataGridView2.Rows.Add(New String() {Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8, Var9, Var10, Var11, Var12, Var13, Var14, Var15, Var16, Var17, Var18, Var19, Var20, Var21, Var22, Var23, Var24, Var25, Var26, Var27, Var28, Var29, Var30,
                                                   Var31, Var32, Var33, Var34, Var35, Var36, Var37, Var38, Var39, Var40, Var41, Var42, Var43, Var44, Var45, Var46, Var47, Var48, Var49, Var50, Var51, Var52, Var53, Var54, Var55, Var56, Var57, Var58, Var59, Var60,
                                                   Var61, Var62, Var63, Var64, Var65, Var66, Var67})

                        ' Each failed flag colours its own cell. Example: StatVar4 equal to 0
                        ' colours column index 3 of the row just added, since flags count from 1
                        ' and grid columns from 0.
                        If StatVar1 = 0 Then DataGridView2.Item(0, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar2 = 0 Then DataGridView2.Item(1, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar3 = 0 Then DataGridView2.Item(2, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar4 = 0 Then DataGridView2.Item(3, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar5 = 0 Then DataGridView2.Item(4, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar6 = 0 Then DataGridView2.Item(5, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar7 = 0 Then DataGridView2.Item(6, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar8 = 0 Then DataGridView2.Item(7, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar9 = 0 Then DataGridView2.Item(8, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar10 = 0 Then DataGridView2.Item(9, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar11 = 0 Then DataGridView2.Item(10, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar12 = 0 Then DataGridView2.Item(11, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar13 = 0 Then DataGridView2.Item(12, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar14 = 0 Then DataGridView2.Item(13, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar15 = 0 Then DataGridView2.Item(14, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar16 = 0 Then DataGridView2.Item(15, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar17 = 0 Then DataGridView2.Item(16, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar18 = 0 Then DataGridView2.Item(17, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar19 = 0 Then DataGridView2.Item(18, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar20 = 0 Then DataGridView2.Item(19, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar21 = 0 Then DataGridView2.Item(20, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar22 = 0 Then DataGridView2.Item(21, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar23 = 0 Then DataGridView2.Item(22, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar24 = 0 Then DataGridView2.Item(23, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar25 = 0 Then DataGridView2.Item(24, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar26 = 0 Then DataGridView2.Item(25, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar27 = 0 Then DataGridView2.Item(26, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar28 = 0 Then DataGridView2.Item(27, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar29 = 0 Then DataGridView2.Item(28, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar30 = 0 Then DataGridView2.Item(29, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar31 = 0 Then DataGridView2.Item(30, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar32 = 0 Then DataGridView2.Item(31, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar33 = 0 Then DataGridView2.Item(32, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar34 = 0 Then DataGridView2.Item(33, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar35 = 0 Then DataGridView2.Item(34, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar36 = 0 Then DataGridView2.Item(35, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar37 = 0 Then DataGridView2.Item(36, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar38 = 0 Then DataGridView2.Item(37, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar39 = 0 Then DataGridView2.Item(38, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar40 = 0 Then DataGridView2.Item(39, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar41 = 0 Then DataGridView2.Item(40, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar42 = 0 Then DataGridView2.Item(41, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar43 = 0 Then DataGridView2.Item(42, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar44 = 0 Then DataGridView2.Item(43, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar45 = 0 Then DataGridView2.Item(44, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar46 = 0 Then DataGridView2.Item(45, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar47 = 0 Then DataGridView2.Item(46, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar48 = 0 Then DataGridView2.Item(47, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar49 = 0 Then DataGridView2.Item(48, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar50 = 0 Then DataGridView2.Item(49, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar51 = 0 Then DataGridView2.Item(50, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar52 = 0 Then DataGridView2.Item(51, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar53 = 0 Then DataGridView2.Item(52, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar54 = 0 Then DataGridView2.Item(53, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar55 = 0 Then DataGridView2.Item(54, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar56 = 0 Then DataGridView2.Item(55, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar57 = 0 Then DataGridView2.Item(56, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar58 = 0 Then DataGridView2.Item(57, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar59 = 0 Then DataGridView2.Item(58, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar60 = 0 Then DataGridView2.Item(59, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar61 = 0 Then DataGridView2.Item(60, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar62 = 0 Then DataGridView2.Item(61, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar63 = 0 Then DataGridView2.Item(62, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar64 = 0 Then DataGridView2.Item(63, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar65 = 0 Then DataGridView2.Item(64, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar66 = 0 Then DataGridView2.Item(65, RSubjRecordNo).Style.BackColor = Color.Red
                        If StatVar67 = 0 Then DataGridView2.Item(66, RSubjRecordNo).Style.BackColor = Color.Red
                        ' RSubjRecordNo advances only when a row goes to DataGridView2, which
                        ' keeps it equal to that grid's index for the next added row.
                        RSubjRecordNo = RSubjRecordNo + 1
                    Else
                        ' Valid rows need no colouring, so no index is tracked for DataGridView1.
                        DataGridView1.Rows.Add(New String() {Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8, Var9, Var10, Var11, Var12, Var13, Var14, Var15, Var16, Var17, Var18, Var19, Var20, Var21, Var22, Var23, Var24, Var25, Var26, Var27, Var28, Var29, Var30,
                                                   Var31, Var32, Var33, Var34, Var35, Var36, Var37, Var38, Var39, Var40, Var41, Var42, Var43, Var44, Var45, Var46, Var47, Var48, Var49, Var50, Var51, Var52, Var53, Var54, Var55, Var56, Var57, Var58, Var59, Var60,
                                                   Var61, Var62, Var63, Var64, Var65, Var66, Var67})

                    End If

                End If

                ' Called after every row, valid or not, so the next row starts from the same state
                ' as the first; the all-empty exit above returns before reaching this call.
                Call KosongkanVariabel()


            Next

            ' This exit is reached when the data runs to the last used row without an all-empty
            ' row. Excel is closed, then the count is shown and the save button enabled as above.
            workbookiDs.Close()
            exceliDs.Quit()
            releaseObject(exceliDs)
            releaseObject(workbookiDs)
            releaseObject(excelWorksheetiDs)

            ' The reporting matches the early exit, but no blank row is appended. The red cells in
            ' DataGridView2 are the only per-cell feedback about which values failed.
            If DataGridView2.RowCount > 0 Then MessageBox.Show("Data belum valid, silakan perbaiki data yang diberu warna merah.", "Terjadi Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If DataGridView1.RowCount > 0 And DataGridView2.RowCount = 0 Then btnSimpan.Enabled = True
            MessageBox.Show("Jumlah Data dibaca : " & DataGridView1.RowCount + DataGridView2.RowCount, "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Label1.Text = "Jumlah Data dibaca : " & DataGridView1.RowCount + DataGridView2.RowCount
        End If
    End Sub

End Class
