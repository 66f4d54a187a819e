' Builds a blank Excel score-entry sheet for UN and UAMBN exam results, with header labels, column
' headings and 50 numbered student rows. It saves the sheet as an Excel 97-2003 file in the
' template folder and then opens that folder. The Kurikulum and Rombel arguments appear in the
' file name, the sheet name and the header block. CreateTemplate drives Excel through COM interop,
' so both the success path and the Catch close the workbook, quit Excel and pass the COM objects
' to releaseObject.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmUSUAM
    Inherits System.Windows.Forms.Form

    Private ds As DataSet

    Public Sub CreateTemplate(ByVal Kurikulum As String, ByVal Rombel As String)
        Dim xlApp As Excel.Application = Nothing
        Dim xlWorkBook As Excel.Workbook = Nothing
        Dim xlWorkSheet As Excel.Worksheet = Nothing
        Try
            Dim filename, f_kecamatan, f_kabupaten, f_madrasah, f_propinsi As String
            filename = ""
            f_kecamatan = ""
            f_kabupaten = ""
            f_madrasah = ""
            f_propinsi = ""
            Dim opt As Object = Reflection.Missing.Value
            ' For example, Kurikulum "K13" and Rombel "A" give
            ' TMP-UN-K13-A--<myID>-<ddMMyyyy>.xls, so repeat calls with the same arguments on one
            ' day target the same path.
            filename = Application.StartupPath & "\template\TMP-UN-" & Kurikulum & "-" & Rombel & "--" & myID & "-" & Now.ToString("ddMMyyyy") & ".xls"
            xlApp = New Excel.ApplicationClass
            xlWorkBook = xlApp.Workbooks.Add(opt)
            ' The sheet is looked up by the name "Sheet1", so the call fails if the new workbook
            ' has no sheet with that name.
            xlWorkSheet = xlWorkBook.Sheets("Sheet1")

            Dim c As Integer
            ' c offsets the student table. Headings sit at rows c+1 and c+2 (18 and 19), and
            ' student rows start at c+3 (20).
            c = 17
            ' The leading apostrophe makes Excel store the cell as literal text instead of parsing
            ' it.
            xlWorkSheet.Cells(1, 1).value = "'" & "EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
            xlWorkSheet.Cells(2, 1).value = "'" & "NILAI UN & UAM  SISWA "
            With xlWorkSheet.Range("A1:B2")
                .Font.Name = "Tahoma"
                .Font.Size = 16
                .Font.Bold = True
            End With
            xlWorkSheet.Cells(4, 1).value = "'" & "NPSN "
            xlWorkSheet.Cells(5, 1).value = "'" & "Nama Madrasah "
            xlWorkSheet.Cells(6, 1).value = "'" & "Kurikulum "
            xlWorkSheet.Cells(7, 1).value = "'" & "Jurusan "
            xlWorkSheet.Cells(8, 1).value = "'" & "Kelas "
            xlWorkSheet.Cells(9, 1).value = "'" & "Rombel "
            xlWorkSheet.Cells(10, 1).value = "'" & "Semester "
            xlWorkSheet.Cells(11, 1).value = "'" & "Tahun Ajaran "
            xlWorkSheet.Cells(12, 1).value = "'" & "Temp. ID "
            For i As Integer = 1 To 8 Step 1

            Next
            With xlWorkSheet.Range("A4:D12")
                .Font.Name = "Arial"
                .Font.Bold = True
            End With
            ' Only NPSN, madrasah name, curriculum and department get values here, each behind a
            ' literal " : " prefix.
            xlWorkSheet.Cells(4, 3).value = "' : " & myID
            xlWorkSheet.Cells(5, 3).value = "' : " & "Nama Madrasah "
            xlWorkSheet.Cells(6, 3).value = "' : " & Kurikulum
            xlWorkSheet.Cells(7, 3).value = "' : " & "--"
            xlWorkSheet.Cells(13, 1).value = "'" & "- Dilarang merubah, dan mengganti/mengedit kolom dan format data."
            xlWorkSheet.Cells(14, 1).value = "'" & "- Nilai dimasukkan dalam rentang 11-100."
            xlWorkSheet.Cells(15, 1).value = "'" & "- Maksimum 2 angka di belakang koma."
            With xlWorkSheet.Range("A12:D15")
                .Font.Name = "Arial"
                .Font.Bold = False
                .Font.Italic = True
            End With

            Dim bar As Integer
            bar = 1

            xlWorkSheet.Cells(2 + c, 1).value = "'" & "No. "
            xlWorkSheet.Cells(2 + c, 2).value = "'" & "NO-REG"
            xlWorkSheet.Cells(2 + c, 3).value = "'" & "Nama Siswa"

            xlWorkSheet.Range("A1").ColumnWidth = 3
            xlWorkSheet.Range("B1").ColumnWidth = 12
            xlWorkSheet.Range("c1").ColumnWidth = 50

            ' Row 18 holds group titles above the subject headings in row 19: columns D to G for
            ' Ujian Nasional and H to M for UAMBN.
            xlWorkSheet.Cells(1 + c, 4).value = "'" & "Ujian Nasional"
            xlWorkSheet.Cells(2 + c, 4).value = "'" & "IPA"
            xlWorkSheet.Cells(2 + c, 5).value = "'" & "Bhs. Inggris"
            xlWorkSheet.Cells(2 + c, 6).value = "'" & "Bhs. Indonesia"
            xlWorkSheet.Cells(2 + c, 7).value = "'" & "Matematika"

            xlWorkSheet.Cells(1 + c, 8).value = "'" & "UAMBN"
            xlWorkSheet.Cells(2 + c, 8).value = "'" & "KKM"
            xlWorkSheet.Cells(2 + c, 9).value = "'" & "P-A"
            xlWorkSheet.Cells(2 + c, 10).value = "'" & "P-P"
            xlWorkSheet.Cells(2 + c, 11).value = "'" & "K-A"
            xlWorkSheet.Cells(2 + c, 12).value = "'" & "K-P"
            xlWorkSheet.Cells(2 + c, 13).value = "'" & "S"

            ' Setting ColumnWidth on the range D1:FM1 sets every column from D through FM to width
            ' 5.
            xlWorkSheet.Range("d1:Fm1").ColumnWidth = 5

            ' Merging rows 18 and 19 in columns A, B and C lets the No., NO-REG and name headings
            ' span both heading rows.
            xlWorkSheet.Range("a" & 1 + c & ":a" & (2 + c)).MergeCells = True
            xlWorkSheet.Range("B" & 1 + c & ":B" & (2 + c)).MergeCells = True
            xlWorkSheet.Range("c" & 1 + c & ":c" & (2 + c)).MergeCells = True
            ' With c = 17 the range is A18:DS69, which covers the two heading rows plus 50 student
            ' rows. -4108 is Excel's center constant, and LineStyle 1 is a continuous border.
            With xlWorkSheet.Range("A" & 1 + c & ":ds" & (2 + c + 50))
                .Font.Name = "Arial"
                .VerticalAlignment = -4108
                .HorizontalAlignment = -4108
                .Borders.LineStyle = 1
            End With
            ' Numbers the student rows 1 to 50 in column A, on rows 20 to 69.
            For i As Integer = 1 To 50 Step 1
                xlWorkSheet.Cells(2 + c + i, "A").value = i
            Next

            ' Excel rejects sheet names longer than 31 characters or containing characters such as
            ' a slash, so such arguments raise an error that the Catch handles.
            xlWorkSheet.Name = "NILAI-" & Kurikulum & "-" & Rombel

            xlWorkSheet.SaveAs(filename, Excel.XlFileFormat.xlExcel8)
            xlWorkBook.Close()
            xlApp.Quit()
            ' The COM objects are released after Quit.
            releaseObject(xlApp)
            releaseObject(xlWorkBook)
            releaseObject(xlWorkSheet)
            ' Clearing the references means that if the message box or the Explorer launch throws,
            ' the Catch sees xlApp as Nothing and skips a second cleanup.
            xlApp = Nothing
            xlWorkBook = Nothing
            xlWorkSheet = Nothing

            MessageBox.Show("Data yang tidak lulus validasi disimpan di " & filename, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Diagnostics.Process.Start("explorer.exe", Application.StartupPath & "\template\")
        Catch ex As Exception
            ' Each cleanup step has its own empty Try, so a failing Close still lets Quit and the
            ' releases run. Close(False) discards the unsaved workbook without a prompt.
            If xlApp IsNot Nothing Then
                Try
                    If xlWorkBook IsNot Nothing Then xlWorkBook.Close(False)
                Catch
                End Try
                Try
                    xlApp.Quit()
                Catch
                End Try
                releaseObject(xlApp)
                If xlWorkBook IsNot Nothing Then releaseObject(xlWorkBook)
                If xlWorkSheet IsNot Nothing Then releaseObject(xlWorkSheet)
            End If
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
End Class
