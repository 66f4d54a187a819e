' Imports a sheet of person records through Excel automation, sorts each row into an accepted grid
' or a rejected grid, and writes the rejected rows to a new workbook with their failing cells
' filled red. Button2_Click only puts a chosen path into TextBox1, and Button4_Click opens
' whatever path TextBox1 holds, so the browse step (or typing a path) comes first. Button4_Click
' fills both grids and then calls SimpanDetail and PersonalRefresh. It calls SimpanGagalvalidasi
' only when the rejected grid has rows. The two upload methods share state through the form's VarN
' and StatVarN fields, reached by name through reflection, and through DataGridView2, whose red
' cell styles decide which output cells SimpanGagalvalidasi colours.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Partial Public Class FrmDataPTK
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only a confirmed dialog changes TextBox1; cancelling keeps the earlier text, which
    ''' Button4_Click then opens unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Reads sheet "Personal MA" of the workbook in TextBox1 from row 5, one personal per row in
    ''' the 102 columns of DataGridView1, through Var1..Var102 and StatVar1..StatVar102. Rows
    ''' whose cells all pass go to DataGridView1 and are stored; the others go to DataGridView2
    ''' with the failing cells red and are written to validasi-Error.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The bar counts 0 to 100 as a percentage; during reading it climbs no higher than 90, and
        ' the last step to 100 is set after the saving calls.
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ' Label3 is reset here and set again only at the end; it is not updated row by row.
        Label3.Text = "0.00%"
        Dim Found As Boolean = False
        Dim SheetName As String = "Personal MA"
        Dim rng As Excel.Range
        Dim rowStat, i, r As Integer
        Dim nilai As Object
        ' VarN and StatVarN by number.
        Dim Medan = Function(nama As String) GetType(FrmDataPTK).GetField(nama, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

        ' Both grids are emptied so each upload shows only the current file's rows; otherwise
        ' earlier rejected rows would be exported again, since SimpanGagalvalidasi writes every
        ' row of DataGridView2.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()

        ' A new Excel process is started for each upload, and Workbooks.Open takes the path
        ' exactly as TextBox1 holds it.
        Dim xlApp As New Excel.Application
        Dim xlBook As Excel.Workbook = xlApp.Workbooks.Open(TextBox1.Text)
        ' Each sheet's name is compared with SheetName; Found is only ever set to True, so one
        ' matching sheet anywhere in the book is enough.
        For Each xlSheet In xlBook.Sheets
            If xlSheet.Name = SheetName Then Found = True
        Next
        ' When the sheet is missing, the method returns before either grid is filled or anything
        ' is saved.
        If Not Found Then
            MessageBox.Show("Pastikan file yang diupload benar (nama worksheet sudah sesuai, 'Personal MA'.).", "Kesalahan nama worksheet", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The sheet is looked up by the name that the loop above has just confirmed.
        Dim workSheet2 As Excel.Worksheet = xlBook.Worksheets(SheetName)
        ' UsedRange bounds the read: the loop stops at the used range's row count, and Cells on
        ' this range is addressed from the range's own top-left cell.
        rng = workSheet2.UsedRange
        ' Reading starts at row 5, the same row where SimpanGagalvalidasi starts writing data. If
        ' the used range has 4 rows or fewer, the body never runs and both grids stay empty, but
        ' the saving calls after the loop still run.
        For rowStat = 5 To rng.Rows.Count
            ' Called once per row before any VarN or StatVarN is touched. The loop writes VarN
            ' only for non-empty cells and writes StatVarN only as "1", so each row's starting
            ' values come from whatever this call leaves, including an empty cell's VarN and a
            ' failing cell's StatVarN.
            SetNilaiku()
            ' Column i feeds field Var<i> and flag StatVar<i>. The number 102 is both the number
            ' of columns read and the number of field pairs, so a wider sheet also needs new
            ' fields and grid columns.
            For i = 1 To 102
                ' .value is Nothing for an empty cell and a number, date or string otherwise; CStr
                ' turns it into the text kept in VarN, so a numeric cell is stored in its string
                ' form.
                nilai = rng.Cells(rowStat, i).value
                ' The check that follows reads Var1 and Var16 after this assignment, so an empty
                ' cell in column 1 or 16 is judged on the value SetNilaiku left. VB And/Or do not
                ' short-circuit, so both halves are evaluated for every i, but only i = 1 and i =
                ' 16 can block the "1". For i = 16 with Var16 = "", Not(...) is False and
                ' StatVar16 keeps its earlier value. Every other column is set to "1" on every
                ' row, so only columns 1 and 16 can ever fail.
                If Not IsNothing(nilai) Then Medan("Var" & i).SetValue(Me, CStr(nilai))
                ' A cell fails only where this form depends on it: the NSM must be the signed-in
                ' madrasah's (the list and the delete select on it), and the birth date must be
                ' there (SimpanDetail builds the record number from it).
                If Not ((i = 1 And Var1 <> myID) Or (i = 16 And Var16 = "")) Then Medan("StatVar" & i).SetValue(Me, "1")
            Next
            ' Reads the 102 VarN values back in column order, so element k - 1 of baris belongs in
            ' grid column k - 1; both grids need at least 102 columns to take the array.
            Dim baris() As Object = Enumerable.Range(1, 102).Select(Function(k) Medan("Var" & k).GetValue(Me)).ToArray()
            ' A row is rejected when any StatVarN holds exactly the string "0"; the loop above
            ' never writes "0" itself, only "1" for passing cells.
            If Enumerable.Range(1, 102).Any(Function(k) Medan("StatVar" & k).GetValue(Me) = "0") Then
                ' Rows.Add returns the new row's index, which the colouring loop needs.
                r = DataGridView2.Rows.Add(baris)
                For i = 1 To 102
                    ' VarN counts from 1 and grid columns from 0, hence i - 1: a failing birth
                    ' date (i = 16) colours grid column 15. SimpanGagalvalidasi later reads this
                    ' BackColor to decide which output cells to fill, so the colour carries data,
                    ' not only display.
                    If Medan("StatVar" & i).GetValue(Me) = "0" Then DataGridView2.Item(i - 1, r).Style.BackColor = Color.Red
                Next
            Else
                DataGridView1.Rows.Add(baris)
            End If
            ' The bar follows the sheet row number and stops at 90: row 5 shows 5, row 40 shows
            ' 40, and every row from 90 on shows 90. Passing rowStat unclamped would throw once it
            ' went past the Maximum of 100.
            ProgressBar1.Value = Math.Min(rowStat, 90)
        Next
        ' The workbook is closed before Excel quits, and releaseObject is then called on the
        ' application, the book and the sheet.
        xlBook.Close()
        xlApp.Quit()
        releaseObject(xlApp)
        releaseObject(xlBook)
        releaseObject(workSheet2)

        ' SimpanDetail and PersonalRefresh run whether or not any row was accepted, and before the
        ' error workbook is written.
        SimpanDetail()
        PersonalRefresh()
        ' The error workbook is created only when at least one row was rejected.
        If Not DataGridView2.RowCount = 0 Then
            SimpanGagalvalidasi()
        End If
        ' SimpanGagalvalidasi catches its own exceptions, so even a failed export still reaches
        ' these lines and the completion message.
        ProgressBar1.Value = 100
        Label3.Text = "100.00%"
        MessageBox.Show("Data selesai di Upload.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Writes every row of DataGridView2 into a new workbook under the validasi-Error folder of the
    ''' startup path and copies red grid cells as red fills. It then saves the book as .xls and
    ''' reports the path. Any exception while creating, filling or saving is caught and shown in a
    ''' message box, so nothing from here reaches Button4_Click.
    ''' </summary>
    Private Sub SimpanGagalvalidasi()


        Try


            Dim jj, ii As Integer
            Dim x As String
            Dim nilai As Object
            ' Missing.Value passed to Workbooks.Add requests a default new workbook rather than
            ' one based on a template file.
            nilai = System.Reflection.Missing.Value
            ' The name holds myID and the day as ddMMyyyy with no separators, so every export for
            ' the same myID on the same day gets the same path. The validasi-Error folder must
            ' already exist for SaveAs to succeed.
            Dim fileNA As String = Application.StartupPath & "\validasi-Error\" & "Validasi personal (error) " & myID & " -- " & Now.ToString("ddMMyyyy") & ".xls"
            Dim oXL As New Excel.Application
            Dim oWb As Excel.Workbook = oXL.Workbooks.Add(nilai)
            ' The first sheet is fetched by Excel's default name 'Sheet1', and it is renamed after
            ' it is filled.
            Dim oSheet As Excel.Worksheet = oWb.Sheets("Sheet1")

            ' Row 1 holds a title and row 2 one header per column, 1 to 102, in the same order as
            ' Var1..Var102. The leading apostrophe makes Excel store each header as text. Rows 3
            ' and 4 stay empty so data begins on row 5, where Button4_Click starts reading.
            oSheet.Cells(1, 1).value = "'Daftar Personal Madrasah Aliyah"
            ' Column 1 is the one compared with myID on upload and column 16 the one that must not
            ' be empty, so only those two columns can come out red.
            oSheet.Cells(2, 1).value = "'NSM MA"
            oSheet.Cells(2, 2).value = "'NPSN"
            oSheet.Cells(2, 3).value = "'Nama Madrasah Aliyah"
            oSheet.Cells(2, 4).value = "'Status Lembaga "
            oSheet.Cells(2, 5).value = "'Alamat"
            oSheet.Cells(2, 6).value = "'Provinsi"
            oSheet.Cells(2, 7).value = "'Kabupaten/Kota"
            oSheet.Cells(2, 8).value = "'Kecamatan"
            oSheet.Cells(2, 9).value = "'Desa/Kelurahan"
            oSheet.Cells(2, 10).value = "'Kode POS"
            oSheet.Cells(2, 11).value = "'NIP"
            oSheet.Cells(2, 12).value = "'NUPTK/PEGID"
            oSheet.Cells(2, 13).value = "'Nama Lengkap"
            oSheet.Cells(2, 14).value = "'NIK/No. KTP"
            oSheet.Cells(2, 15).value = "'Tempat Lahir"
            oSheet.Cells(2, 16).value = "'Tanggal Lahir (dd/mm/yyyy)"
            oSheet.Cells(2, 17).value = "'Jenis Kelamin "
            oSheet.Cells(2, 18).value = "'Nama Ibu Kandung"
            oSheet.Cells(2, 19).value = "'Pendidikan - Jenjang"
            oSheet.Cells(2, 20).value = "'Pendidikan - Kelompok Program"
            oSheet.Cells(2, 21).value = "'Status"
            oSheet.Cells(2, 22).value = "'Status Inpassing "
            oSheet.Cells(2, 23).value = "'TMT Inpassing"
            oSheet.Cells(2, 24).value = "'Golongan"
            oSheet.Cells(2, 25).value = "'TMT SK CPNS"
            oSheet.Cells(2, 26).value = "'TMT Awal (dd/mm/yyyy)"
            oSheet.Cells(2, 27).value = "'TMT Terakhir (dd/mm/yyyy)"
            oSheet.Cells(2, 28).value = "'Instansi yang mengangkat"
            oSheet.Cells(2, 29).value = "'Status Penugasan"
            oSheet.Cells(2, 30).value = "'Gaji Pokok"
            oSheet.Cells(2, 31).value = "'Status Tempat Tugas"
            oSheet.Cells(2, 32).value = "'Satminkal Jenis"
            oSheet.Cells(2, 33).value = "'Satminkal NPSN"
            oSheet.Cells(2, 34).value = "'Tugas Utama"
            oSheet.Cells(2, 35).value = "'Status Keaktifan Personal "
            oSheet.Cells(2, 36).value = "'Mapel diampu "
            oSheet.Cells(2, 37).value = "'Total Jam Mengajar/Minggu"
            oSheet.Cells(2, 38).value = "'Tugas sebagai Tenaga Kependidikan"
            oSheet.Cells(2, 39).value = "'Satminkal - Jenis Tugas"
            oSheet.Cells(2, 40).value = "'Satminkal - Jam Tatap Muka"
            oSheet.Cells(2, 41).value = "'Luar Satminkal - Jenis Tugas"
            oSheet.Cells(2, 42).value = "'Luar Satminkal - NSM "
            oSheet.Cells(2, 43).value = "'Luar Satminkal - Mapel"
            oSheet.Cells(2, 44).value = "'Luar Satminkal - Jam Tatap Muka"
            oSheet.Cells(2, 45).value = "'Sertifikasi"
            oSheet.Cells(2, 46).value = "'Lulus Status"
            oSheet.Cells(2, 47).value = "'Lulus Tahun"
            oSheet.Cells(2, 48).value = "'Mapel Sertifikasi"
            oSheet.Cells(2, 49).value = "'NRG "
            oSheet.Cells(2, 50).value = "'NRG - Nomor"
            oSheet.Cells(2, 51).value = "'NRG - Tahun "
            oSheet.Cells(2, 52).value = "'TPG - Status"
            oSheet.Cells(2, 53).value = "'TPG - Tahun Mulai "
            oSheet.Cells(2, 54).value = "'TPG - Besar perbulan"
            oSheet.Cells(2, 55).value = "'TFG - Status"
            oSheet.Cells(2, 56).value = "'TFG - Tahun Mulai"
            oSheet.Cells(2, 57).value = "'TFG - Besar perbulan"
            oSheet.Cells(2, 58).value = "'Penghargaan Tertinggi"
            oSheet.Cells(2, 59).value = "'Bidang "
            oSheet.Cells(2, 60).value = "'Tingkat"
            oSheet.Cells(2, 61).value = "'Tahun "
            oSheet.Cells(2, 62).value = "'Kompetensi Kepribadian - Status"
            oSheet.Cells(2, 63).value = "'Kompetensi Kepribadian - Tahun "
            oSheet.Cells(2, 64).value = "'Kompetensi Manajerial - Status"
            oSheet.Cells(2, 65).value = "'Kompetensi Manajerial - Tahun "
            oSheet.Cells(2, 66).value = "'Kompetensi Kewirausahaan - Status"
            oSheet.Cells(2, 67).value = "'Kompetensi Kewirausahaan - Tahun "
            oSheet.Cells(2, 68).value = "'Kompetensi Supervisi - Status"
            oSheet.Cells(2, 69).value = "'Kompetensi Supervisi - Tahun "
            oSheet.Cells(2, 70).value = "'Kompetensi Sosial - Status"
            oSheet.Cells(2, 71).value = "'Kompetensi Sosial - Tahun "
            oSheet.Cells(2, 72).value = "'Alamat Rumah"
            oSheet.Cells(2, 73).value = "'Provinsi Rumah"
            oSheet.Cells(2, 74).value = "'Kabupaten/Kota Rumah"
            oSheet.Cells(2, 75).value = "'Kecamatan Rumah"
            oSheet.Cells(2, 76).value = "'Kelurahan/Desa Rumah"
            oSheet.Cells(2, 77).value = "'Kode Pos Rumah"
            oSheet.Cells(2, 78).value = "'Jarak ke RA"
            oSheet.Cells(2, 79).value = "'Alat Transportasi"
            oSheet.Cells(2, 80).value = "'Nomor HandPhone"
            oSheet.Cells(2, 81).value = "'Status Rumah "
            oSheet.Cells(2, 82).value = "'Agama"
            oSheet.Cells(2, 83).value = "'S1-Prodi"
            oSheet.Cells(2, 84).value = "'S1-Gelar"
            oSheet.Cells(2, 85).value = "'S1-Tahun"
            oSheet.Cells(2, 86).value = "'S2-Prodi"
            oSheet.Cells(2, 87).value = "'S2-Gelar"
            oSheet.Cells(2, 88).value = "'S2-Tahun"
            oSheet.Cells(2, 89).value = "'S3-Prodi"
            oSheet.Cells(2, 90).value = "'S3-Gelar"
            oSheet.Cells(2, 91).value = "'S3-Tahun"
            oSheet.Cells(2, 92).value = "'Tambahan - SK"
            oSheet.Cells(2, 93).value = "'Tambahan - Tanggal"
            oSheet.Cells(2, 94).value = "'Tambahan - Inpassing"
            oSheet.Cells(2, 95).value = "'Tambahan - Tanggal"
            oSheet.Cells(2, 96).value = "'Sertifikat No Peserta"
            oSheet.Cells(2, 97).value = "'Sertifikat Jalur"
            oSheet.Cells(2, 98).value = "'Sertifikat Lulus"
            oSheet.Cells(2, 99).value = "'Sertifikat No"
            oSheet.Cells(2, 100).value = "'sertifikat_tanggal"
            oSheet.Cells(2, 101).value = "'LPK Kode "
            oSheet.Cells(2, 102).value = "'LPK Nama"

            ' jj walks grid rows and ii grid columns; grid cell (ii, jj) goes to sheet row jj + 5,
            ' column ii + 1, so grid row 0 lands on row 5 under the headers.
            For jj = 0 To DataGridView2.RowCount - 1
                For ii = 0 To DataGridView2.ColumnCount - 1
                    ' An empty grid cell becomes an empty string. Any other value gets a leading
                    ' apostrophe so Excel keeps it as text, for example an ID with leading zeros
                    ' is not turned into a number.
                    If DataGridView2.Item(ii, jj).Value Is Nothing Then
                        x = ""
                    Else
                        x = "'" & DataGridView2.Item(ii, jj).Value
                    End If
                    oSheet.Cells(jj + 5, ii + 1).value = x
                    ' Only cells that Button4_Click painted red get a fill. The chain below maps
                    ' ii to the letters of column ii + 1 (0 gives A, 25 gives Z, 26 gives AA, 101
                    ' gives CX), so the fill lands on the cell the value was just written to.
                    ' ColorIndex 3 is red in Excel's default palette.
                    If DataGridView2.Item(ii, jj).Style.BackColor = Color.Red Then
                        ' Comparisons such as ii = "0" convert the string to a number, so each
                        ' test is a plain integer match. Indexes 0 to 101 each have one branch; a
                        ' column beyond that gets its value written but no fill.
                        If ii = "0" Then
                            oSheet.Range("A" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "1" Then
                            oSheet.Range("B" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "2" Then
                            oSheet.Range("C" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "3" Then
                            oSheet.Range("D" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "4" Then
                            oSheet.Range("E" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "5" Then
                            oSheet.Range("F" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "6" Then
                            oSheet.Range("G" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "7" Then
                            oSheet.Range("H" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "8" Then
                            oSheet.Range("I" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "9" Then
                            oSheet.Range("J" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "10" Then
                            oSheet.Range("K" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "11" Then
                            oSheet.Range("L" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "12" Then
                            oSheet.Range("M" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "13" Then
                            oSheet.Range("N" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "14" Then
                            oSheet.Range("O" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "15" Then
                            oSheet.Range("P" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "16" Then
                            oSheet.Range("Q" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "17" Then
                            oSheet.Range("R" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "18" Then
                            oSheet.Range("S" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "19" Then
                            oSheet.Range("T" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "20" Then
                            oSheet.Range("U" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "21" Then
                            oSheet.Range("V" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "22" Then
                            oSheet.Range("W" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "23" Then
                            oSheet.Range("X" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "24" Then
                            oSheet.Range("Y" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "25" Then
                            oSheet.Range("Z" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        ' 26 is the first two-letter column: 26 = 1 × 26 + 0, so the first letter
                        ' is A (the quotient, counting A as 1) and the second is A (the remainder,
                        ' counting A as 0).
                        If ii = "26" Then
                            oSheet.Range("AA" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "27" Then
                            oSheet.Range("AB" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "28" Then
                            oSheet.Range("AC" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "29" Then
                            oSheet.Range("AD" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "30" Then
                            oSheet.Range("AE" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "31" Then
                            oSheet.Range("AF" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "32" Then
                            oSheet.Range("AG" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "33" Then
                            oSheet.Range("AH" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "34" Then
                            oSheet.Range("AI" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "35" Then
                            oSheet.Range("AJ" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "36" Then
                            oSheet.Range("AK" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "37" Then
                            oSheet.Range("AL" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "38" Then
                            oSheet.Range("AM" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "39" Then
                            oSheet.Range("AN" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "40" Then
                            oSheet.Range("AO" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "41" Then
                            oSheet.Range("AP" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "42" Then
                            oSheet.Range("AQ" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "43" Then
                            oSheet.Range("AR" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "44" Then
                            oSheet.Range("AS" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "45" Then
                            oSheet.Range("AT" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "46" Then
                            oSheet.Range("AU" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "47" Then
                            oSheet.Range("AV" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "48" Then
                            oSheet.Range("AW" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "49" Then
                            oSheet.Range("AX" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "50" Then
                            oSheet.Range("AY" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "51" Then
                            oSheet.Range("AZ" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        ' 52 gives BA by the same rule: 52 = 2 × 26 + 0, so the quotient 2 gives B
                        ' and the remainder 0 gives A.
                        If ii = "52" Then
                            oSheet.Range("BA" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "53" Then
                            oSheet.Range("BB" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "54" Then
                            oSheet.Range("BC" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "55" Then
                            oSheet.Range("BD" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "56" Then
                            oSheet.Range("BE" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "57" Then
                            oSheet.Range("BF" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "58" Then
                            oSheet.Range("BG" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "59" Then
                            oSheet.Range("BH" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "60" Then
                            oSheet.Range("BI" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "61" Then
                            oSheet.Range("BJ" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "62" Then
                            oSheet.Range("BK" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "63" Then
                            oSheet.Range("BL" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "64" Then
                            oSheet.Range("BM" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "65" Then
                            oSheet.Range("BN" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "66" Then
                            oSheet.Range("BO" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "67" Then
                            oSheet.Range("BP" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "68" Then
                            oSheet.Range("BQ" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "69" Then
                            oSheet.Range("BR" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "70" Then
                            oSheet.Range("BS" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "71" Then
                            oSheet.Range("BT" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "72" Then
                            oSheet.Range("BU" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "73" Then
                            oSheet.Range("BV" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "74" Then
                            oSheet.Range("BW" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "75" Then
                            oSheet.Range("BX" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "76" Then
                            oSheet.Range("BY" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "77" Then
                            oSheet.Range("BZ" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "78" Then
                            oSheet.Range("CA" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "79" Then
                            oSheet.Range("CB" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "80" Then
                            oSheet.Range("CC" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "81" Then
                            oSheet.Range("CD" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "82" Then
                            oSheet.Range("CE" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "83" Then
                            oSheet.Range("CF" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "84" Then
                            oSheet.Range("CG" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "85" Then
                            oSheet.Range("CH" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "86" Then
                            oSheet.Range("CI" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "87" Then
                            oSheet.Range("CJ" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "88" Then
                            oSheet.Range("CK" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "89" Then
                            oSheet.Range("CL" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "90" Then
                            oSheet.Range("CM" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "91" Then
                            oSheet.Range("CN" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "92" Then
                            oSheet.Range("CO" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "93" Then
                            oSheet.Range("CP" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "94" Then
                            oSheet.Range("CQ" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "95" Then
                            oSheet.Range("CR" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "96" Then
                            oSheet.Range("CS" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "97" Then
                            oSheet.Range("CT" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "98" Then
                            oSheet.Range("CU" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "99" Then
                            oSheet.Range("CV" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        ' 100 gives CW: 100 = 3 × 26 + 22, so the quotient 3 gives C and the
                        ' remainder 22 gives W.
                        If ii = "100" Then
                            oSheet.Range("CW" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                        If ii = "101" Then
                            oSheet.Range("CX" & (jj + 5)).Interior.ColorIndex = 3
                        End If
                    End If
                Next
            Next
            ' Renamed to the sheet name Button4_Click looks for, so the exported file has the same
            ' sheet name and row layout as an upload file.
            oSheet.Name = "Personal MA"
            ' xlExcel8 is the Excel 97–2003 workbook format, which matches the .xls extension in
            ' fileNA.
            oSheet.SaveAs(fileNA, Excel.XlFileFormat.xlExcel8)
            ' The book is closed and Excel quit only after SaveAs returns; releaseObject is then
            ' called on each COM object in turn.
            oWb.Close()
            oXL.Quit()
            releaseObject(oXL)
            releaseObject(oWb)
            releaseObject(oSheet)
            ' The path is shown in a message box and also kept in Label5, so it stays visible
            ' after the box is closed.
            MessageBox.Show("Data gagal validasi disimpan di " & fileNA, "Informasi hasil validasi Personal", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Label5.Text = "Data gagal validasi disimpan di " & fileNA
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menyimpan data gagal validasi Personal", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try
    End Sub

End Class
