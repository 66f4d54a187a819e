' Copies every cell of DataGridView2 into a new Excel workbook through COM interop, writing a
' title row and a 38-column header row first, then the data from worksheet row 5. Any grid cell
' whose background is Color.Red is shaded red in the same worksheet cell. The workbook is saved as
' an .xls file in the "validasi-error" folder under the startup path, named with myID and the
' current date, and the path is shown in a message box and in Label8. On success and on failure
' the workbook is closed, Excel is quit and each COM object is passed to releaseObject.
Imports Microsoft.Office.Interop

Partial Public Class frmLulusanSiswa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and reads DataGridView2 and myID from the form; any exception is caught
    ''' and shown to the user instead of being passed to the caller.
    ''' </summary>
    Public Sub CreatedExcelFailed()
        ' These are declared outside the Try so the Catch block can close and release whatever was
        ' created before the failure; a value still Nothing there means that object was never
        ' created.
        Dim xlApp As Excel.Application = Nothing
        Dim book As Excel.Workbook = Nothing
        Dim workSheet As Excel.Worksheet = Nothing
        Try

            ' Missing.Value is passed for the optional template argument of Workbooks.Add, so a
            ' blank default workbook is created.
            Dim misValue As Object = System.Reflection.Missing.Value
            Dim SaveFile As String
            ' The "ddMMyyyy" format gives eight digits with no separators, so the file name has
            ' the form "Validasi siswa (error) <myID> -- <eight digits>.xls". Nothing here creates
            ' the folder, so it must exist before SaveAs runs, otherwise the Catch block reports
            ' the error.
            SaveFile = Application.StartupPath & "\validasi-error\" & "Validasi siswa (error) " & myID & " -- " & Now.ToString("ddMMyyyy") & ".xls"
            ' Starts a separate Excel process. Excel must be installed for the interop call to
            ' succeed.
            xlApp = New Excel.ApplicationClass
            book = xlApp.Workbooks.Add(misValue)
            ' Relies on the new workbook holding a sheet named "Sheet1"; if it does not, the
            ' lookup throws and the Catch block handles it.
            workSheet = CType(book.Sheets("Sheet1"), Excel.Worksheet)

            'Tulis Head
            workSheet.Cells(1, 1).value = "'" & "Daftar Nama Lulusan pada Madrasah Aliyah - Tahun Pelajaran 2013/2014 (Baca Petunjuk Pengisian Data pada Sheet 'PETUNJUK' dengan seksama !!)  "
            ' The leading apostrophe makes Excel store each value as literal text, so codes with
            ' leading zeros or date-like strings are not converted. Row 2 holds headers for
            ' columns A to AL, and rows 3 and 4 are left empty.
            workSheet.Cells(2, 1).value = "'" & "NSM  "
            workSheet.Cells(2, 2).value = "'" & "NPSN  "
            workSheet.Cells(2, 3).value = "'" & "Nama Madrasah  "
            workSheet.Cells(2, 4).value = "'" & "Status Lembaga "
            workSheet.Cells(2, 5).value = "'" & "Alamat"
            workSheet.Cells(2, 6).value = "'" & "Provinsi"
            workSheet.Cells(2, 7).value = "'" & "Kabupaten/Kota"
            workSheet.Cells(2, 8).value = "'" & "Kecamatan"
            workSheet.Cells(2, 9).value = "'" & "Kelurahan"
            workSheet.Cells(2, 10).value = "'" & "Kode Pos"
            workSheet.Cells(2, 11).value = "'" & "NIS Lokal"
            workSheet.Cells(2, 12).value = "'" & "NIS Nasional"
            workSheet.Cells(2, 13).value = "'" & "Nama Lengkap Siswa"
            workSheet.Cells(2, 14).value = "'" & "Tempat Lahir"
            workSheet.Cells(2, 15).value = "'" & "Tanggal Lahir (dd/mm/yyyy)"
            workSheet.Cells(2, 16).value = "'" & "Jenis Kelamin"
            workSheet.Cells(2, 17).value = "'" & "Jurusan"
            workSheet.Cells(2, 18).value = "'" & "Total Nilai UN"
            workSheet.Cells(2, 19).value = "'" & "Rata-rata Nilai UN"
            workSheet.Cells(2, 20).value = "'" & "Lama Waktu Penyesaian Pendidikan"
            workSheet.Cells(2, 21).value = "'" & "Jenis Pendidikan Lanjutan"
            workSheet.Cells(2, 22).value = "'" & "Kode Perguruan Tinggi"
            workSheet.Cells(2, 23).value = "'" & "Nama Perguruan Tinggi"
            workSheet.Cells(2, 24).value = "'" & "Nama Perguruan Tinggi (Lainnya)"
            workSheet.Cells(2, 25).value = "'" & "Nomor Induk Kependudukan (NIK)"
            workSheet.Cells(2, 26).value = "'" & "Agama"
            workSheet.Cells(2, 27).value = "'" & "Tanggal Awal Masuk Siswa di Tingkat 10"
            workSheet.Cells(2, 28).value = "'" & "Nomor Peserta UN Madrasah Aliyah"
            workSheet.Cells(2, 29).value = "'" & "Kategori Lulusan"
            workSheet.Cells(2, 30).value = "'" & "Nomor Blanko SKHUN"
            workSheet.Cells(2, 31).value = "'" & "Nomor Seri Ijazah"
            workSheet.Cells(2, 32).value = "'" & "Tanggal Kelulusan MA"
            workSheet.Cells(2, 33).value = "'" & "Nilai - Al Qur'an"
            workSheet.Cells(2, 34).value = "'" & "Nilai - Akidah"
            workSheet.Cells(2, 35).value = "'" & "Nilai - Fiqih"
            workSheet.Cells(2, 36).value = "'" & "Nilai - SKI"
            workSheet.Cells(2, 37).value = "'" & "Nilai - Bhs. Arab"
            workSheet.Cells(2, 38).value = "'" & "Nilai - Ilmu Kalam"

            ' Grid cell (column b, row a) goes to worksheet row a + 5 and column b + 1. For
            ' example, grid column 2 of row 0 lands in C5. When the grid allows new rows, RowCount
            ' also counts the blank new-row placeholder.
            For a = 0 To DataGridView2.RowCount - 1
                For b = 0 To DataGridView2.ColumnCount - 1
                    Dim str_ As String
                    ' A Nothing value becomes an empty string, so that cell holds only the text
                    ' prefix.
                    If DataGridView2.Item(b, a).Value Is Nothing Then
                        str_ = ""
                    Else
                        str_ = DataGridView2.Item(b, a).Value
                    End If

                    workSheet.Cells(a + 5, b + 1).value = "'" & str_
                    ' Color equality is used here, so the cell is marked only when its style
                    ' BackColor was set to Color.Red itself.
                    If DataGridView2.Item(b, a).Style.BackColor = Color.Red Then

                        ' b is an integer compared with string literals, and VB converts the
                        ' string to a number for the comparison. The branches map the column index
                        ' to its Excel letter: 0 is A, 25 is Z, 26 is AA and 37 is AL. A red
                        ' column above index 37 still gets its value written but no shading.
                        ' ColorIndex 3 is red in Excel's default palette.
                        If b = "0" Then
                            workSheet.Range("A" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "1" Then
                            workSheet.Range("B" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "2" Then
                            workSheet.Range("C" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "3" Then
                            workSheet.Range("D" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "4" Then
                            workSheet.Range("E" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "5" Then
                            workSheet.Range("F" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "6" Then
                            workSheet.Range("G" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "7" Then
                            workSheet.Range("H" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "8" Then
                            workSheet.Range("I" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "9" Then
                            workSheet.Range("J" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "10" Then
                            workSheet.Range("K" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "11" Then
                            workSheet.Range("L" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "12" Then
                            workSheet.Range("M" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "13" Then
                            workSheet.Range("N" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "14" Then
                            workSheet.Range("O" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "15" Then
                            workSheet.Range("P" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "16" Then
                            workSheet.Range("Q" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "17" Then
                            workSheet.Range("R" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "18" Then
                            workSheet.Range("S" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "19" Then
                            workSheet.Range("T" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "20" Then
                            workSheet.Range("U" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "21" Then
                            workSheet.Range("V" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "22" Then
                            workSheet.Range("W" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "23" Then
                            workSheet.Range("X" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "24" Then
                            workSheet.Range("Y" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "25" Then
                            workSheet.Range("Z" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "26" Then
                            workSheet.Range("AA" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "27" Then
                            workSheet.Range("AB" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "28" Then
                            workSheet.Range("AC" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "29" Then
                            workSheet.Range("AD" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "30" Then
                            workSheet.Range("AE" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "31" Then
                            workSheet.Range("AF" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "32" Then
                            workSheet.Range("AG" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "33" Then
                            workSheet.Range("AH" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "34" Then
                            workSheet.Range("AI" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "35" Then
                            workSheet.Range("AJ" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "36" Then
                            workSheet.Range("AK" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                        If b = "37" Then
                            workSheet.Range("AL" & (a + 5), Type.Missing).Interior.ColorIndex = 3
                        End If
                    End If
                Next
            Next
            ' The sheet is renamed only after all cells are filled, and before the save, so the
            ' saved file carries the new name.
            workSheet.Name = "Lulusan MA"
            ' xlExcel8 is the Excel 97-2003 binary format, which matches the .xls extension in
            ' SaveFile.
            workSheet.SaveAs(SaveFile, Excel.XlFileFormat.xlExcel8)
            ' The workbook is closed before Excel quits so the process can exit. Each COM
            ' reference is then handed to releaseObject.
            book.Close()
            xlApp.Quit()
            releaseObject(xlApp)
            releaseObject(book)
            releaseObject(workSheet)
            ' Reached only after SaveAs has returned, so the reported path refers to a written
            ' file.
            MessageBox.Show("Data yang tidak lulus validasi disimpan di " & SaveFile, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Label8.Text = "Data yang tidak lulus validasi disimpan di " & SaveFile
        Catch ex As Exception
            ' Any error from closing or quitting is swallowed here so that the release calls still
            ' run and the original exception is the one reported. Close(False) discards the
            ' unsaved workbook without a save prompt.
            Try
                If book IsNot Nothing Then book.Close(False)
                If xlApp IsNot Nothing Then xlApp.Quit()
            Catch
            End Try
            ' Only the objects that were actually created before the failure are released.
            If xlApp IsNot Nothing Then releaseObject(xlApp)
            If book IsNot Nothing Then releaseObject(book)
            If workSheet IsNot Nothing Then releaseObject(workSheet)
            ' Shows only ex.Message. Label8 is left unchanged on this path.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

End Class
