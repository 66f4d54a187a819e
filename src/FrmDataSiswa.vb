Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class FrmDataSiswa
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The bar runs on a 0–100 scale. During the row loop its value follows the sheet row
        ' number, not a true percentage of the rows read.
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        Label3.Text = "0.00%"
        Label8.Text = " "
        ' o only receives the Integer.TryParse output for column 76. rowcount is not initialised,
        ' so it starts at 0 and is used as the index of the next row added to DataGridView2.
        Dim i, o, lenData As Integer
        Dim Found As Boolean
        Dim colcount As Integer
        Dim SheetName As String
        Dim rng As Excel.Range
        Dim rowcount As Integer
        Dim mystringNilaiprint As String = ""
        Dim rowStat As Integer
        ' This is set before the workbook opens, so the bar moves while Excel starts. The first
        ' data row then sets it back to 5, because the loop writes the row number into it.
        ProgressBar1.Value = 10
        Found = True
        ' Only a sheet with exactly this name is read. The check below stops the import when no
        ' sheet in the workbook matches it.
        SheetName = "Siswa MA"

        ' Both grids are emptied so each run shows only this file's rows. rowcount depends on
        ' DataGridView2 starting empty, because it is used as the index of each failed row added
        ' to it.
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()

        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()

        ' Each click starts a new Excel process and opens it on the path typed in TextBox1. That
        ' process has to be closed and released on every way out of this method, and the
        ' xlReleased flag below coordinates this.
        Dim xlApp As New Excel.Application
        Dim xlBook As Excel.Workbook = xlApp.Workbooks.Open(TextBox1.Text)
        ' Set to True just before each normal shutdown of Excel. If a later step such as
        ' releaseObject, InsertDetail, CreatedExcelFailed or the message box throws, the Catch
        ' block then does not close or quit the instance a second time.
        Dim xlReleased As Boolean = False
        Try

        ' Found is recomputed by scanning every sheet in the workbook. It ends True when at least
        ' one sheet name equals SheetName.
        Found = False
        For Each xlSheet In xlBook.Sheets
            If xlSheet.Name = SheetName Then
                Found = True
            End If
        Next
        ' Missing sheet: the user sees an error naming the expected sheet, and the workbook is
        ' closed without saving. Excel is then quit and released before leaving. Both grids stay
        ' empty because they were cleared above.
        If Not Found Then
            MessageBox.Show("Pastikan file yang diupload benar (nama worksheet sudah sesuai, 'Siswa MA'.).", "Kesalahan nama worksheet", MessageBoxButtons.OK, MessageBoxIcon.Error)
            xlBook.Close(False)
            xlApp.Quit()
            ' The flag is set before the release calls, so an exception from releaseObject is not
            ' followed by a second Close and Quit in the Catch block.
            xlReleased = True
            releaseObject(xlApp)
            releaseObject(xlBook)
            Exit Sub
        End If

        ' Indexing Worksheets by name is safe to reach here because the scan above has just
        ' confirmed that the name exists.
        Dim workSheet2 As Excel.Worksheet = xlBook.Worksheets(SheetName)
        Dim xlWorkSheet2 As Object
        ' UsedRange need not start at A1. Every Cells(row, column) call below is relative to its
        ' top-left cell, so row 5 and column 1 mean sheet row 5 and column A only when the used
        ' range begins at A1.
        rng = workSheet2.UsedRange
        colcount = rng.Columns.Count
        lenData = rng.Rows.Count
        Dim lastRowV100 As Integer = rng.Rows.Count - 4
        colcount = rng.Columns.Count
        ' The first four rows of the used range are skipped as headers. If the used range has
        ' fewer than five rows, the loop body never runs, and control goes straight to the
        ' shutdown, InsertDetail and message steps after the loop.
        For rowStat = 5 To rng.Rows.Count
            ' Called once per row, before any column is read. The Var and StatVar values it leaves
            ' are what a field keeps when its branch assigns nothing. That happens when a cell is
            ' empty, or when the used range has fewer columns than the field's number.
            SetNilaiku()
            ' Column i selects one of the If i = n branches, so field n is expected in column n of
            ' the used range, and columns beyond 88 match no branch. Several blocks that compare
            ' two fields sit outside any If i = n test and run on every column, so their final
            ' result comes from the last column of the row.
            For i = 1 To colcount
                ' xlWorkSheet2 is declared As Object, so the .value reads below are resolved at
                ' run time through late binding on the Excel Range.
                xlWorkSheet2 = rng.Cells(rowStat, i)
                If i = 1 Then
                    ' And does not short-circuit, so every comparison in this condition is
                    ' evaluated even after one is False. Not applies to the whole IsDBNull(...) =
                    ' True comparison.
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing Then
                        ' For a filled cell, the numeric, non-zero test sets StatVar1 first. Var1
                        ' is then replaced by myID and StatVar1 by "1", so the value stored and
                        ' shown for this field is myID rather than the cell text. An empty cell
                        ' leaves both as SetNilaiku left them.
                        Var1 = xlWorkSheet2.value
                        If IsNumeric(Var1) = True And Not Var1 = "0" Then
                            StatVar1 = "1"
                        Else
                            StatVar1 = "0"
                        End If
                        Var1 = myID
                        StatVar1 = "1"
                    End If
                End If
                If i = 2 Then
                    ' StatVar2 starts at "1" for every row, so an empty cell passes. A numeric
                    ' non-zero value gives "2", which still passes because the failure test only
                    ' looks for "0"; text or "0" gives "0". In either case Var2 is then replaced
                    ' by myNPSN.
                    StatVar2 = "1"
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing Then
                        Var2 = xlWorkSheet2.value
                        If IsNumeric(Var2) = True And Not Var2 = "0" Then
                            StatVar2 = "2"
                        Else
                            StatVar2 = "0"
                        End If
                        Var2 = myNPSN
                    End If
                End If
                If i = 3 Then
                    ' A cell counts as filled only when it is not DBNull, not Nothing, not the
                    ' empty string and not a single space. Var3 then becomes myNama, while an
                    ' empty cell leaves StatVar3 as SetNilaiku left it.
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var3 = xlWorkSheet2.value
                        StatVar3 = "1"
                        Var3 = myNama
                    End If

                End If
                If i = 4 Then
                    ' Only DBNull is excluded here. An empty Excel cell comes back as Nothing
                    ' rather than DBNull, so it still reaches the lookup.
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var4 = xlWorkSheet2.value
                        ' CekStatus receives a SELECT on mst_madrasah and the column to read, and
                        ' its return value becomes StatVar4. Single quotes in Var4 are doubled
                        ' first so they stay inside the SQL string literal; for example, ab'c
                        ' becomes ab''c.
                        StatVar4 = CekStatus("select madrasah_kd from mst_madrasah where madrasah_kd='" & Replace(Var4, "'", "''") & "'", "madrasah_kd")
                    End If
                End If
                If i = 5 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var5 = xlWorkSheet2.value
                        StatVar5 = "1"
                        If Not Var5 = Nothing Then
                            ' Quotes are turned into backticks, but Var5 is then replaced by
                            ' myAlamat, so only StatVar5 reflects what the cell held.
                            Var5 = Var5.ToString.Replace("'", "`")
                        End If
                        StatVar5 = "1"
                        Var5 = myAlamat
                    End If

                End If
                If i = 6 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var6 = xlWorkSheet2.value
                        StatVar6 = "1"
                        Var6 = myProvinsi
                    End If
                End If
                ' Columns 6, 7 and 8 use the same filled test as column 3. A filled cell passes
                ' and its value is replaced by myProvinsi, myKabupaten and myKecamatan
                ' respectively.
                If i = 7 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var7 = xlWorkSheet2.value
                        StatVar7 = "1"
                        Var7 = myKabupaten
                    End If
                End If
                If i = 8 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var8 = xlWorkSheet2.value
                        StatVar8 = "1"
                        Var8 = myKecamatan
                    End If
                End If
                ' Column 9 keeps the cell text, with single quotes changed to backticks. StatVar9
                ' is not part of the failure test further down and grid column 8 is never painted,
                ' so this field never sends a row to DataGridView2.
                If i = 9 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var9 = xlWorkSheet2.value
                        StatVar9 = "1"
                    End If
                    ' This runs even when the cell was empty, so it also rewrites whatever Var9
                    ' value SetNilaiku left.
                    If Not Var9 = Nothing Then
                        Var9 = Var9.ToString.Replace("'", "`")
                    End If
                End If
                ' Columns 10 to 13 pass whenever the cell is not DBNull, including an empty cell
                ' that arrives as Nothing. The value is kept after CleanMe and no lookup is made.
                If i = 10 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var10 = xlWorkSheet2.value
                        Var10 = CleanMe(Var10)
                        StatVar10 = "1"
                    End If
                End If
                If i = 11 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var11 = xlWorkSheet2.value
                        Var11 = CleanMe(Var11)
                        StatVar11 = "1"
                    End If
                End If
                If i = 12 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var12 = xlWorkSheet2.value
                        Var12 = CleanMe(Var12)
                        StatVar12 = "1"
                    End If
                End If
                If i = 13 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var13 = xlWorkSheet2.value
                        Var13 = CleanMe(Var13)
                        StatVar13 = "1"
                    End If
                End If
                If i = 14 Then
                    ' Column 14 must be filled, and single quotes in it become backticks. Column
                    ' 15 below follows the same rule.
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var14 = xlWorkSheet2.value
                        StatVar14 = "1"
                        If Not Var14 = Nothing Then
                            Var14 = Var14.ToString.Replace("'", "`")
                        End If

                    End If
                End If
                If i = 15 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var15 = xlWorkSheet2.value
                        StatVar15 = "1"
                        If Not Var15 = Nothing Then
                            Var15 = Var15.ToString.Replace("'", "`")
                        End If
                    End If
                End If
                ' Column 16 passes only as a 10-character string with three slash-separated parts
                ' that IsDate accepts once the first two parts are swapped, so a dd/mm/yyyy value
                ' is tested as mm/dd/yyyy. A 9-character value, such as one with a single-digit
                ' day, fails without being parsed. Fewer than three parts also fails.
                If i = 16 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var16 = xlWorkSheet2.value
                        ' A value equal to Nothing skips the check, and StatVar16 keeps its
                        ' SetNilaiku value.
                        If Not Var16 = Nothing Then
                            If Not Var16.Length = 10 Then
                                StatVar16 = 0
                            Else
                                myStringNilai = Var16.Split("/")
                                dateCheck = False

                                If myStringNilai.Length > 2 Then
                                    dateCheck = IsDate(myStringNilai(1) & "/" & myStringNilai(0) & "/" & myStringNilai(2))
                                End If
                                If dateCheck = False Then
                                    StatVar16 = 0
                                Else
                                    StatVar16 = 1
                                End If
                            End If
                        End If
                    End If
                End If
                If i = 17 Then
                    ' Column 17 starts as failed. A present value is upper-cased before the
                    ' mst_jeniskelamin lookup, so a lower-case entry is looked up in its
                    ' upper-case form.
                    StatVar17 = "0"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var17 = xlWorkSheet2.value
                        If Not Var17 = "" Or Not Var17 = Nothing Then
                            Var17 = Var17.ToUpper
                        End If
                        StatVar17 = CekStatus("select jnskelamin_kd from mst_jeniskelamin where jnskelamin_kd='" & Var17 & "'", "jnskelamin_kd")
                    End If

                End If
                ' Columns 18 and 19 are checked by lookups in mst_kelas and mst_jurusan after
                ' CleanMe. Var19 is read again by the column 31 branch, which works because
                ' columns are visited in ascending order within a row.
                If i = 18 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var18 = xlWorkSheet2.value
                        Var18 = CleanMe(Var18)
                        StatVar18 = CekStatus("select kelas_kd from mst_kelas where kelas_kd='" & Var18 & "'", "kelas_kd")
                    End If
                End If
                If i = 19 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var19 = xlWorkSheet2.value
                        Var19 = CleanMe(Var19)
                        StatVar19 = CekStatus("select jurusan_kd from mst_jurusan where jurusan_kd='" & Var19 & "'", "jurusan_kd")
                    End If
                End If
                If i = 20 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var20 = xlWorkSheet2.value
                        Var20 = CleanMe(Var20)
                        StatVar20 = "1"
                    End If

                End If
                If i = 21 Then
                    ' Column 21 starts as failed and passes whenever the cell is not DBNull.
                    StatVar21 = "0"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var21 = xlWorkSheet2.value
                        Var21 = CleanMe(Var21)
                        StatVar21 = "1"
                    End If

                End If
                If i = 22 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var22 = xlWorkSheet2.value
                        Var22 = CleanMe(Var22)
                        StatVar22 = "1"
                    End If
                End If
                If i = 23 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var23 = xlWorkSheet2.value
                        Var23 = CleanMe(Var23)
                        ' Var23 is kept for the column 24 branch of the same row, which runs after
                        ' this one.
                        StatVar23 = CekStatus("select status_kd from mst_status where status_kd='" & Var23 & "'", "status_kd")
                        mystringNilaiprint = Var23
                    End If
                End If
                If i = 24 Then
                    ' Column 24 is optional. StatVar24 starts at "1", and only a present,
                    ' non-empty code is checked against mst_asal_sekolah.
                    StatVar24 = "1"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var24 = xlWorkSheet2.value
                        If Not Var24 = Nothing Or Not Var24 = "" Then
                            StatVar24 = CekStatus("select asal_kd from mst_asal_sekolah where asal_kd='" & Var24 & "'", "asal_kd")
                        End If

                    End If
                    If (Var23 = "3" Or Var23 = "5") And (Not Var24 = Nothing Or Not Var24 = "") And StatVar24 = "1" Then
                        StatVar24 = "1"

                    End If
                End If
                If i = 25 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var25 = xlWorkSheet2.value
                        StatVar25 = "1"
                        Var25 = CleanMe(Var25)
                    End If
                End If
                If i = 26 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var26 = xlWorkSheet2.value
                        StatVar26 = "1"
                        Var26 = CleanMe(Var26)
                    End If
                End If
                If i = 27 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var27 = xlWorkSheet2.value
                        StatVar27 = "1"
                        Var27 = CleanMe(Var27)
                    End If
                End If
                If i = 28 Then
                    ' Column 28 is required. It starts as failed and a present code is looked up
                    ' in mst_jenis_sekolah; an empty value forces "0" again even if the lookup
                    ' accepted it.
                    StatVar28 = "0"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var28 = xlWorkSheet2.value
                        StatVar28 = CekStatus("select jenis_sekolah_kd from mst_jenis_sekolah where jenis_sekolah_kd='" & Var28 & "'", "jenis_sekolah_kd")
                    End If
                    If Var28 = Nothing Or Var28 = "" Then
                        StatVar28 = "0"
                    End If
                End If
                ' Column 29 passes only as "1" or "2" after CleanMe. Any other text, or an empty
                ' value, ends as "0".
                If i = 29 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var29 = xlWorkSheet2.value
                        StatVar29 = "1"
                        Var29 = CleanMe(Var29)
                    End If
                    If Var29 = "1" Or Var29 = "2" Then
                        StatVar29 = "1"
                    Else
                        StatVar29 = "0"
                    End If

                    If Var29 = Nothing Or Var29 = "" Then
                        StatVar29 = "0"
                    End If

                End If
                ' Column 30 is required: a filled cell passes with its quotes turned into
                ' backticks, and an empty value fails.
                If i = 30 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var30 = xlWorkSheet2.value
                        StatVar30 = "1"
                        If Not Var30 = Nothing Then
                            Var30 = Var30.ToString.Replace("'", "`")
                        End If
                    End If
                    If Var30 = Nothing Or Var30 = "" Then
                        StatVar30 = "0"
                    End If
                End If
                ' Column 31 starts as passed. When Var19 from this row's column 19 is "12", it
                ' must be exactly 20 characters long, so a 19-character value fails. For any other
                ' Var19, its length is not checked.
                If i = 31 Then
                    StatVar31 = "1"
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var31 = xlWorkSheet2.value
                        StatVar31 = "1"
                        If Not Var31 = Nothing Then
                            Var31 = Var31.ToString.Replace("'", "`")
                        End If
                    End If
                    If Not Var31.Length = 20 And Var19 = "12" Then
                        StatVar31 = "0"
                    End If
                    If Var31.Length = 20 And Var19 = "12" Then
                        StatVar31 = "1"
                    End If
                End If
                If i = 32 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var32 = xlWorkSheet2.value
                        StatVar32 = "1"
                        If Not Var32 = Nothing Then
                            Var32 = Var32.ToString.Replace("'", "`")
                        End If
                    End If
                End If
                ' Columns 33 to 35 form a chain over mst_provinsi. Column 33 is checked on its
                ' own; column 34 is checked only if column 33 passed, and column 35 only if both
                ' passed. A failure higher in the chain marks every later column as failed without
                ' querying.
                If i = 33 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var33 = xlWorkSheet2.value
                        StatVar33 = CekStatus("select distinct propinsi from mst_provinsi where propinsi='" & Var33 & "'", "propinsi")
                    End If
                End If
                If i = 34 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var34 = xlWorkSheet2.value
                        If StatVar33 = "1" Then
                            mystrSQL = "select distinct kabupaten  from mst_provinsi where propinsi='" & Var33 & "' and kabupaten='" & Var34 & "'"
                            StatVar34 = CekStatus(mystrSQL, "kabupaten")
                        Else
                            StatVar34 = "0"
                        End If
                    End If
                End If
                If i = 35 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var35 = xlWorkSheet2.value
                        If StatVar33 = "1" And StatVar34 = "1" Then
                            StatVar35 = CekStatus("select distinct kecamatan  from mst_provinsi where propinsi='" & Var33 & "' and kabupaten='" & Var34 & "' " & " and kecamatan='" & Var35 & "' " & " ", "kecamatan")
                        Else
                            StatVar35 = "0"
                        End If
                    End If
                End If
                ' Column 36 passes only when filled. The quote replacement below runs even for an
                ' empty cell.
                If i = 36 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var36 = xlWorkSheet2.value
                        StatVar36 = "1"
                    End If
                    If Not Var36 = Nothing Then
                        Var36 = Var36.ToString.Replace("'", "`")
                    End If
                End If
                If i = 37 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var37 = xlWorkSheet2.value
                        Var37 = CleanMe(Var37)
                        StatVar37 = "1"
                    End If
                End If
                ' Columns 38 to 48 are code lookups made after CleanMe. Columns 40 to 48 all check
                ' against the same mst_jawaban table.
                If i = 38 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var38 = xlWorkSheet2.value
                        Var38 = CleanMe(Var38)
                        StatVar38 = CekStatus("select jarak_kd from mst_jarak where jarak_kd='" & Var38 & "'", "jarak_kd")
                    End If
                End If
                If i = 39 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var39 = xlWorkSheet2.value
                        Var39 = CleanMe(Var39)
                        StatVar39 = CekStatus("select transportasi_kd from mst_transportasi where transportasi_kd='" & Var39 & "'", "transportasi_kd")
                    End If
                End If
                If i = 40 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var40 = xlWorkSheet2.value
                        Var40 = CleanMe(Var40)
                        StatVar40 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var40 & "'", "jawab_kd")
                    End If
                End If
                If i = 41 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var41 = xlWorkSheet2.value
                        Var41 = CleanMe(Var41)
                        StatVar41 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var41 & "'", "jawab_kd")
                    End If
                End If
                If i = 42 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var42 = xlWorkSheet2.value
                        Var42 = CleanMe(Var42)
                        StatVar42 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var42 & "'", "jawab_kd")
                    End If
                End If
                If i = 43 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var43 = xlWorkSheet2.value
                        Var43 = CleanMe(Var43)
                        StatVar43 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var43 & "'", "jawab_kd")
                    End If
                End If
                If i = 44 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var44 = xlWorkSheet2.value
                        Var44 = CleanMe(Var44)
                        StatVar44 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var44 & "'", "jawab_kd")
                    End If
                End If
                If i = 45 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var45 = xlWorkSheet2.value
                        Var45 = CleanMe(Var45)
                        StatVar45 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var45 & "'", "jawab_kd")
                    End If
                End If
                If i = 46 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var46 = xlWorkSheet2.value
                        Var46 = CleanMe(Var46)
                        StatVar46 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var46 & "'", "jawab_kd")
                    End If
                End If
                If i = 47 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var47 = xlWorkSheet2.value
                        Var47 = CleanMe(Var47)
                        StatVar47 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var47 & "'", "jawab_kd")
                    End If
                End If
                If i = 48 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var48 = xlWorkSheet2.value
                        Var48 = CleanMe(Var48)
                        StatVar48 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var48 & "'", "jawab_kd")
                    End If
                End If
                ' Column 49 always passes, whether or not the cell has a value.
                If i = 49 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var49 = xlWorkSheet2.value
                    End If
                    StatVar49 = "1"
                End If
                ' Column 50 passes when the cell is not DBNull; otherwise StatVar50 keeps its
                ' SetNilaiku value.
                If i = 50 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var50 = xlWorkSheet2.value
                        StatVar50 = "1"
                    End If

                End If
                ' Column 51 always passes; its value is only run through CleanMe.
                If i = 51 Then
                    StatVar51 = "1"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var51 = xlWorkSheet2.value
                        Var51 = CleanMe(Var51)
                    End If
                End If
                ' Columns 52 and 53 are lookups in mst_pendidikan and mst_pekerjaan. Columns 56
                ' and 57, and 84 and 85, check against the same tables.
                If i = 52 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var52 = xlWorkSheet2.value
                        Var52 = CleanMe(Var52)
                        StatVar52 = CekStatus("select pendidikan_kd from mst_pendidikan where pendidikan_kd='" & Var52 & "'", "pendidikan_kd")
                    End If
                End If
                If i = 53 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var53 = xlWorkSheet2.value
                        Var53 = CleanMe(Var53)
                        StatVar53 = CekStatus("select pekerjaan_kd from mst_pekerjaan where pekerjaan_kd='" & Var53 & "'", "pekerjaan_kd")
                    End If
                End If
                ' Column 54 is required. The final If replaces the earlier assignment, so only a
                ' non-empty Var54 passes.
                If i = 54 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var54 = xlWorkSheet2.value
                        StatVar54 = "1"
                    End If
                    If Var54 = "" Or Var54 = Nothing Then
                        StatVar54 = "0"
                    Else
                        StatVar54 = "1"
                    End If
                End If
                ' Column 55 always passes.
                If i = 55 Then
                    StatVar55 = "1"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var55 = xlWorkSheet2.value
                        Var55 = CleanMe(Var55)
                    End If
                End If
                ' Unlike column 52, the column 56 value is looked up without CleanMe.
                If i = 56 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var56 = xlWorkSheet2.value
                        StatVar56 = CekStatus("select pendidikan_kd from mst_pendidikan where pendidikan_kd='" & Var56 & "'", "pendidikan_kd")
                    End If
                End If
                If i = 57 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var57 = xlWorkSheet2.value
                        Var57 = CleanMe(Var57)
                        StatVar57 = CekStatus("select pekerjaan_kd from mst_pekerjaan where pekerjaan_kd='" & Var57 & "'", "pekerjaan_kd")
                    End If
                End If

                ' Column 58 is looked up in mst_penghasilan, the same table column 86 uses.
                If i = 58 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var58 = xlWorkSheet2.value
                        Var58 = CleanMe(Var58)
                        StatVar58 = CekStatus("select penghasilan_kd from mst_penghasilan where penghasilan_kd='" & Var58 & "'", "penghasilan_kd")
                    End If
                End If
                ' Columns 59, 60 and 61 always pass, whatever the cell holds.
                If i = 59 Then
                    StatVar59 = 1
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var59 = xlWorkSheet2.value
                    End If
                End If
                If i = 60 Then
                    StatVar60 = 1
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var60 = xlWorkSheet2.value
                    End If
                End If
                If i = 61 Then
                    StatVar61 = 1
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var61 = xlWorkSheet2.value
                    End If
                End If
                ' Column 62 is read with no DBNull check. Its final status is decided by the test
                ' after column 64, not by this lookup.
                If i = 62 Then
                    Var62 = xlWorkSheet2.value
                    If Not Var62 = "" Or Not Var62 = Nothing Then
                        StatVar62 = CekStatus("select jawab_kd from mst_jawaban where jawab_kd='" & Var62 & "'", "jawab_kd")
                    End If
                End If
                ' Column 63 is looked up in mst_alasan whenever it is non-empty. The blocks after
                ' column 64 can then replace that result.
                If i = 63 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var63 = xlWorkSheet2.value
                        Var63 = CleanMe(Var63)
                    End If

                    If Not Var63 = "" Or Not Var63 = Nothing Then
                        StatVar63 = CekStatus("select alasan_kd from mst_alasan where alasan_kd='" & Var63 & "'", "alasan_kd")
                    End If

                End If
                ' Column 64: after CleanMe, an empty value passes and a non-empty one must be
                ' exactly 4 characters. For example, "1234" passes and "123" fails.
                If i = 64 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var64 = xlWorkSheet2.value
                        Var64 = CleanMe(Var64)
                        StatVar64 = "1"
                        If Not Var64 = "" And Not Var64.Length = 4 Then
                            StatVar64 = "0"
                        End If
                        If Var64 = "" Or Var64 = Nothing Then
                            StatVar64 = "1"
                        End If
                    End If
                End If
                ' These run on every column, not only after column 64, so the last column decides.
                ' With Var62 = "0", empty columns 63 and 64 are accepted; with Var62 = "1", both
                ' must be filled. With Var62 = "1", a filled column ends as "1", replacing the
                ' lookup or length result from its own branch.
                If Var62 = "0" And Var63 = "" Then
                    StatVar63 = "1"
                End If
                If Var62 = "0" And Var64 = "" Then
                    StatVar64 = "1"
                End If


                If Var62 = "1" And Var63 = "" Then
                    StatVar63 = "0"
                End If
                If Var62 = "1" And Var64 = "" Then
                    StatVar64 = "0"
                End If

                If Var62 = "1" And Not Var63 = "" Then
                    StatVar63 = "1"
                End If
                If Var62 = "1" And Not Var64 = "" Then
                    StatVar64 = "1"
                End If

                ' This also runs on every column, so column 62 finally passes only as "0" or "1",
                ' whatever the mst_jawaban lookup returned. Before column 62 is reached it works
                ' on the SetNilaiku value, but later columns overwrite that result.
                If Var62 = "1" Or Var62 = "0" Then
                    StatVar62 = "1"
                Else
                    StatVar62 = "0"
                End If
                ' Column 65 is read without a DBNull check. It starts as passed, and a non-empty
                ' code is looked up in mst_bidangprestasi.
                If i = 65 Then
                    StatVar65 = "1"
                    Var65 = xlWorkSheet2.value
                    If Not Var65 = "" Or Not Var65 = Nothing Then
                        StatVar65 = CekStatus("select bidang_kd from mst_bidangprestasi where bidang_kd='" & Var65 & "'", "bidang_kd")
                    End If
                End If
                ' Columns 66 and 67 pass when not DBNull. Their final status is set by the two
                ' blocks after column 68.
                If i = 66 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var66 = xlWorkSheet2.value
                        Var66 = CleanMe(Var66)
                        StatVar66 = "1"
                    End If
                End If
                If i = 67 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var67 = xlWorkSheet2.value
                        Var67 = CleanMe(Var67)
                        StatVar67 = "1"
                    End If
                End If
                ' Column 68 uses the same empty-or-4-characters rule as column 64.
                If i = 68 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var68 = xlWorkSheet2.value
                        Var68 = CleanMe(Var68)
                        StatVar68 = "1"
                        If Not Var68 = "" And Not Var68.Length = 4 Then
                            StatVar68 = "0"
                        End If
                        If Var68 = "" Or Var68 = Nothing Then
                            StatVar68 = "1"
                        End If

                    End If
                End If
                ' This runs on every column: a filled column 65 makes columns 66, 67 and 68
                ' required. It only sets failures, so a length failure on column 68 survives it.
                If Not Var65 = "" Then
                    If Var66 = "" Or Var66 = Nothing Then
                        StatVar66 = "0"
                    End If
                    If Var67 = "" Or Var67 = Nothing Then
                        StatVar67 = "0"
                    End If
                    If Var68 = "" Or Var68 = Nothing Then
                        StatVar68 = "0"
                    End If
                End If

                ' With column 65 empty, columns 66 to 68 must all be empty. Each one passes when
                ' empty and fails when filled, replacing whatever its own branch set.
                If Var65 = "" Then
                    If Var66 = "" Or Var66 = Nothing Then
                        StatVar66 = "1"
                    Else
                        StatVar66 = "0"
                    End If
                    If Var67 = "" Or Var67 = Nothing Then
                        StatVar67 = "1"
                    Else
                        StatVar67 = "0"
                    End If

                    If Var68 = "" Or Var68 = Nothing Then
                        StatVar68 = "1"
                    Else
                        StatVar68 = "0"
                    End If

                End If

                ' Column 69 passes only as "0" or "1" after CleanMe. Its value decides whether
                ' columns 70 to 73 must be empty ("0") or filled ("1").
                If i = 69 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var69 = xlWorkSheet2.value
                        Var69 = CleanMe(Var69)
                        StatVar69 = "1"
                        If Var69 = "0" Or Var69 = "1" Then
                            StatVar69 = "1"
                        Else
                            StatVar69 = "0"
                        End If
                    End If

                End If
                ' Column 70 is read without a DBNull check and is looked up in mst_sumberbeasiswa
                ' when non-empty.
                If i = 70 Then
                    Var70 = xlWorkSheet2.value
                    If Not Var70 = "" Or Not Var70 = Nothing Then
                        StatVar70 = CekStatus("select sumberbea_kd from mst_sumberbeasiswa where sumberbea_kd='" & Var70 & "'", "sumberbea_kd")
                    End If
                End If
                ' This runs on every column. With Var69 = "0", column 70 must be empty; with Var69
                ' = "1" it must be filled, and a filled value passes whatever the lookup said. Any
                ' other Var69 leaves the lookup result in place.
                If Var69 = "0" And Not Var70 = "" Then
                    StatVar70 = "0"
                End If

                If Var69 = "0" And (Var70 = "" Or Var70 = Nothing) Then
                    StatVar70 = "1"
                End If

                If Var69 = "1" And Not Var70 = "" Then
                    StatVar70 = "1"
                End If

                If Var69 = "1" And (Var70 = "" Or Var70 = Nothing) Then
                    StatVar70 = "0"
                End If

                ' Column 71 must be "1", "2" or "3". The Var69 rules below sit inside this branch,
                ' so they are applied once, when column 71 is read.
                If i = 71 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var71 = xlWorkSheet2.value
                        Var71 = CleanMe(Var71)
                        StatVar71 = "1"

                        If Var71 = "1" Or Var71 = "2" Or Var71 = "3" Then
                            StatVar71 = "1"
                        Else
                            StatVar71 = "0"
                        End If

                    End If

                    ' Trace: with Var69 = "0" and Var71 = "2", the range test gives "1", this line
                    ' gives "0", and the tests that follow leave it at "0".
                    If Var69 = "0" And Not Var71 = "" Then
                        StatVar71 = "0"
                    End If

                    If Var69 = "0" And (Var71 = "" Or Var71 = Nothing) Then
                        StatVar71 = "1"
                    End If


                    If Var69 = "1" And (Var71 = "" Or Var71 = Nothing) Then
                        StatVar71 = "0"
                    End If

                    ' An empty column 69 is treated like "0" here, so an empty column 71 passes.
                    If (Var69 = "0" Or Var69 = "" Or Var69 = Nothing) And (Var71 = "" Or Var71 = Nothing) Then
                        StatVar71 = "1"
                    End If

                End If

                ' Column 72 must be numeric when present. The Var69 rules follow, with an empty
                ' Var69 treated like "0" when column 72 is also empty.
                If i = 72 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var72 = xlWorkSheet2.value
                        Var72 = CleanMe(Var72)
                    End If

                    If Not Var72 = "" Or Not Var72 = Nothing Then
                        If IsNumeric(Var72) = True Then
                            StatVar72 = "1"
                        Else
                            StatVar72 = "0"
                        End If
                    End If

                    If Var69 = "0" And Not Var72 = "" Then
                        StatVar72 = "0"
                    End If

                    If Var69 = "0" And (Var72 = "" Or Var72 = Nothing) Then
                        StatVar72 = "1"
                    End If


                    If Var69 = "1" And (Var72 = "" Or Var72 = Nothing) Then
                        StatVar72 = "0"
                    End If

                    If (Var69 = "0" Or Var69 = "" Or Var69 = Nothing) And (Var72 = "" Or Var72 = Nothing) Then
                        StatVar72 = "1"
                    End If


                End If

                If i = 73 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var73 = xlWorkSheet2.value
                        Var73 = CleanMe(Var73)
                    End If

                    If Not Var73 = "" Or Not Var73 = Nothing Then
                        If IsNumeric(Var73) = True Then
                            StatVar73 = "1"
                        Else
                            StatVar73 = "0"
                        End If
                    End If

                    ' Column 73 applies the same rules but treats an empty Var69 like "0" in both
                    ' directions. So when column 69 has no value, a filled column 73 fails.
                    If (Var69 = "0" Or Var69 = "" Or Var69 = Nothing) And Not Var73 = "" Then
                        StatVar73 = "0"
                    End If
                    If (Var69 = "0" Or Var69 = "" Or Var69 = Nothing) And (Var73 = "" Or Var73 = Nothing) Then
                        StatVar73 = "1"
                    End If
                    If Var69 = "1" And (Var73 = "" Or Var73 = Nothing) Then
                        StatVar73 = "0"
                    End If

                End If
                ' Column 74 is looked up in mst_agama. The trailing spaces in the SQL text come
                ' after the closing quote, so they do not change the compared value.
                If i = 74 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var74 = xlWorkSheet2.value
                        StatVar74 = CekStatus("select agama_kd from mst_agama where agama_kd='" & Var74 & "'  ", "agama_kd")
                    End If
                End If
                ' Column 75 passes only when filled. The quote replacement below runs even for an
                ' empty cell.
                If i = 75 Then
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var75 = xlWorkSheet2.value
                        StatVar75 = "1"
                    End If
                    If Not Var75 = Nothing Then
                        Var75 = Var75.ToString().Replace("'", "`")
                    End If
                End If
                ' Column 76 is considered only when it is exactly 8 characters after CleanMe. It
                ' then passes if it is fully numeric or starts with P, K or 9 in either case. For
                ' any other length or prefix, StatVar76 keeps its SetNilaiku value.
                If i = 76 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var76 = xlWorkSheet2.value
                        Var76 = CleanMe(Var76)
                    End If
                    If (Not Var76 = "" Or Not Var76 = Nothing) And Var76.ToString.Length = 8 Then
                        Integer.TryParse(Var76.Substring(3, 5).ToString, o)
                        If IsNumeric(Var76) = True And Var76.Length = 8 Then
                            StatVar76 = "1"
                        End If

                        If Var76.Substring(0, 1).ToString().ToUpper = "P" Or Var76.Substring(0, 1).ToString().ToUpper = "K" Or Var76.Substring(0, 1).ToString().ToUpper = "9" Then
                            StatVar76 = "1"
                        End If
                    End If

                End If
                ' Columns 77 and 78 start as failed and pass whenever the cell is not DBNull.
                If i = 77 Then
                    StatVar77 = "0"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var77 = xlWorkSheet2.value
                        StatVar77 = "1"
                    End If
                End If
                If i = 78 Then

                    StatVar78 = "0"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var78 = xlWorkSheet2.value
                        StatVar78 = "1"
                    End If
                End If
                ' Column 79 is checked only when a value is present. It must be numeric and at
                ' most 1000, so 999.5 passes and 1000.5 fails.
                If i = 79 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var79 = xlWorkSheet2.value
                    End If

                    If Not Var79 = Nothing Then
                        ' AndAlso matters here: Convert.ToDecimal would throw on non-numeric text,
                        ' so it is reached only after IsNumeric succeeds.
                        If IsNumeric(Var79) = True AndAlso Convert.ToDecimal(Var79) <= 1000 Then
                            StatVar79 = "1"
                        Else
                            StatVar79 = "0"
                        End If
                    End If

                End If

                ' Column 80 starts as failed and uses the same 10-character IsDate test, with the
                ' first two parts swapped, as column 16.
                If i = 80 Then
                    StatVar80 = "0"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var80 = xlWorkSheet2.value

                        If Not Var80 = Nothing Then
                            If Not Var80.Length = 10 Then
                                StatVar80 = "0"
                            Else
                                myStringNilai = Var80.Split("/")
                                dateCheck = False
                                If myStringNilai.Length > 2 Then
                                    dateCheck = IsDate(myStringNilai(1) & "/" & myStringNilai(0) & "/" & myStringNilai(2))
                                End If
                                If dateCheck = False Then
                                    StatVar80 = "0"
                                Else
                                    StatVar80 = "1"
                                End If
                            End If
                        End If
                    End If
                End If
                ' Column 81 always passes. Whether it is filled decides whether columns 82 to 86
                ' are required, through the blocks that follow each of those columns.
                If i = 81 Then
                    StatVar81 = "1"
                    If Not IsDBNull(xlWorkSheet2.value) = True And xlWorkSheet2.value <> Nothing And xlWorkSheet2.value <> "" And xlWorkSheet2.value <> " " Then
                        Var81 = xlWorkSheet2.value
                    End If
                    If Not Var81 = Nothing Then
                        Var81 = Var81.ToString.Replace("'", "`")
                    End If
                End If
                ' Column 82 passes when empty. When filled, it must be numeric and exactly 4
                ' characters, so "1234" passes and "12a4" or "123" fails.
                If i = 82 Then
                    StatVar82 = "1"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var82 = xlWorkSheet2.value
                        Var82 = CleanMe(Var82)
                    End If
                    If Not Var82 = "" Or Not Var82 = Nothing Then
                        If IsNumeric(Var82) = True And Var82.Length = 4 Then
                            StatVar82 = "1"
                        Else
                            StatVar82 = "0"
                        End If
                    End If
                End If
                ' This runs on every column: a filled column 81 makes column 82 required.
                If Not Var81 = "" And (Var82 = "" Or Var82 = Nothing) Then
                    StatVar82 = "0"
                End If

                ' Column 83, when filled, must be numeric and exactly 16 characters. An empty
                ' value passes unless column 81 is filled.
                If i = 83 Then
                    StatVar83 = "1"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var83 = xlWorkSheet2.value
                        Var83 = CleanMe(Var83)
                        StatVar83 = "1"
                    End If
                    If Not Var83 = "" Then
                        If Not (IsNumeric(Var83) = True And Var83.Length = 16) Then
                            StatVar83 = "0"
                        End If
                    End If
                End If
                If Not Var81 = "" And (Var83 = "" Or Var83 = Nothing) Then
                    StatVar83 = "0"
                End If

                ' Column 84 is looked up in mst_pendidikan. The two blocks below make it required
                ' when column 81 is filled and accept it empty when column 81 is empty.
                If i = 84 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var84 = xlWorkSheet2.value
                        StatVar84 = CekStatus("select pendidikan_kd from mst_pendidikan where pendidikan_kd='" & Var84 & "'", "pendidikan_kd")
                    End If
                End If
                If Not Var81 = "" And (Var84 = "" Or Var84 = Nothing) Then
                    StatVar84 = "0"
                End If

                If (Var81 = "" Or Var81 = Nothing) And (Var84 = "" Or Var84 = Nothing) Then
                    StatVar84 = "1"
                End If

                ' Columns 85 and 86 follow the same pattern as column 84, using mst_pekerjaan and
                ' mst_penghasilan.
                If i = 85 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var85 = xlWorkSheet2.value
                        Var85 = CleanMe(Var85)
                        StatVar85 = CekStatus("select pekerjaan_kd from mst_pekerjaan where pekerjaan_kd='" & Var85 & "'", "pekerjaan_kd")
                    End If
                End If
                If Not Var81 = "" And (Var85 = "" Or Var85 = Nothing) Then
                    StatVar85 = "0"
                End If

                If (Var81 = "" Or Var81 = Nothing) And (Var85 = "" Or Var85 = Nothing) Then
                    StatVar85 = "1"
                End If
                If i = 86 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var86 = xlWorkSheet2.value
                        Var86 = CleanMe(Var86)
                        StatVar86 = CekStatus("select penghasilan_kd from mst_penghasilan where penghasilan_kd='" & Var86 & "'", "penghasilan_kd")
                    End If
                End If
                If Not Var81 = "" And (Var86 = "" Or Var86 = Nothing) Then
                    StatVar86 = "0"
                End If

                If (Var81 = "" Or Var81 = Nothing) And (Var86 = "" Or Var86 = Nothing) Then
                    StatVar86 = "1"
                End If

                ' Column 87 is looked up in mst_tempat_tinggal_siswa, and its result is not
                ' adjusted afterwards.
                If i = 87 Then
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var87 = xlWorkSheet2.value
                        Var87 = CleanMe(Var87)
                        StatVar87 = CekStatus("select stat_kd from mst_tempat_tinggal_siswa where stat_kd='" & Var87 & "'", "stat_kd")
                    End If
                End If

                ' Column 88 starts as passed and, when the cell is not DBNull, is checked against
                ' mst_bahasa.
                If i = 88 Then
                    StatVar88 = "1"
                    If Not IsDBNull(xlWorkSheet2.value) Then
                        Var88 = xlWorkSheet2.value
                        Var88 = CleanMe(Var88)
                        StatVar88 = CekStatus("select bhs_kd from mst_bahasa where bhs_kd='" & Var88 & "'", "bhs_kd")
                    End If
                End If
                ' This runs on every column: column 88 also passes when its value is Nothing or
                ' "0", whatever the lookup returned.
                If Var88 = Nothing Or Var88 = "0" Then
                    StatVar88 = "1"
                End If
            Next
            ' Called once per row, after every column has been read and before the row is sorted
            ' into a grid.
            Call SiswareFresh()
            ' A row whose first seven values are all empty is taken as the end of the data. It is
            ' added to neither grid, later rows are not read, and the same shutdown as after the
            ' loop runs here. Filled cells in columns 1–3 and 5–7 are replaced by myID, myNPSN and
            ' the other form values, so this holds only when those cells were empty.
            If Var1 = "" And Var2 = "" And Var3 = "" And Var4 = "" And Var5 = "" And Var6 = "" And Var7 = "" Then
                ProgressBar1.Value = 90
                ' The workbook is closed and Excel quit before InsertDetail runs, so the file is
                ' no longer open during that step.
                xlBook.Close()
                xlApp.Quit()
                xlReleased = True

                releaseObject(xlApp)
                releaseObject(xlBook)
                ProgressBar1.Value = 95
                releaseObject(workSheet2)
                Call InsertDetail()

                ' On this path only, SiswareFresh runs a second time, after InsertDetail.
                Call SiswareFresh()

                ' CreatedExcelFailed is called only when at least one row failed validation.
                If Not DataGridView2.RowCount = 0 Then
                    Call CreatedExcelFailed()
                End If
                ProgressBar1.Value = 100
                MessageBox.Show("Data selesai di Upload.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Only this path clears TextBox1. A run that ends by reaching the last used row
                ' leaves the path in place.
                TextBox1.Text = ""
                Exit Sub
            End If

            ' A row fails when any StatVar except StatVar9 equals "0". Any other value passes,
            ' including "2" from column 2 and a value SetNilaiku left for a column never visited.
            If StatVar1 = "0" Or StatVar2 = "0" Or StatVar3 = "0" Or StatVar4 = "0" Or StatVar5 = "0" Or StatVar6 = "0" Or StatVar7 = "0" Or StatVar8 = "0" Or
                StatVar10 = "0" Or StatVar11 = "0" Or StatVar12 = "0" Or StatVar13 = "0" Or StatVar14 = "0" Or StatVar15 = "0" Or StatVar16 = "0" Or StatVar17 = "0" Or
                StatVar18 = "0" Or StatVar19 = "0" Or StatVar20 = "0" Or
                StatVar21 = "0" Or StatVar22 = "0" Or StatVar23 = "0" Or StatVar24 = "0" Or StatVar25 = "0" Or StatVar26 = "0" Or StatVar27 = "0" Or StatVar28 = "0" Or
                StatVar29 = "0" Or StatVar30 = "0" Or StatVar31 = "0" Or StatVar32 = "0" Or StatVar33 = "0" Or StatVar34 = "0" Or StatVar35 = "0" Or StatVar36 = "0" Or
                StatVar37 = "0" Or StatVar38 = "0" Or StatVar39 = "0" Or StatVar40 = "0" Or StatVar41 = "0" Or StatVar42 = "0" Or StatVar43 = "0" Or StatVar44 = "0" Or
                StatVar45 = "0" Or StatVar46 = "0" Or StatVar47 = "0" Or StatVar48 = "0" Or StatVar49 = "0" Or
                StatVar50 = "0" Or
                StatVar51 = "0" Or
                StatVar52 = "0" Or
                StatVar53 = "0" Or
                StatVar54 = "0" Or
                StatVar55 = "0" Or
                StatVar56 = "0" Or
                StatVar57 = "0" Or
                StatVar58 = "0" Or
                StatVar59 = "0" Or
                StatVar60 = "0" Or
                StatVar61 = "0" Or
                StatVar62 = "0" Or
                StatVar63 = "0" Or
                StatVar64 = "0" Or
                StatVar65 = "0" Or
                StatVar66 = "0" Or
                StatVar67 = "0" Or
                StatVar68 = "0" Or
                StatVar69 = "0" Or
                StatVar70 = "0" Or
                StatVar71 = "0" Or
                StatVar72 = "0" Or
                StatVar73 = "0" Or
                StatVar74 = "0" Or
                StatVar75 = "0" Or
                StatVar76 = "0" Or
                StatVar77 = "0" Or
                StatVar78 = "0" Or
                StatVar79 = "0" Or
                StatVar80 = "0" Or
                StatVar81 = "0" Or
                StatVar82 = "0" Or
                StatVar83 = "0" Or
                StatVar84 = "0" Or
                StatVar85 = "0" Or
                StatVar86 = "0" Or
                StatVar87 = "0" Or
                StatVar88 = "0" Then

                ' Values are added in field order, so grid column k holds field k + 1.
                ' DataGridView2 therefore needs at least 88 columns.
                DataGridView2.Rows.Add(Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8, Var9, Var10, Var11, Var12, Var13, Var14, Var15, Var16, Var17, Var18, Var19, Var20, Var21, Var22, Var23, Var24, Var25, Var26, Var27, Var28, Var29, Var30, Var31, Var32, Var33, Var34, Var35, Var36, Var37, Var38, Var39, Var40, Var41, Var42, Var43, Var44, Var45, Var46, Var47, Var48, Var49, Var50, Var51, Var52, Var53, Var54, Var55, Var56, Var57, Var58, Var59, Var60, Var61, Var62, Var63, Var64, Var65, Var66, Var67, Var68, Var69, Var70, Var71, Var72, Var73, Var74, Var75, Var76, Var77, Var78, Var79, Var80, Var81, Var82, Var83, Var84, Var85, Var86, Var87, Var88)

                ' Each failing field n paints cell n − 1 of the new row red, so StatVar18 = "0"
                ' paints column 17. rowcount is that row's index because the grid was cleared at
                ' the start and rows are added only here.
                If StatVar1 = "0" Then
                    DataGridView2.Item(0, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar2 = "0" Then
                    DataGridView2.Item(1, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar3 = "0" Then
                    DataGridView2.Item(2, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar4 = "0" Then
                    DataGridView2.Item(3, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar5 = "0" Then
                    DataGridView2.Item(4, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar6 = "0" Then
                    DataGridView2.Item(5, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar7 = "0" Then
                    DataGridView2.Item(6, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar8 = "0" Then
                    DataGridView2.Item(7, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar10 = "0" Then
                    DataGridView2.Item(9, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar11 = "0" Then
                    DataGridView2.Item(10, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar12 = "0" Then
                    DataGridView2.Item(11, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar13 = "0" Then
                    DataGridView2.Item(12, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar14 = "0" Then
                    DataGridView2.Item(13, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar15 = "0" Then
                    DataGridView2.Item(14, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar16 = "0" Then
                    DataGridView2.Item(15, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar17 = "0" Then
                    DataGridView2.Item(16, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar18 = "0" Then
                    DataGridView2.Item(17, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar19 = "0" Then
                    DataGridView2.Item(18, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar20 = "0" Then
                    DataGridView2.Item(19, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar21 = "0" Then
                    DataGridView2.Item(20, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar22 = "0" Then
                    DataGridView2.Item(21, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar23 = "0" Then
                    DataGridView2.Item(22, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar24 = "0" Then
                    DataGridView2.Item(23, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar25 = "0" Then
                    DataGridView2.Item(24, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar26 = "0" Then
                    DataGridView2.Item(25, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar27 = "0" Then
                    DataGridView2.Item(26, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar28 = "0" Then
                    DataGridView2.Item(27, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar29 = "0" Then
                    DataGridView2.Item(28, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar30 = "0" Then
                    DataGridView2.Item(29, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar31 = "0" Then
                    DataGridView2.Item(30, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar32 = "0" Then
                    DataGridView2.Item(31, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar33 = "0" Then
                    DataGridView2.Item(32, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar34 = "0" Then
                    DataGridView2.Item(33, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar35 = "0" Then
                    DataGridView2.Item(34, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar36 = "0" Then
                    DataGridView2.Item(35, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar37 = "0" Then
                    DataGridView2.Item(36, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar38 = "0" Then
                    DataGridView2.Item(37, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar39 = "0" Then
                    DataGridView2.Item(38, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar40 = "0" Then
                    DataGridView2.Item(39, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar41 = "0" Then
                    DataGridView2.Item(40, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar42 = "0" Then
                    DataGridView2.Item(41, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar43 = "0" Then
                    DataGridView2.Item(42, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar44 = "0" Then
                    DataGridView2.Item(43, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar45 = "0" Then
                    DataGridView2.Item(44, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar46 = "0" Then
                    DataGridView2.Item(45, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar47 = "0" Then
                    DataGridView2.Item(46, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar48 = "0" Then
                    DataGridView2.Item(47, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar49 = "0" Then
                    DataGridView2.Item(48, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar50 = "0" Then
                    DataGridView2.Item(49, rowcount).Style.BackColor = Color.Red
                End If


                If StatVar51 = "0" Then
                    DataGridView2.Item(50, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar52 = "0" Then
                    DataGridView2.Item(51, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar53 = "0" Then
                    DataGridView2.Item(52, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar54 = "0" Then
                    DataGridView2.Item(53, rowcount).Style.BackColor = Color.Red
                End If


                If StatVar55 = "0" Then
                    DataGridView2.Item(54, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar56 = "0" Then
                    DataGridView2.Item(55, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar57 = "0" Then
                    DataGridView2.Item(56, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar58 = "0" Then
                    DataGridView2.Item(57, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar59 = "0" Then
                    DataGridView2.Item(58, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar60 = "0" Then
                    DataGridView2.Item(59, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar61 = "0" Then
                    DataGridView2.Item(60, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar62 = "0" Then
                    DataGridView2.Item(61, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar63 = "0" Then
                    DataGridView2.Item(62, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar64 = "0" Then
                    DataGridView2.Item(63, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar65 = "0" Then
                    DataGridView2.Item(64, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar66 = "0" Then
                    DataGridView2.Item(65, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar67 = "0" Then
                    DataGridView2.Item(66, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar68 = "0" Then
                    DataGridView2.Item(67, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar69 = "0" Then
                    DataGridView2.Item(68, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar70 = "0" Then
                    DataGridView2.Item(69, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar71 = "0" Then
                    DataGridView2.Item(70, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar72 = "0" Then
                    DataGridView2.Item(71, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar73 = "0" Then
                    DataGridView2.Item(72, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar74 = "0" Then
                    DataGridView2.Item(73, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar75 = "0" Then
                    DataGridView2.Item(74, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar76 = "0" Then
                    DataGridView2.Item(75, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar77 = "0" Then
                    DataGridView2.Item(76, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar78 = "0" Then
                    DataGridView2.Item(77, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar79 = "0" Then
                    DataGridView2.Item(78, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar80 = "0" Then
                    DataGridView2.Item(79, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar81 = "0" Then
                    DataGridView2.Item(80, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar82 = "0" Then
                    DataGridView2.Item(81, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar83 = "0" Then
                    DataGridView2.Item(82, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar84 = "0" Then
                    DataGridView2.Item(83, rowcount).Style.BackColor = Color.Red
                End If
                If StatVar85 = "0" Then
                    DataGridView2.Item(84, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar86 = "0" Then
                    DataGridView2.Item(85, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar87 = "0" Then
                    DataGridView2.Item(86, rowcount).Style.BackColor = Color.Red
                End If

                If StatVar88 = "0" Then
                    DataGridView2.Item(87, rowcount).Style.BackColor = Color.Red
                End If
                ' Advanced only for failed rows, so it stays equal to the number of rows in
                ' DataGridView2.
                rowcount = rowcount + 1
            Else
                ' Rows with no "0" status go to DataGridView1, with the same 88 values in the same
                ' order.
                DataGridView1.Rows.Add(Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8, Var9, Var10, Var11, Var12, Var13, Var14, Var15, Var16, Var17, Var18, Var19, Var20, Var21, Var22, Var23, Var24, Var25, Var26, Var27, Var28, Var29, Var30, Var31, Var32, Var33, Var34, Var35, Var36, Var37, Var38, Var39, Var40, Var41, Var42, Var43, Var44, Var45, Var46, Var47, Var48, Var49, Var50, Var51, Var52, Var53, Var54, Var55, Var56, Var57, Var58, Var59, Var60, Var61, Var62, Var63, Var64, Var65, Var66, Var67, Var68, Var69, Var70, Var71, Var72, Var73, Var74, Var75, Var76, Var77, Var78, Var79, Var80, Var81, Var82, Var83, Var84, Var85, Var86, Var87, Var88)
            End If

            ' Sheet row 37 sets the bar to 37. Once row 90 sets it to 90, this test keeps it at 90
            ' for every later row.
            If ProgressBar1.Value = 90 Then
                ProgressBar1.Value = 90
            Else
                ProgressBar1.Value = Math.Min(rowStat, ProgressBar1.Maximum)
            End If

        Next

        ' Reached when the last used row has been read without meeting the empty-row test. Excel
        ' is closed, quit and flagged as released before the release calls. InsertDetail then
        ' runs, followed by CreatedExcelFailed if any row failed.
        ProgressBar1.Value = 90
        xlBook.Close()
        xlApp.Quit()
        xlReleased = True

        releaseObject(xlApp)
        releaseObject(xlBook)
        releaseObject(workSheet2)
        ' InsertDetail runs after Excel has been released, so the workbook is already closed by
        ' then.
        Call InsertDetail()

        ' The failed-row step runs only when DataGridView2 holds at least one row, the same
        ' condition as on the early-exit path.
        If Not DataGridView2.RowCount = 0 Then
            Call CreatedExcelFailed()
        End If
        ProgressBar1.Value = 100
        MessageBox.Show("Data selesai di Upload.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            ' On any exception, Excel is closed without saving and released only if no normal
            ' shutdown has happened yet. After a normal shutdown, the flag prevents a second Close
            ' on an instance that has already quit.
            If Not xlReleased Then
                xlBook.Close(False)
                xlApp.Quit()
                releaseObject(xlApp)
                releaseObject(xlBook)
            End If
            ' Throw without an argument rethrows the same exception with its original stack trace,
            ' so the caller sees where the failure began.
            Throw
        End Try
    End Sub

End Class
