' Builds a blank Excel template for assigning teachers to subjects and saves it as an .xls file in
' the template folder under the program's startup path. It writes a header block from the form's
' fields and a table with one row per checked subject from five checklists, each with its code
' looked up through CariData. Excel is driven through COM interop. The application, workbook and
' sheet live in locals declared before the Try, so the Finally block can close and release them
' however the Try ends.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class FrmSetting
    Inherits System.Windows.Forms.Form

    Sub CreateGuruMapel()
        Dim xlsBook As Excel.Application = Nothing
        Dim wb As Excel.Workbook = Nothing
        Dim ws As Excel.Worksheet = Nothing
        Try
            Dim XlsKd As String = ""
            Dim XlsDesc As String = ""
            Dim XlsKurikulum As String = ""
            Dim XlsKeterangan As String = ""

            Dim XlsKelas As String = ""
            Dim XlsRombel As String = ""
            Dim XlsSemester As String = ""
            Dim XlsTahun1 As String = ""

            Dim optionalValue As Object = System.Reflection.Missing.Value
            ' The file name follows the pattern TMP-<txtTempDesc>-<myID>-<ddMMyyyy>-GURU.xls. Two
            ' runs on one day with the same description and ID therefore target the same path.
            Dim DestFile As String = System.Windows.Forms.Application.StartupPath + "\template\" & "TMP-" & txtTempDesc.Text & "-" & myID & "-" & Now.ToString("ddMMyyyy") & "-GURU.xls"

            xlsBook = New Excel.ApplicationClass()
            wb = xlsBook.Workbooks.Add(optionalValue)
            ' Relies on a new workbook containing a sheet named Sheet1. If no such sheet exists,
            ' the lookup throws and the Catch below reports it.
            ws = CType(wb.Sheets("Sheet1"), Excel.Worksheet)

            ' ir is a base offset: row 2 + ir = 19 is the table's column-header row.
            Dim ir As Integer = 17

            'Judul kolom
            ws.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
            ' A leading apostrophe makes Excel store the value as literal text instead of
            ' interpreting it.
            ws.Cells(2, 1).value = "'GURU MATA PELAJARAN "
            With ws.Range("A1:B2")
                .Font.Name = "Tahoma"
                .Font.Size = 16
                .Font.Bold = True
            End With
            wb.Worksheets.Application.ActiveWindow.DisplayGridlines = False

            ws.Cells(4, 1).value = "'NPSN "
            ws.Cells(5, 1).value = "'Nama Madrasah "
            ws.Cells(6, 1).value = "'Kurikulum "

            ws.Cells(7, 1).value = "'Jurusan "
            ws.Cells(8, 1).value = "'Kelas "
            ws.Cells(9, 1).value = "'Rombel "
            ws.Cells(10, 1).value = "'Semester "

            ws.Cells(11, 1).value = "'Tahun Ajaran "
            ws.Cells(12, 1).value = "'Kode Temp. "
            Dim xr As Integer
            For xr = 1 To 8
            Next

            With ws.Range("A4:D12")
                .Font.Name = "Arial"
                .Font.Bold = True
            End With

            ' If neither radio button is checked, XlsKurikulum stays empty and row 6 shows only "
            ' : ".
            If RadioKtsp.Checked = True Then XlsKurikulum = "KTSP"
            If RadioKurtilas.Checked = True Then XlsKurikulum = "K-13"

            ws.Cells(4, 3).value = "' : " & myID
            ws.Cells(5, 3).value = "' : " & myNama
            ws.Cells(6, 3).value = "' : " & XlsKurikulum
            ws.Cells(7, 3).value = "' : --"
            ws.Cells(8, 3).value = "' : " & cboKelas.Text
            ws.Cells(9, 3).value = "' : " & cboRombel.Text
            ws.Cells(10, 3).value = "' : " & cboSemester.Text
            ws.Cells(11, 3).value = "' : " & txtTempThn1.Text & "-" & txtTempThn2.Text
            ws.Cells(12, 3).value = "' : " & txtTempKode.Text

            ws.Cells(13, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data."
            ws.Cells(14, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data kode dan Nama Mapel."
            ws.Cells(15, 1).value = "'- Data NIP/NOPEG dan Nama Guru harus sama dengan data yang di Download dari VervalUN "

            With ws.Range("A13:D15")
                .Font.Name = "Arial"
                .Font.Bold = False
                .Font.Italic = True
            End With

            Dim i As Integer = 1
            ws.Cells(2 + ir, 1).value = "'No. "
            ws.Cells(2 + ir, 2).value = "'Kode Mapel"
            ws.Cells(2 + ir, 3).value = "'Mapel"
            ws.Cells(2 + ir, 4).value = "'NIP/Nomor Pegawai"
            ws.Cells(2 + ir, 5).value = "'Nama"
            ' Setting ColumnWidth on one cell sizes its whole column, so these lines set the
            ' widths of columns A to E.
            ws.Range("A1").ColumnWidth = 3
            ws.Range("B1").ColumnWidth = 15
            ws.Range("c1").ColumnWidth = 50
            ws.Range("D1").ColumnWidth = 25
            ws.Range("E1").ColumnWidth = 50
            ' Starting at 19 with the increment before each write puts the first subject on row
            ' 20, directly below the header row.
            ir = 19
            For Each lst In CheckListA.CheckedItems
                ' Doubling apostrophes keeps a subject name such as one containing ' inside the
                ' SQL string literal.
                strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran  where matapelajaran_desc='" & Replace(CStr(lst), "'", "''") & "'   "
                XlsKd = CariData(strSQL, "matapelajaran_kd")
                ' A result equal to the column name itself counts as no match. The subject is
                ' skipped without advancing ir, so the written rows stay contiguous.
                If Not XlsKd = "matapelajaran_kd" Then

                    ir = ir + 1
                    ' The apostrophe prefix keeps a code such as 001 as text, so its leading zeros
                    ' survive.
                    ws.Cells(ir, 2).value = "'" & XlsKd
                    ws.Cells(ir, 3).value = lst
                End If
            Next
            ' ir carries over from list A, so the five lists fill one unbroken run of rows in the
            ' order A, B, C, D, Mulok.
            For Each lst In CheckListB.CheckedItems
                strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran  where matapelajaran_desc='" & Replace(CStr(lst), "'", "''") & "'   "
                XlsKd = CariData(strSQL, "matapelajaran_kd")
                If Not XlsKd = "matapelajaran_kd" Then

                    ir = ir + 1

                    ws.Cells(ir, 2).value = "'" & XlsKd
                    ws.Cells(ir, 3).value = lst
                End If
            Next
            For Each lst In CheckListC.CheckedItems
                strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran  where matapelajaran_desc='" & Replace(CStr(lst), "'", "''") & "'   "
                XlsKd = CariData(strSQL, "matapelajaran_kd")
                If Not XlsKd = "matapelajaran_kd" Then

                    ir = ir + 1

                    ws.Cells(ir, 2).value = "'" & XlsKd
                    ws.Cells(ir, 3).value = lst
                End If
            Next
            For Each lst In CheckListD.CheckedItems
                strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran where matapelajaran_desc='" & Replace(CStr(lst), "'", "''") & "'   "
                XlsKd = CariData(strSQL, "matapelajaran_kd")
                If Not XlsKd = "matapelajaran_kd" Then

                    ir = ir + 1
                    ws.Cells(ir, 2).value = "'" & XlsKd
                    ws.Cells(ir, 3).value = lst
                End If
            Next
            For Each lst In CheckListMulok.CheckedItems
                strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran  where matapelajaran_desc='" & Replace(CStr(lst), "'", "''") & "'   "
                XlsKd = CariData(strSQL, "matapelajaran_kd")
                If Not XlsKd = "matapelajaran_kd" Then
                    ir = ir + 1
                    ws.Cells(ir, 2).value = "'" & XlsKd
                    ws.Cells(ir, 3).value = lst
                End If
            Next
            ' ir is reset to 17 so that 2 + ir again addresses row 19. Borders and formatting
            ' cover the fixed span A19:E69, the header plus 50 rows, however many subjects were
            ' written.
            ir = 17
            With ws.Range("A" & 2 + ir & ":E" & 2 + ir + 50)
                .Font.Name = "Arial"
                .VerticalAlignment = Excel.XlVAlign.xlVAlignCenter
                .HorizontalAlignment = Excel.XlHAlign.xlHAlignLeft
                .Borders.LineStyle = Excel.XlLineStyle.xlContinuous
            End With
            ir = 17
            ' Re-centres column A of the same span, overriding the left alignment set just above,
            ' for the No. column.
            With ws.Range("A" & 2 + ir & ":A" & 2 + ir + 50)
                .Font.Name = "Arial"
                .VerticalAlignment = Excel.XlVAlign.xlVAlignCenter
                .HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
                .Borders.LineStyle = Excel.XlLineStyle.xlContinuous
            End With
            ir = 17
            ' The header row alone gets centred alignment.
            With ws.Range("A" & 2 + ir & ":E" & 2 + ir)
                .Font.Name = "Arial"
                .VerticalAlignment = Excel.XlVAlign.xlVAlignCenter
                .HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
                .Borders.LineStyle = Excel.XlLineStyle.xlContinuous
            End With

            Dim a As Integer
            ' Numbers rows 20 to 69 with 1 to 50. For example, a = 1 gives row 2 + 17 + 1 = 20.
            For a = 1 To 50
                ws.Cells(2 + ir + a, "A").value = a
            Next
            With ws.Range("A19:E19")
                .Font.Name = "Arial"
                .Font.Bold = True
                .Interior.ColorIndex = 35
                .RowHeight = 30
            End With


            ' Excel limits sheet names to 31 characters and rejects characters such as / or ?. A
            ' description that breaks these rules throws into the Catch before anything is saved.
            ws.Name = "TEMP-" + txtTempDesc.Text + "-G"
            ' xlExcel8 is the Excel 97-2003 format, matching the .xls extension in DestFile.
            ws.SaveAs(DestFile, Excel.XlFileFormat.xlExcel8)

            wb.Close()
            xlsBook.Quit()
            releaseObject(xlsBook)
            releaseObject(wb)
            releaseObject(ws)
            ' Nulling xlsBook makes the Finally block skip its cleanup after this successful path
            ' has already closed and released everything.
            xlsBook = Nothing
            MessageBox.Show("Data disimpan di " & DestFile, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Process.Start("explorer.exe", (Application.StartupPath & "\template\"))

        Catch ex As Exception
            ' Any failure, whether COM, lookup or save, is only reported here. No file is
            ' guaranteed to exist afterwards.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If xlsBook IsNot Nothing Then
                Try
                    ' Close(False) discards unsaved changes. Its own Try lets Quit and the
                    ' releases still run if the close fails, so Excel is not left running after an
                    ' error.
                    If wb IsNot Nothing Then wb.Close(False)
                Catch
                End Try
                xlsBook.Quit()
                releaseObject(xlsBook)
                If wb IsNot Nothing Then releaseObject(wb)
                If ws IsNot Nothing Then releaseObject(ws)
            End If
        End Try
    End Sub


End Class
