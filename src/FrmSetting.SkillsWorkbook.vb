' Builds an Excel 97-2003 workbook that lists skill and self-development codes with their
' descriptions, and limits what can be typed into two form text boxes. Clicking Button5 runs
' CreateKeterampilan. It starts Excel through Interop, writes a fixed header block and fills rows
' from the mst_r_ekskul table, read over an OleDb connection. It then formats a 200-row numbered
' grid, saves the file into the template folder beside the executable and opens that folder in
' Explorer. The query text, command and reader are held in the shared MySQL, Cmd and DrOle
' members, not in locals.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class FrmSetting
    Inherits System.Windows.Forms.Form

    Private Sub txtTempThn1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTempThn1.KeyPress
        ' Comparisons bind tighter than Not, Not tighter than And, and And tighter than Or. So any
        ' typed key that is neither backspace (Chr 8) nor a digit is swallowed by setting
        ' e.Handled: "a" is rejected, "7" passes.
        If Not e.KeyChar = Chr(8) And ("0123456789").IndexOf(e.KeyChar) = -1 Or (e.KeyChar = "." And txtTempThn1.Text.ToCharArray.Count(Function(c) c = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub txtTempThn2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTempThn2.KeyPress
        ' Same keystroke filter as txtTempThn1, applied to txtTempThn2.
        If Not e.KeyChar = Chr(8) And ("0123456789").IndexOf(e.KeyChar) = -1 Or (e.KeyChar = "." And txtTempThn2.Text.ToCharArray.Count(Function(c) c = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        CreateKeterampilan()
    End Sub

    Sub CreateKeterampilan()
        Dim xlApp As Excel.Application
        Dim xlWorkBook As Excel.Workbook
        Dim xlWorkSheet As Excel.Worksheet
        Dim misValue As Object = System.Reflection.Missing.Value
        Dim oStr, str1, str2, str3 As String
        Dim i As Integer
        Dim AddUserOle As OleDbConnection
        Dim a() As String
        Dim Kodemp, Kodek1, Kodek2, Kode21, Kode22 As String

        Try
            Dim range As Excel.Range
            Dim range1 As Excel.Range
            str1 = "" : str2 = "" : str3 = "" : Kodemp = "" : Kodek1 = "" : Kodek2 = "" : Kode21 = "" : Kode22 = ""

            misValue = System.Reflection.Missing.Value

            ' The file name carries the current date as ddMMyyyy, so every run on the same day
            ' targets the same .xls path.
            oStr = Application.StartupPath & "\template\DAFTAR-KETERANGAN-PENGEMBANGAN-SISWa-" & Now.ToString("ddMMyyyy") & ".xls"
            xlApp = New Excel.Application
            xlWorkBook = xlApp.Workbooks.Add(misValue)
            ' The sheet is looked up as "Sheet1" and is renamed KET-PENGEMBANGAN just before
            ' saving.
            xlWorkSheet = xlWorkBook.Sheets("Sheet1")

            ' A leading apostrophe makes Excel store the cell as text without showing the
            ' apostrophe. It is also put before each code, so codes are kept as text rather than
            ' converted to numbers.
            xlWorkSheet.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
            xlWorkSheet.Cells(2, 1).value = "'KETERAMPILAN DAN PENGEMBANGAN DIRI SISWA"
            range = xlWorkSheet.Range("A1:B2")
            range.Font.Name = "Tahoma"
            range.Font.Size = 16
            range.Font.Bold = True
            range = Nothing
            ' Gridlines are switched off on Excel's active window, which at this point shows the
            ' new workbook.
            xlWorkBook.Worksheets.Application.ActiveWindow.DisplayGridlines = False

            xlWorkSheet.Cells(4, 1).value = "'NSM "
            xlWorkSheet.Cells(5, 1).value = "'Nama Lembaga"
            range = xlWorkSheet.Range("A4:D12")
            range.Font.Name = "Arial" : range.Font.Bold = True
            range = Nothing
            ' myID and myNama come from elsewhere in the program and appear in column C after a "
            ' : " prefix.
            xlWorkSheet.Cells(4, 3).value = "' : " & myID
            xlWorkSheet.Cells(5, 3).value = "' : " & myNama

            xlWorkSheet.Cells(8, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data."
            xlWorkSheet.Cells(9, 1).value = "'- Jika ada penambahan, dapat ditambah pada List Keterampilan agar kodenya konsisten"
            range = xlWorkSheet.Range("A8:D9")
            range.Font.Bold = False : range.Font.Italic = True
            range = Nothing

            ' kompetensi kede2 pengembangan
            Dim row1 As Integer
            i = 1

            ' With row1 = 9 the column header lands on row 2 + 9 = 11, the row later bolded and
            ' shaded through A11:C11.
            row1 = 9 : xlWorkSheet.Cells(2 + row1, 1).value = "'No. " : xlWorkSheet.Cells(2 + row1, 2).value = "'Kode" : xlWorkSheet.Cells(2 + row1, 3).value = "'Keterampilan/Pengembangan Diri"

            xlWorkSheet.Range("A1").ColumnWidth = 3 : xlWorkSheet.Range("B1").ColumnWidth = 30 : xlWorkSheet.Range("c1").ColumnWidth = 70

            AddUserOle = New OleDbConnection(MyconnStr)
            Dim Guru, Mapel As String
            Guru = "0"
            MySQL = " select ekskul_kode, ekskul_desc  FROM mst_r_ekskul  order by ekskul_kode "
            AddUserOle.Close()

            Cmd = New OleDbCommand(MySQL, AddUserOle)
            ' A freshly created connection is closed, so this branch opens it before ExecuteReader
            ' runs.
            If AddUserOle.State = ConnectionState.Open Then : AddUserOle.Close()
            Else : AddUserOle.Open()
            End If
            DrOle = Cmd.ExecuteReader()
            ' Records start on row 12, just below the header, in ekskul_kode order, with the code
            ' in column B and the description in column C.
            row1 = 12

            Do While DrOle.Read
                Kodemp = DrOle("ekskul_kode").ToString : Mapel = DrOle("ekskul_desc").ToString
                xlWorkSheet.Cells(row1, 2).value = "'" & Kodemp : xlWorkSheet.Cells(row1, 3).value = Mapel
                row1 += 1
            Loop

            row1 = 9
            ' After row1 is reset to 9, the bordered range is A11:C211, the header plus 200 rows.
            ' The loop below numbers column A of rows 12 to 211 from 1 to 200, whatever the record
            ' count.
            range = xlWorkSheet.Range("A" & 2 + row1 & ":C" & 2 + row1 + 200)
            range.VerticalAlignment = Excel.Constants.xlCenter
            range.HorizontalAlignment = Excel.Constants.xlLeft
            range.Borders.LineStyle = Excel.XlLineStyle.xlContinuous
            range = Nothing
            For i = 1 To 200
                xlWorkSheet.Cells(2 + row1 + i, "A").value = i
            Next
            range1 = xlWorkSheet.Range("A11:C11")
            range1.Font.Bold = True 'bold
            range1.Interior.ColorIndex = 35
            range1.RowHeight = 30
            range1 = Nothing
            xlWorkSheet.Name = "KET-PENGEMBANGAN"

            ' xlExcel8 writes the 97-2003 .xls format that matches the extension in oStr.
            xlWorkSheet.SaveAs(oStr, Excel.XlFileFormat.xlExcel8, misValue, misValue, misValue, misValue, _
                            misValue, misValue, misValue, misValue)
            xlWorkBook.Close(misValue, misValue, misValue)
            xlApp.Quit()
            releaseObject(xlApp)
            releaseObject(xlWorkBook)
            releaseObject(xlWorkSheet)
            MessageBox.Show("Data disimpan di " & oStr, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Explorer opens on the template folder so the user can find the saved file.
            Process.Start("explorer.exe", Application.StartupPath & "\template\")

        Catch ex As Exception
            ' Any exception from Excel automation or the database ends in this message box and is
            ' not rethrown.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

        End Try
    End Sub

    Private Sub Button5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseHover
        ' The tooltip text is assigned again on every hover, not once at load.
        ToolTip1.SetToolTip(Button5, "Unduh Kode dan Deskripsi.")
    End Sub

    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        ToolTip1.SetToolTip(Button1, "Refresh.")
    End Sub
End Class
