' Reads student graduation rows from the "Lulusan MA" worksheet of an Excel workbook and checks
' each of its 38 columns. Each row is then placed either in an accepted grid or in a rejected
' grid, where the failing cells are marked red. For each row, the cell values go into the
' form-level Var1..Var38 fields and a pass/fail flag for each value goes into StatVar1..StatVar38.
' SetNilaiku runs before and after every row, and SiswareFresh runs after it. Several columns are
' checked against master tables through CekStatus, and one description is looked up through
' CariData. Excel is closed once the rows are processed, and only then do InsertDetail and
' CreatedExcelFailed run.
Imports System.Data.SqlClient
Imports System.IO

Imports Microsoft.Office.Interop

Partial Public Class frmLulusanSiswa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole import. It resets the progress display, opens the workbook named in TextBox1
    ''' and confirms the worksheet exists. It then validates rows from the fifth onward, column by
    ''' column, and finally shuts Excel down and hands the filled grids to InsertDetail. Any
    ''' exception ends the import with a message box.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try

            ' The progress bar runs on a 0 to 100 scale. Its value is set to 10 before any rows
            ' are read.
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            Label3.Text = "0.00%"
            Label8.Text = " "

            ProgressBar1.Value = 10
            Label3.Text = "10%"
            Dim myFlag As Boolean
            Dim myWorkSheet As String = "Lulusan MA"

            ' DataGridView1 collects rows that pass every check and DataGridView2 collects rows
            ' that fail at least one. Clearing DataGridView2 matters because numOfRow starts at 0
            ' and is used as the row index into it for colouring.
            DataGridView1.Rows.Clear()
            DataGridView1.Refresh()
            DataGridView2.Rows.Clear()  'Data-data Error akan di tampilkan 
            DataGridView2.Refresh()

            ' A new Excel instance is started through Interop, and the path typed in TextBox1 is
            ' opened as a workbook.
            Dim XL As New Excel.Application
            Dim WB As Excel.Workbook = XL.Workbooks.Open(TextBox1.Text)

            myFlag = False

            ' The worksheet name must equal "Lulusan MA". If no sheet matches, the user is told
            ' and the handler returns before any row is read.
            For Each sheet In WB.Sheets
                If sheet.Name = myWorkSheet Then myFlag = True
            Next

            If myFlag = False Then
                MessageBox.Show("Pastikan file yang diupload benar (nama worksheet sudah sesuai, 'Lulusan MA'.).", "Kesalahan nama worksheet", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim WS As Excel.Worksheet = WB.Worksheets.Item(myWorkSheet)
            Dim range As Excel.Range = WS.UsedRange
            Dim columnSum, rowSum As Integer
            Dim rowCek As Integer


            ' The width of the used range is read, but it is replaced by 38 a few lines later.
            ' Exactly 38 columns are therefore read from every row, however wide the sheet is.
            columnSum = range.Columns.Count
            rowSum = range.Rows.Count

            rowCek = range.Rows.Count - 4

            columnSum = 38
            Dim myCellValue As Object
            Dim myDecimal As Decimal
            Dim j, i, numOfRow As Integer

            ' Excel's Range.Cells indexes are relative to the used range. Row 5 is the first data
            ' row, which is sheet row 5 when the used range starts at A1; the first four rows are
            ' skipped as headings.
            For i = 5 To range.Rows.Count
                ' Called before any column of the row is read, so the Var and StatVar fields are
                ' prepared before this row fills them.
                SetNilaiku()
                ' Each pass handles one column through the matching j test. The blocks for columns
                ' 22 to 24 and the length checks on columns 28, 30 and 31 sit outside their j
                ' tests, so they rerun on every later column and their final result is the one
                ' left after column 38.
                For j = 1 To columnSum
                    myCellValue = CType(range.Cells(i, j), Excel.Range)

                    If j = 1 Then
                        ' An empty Excel cell gives Nothing, which compares equal to vbNullString,
                        ' so only non-blank cells enter this block. A non-blank cell always ends
                        ' with Var1 set to myID and StatVar1 set to "1", whatever the numeric test
                        ' decided.
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString Then
                            Var1 = myCellValue.value
                            If IsNumeric(Var1) And Var1 <> "0" Then
                                StatVar1 = "1"
                            Else
                                StatVar1 = "0"
                            End If
                            Var1 = myID
                            StatVar1 = "1"
                        End If
                    End If

                    If j = 2 Then
                        ' Same as column 1: a non-blank cell leaves Var2 as myNPSN with status
                        ' "1".
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString Then
                            Var2 = myCellValue.value
                            If IsNumeric(Var2) And Var2 <> "0" Then
                                StatVar2 = "1"
                            Else
                                StatVar2 = "0"
                            End If
                            Var2 = myNPSN
                            StatVar2 = "1"
                        End If
                    End If

                    If j = 3 Then
                        ' A cell holding a single space counts as blank here. A non-blank cell
                        ' stores myNama in Var3 with status "1".
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString And myCellValue.value <> "" And myCellValue.value <> " " Then
                            Var3 = myCellValue.value
                            StatVar3 = "1"
                            Var3 = myNama
                        End If
                    End If

                    If j = 4 Then
                        ' The value is checked against mst_madrasah. Single quotes are doubled so
                        ' that they stay inside the SQL string literal, and CekStatus's result
                        ' becomes the status flag.
                        If Not IsDBNull(myCellValue.value()) Then
                            Var4 = myCellValue.value
                            StatVar4 = CekStatus("select madrasah_kd from mst_madrasah where madrasah_kd='" & Replace(Var4, "'", "''") & "'", "madrasah_kd")
                        End If
                    End If

                    If j = 5 Then
                        ' A non-blank cell sets status "1" and leaves Var5 holding myAlamat. The
                        ' quote replacement above is replaced by that assignment.
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString And myCellValue.value <> "" And myCellValue.value <> " " Then
                            Var5 = myCellValue.value
                            StatVar5 = "1"
                            If Var5 <> vbNullString Then
                                Var5 = Var5.ToString().Replace("'", "`")
                            End If

                            StatVar5 = "1"
                            Var5 = myAlamat
                        End If
                    End If

                    If j = 6 Then
                        ' Non-blank cells in columns 6, 7 and 8 store myProvinsi, myKabupaten and
                        ' myKecamatan respectively, each with status "1".
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString And myCellValue.value <> "" And myCellValue.value <> " " Then
                            Var6 = myCellValue.value
                            StatVar6 = "1"
                            Var6 = myProvinsi
                        End If
                    End If

                    If j = 7 Then
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString And myCellValue.value <> "" And myCellValue.value <> " " Then
                            Var7 = myCellValue.value
                            StatVar7 = "1"
                            Var7 = myKabupaten
                        End If
                    End If

                    If j = 8 Then
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString And myCellValue.value <> "" And myCellValue.value <> " " Then
                            Var8 = myCellValue.value
                            StatVar8 = "1"
                            Var8 = myKecamatan
                        End If
                    End If

                    If j = 9 Then
                        ' Column 9 is free text. Quotes become backticks, and that replacement
                        ' runs even when the cell is blank, on whatever Var9 already holds.
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString And myCellValue.value <> "" And myCellValue.value <> " " Then
                            Var9 = myCellValue.value
                            StatVar9 = "1"
                        End If
                        If Var9 <> vbNullString Then
                            Var9 = Var9.ToString().Replace("'", "`")
                        End If
                    End If

                    If j = 10 Then
                        ' Columns 10, 11, 12 and 20 pass through CleanMe and get status "1"
                        ' whenever the cell is not DBNull, so their content is not checked.
                        If Not IsDBNull(myCellValue.value()) Then
                            Var10 = myCellValue.value
                            Var10 = CleanMe(Var10)
                            StatVar10 = "1"
                        End If
                    End If

                    If j = 11 Then
                        If Not IsDBNull(myCellValue.value()) Then
                            Var11 = myCellValue.value
                            Var11 = CleanMe(Var11)
                            StatVar11 = "1"
                        End If
                    End If

                    If j = 12 Then
                        If Not IsDBNull(myCellValue.value()) Then
                            Var12 = myCellValue.value
                            Var12 = CleanMe(Var12)
                            StatVar12 = "1"
                        End If
                    End If

                    If j = 13 Then
                        ' Columns 13 and 14 follow the column 9 pattern: status "1" only for
                        ' non-blank cells, then single quotes become backticks.
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString And myCellValue.value <> "" And myCellValue.value <> " " Then
                            Var13 = myCellValue.value
                            StatVar13 = "1"
                        End If
                        If Var13 <> vbNullString Then
                            Var13 = Var13.ToString().Replace("'", "`")
                        End If
                    End If

                    If j = 14 Then
                        If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString And myCellValue.value <> "" And myCellValue.value <> " " Then
                            Var14 = myCellValue.value
                            StatVar14 = "1"
                        End If
                        If Var14 <> vbNullString Then
                            Var14 = Var14.ToString().Replace("'", "`")
                        End If
                    End If

                    If j = 15 Then
                        If Not IsDBNull(myCellValue.value()) Then
                            ' A DBNull or empty value leaves StatVar15 as it was before this
                            ' column. A value of the wrong length fails at once: "5/1/2005" has 8
                            ' characters and is rejected, while "05/01/2005" goes on to the date
                            ' test.
                            Var15 = myCellValue.value
                            If Not Var15 = vbNullString Then
                                If Not (Var15.Length = 10) Then
                                    StatVar15 = 0
                                Else
                                    myStringNilai = Var15.Split("/")

                                    ' Dates must be exactly 10 characters in day/month/year order.
                                    ' The first two parts are swapped before IsDate, so 25/12/2005
                                    ' is tested as 12/25/2005. A 10-character value with fewer
                                    ' than two slashes is not a date.
                                    dateCheck = myStringNilai.Length > 2 AndAlso IsDate(myStringNilai(1) & "/" & myStringNilai(0) & "/" & myStringNilai(2))
                                    If Not dateCheck Then
                                        StatVar15 = 0
                                    Else
                                        StatVar15 = 1
                                    End If
                                End If
                            End If
                        End If
                    End If


                    If j = 16 Then
                        ' The status starts as invalid, so a DBNull cell rejects the row. The
                        ' value is upper-cased before the mst_jeniskelamin lookup, so lower-case
                        ' codes match upper-case keys.
                        StatVar16 = "0"
                        If Not IsDBNull(myCellValue.value()) Then
                            Var16 = myCellValue.value
                            If Not Var16 = "" Or Not Var16 = vbNullString Then
                                Var16 = Var16.ToUpper()
                            End If

                            StatVar16 = CekStatus("select jnskelamin_kd from mst_jeniskelamin where jnskelamin_kd='" & Replace(Var16, "'", "''") & "'", "jnskelamin_kd")
                        End If
                    End If

                    If j = 17 Then
                        ' The value is looked up in mst_jurusan_lulus. A DBNull cell leaves
                        ' StatVar17 untouched.
                        If Not IsDBNull(myCellValue.value()) Then
                            Var17 = myCellValue.value
                            StatVar17 = CekStatus("select jurusan_kd from mst_jurusan_lulus where jurusan_kd='" & Replace(Var17, "'", "''") & "'", "jurusan_kd")
                        End If
                    End If

                    If j = 18 Then
                        ' The range check accepts numbers from 100 to 999, and any value that
                        ' parses as a Decimal is reformatted even when out of range. For example,
                        ' 250.5 passes and becomes "250.50", while 99 fails and is still rewritten
                        ' as "99.00". If the cell is DBNull, Var18 keeps its earlier value and is
                        ' checked as it stands.
                        If Not IsDBNull(myCellValue.value()) Then
                            Var18 = myCellValue.value
                        End If
                        If Not Var18 = vbNullString Or Not Var18 = "" Then
                            If IsNumeric(Var18) Then
                                If Var18 > 999 Or Var18 < 100 Then
                                    StatVar18 = 0
                                Else
                                    StatVar18 = 1
                                End If
                            Else
                                StatVar18 = 0
                            End If
                            If Decimal.TryParse(Var18, myDecimal) Then
                                Var18 = myDecimal.ToString("###.00")
                            Else
                                StatVar18 = 0
                            End If
                        Else
                            StatVar18 = 0
                        End If
                    End If

                    If j = 19 Then
                        ' Same scheme as column 18 but for 10 to 99 with format "##.00". For
                        ' example, 75 passes as "75.00", while 7.5 fails and is stored as "7.50".
                        If Not IsDBNull(myCellValue.value()) Then
                            Var19 = myCellValue.value
                        End If
                        If Not Var19 = vbNullString Or Not Var19 = "" Then
                            If IsNumeric(Var19) Then
                                If Var19 > 99 Or Var19 < 10 Then
                                    StatVar19 = 0
                                Else
                                    StatVar19 = 1
                                End If
                            Else
                                StatVar19 = 0
                            End If
                            If Decimal.TryParse(Var19, myDecimal) Then
                                Var19 = myDecimal.ToString("##.00")
                            Else
                                StatVar19 = 0
                            End If
                        Else
                            StatVar19 = 0
                        End If
                    End If

                    If j = 20 Then
                        If Not IsDBNull(myCellValue.value()) Then
                            Var20 = myCellValue.value
                            Var20 = CleanMe(Var20)
                            StatVar20 = "1"
                        End If
                    End If

                    If j = 21 Then
                        ' The value is checked against mst_lulustujuan. Its value also drives the
                        ' checks on columns 22 to 24 below.
                        If Not IsDBNull(myCellValue.value()) Then
                            Var21 = myCellValue.value
                            StatVar21 = CekStatus("select lulustujuan_kd from mst_lulustujuan where lulustujuan_kd='" & Replace(Var21, "'", "''") & "'", "lulustujuan_kd")
                        End If
                    End If

                    ' When column 21 holds 1, 2, 3 or 4, columns 22 to 24 are first marked valid
                    ' here and then narrowed by the rules that follow. This block is evaluated on
                    ' every column pass, not just on 22 and 24.
                    If Var21 = "1" Or Var21 = "2" Or Var21 = "3" Or Var21 = "4" Then
                        StatVar22 = "1"
                        StatVar23 = "1"
                        StatVar24 = "1"

                        ' Column 22 clears Var22, Var23 and Var24, then looks the code up in
                        ' mst_pt. Only a found code (status "1") fills Var23 with the pt_desc
                        ' description through CariData.
                        If j = 22 Then
                            Var22 = ""
                            Var23 = ""
                            Var24 = ""
                            If Not IsDBNull(myCellValue.value()) Then
                                Var22 = myCellValue.value
                                StatVar22 = CekStatus("select pt_kd from mst_pt where pt_kd='" & Replace(Var22, "'", "''") & "'", "pt_kd")
                                If StatVar22 = "1" Then
                                    Var23 = CariData("select pt_desc from mst_pt where pt_kd='" & Replace(Var22, "'", "''") & "'", "pt_desc")
                                    StatVar23 = "1"
                                End If
                            End If
                        End If

                        ' Column 24 is free text. Single quotes are doubled, and an empty cell
                        ' leaves Var24 as "".
                        If j = 24 Then
                            StatVar24 = "1"
                            Var24 = ""
                            If Not IsDBNull(myCellValue.value()) And myCellValue.value <> vbNullString And myCellValue.value <> "" And myCellValue.value <> " " Then
                                Var24 = myCellValue.value
                            End If
                            If Var24 <> vbNullString Then
                                Var24 = Var24.ToString().Replace("'", "''")
                            End If
                        End If

                    End If

                    ' With column 21 in 1..4, an empty column 22 fails by itself, and an empty
                    ' code plus an empty description also fails column 23. Both are forgiven when
                    ' column 24 has text. For example, with Var21 "2", a blank column 22 and text
                    ' in column 24, the row passes.
                    If (Var21 = "1" Or Var21 = "2" Or Var21 = "3" Or Var21 = "4") And Var22 = "" Then
                        StatVar22 = "0"
                    End If

                    If (Var21 = "1" Or Var21 = "2" Or Var21 = "3" Or Var21 = "4") And Var23 = "" And Var22 = "" Then
                        StatVar23 = "0"
                    End If
                    If (Var21 = "1" Or Var21 = "2" Or Var21 = "3" Or Var21 = "4") And Var23 = "" And Var22 = "" And Var24 <> "" Then
                        StatVar22 = "1"
                        StatVar23 = "1"
                    End If

                    ' With column 21 in 1..4, column 24 must have text. For example, Var21 "2", a
                    ' valid code in column 22 and a blank column 24 leave StatVar24 "0", and the
                    ' row is rejected.
                    If (Var21 = "1" Or Var21 = "2" Or Var21 = "3" Or Var21 = "4") And Var24 = "" Then
                        StatVar24 = "0"
                    End If

                    ' A code in column 22 with no description means the mst_pt lookup did not find
                    ' it, so column 23 is marked red as well.
                    If Var23 = "" And Var22 <> "" Then
                        StatVar23 = "0"
                    End If

                    ' And binds tighter than Or. The test is therefore (all three of 22 to 24
                    ' empty) Or (column 21 not 1..4), and either case marks all three valid. For
                    ' example, with Var21 "5", whatever columns 22 to 24 hold is accepted.
                    If (Var24 = "" And Var23 = "" And Var22 = "") Or Var21 <> "1" And Var21 <> "2" And Var21 <> "3" And Var21 <> "4" Then
                        StatVar22 = "1"
                        StatVar23 = "1"
                        StatVar24 = "1"
                    End If

                    If j = 25 Then
                        ' The status starts as invalid and turns valid only for a 16-digit number,
                        ' so a DBNull or empty cell in column 25 rejects the row.
                        StatVar25 = "0"
                        If Not IsDBNull(myCellValue.value()) Then
                            Var25 = myCellValue.value
                            Var25 = CleanMe(Var25)
                        End If
                        If Var25 <> "" Then
                            ' For example, "1234567890123456" has 16 digits and passes, while a
                            ' 15-digit value fails.
                            If IsNumeric(Var25) And Var25.Length = 16 Then
                                StatVar25 = "1"
                            End If
                        End If
                    End If

                    If j = 26 Then
                        ' Starts invalid, so a DBNull cell rejects the row. Otherwise the flag is
                        ' the result of the mst_agama lookup.
                        StatVar26 = "0"
                        If Not IsDBNull(myCellValue.value()) Then
                            Var26 = myCellValue.value
                            StatVar26 = CekStatus("select agama_kd from mst_agama where agama_kd='" & Replace(Var26, "'", "''") & "'  ", "agama_kd")
                        End If
                    End If

                    If j = 27 Then
                        ' Same date rule as column 15. A blank value leaves StatVar27 as it was.
                        If Not IsDBNull(myCellValue.value()) Then
                            Var27 = myCellValue.value
                            If Not Var27 = vbNullString Then
                                If Not (Var27.Length = 10) Then
                                    StatVar27 = 0
                                Else
                                    myStringNilai = Var27.Split("/")

                                    dateCheck = myStringNilai.Length > 2 AndAlso IsDate(myStringNilai(1) & "/" & myStringNilai(0) & "/" & myStringNilai(2))
                                    If Not dateCheck Then
                                        StatVar27 = 0
                                    Else
                                        StatVar27 = 1
                                    End If
                                End If
                            End If
                        End If
                    End If

                    If j = 28 Then
                        ' Starts invalid at column 28. The length test after this block then marks
                        ' any non-empty value of exactly 20 characters as valid, and it repeats on
                        ' every later pass.
                        StatVar28 = "0"
                        If Not IsDBNull(myCellValue.value()) Then
                            Var28 = myCellValue.value
                        End If
                    End If
                    If Not Var28 = vbNullString Then
                        If Var28.Length = 20 Then
                            StatVar28 = "1"
                        Else
                            StatVar28 = "0"
                        End If
                    End If

                    If j = 29 Then
                        ' After CleanMe, only "1", "2" or "3" is accepted; anything else,
                        ' including DBNull, fails.
                        StatVar29 = "0"
                        If Not IsDBNull(myCellValue.value()) Then
                            Var29 = myCellValue.value
                            Var29 = CleanMe(Var29)
                            If Var29 = "1" Or Var29 = "2" Or Var29 = "3" Then
                                StatVar29 = "1"
                            Else
                                StatVar29 = "0"
                            End If
                        End If
                    End If

                    If j = 30 Then
                        ' Same structure as column 28, but the value must be exactly 15
                        ' characters.
                        StatVar30 = "0"
                        If Not IsDBNull(myCellValue.value()) Then
                            Var30 = myCellValue.value
                        End If
                    End If
                    If Not Var30 = vbNullString Then
                        If Var30.Length = 15 Then
                            StatVar30 = "1"
                        Else
                            StatVar30 = "0"
                        End If
                    End If

                    If j = 31 Then
                        ' Same structure again, but any value of at least 10 characters passes.
                        StatVar31 = "0"
                        If Not IsDBNull(myCellValue.value()) Then
                            Var31 = myCellValue.value
                        End If
                    End If
                    If Not Var31 = vbNullString Then
                        If Var31.Length >= 10 Then
                            StatVar31 = "1"
                        Else
                            StatVar31 = "0"
                        End If
                    End If

                    If j = 32 Then
                        ' Same date rule as column 15, except that the status starts at "0", so a
                        ' blank or DBNull cell rejects the row here.
                        StatVar32 = "0"
                        If Not IsDBNull(myCellValue.value()) Then
                            Var32 = myCellValue.value
                            If Not Var32 = vbNullString Then
                                If Not (Var32.Length = 10) Then
                                    StatVar32 = 0
                                Else
                                    myStringNilai = Var32.Split("/")

                                    dateCheck = myStringNilai.Length > 2 AndAlso IsDate(myStringNilai(1) & "/" & myStringNilai(0) & "/" & myStringNilai(2))
                                    If Not dateCheck Then
                                        StatVar32 = 0
                                    Else
                                        StatVar32 = 1
                                    End If
                                End If
                            End If
                        End If
                    End If

                    If j = 33 Then
                        ' Columns 33 to 38 accept any numeric value up to 100, with no lower
                        ' bound: "100" passes, "100.5" fails and "-5" passes. AndAlso makes sure
                        ' Convert.ToDecimal only sees values that IsNumeric accepted. A blank
                        ' value leaves the status unchanged.
                        If Not IsDBNull(myCellValue.value()) Then
                            Var33 = myCellValue.value
                        End If
                        If Not Var33 = vbNullString Then
                            If IsNumeric(Var33) AndAlso Convert.ToDecimal(Var33) <= 100 Then
                                StatVar33 = 1
                            Else
                                StatVar33 = 0
                            End If
                        End If
                    End If

                    If j = 34 Then
                        If Not IsDBNull(myCellValue.value()) Then
                            Var34 = myCellValue.value
                        End If
                        If Not Var34 = vbNullString Then
                            If IsNumeric(Var34) AndAlso Convert.ToDecimal(Var34) <= 100 Then
                                StatVar34 = 1
                            Else
                                StatVar34 = 0
                            End If
                        End If
                    End If

                    If j = 35 Then
                        If Not IsDBNull(myCellValue.value()) Then
                            Var35 = myCellValue.value
                        End If
                        If Not Var35 = vbNullString Then
                            If IsNumeric(Var35) AndAlso Convert.ToDecimal(Var35) <= 100 Then
                                StatVar35 = 1
                            Else
                                StatVar35 = 0
                            End If
                        End If
                    End If

                    If j = 36 Then
                        If Not IsDBNull(myCellValue.value()) Then
                            Var36 = myCellValue.value
                        End If
                        If Not Var36 = vbNullString Then
                            If IsNumeric(Var36) AndAlso Convert.ToDecimal(Var36) <= 100 Then
                                StatVar36 = 1
                            Else
                                StatVar36 = 0
                            End If
                        End If
                    End If

                    If j = 37 Then
                        If Not IsDBNull(myCellValue.value()) Then
                            Var37 = myCellValue.value
                        End If
                        If Not Var37 = vbNullString Then
                            If IsNumeric(Var37) AndAlso Convert.ToDecimal(Var37) <= 100 Then
                                StatVar37 = 1
                            Else
                                StatVar37 = 0
                            End If
                        End If
                    End If

                    If j = 38 Then
                        If Not IsDBNull(myCellValue.value()) Then
                            Var38 = myCellValue.value
                        End If
                        If Not Var38 = vbNullString Then
                            If IsNumeric(Var38) AndAlso Convert.ToDecimal(Var38) <= 100 Then
                                StatVar38 = 1
                            Else
                                StatVar38 = 0
                            End If
                        End If
                    End If

                Next

                ' Called once after all 38 columns of the row are read and before the row is
                ' routed or the end-of-data test is made.
                SiswareFresh()

                ' A row whose first seven values are all empty is taken as the end of the data.
                ' Processing stops there, and rows below it are never read.
                If Var1 = "" And Var2 = "" And Var3 = "" And Var4 = "" And Var5 = "" And Var6 = "" And Var7 = "" Then
                    ProgressBar1.Value = 90
                    Label3.Text = "90%"

                    ' Excel is closed and released before InsertDetail runs, so the workbook is no
                    ' longer open while the grids are stored.
                    WB.Close()
                    XL.Quit()
                    releaseObject(XL)
                    releaseObject(WB)
                    ProgressBar1.Value = 95
                    releaseObject(WS)

                    ' Runs only after the grids hold every row read so far. CreatedExcelFailed
                    ' runs only when at least one row was rejected.
                    InsertDetail()

                    If DataGridView2.RowCount > 0 Then CreatedExcelFailed()

                    SiswareFresh()

                    ProgressBar1.Value = 100
                    Label3.Text = "100%"

                    MessageBox.Show("Data selesai di Upload.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' On this path the file box is cleared and SiswareFresh runs a second time;
                    ' the end-of-loop path does neither.
                    TextBox1.Text = ""
                    Exit Sub
                End If

                ' A single "0" flag rejects the row. StatVar9 is not part of this test, so column
                ' 9 never causes a rejection.
                If StatVar1 = "0" Or StatVar2 = "0" Or StatVar3 = "0" Or StatVar4 = "0" Or StatVar5 = "0" Or StatVar6 = "0" Or StatVar7 = "0" Or StatVar8 = "0" Or StatVar10 = "0" Or StatVar11 = "0" Or StatVar12 = "0" Or StatVar13 = "0" Or StatVar14 = "0" Or StatVar15 = "0" Or StatVar16 = "0" Or StatVar17 = "0" Or StatVar18 = "0" Or StatVar19 = "0" Or StatVar20 = "0" Or StatVar21 = "0" Or StatVar22 = "0" Or StatVar23 = "0" Or StatVar24 = "0" Or StatVar25 = "0" Or StatVar26 = "0" Or StatVar27 = "0" Or StatVar28 = "0" Or StatVar29 = "0" Or StatVar30 = "0" Or StatVar31 = "0" Or StatVar32 = "0" Or StatVar33 = "0" Or StatVar34 = "0" Or StatVar35 = "0" Or StatVar36 = "0" Or StatVar37 = "0" Or StatVar38 = "0" Then
                    ' The rejected row is added with all 38 values, so each status number n
                    ' matches grid column n - 1 for the colouring below.
                    DataGridView2.Rows.Add(Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8, Var9, Var10, Var11, Var12, Var13, Var14, Var15, Var16, Var17, Var18, Var19, Var20, Var21, Var22, Var23, Var24, Var25, Var26, Var27, Var28, Var29, Var30, Var31, Var32, Var33, Var34, Var35, Var36, Var37, Var38)

                    If StatVar1 = "0" Then
                        ' numOfRow is the index of the row just added. It is correct because
                        ' DataGridView2 started empty and every rejected row is appended in order.
                        DataGridView2(0, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar2 = "0" Then
                        DataGridView2(1, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar3 = "0" Then
                        DataGridView2(2, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar4 = "0" Then
                        DataGridView2(3, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar5 = "0" Then
                        DataGridView2(4, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar6 = "0" Then
                        DataGridView2(5, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar7 = "0" Then
                        DataGridView2(6, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar8 = "0" Then
                        DataGridView2(7, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar10 = "0" Then
                        DataGridView2(9, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar11 = "0" Then
                        DataGridView2(10, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar12 = "0" Then
                        DataGridView2(11, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar13 = "0" Then
                        DataGridView2(12, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar14 = "0" Then
                        DataGridView2(13, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar15 = "0" Then
                        DataGridView2(14, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar16 = "0" Then
                        DataGridView2(15, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar17 = "0" Then
                        DataGridView2(16, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar18 = "0" Then
                        DataGridView2(17, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar19 = "0" Then
                        DataGridView2(18, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar20 = "0" Then
                        DataGridView2(19, numOfRow).Style.BackColor = Color.Red
                    End If


                    If StatVar21 = "0" Then
                        DataGridView2(20, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar22 = "0" Then
                        DataGridView2(21, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar23 = "0" Then
                        DataGridView2(22, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar24 = "0" Then
                        DataGridView2(23, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar25 = "0" Then
                        DataGridView2(24, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar26 = "0" Then
                        DataGridView2(25, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar27 = "0" Then
                        DataGridView2(26, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar28 = "0" Then
                        DataGridView2(27, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar29 = "0" Then
                        DataGridView2(28, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar30 = "0" Then
                        DataGridView2(29, numOfRow).Style.BackColor = Color.Red
                    End If


                    If StatVar31 = "0" Then
                        DataGridView2(30, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar32 = "0" Then
                        DataGridView2(31, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar33 = "0" Then
                        DataGridView2(32, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar34 = "0" Then
                        DataGridView2(33, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar35 = "0" Then
                        DataGridView2(34, numOfRow).Style.BackColor = Color.Red
                    End If

                    If StatVar36 = "0" Then
                        DataGridView2(35, numOfRow).Style.BackColor = Color.Red
                    End If


                    If StatVar37 = "0" Then
                        DataGridView2(36, numOfRow).Style.BackColor = Color.Red
                    End If


                    If StatVar38 = "0" Then
                        DataGridView2(37, numOfRow).Style.BackColor = Color.Red
                    End If

                    ' Advanced only for rejected rows, keeping it equal to DataGridView2's count
                    ' of added rows.
                    numOfRow = numOfRow + 1
                Else
                    ' Every status passed, so the full row goes to the accepted grid.
                    DataGridView1.Rows.Add(Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8, Var9, Var10, Var11, Var12, Var13, Var14, Var15, Var16, Var17, Var18, Var19, Var20, Var21, Var22, Var23, Var24, Var25, Var26, Var27, Var28, Var29, Var30, Var31, Var32, Var33, Var34, Var35, Var36, Var37, Var38)
                End If


                ' Called again once the row is routed, before the next row is read.
                SetNilaiku()
                ' The label shows the share of used-range rows reached. For example, row 50 of 200
                ' gives 0.25, which is formatted as a percentage.
                Label3.Text = (CDbl(i) / CDbl(rowSum)).ToString("p")
                If ProgressBar1.Value = 90 Then
                    ProgressBar1.Value = 90
                Else
                    ProgressBar1.Value = i
                End If

            Next

            ' Reached when the used range ends without an all-empty row. Excel is shut down and
            ' the grids are handed on, as on the early exit.
            ProgressBar1.Value = 90
            Label3.Text = "90%"
            WB.Close()
            XL.Quit()
            releaseObject(XL)
            releaseObject(WB)
            releaseObject(WS)

            InsertDetail()

            ' Only rejected rows trigger CreatedExcelFailed. Accepted rows go only through
            ' InsertDetail.
            If DataGridView2.RowCount > 0 Then CreatedExcelFailed()

            ProgressBar1.Value = 100
            Label3.Text = "100%"

            MessageBox.Show("Data selesai di Upload.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch myException As Exception
            ' Any failure, whether opening the workbook, a COM call or a grid update, ends the
            ' import with the exception text in a message box.
            MessageBox.Show("Kesalahan : " & myException.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
