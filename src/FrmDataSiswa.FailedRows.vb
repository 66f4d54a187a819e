' Writes the contents of DataGridView2 into a new Excel workbook through COM automation, and keeps
' the red cell backgrounds that the grid shows. CreatedExcelFailed builds a file path from the
' startup folder, myID and today's date, starts Excel, and writes a title row and 88 header
' labels. It then copies every grid cell below those labels and fills each matching sheet cell
' whose grid cell has a red BackColor. The grid's values and red styling must already be set
' before the call, because both are read directly here. The workbook is saved in the .xls format,
' Excel is closed and released, and the saved path is reported in a message box and in Label8.
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class FrmDataSiswa
    Inherits Form

    ''' <summary>
    ''' The whole body runs inside one Try block, so a failure from Excel, the grid or the save ends
    ''' the export and is reported by the Catch at the bottom instead of reaching the caller.
    ''' Nothing is returned: the only outputs are the saved file and the two user messages.
    ''' </summary>
    Public Sub CreatedExcelFailed()
        Try
            ' j walks grid rows and i walks grid columns. Both are zero-based grid indexes that
            ' are shifted when they are turned into one-based sheet coordinates.
            Dim i, j As Integer
            Dim nama_file As String
            Dim str_cell As String
            '====MEMBUAT FILE EXCEL===
            Dim MissingVal As Object = System.Reflection.Missing.Value
            ' The name joins the startup folder, the validasi-error subfolder, myID and the date
            ' as two-digit day, two-digit month and four-digit year with no separators. Two runs
            ' on the same day with the same myID therefore produce the same path. The subfolder is
            ' not created here, so it has to exist by the time SaveAs runs further down.
            nama_file = System.Windows.Forms.Application.StartupPath & "\validasi-error\Validasi siswa (error) " & myID & " -- " & Now.ToString("ddMMyyyy") & ".xls"
            'Create COM Object. Create a COM object for everything that is referenced
            Dim xlApp As New Excel.ApplicationClass
            Dim xlWorkBook As Excel.Workbook = xlApp.Workbooks.Add(MissingVal)
            'Insert Text to Excel Workbook
            Dim xlWorkSheet As Excel.Worksheet = xlWorkBook.Sheets("Sheet1")
            ' Every label starts with an apostrophe, which makes Excel store the entry as literal
            ' text instead of parsing it as a number, date or formula. The apostrophe is not shown
            ' in the cell. Row 1 holds only the title.
            xlWorkSheet.Cells(1, 1).Value = "'Daftar Siswa Madrasah Aliyah"
            ' Row 2 holds one label per column, from column 1 (A) to column 88 (CJ). Grid column
            ' index k is written under the label in column k + 1, so the order of these labels
            ' must match the grid's column order.
            xlWorkSheet.Cells(2, 1).Value = "'NSM MA"
            xlWorkSheet.Cells(2, 2).Value = "'NPSN"
            xlWorkSheet.Cells(2, 3).Value = "'Nama Madrasah Aliyah"
            xlWorkSheet.Cells(2, 4).Value = "'Status Lembaga "
            xlWorkSheet.Cells(2, 5).Value = "'Alamat"
            xlWorkSheet.Cells(2, 6).Value = "'Provinsi"
            xlWorkSheet.Cells(2, 7).Value = "'Kabupaten/Kota"
            xlWorkSheet.Cells(2, 8).Value = "'Kecamatan"
            xlWorkSheet.Cells(2, 9).Value = "'Kelurahan"
            xlWorkSheet.Cells(2, 10).Value = "'Kode POS"
            xlWorkSheet.Cells(2, 11).Value = "'NIS Lokal"
            xlWorkSheet.Cells(2, 12).Value = "'NIS Nasional"
            xlWorkSheet.Cells(2, 13).Value = "'NIK"
            xlWorkSheet.Cells(2, 14).Value = "'Nama Lengkap Siswa"
            xlWorkSheet.Cells(2, 15).Value = "'Tempat Lahir"
            xlWorkSheet.Cells(2, 16).Value = "'Tanggal Lahir (dd/mm/yyyy)"
            xlWorkSheet.Cells(2, 17).Value = "'Jenis Kelamin"
            xlWorkSheet.Cells(2, 18).Value = "'Kelas"
            xlWorkSheet.Cells(2, 19).Value = "'Jurusan"
            xlWorkSheet.Cells(2, 20).Value = "'Kelas Paralel"
            xlWorkSheet.Cells(2, 21).Value = "'Nomor Absen di Kelas"
            xlWorkSheet.Cells(2, 22).Value = "'Rangking"
            xlWorkSheet.Cells(2, 23).Value = "'Status Kesiswaan"
            xlWorkSheet.Cells(2, 24).Value = "'Asal Siswa"
            xlWorkSheet.Cells(2, 25).Value = "'Hobi"
            xlWorkSheet.Cells(2, 26).Value = "'Cita-cita"
            xlWorkSheet.Cells(2, 27).Value = "'Jumlah Saudara"
            xlWorkSheet.Cells(2, 28).Value = "'Jenis Sekolah"
            xlWorkSheet.Cells(2, 29).Value = "'Status Sekolah"
            xlWorkSheet.Cells(2, 30).Value = "'Kabupaten Lokasi Sekolah"
            xlWorkSheet.Cells(2, 31).Value = "'No. Peserta/SKHUN"
            ' A second address block starts here, so Alamat, Provinsi, Kabupaten/Kota and Kode POS
            ' each appear twice in the header row. Only their position tells the two groups apart.
            xlWorkSheet.Cells(2, 32).Value = "'Alamat"
            xlWorkSheet.Cells(2, 33).Value = "'Provinsi"
            xlWorkSheet.Cells(2, 34).Value = "'Kabupaten/Kota"
            xlWorkSheet.Cells(2, 35).Value = "'Kecamatan"
            xlWorkSheet.Cells(2, 36).Value = "'Desa/Kelurahan"
            xlWorkSheet.Cells(2, 37).Value = "'Kode POS"
            xlWorkSheet.Cells(2, 38).Value = "'Jarak Siswa ke Madrasah"
            xlWorkSheet.Cells(2, 39).Value = "'Transportasi"
            xlWorkSheet.Cells(2, 40).Value = "'Tuna Rungu"
            xlWorkSheet.Cells(2, 41).Value = "'Tuna Netra"
            xlWorkSheet.Cells(2, 42).Value = "'Tuna Daksa"
            xlWorkSheet.Cells(2, 43).Value = "'Tuna Grahita"
            xlWorkSheet.Cells(2, 44).Value = "'Tuna Laras"
            xlWorkSheet.Cells(2, 45).Value = "'Lamban Belajar"
            xlWorkSheet.Cells(2, 46).Value = "'Sulit Belajar"
            xlWorkSheet.Cells(2, 47).Value = "'Gangguan Komunikasi"
            xlWorkSheet.Cells(2, 48).Value = "'Bakat Luar Biasa"
            xlWorkSheet.Cells(2, 49).Value = "'No. Kartu Keluarga"
            xlWorkSheet.Cells(2, 50).Value = "'Ayah - Nama Lengkap"
            ' The label NIK appears in columns 13, 51 and 55. In the sheet they are distinguished
            ' only by the neighbouring Ayah or Ibu labels.
            xlWorkSheet.Cells(2, 51).Value = "'NIK"
            xlWorkSheet.Cells(2, 52).Value = "'Ayah - Pendidikan Formal "
            xlWorkSheet.Cells(2, 53).Value = "'Ayah - Pekerjaan "
            xlWorkSheet.Cells(2, 54).Value = "'Ibu - Nama Lengkap"
            xlWorkSheet.Cells(2, 55).Value = "'NIK"
            xlWorkSheet.Cells(2, 56).Value = "'Ibu - Pendidikan Formal "
            xlWorkSheet.Cells(2, 57).Value = "'Ibu - Pekerjaan "
            xlWorkSheet.Cells(2, 58).Value = "'Rata-Rata Penghasilan "
            xlWorkSheet.Cells(2, 59).Value = "'No. KKS/KPS  "
            xlWorkSheet.Cells(2, 60).Value = "'No. PKH"
            xlWorkSheet.Cells(2, 61).Value = "'No. KIP "
            xlWorkSheet.Cells(2, 62).Value = "'BSM - Status "
            xlWorkSheet.Cells(2, 63).Value = "'BSM - Alasan "
            xlWorkSheet.Cells(2, 64).Value = "'BSM - Periode Menerima BSM "
            xlWorkSheet.Cells(2, 65).Value = "'Bidang Prestasi"
            xlWorkSheet.Cells(2, 66).Value = "'Tingkat Prestasi "
            xlWorkSheet.Cells(2, 67).Value = "'Peringkat yang diraih "
            xlWorkSheet.Cells(2, 68).Value = "'Tahun Meraih Prestasi "
            xlWorkSheet.Cells(2, 69).Value = "'Status Beasiswa  "
            xlWorkSheet.Cells(2, 70).Value = "'Sumber Beasiswa"
            xlWorkSheet.Cells(2, 71).Value = "'Jenis Beasiswa"
            xlWorkSheet.Cells(2, 72).Value = "'Jangka Waktu (Bulan)"
            xlWorkSheet.Cells(2, 73).Value = "'Besar Uang Diterima (Rp)"
            xlWorkSheet.Cells(2, 74).Value = "'Agama"
            xlWorkSheet.Cells(2, 75).Value = "'Nama Wali Kelas Siswa"
            xlWorkSheet.Cells(2, 76).Value = "'NPSN "
            xlWorkSheet.Cells(2, 77).Value = "'Nomor Blanko SKHUN Jenjang Sebelumnya (SMP/MTs/Sederajat)"
            xlWorkSheet.Cells(2, 78).Value = "'Nomor Seri Ijasah "
            xlWorkSheet.Cells(2, 79).Value = "'Nilai UN (total) "
            xlWorkSheet.Cells(2, 80).Value = "'Tanggal Kelulusan  "
            xlWorkSheet.Cells(2, 81).Value = "'Wali - Nama"
            xlWorkSheet.Cells(2, 82).Value = "'Wali - Tahun Lahir"
            xlWorkSheet.Cells(2, 83).Value = "'Wali - NIK/Nomor KTP"
            xlWorkSheet.Cells(2, 84).Value = "'Wali - Pendidikan"
            xlWorkSheet.Cells(2, 85).Value = "'Wali - Pekerjaan"
            xlWorkSheet.Cells(2, 86).Value = "'Wali - Penghasilan"
            xlWorkSheet.Cells(2, 87).Value = "'Status Tempat Tinggal Siswa"
            ' Column 88 is the last labelled column. Rows 3 and 4 stay empty because grid data
            ' begins at row 5.
            xlWorkSheet.Cells(2, 88).Value = "'Bahasa Asing Yang Dipilih (Khusus Siswa Jurusan Bahasa)"
            '=========Gabungkan DatagridView2 ke worksheet excel============
            For j = 0 To DataGridView2.RowCount - 1
                ' Every cell of every grid row is copied, including hidden columns, because the
                ' loops use ColumnCount and RowCount without checking visibility. If the grid
                ' allows adding rows, RowCount includes its new-row entry, whose empty cells
                ' produce a row of blank text.
                For i = 0 To DataGridView2.ColumnCount - 1

                    ' An empty grid cell (Nothing) becomes an empty string. The concatenation
                    ' below then writes just the apostrophe prefix, which Excel shows as a blank
                    ' cell.
                    If DataGridView2(i, j).Value Is Nothing Then
                        str_cell = ""
                    Else
                        ' Value is an Object and is converted to String implicitly here, so
                        ' numbers and dates reach the sheet in their default string form rather
                        ' than as Excel numbers.
                        str_cell = DataGridView2(i, j).Value
                    End If
                    ' Grid row j goes to sheet row j + 5 and grid column i goes to sheet column i
                    ' + 1. For example, the grid cell at column 27, row 2 lands in Cells(7, 28),
                    ' which is AB7. The leading apostrophe keeps values such as NIK or NIS numbers
                    ' as text, so Excel does not alter their leading zeros or long digit strings.
                    xlWorkSheet.Cells(j + 5, i + 1).Value = "'" + str_cell

                    ' Only cells whose own Style.BackColor is exactly Color.Red are highlighted.
                    ' Other colours, and red that comes only from a row, column or default style,
                    ' are ignored.
                    If (DataGridView2(i, j).Style.BackColor = Color.Red) Then
                        ' Each branch compares the Integer i with a numeric string. Visual Basic
                        ' converts the string to a number for the comparison, so i = "10" is true
                        ' when i is 10. Exactly one branch matches for any i from 0 to 88, and it
                        ' turns the zero-based column index into that column's Excel letters.
                        If (i = "0") Then
                            ' The address is built as column letters followed by the sheet row, so
                            ' grid row 0 gives A5. The fill goes on the same cell that received
                            ' the value above, using palette index 3.
                            xlWorkSheet.Range("A" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "1") Then
                            xlWorkSheet.Range("B" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "2") Then
                            xlWorkSheet.Range("C" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "3") Then
                            xlWorkSheet.Range("D" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "4") Then
                            xlWorkSheet.Range("E" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "5") Then
                            xlWorkSheet.Range("F" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "6") Then
                            xlWorkSheet.Range("G" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "7") Then
                            xlWorkSheet.Range("H" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "8") Then
                            xlWorkSheet.Range("I" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "9") Then
                            xlWorkSheet.Range("J" & j + 5).Interior.ColorIndex = 3
                        End If
                        ' Two-digit indexes start here. The comparisons are numeric, so "10" never
                        ' also matches i = 1.
                        If (i = "10") Then
                            xlWorkSheet.Range("K" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "11") Then
                            xlWorkSheet.Range("L" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "12") Then
                            xlWorkSheet.Range("M" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "13") Then
                            xlWorkSheet.Range("N" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "14") Then
                            xlWorkSheet.Range("O" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "15") Then
                            xlWorkSheet.Range("P" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "16") Then
                            xlWorkSheet.Range("Q" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "17") Then
                            xlWorkSheet.Range("R" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "18") Then
                            xlWorkSheet.Range("S" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "19") Then
                            xlWorkSheet.Range("T" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "20") Then
                            xlWorkSheet.Range("U" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "21") Then
                            xlWorkSheet.Range("V" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "22") Then
                            xlWorkSheet.Range("W" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "23") Then
                            xlWorkSheet.Range("X" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "24") Then
                            xlWorkSheet.Range("Y" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "25") Then
                            xlWorkSheet.Range("Z" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "26") Then
                            ' From index 26 the letters wrap to two-letter names: 26 becomes AA,
                            ' and each further index advances the second letter by one.
                            xlWorkSheet.Range("AA" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "27") Then
                            xlWorkSheet.Range("AB" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "28") Then
                            xlWorkSheet.Range("AC" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "29") Then
                            xlWorkSheet.Range("AD" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "30") Then
                            xlWorkSheet.Range("AE" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "31") Then
                            xlWorkSheet.Range("AF" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "32") Then
                            xlWorkSheet.Range("AG" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "33") Then
                            xlWorkSheet.Range("AH" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "34") Then
                            xlWorkSheet.Range("AI" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "35") Then
                            xlWorkSheet.Range("AJ" & j + 5).Interior.ColorIndex = 3
                        End If

                        If (i = "36") Then
                            xlWorkSheet.Range("AK" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "37") Then
                            xlWorkSheet.Range("AL" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "38") Then
                            xlWorkSheet.Range("AM" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "39") Then
                            xlWorkSheet.Range("AN" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "40") Then
                            xlWorkSheet.Range("AO" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "41") Then
                            xlWorkSheet.Range("AP" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "42") Then
                            xlWorkSheet.Range("AQ" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "43") Then
                            xlWorkSheet.Range("AR" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "44") Then
                            xlWorkSheet.Range("AS" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "45") Then
                            xlWorkSheet.Range("AT" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "46") Then
                            xlWorkSheet.Range("AU" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "47") Then
                            xlWorkSheet.Range("AV" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "48") Then
                            xlWorkSheet.Range("AW" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "49") Then
                            xlWorkSheet.Range("AX" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "50") Then
                            xlWorkSheet.Range("AY" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "51") Then
                            xlWorkSheet.Range("AZ" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "52") Then
                            ' Index 52 is where the first letter moves from A to B, because 52 = 2
                            ' × 26. AZ was index 51.
                            xlWorkSheet.Range("BA" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "53") Then
                            xlWorkSheet.Range("BB" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "54") Then
                            xlWorkSheet.Range("BC" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "55") Then
                            xlWorkSheet.Range("BD" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "56") Then
                            xlWorkSheet.Range("BE" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "57") Then
                            xlWorkSheet.Range("BF" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "58") Then
                            xlWorkSheet.Range("BG" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "59") Then
                            xlWorkSheet.Range("BH" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "60") Then
                            xlWorkSheet.Range("BI" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "61") Then
                            xlWorkSheet.Range("BJ" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "62") Then
                            xlWorkSheet.Range("BK" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "63") Then
                            xlWorkSheet.Range("BL" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "64") Then
                            xlWorkSheet.Range("BM" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "65") Then
                            xlWorkSheet.Range("BN" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "66") Then
                            xlWorkSheet.Range("BO" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "67") Then
                            xlWorkSheet.Range("BP" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "68") Then
                            xlWorkSheet.Range("BQ" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "69") Then
                            xlWorkSheet.Range("BR" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "70") Then
                            xlWorkSheet.Range("BS" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "71") Then
                            xlWorkSheet.Range("BT" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "72") Then
                            xlWorkSheet.Range("BU" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "73") Then
                            xlWorkSheet.Range("BV" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "74") Then
                            xlWorkSheet.Range("BW" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "75") Then
                            xlWorkSheet.Range("BX" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "76") Then
                            xlWorkSheet.Range("BY" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "77") Then
                            xlWorkSheet.Range("BZ" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "78") Then
                            ' Index 78 starts the C prefix (3 × 26), so indexes 78 to 88 map to CA
                            ' through CK.
                            xlWorkSheet.Range("CA" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "79") Then
                            xlWorkSheet.Range("CB" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "80") Then
                            xlWorkSheet.Range("CC" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "81") Then
                            xlWorkSheet.Range("CD" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "82") Then
                            xlWorkSheet.Range("CE" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "83") Then
                            xlWorkSheet.Range("CF" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "84") Then
                            xlWorkSheet.Range("CG" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "85") Then
                            xlWorkSheet.Range("CH" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "86") Then
                            xlWorkSheet.Range("CI" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "87") Then
                            xlWorkSheet.Range("CJ" & j + 5).Interior.ColorIndex = 3
                        End If
                        If (i = "88") Then
                            ' Index 88 maps to CK, sheet column 89, one column past the last
                            ' header label in row 2. If the grid has more than 89 columns, the
                            ' extra values are still written by the copy above but get no fill,
                            ' because no branch matches indexes beyond 88.
                            xlWorkSheet.Range("CK" & j + 5).Interior.ColorIndex = 3
                        End If
                    End If

                Next
            Next

            'save the file
            xlWorkSheet.Name = "Siswa MA"
            ' The rename happens only after all writes through the sheet object are done. xlExcel8
            ' selects the Excel 97-2003 .xls format, which matches the extension in nama_file.
            ' Worksheet.SaveAs saves the whole workbook, not just this sheet.
            xlWorkSheet.SaveAs(nama_file, Excel.XlFileFormat.xlExcel8)
            ' Close runs after the save with no arguments, so the workbook has no pending changes
            ' when it closes. Closing it before Quit lets the Excel instance shut down without an
            ' open document.
            xlWorkBook.Close()
            xlApp.Quit()
            'release the object
            releaseObject(xlApp)
            ' releaseObject is called once each on the application, workbook and worksheet, all
            ' after Quit. None of the three COM references is used after this point.
            releaseObject(xlWorkBook)
            releaseObject(xlWorkSheet)
            ' This message and Label8 are reached only after SaveAs, Close and Quit have all
            ' returned, so they report a file that was written.
            MessageBox.Show("Data yang tidak lulus validasi disimpan di " & nama_file, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Label8 keeps the saved path visible on the form after the message box is dismissed.
            Label8.Text = "Data yang tidak lulus validasi disimpan di " & nama_file
        Catch ex As Exception
            ' Only ex.Message is shown. The path, row or column being processed when the failure
            ' happened is not included.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exit Sub ends the method after the error is shown. The empty Finally adds no cleanup
            ' on either path.
            Exit Sub
        Finally
        End Try
    End Sub


End Class
