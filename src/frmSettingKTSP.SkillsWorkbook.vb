' Builds an Excel worksheet listing every skill or self-development code with its description,
' then saves it as an .xls file in the application's template folder. Excel is driven through COM
' interop: a new workbook is created, and title, institution lines, instructions and a header row
' are written first. The code list then comes from an OleDb query and fills the rows beneath the
' header. After saving, Excel is quit, its objects are passed to releaseObject, and the folder is
' opened in Explorer.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient

Partial Public Class frmSettingKTSP
    Inherits System.Windows.Forms.Form

    Public Sub CreateKeterampilan()
        Try
            Dim ex_s As String
            Dim kode As String = ""
            Dim desc As String = ""
            Dim no_a As String = ""
            Dim ketrmp As String = ""
            Dim KUI As String = ""
            Dim uraian As String = ""
            Dim unitCode As String = ""
            Dim descUnit As String = ""
            Dim ExcelFileName As String
            ' Type.Missing tells the COM call that its optional template argument is omitted.
            Dim optional_ = Type.Missing
            ' The name ends in the current date as ddMMyyyy, so runs on the same day produce the
            ' same file name.
            ExcelFileName = Application.StartupPath & "\template\DAFTAR-KETERANGAN-PENGEMBANGAN-SISWa-" & Now.Date.ToString("ddMMyyyy") + ".xls"

            Dim ExcelX = New Excel.Application
            Dim ExcelBook As Excel.Workbook = ExcelX.Workbooks.Add(optional_)
            Dim Ws As Excel.Worksheet = CType(ExcelBook.Sheets("Sheet1"), Excel.Worksheet)
            ' A leading apostrophe makes Excel store the value as literal text instead of parsing
            ' it.
            Ws.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
            Ws.Cells(2, 1).value = "'KETERAMPILAN DAN PENGEMBANGAN DIRI SISWA"
            With Ws.Range("A1:B2")

                .Font.Name = "Tahoma"
                .Font.Size = 16
                .Font.Bold = True
            End With
            ExcelBook.Worksheets.Application.ActiveWindow.DisplayGridlines = False

            Ws.Cells(4, 1).value = "'NSM "
            Ws.Cells(5, 1).value = "'Nama Lembaga"

            With Ws.Range("A4:D12")

                .Font.Name = "Arial"
                .Font.Bold = True
            End With

            Ws.Cells(4, 3).value = "' : " & myID
            Ws.Cells(5, 3).value = "' : " & myNama

            Ws.Cells(8, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data."
            Ws.Cells(9, 1).value = "'- Jika ada penambahan, dapat ditambah pada List Keterampilan agar kodenya konsisten"
            With Ws.Range("A8:D9")

                .Font.Bold = False
                .Font.Italic = True
            End With
            ' iCol is used as a row offset here, so 2 + 9 puts the column headers on row 11.
            Dim iRow_ As Integer = 1
            Dim iCol As Integer = 9
            Ws.Cells(2 + iCol, 1).value = "'No. "
            Ws.Cells(2 + iCol, 2).value = "'Kode"
            Ws.Cells(2 + iCol, 3).value = "'Keterampilan/Pengembangan Diri"
            Ws.Range("A1").ColumnWidth = 3
            Ws.Range("B1").ColumnWidth = 30
            Ws.Range("c1").ColumnWidth = 70
            Dim C_Reader As OleDbDataReader
            Dim MyConn2 As OleDbConnection
            Dim I_RowTotal As String
            Dim rowx_ As String
            MyConn2 = New OleDbConnection(MyconnStr)
            rowx_ = "0"

            MySQL = " select ekskul_kode, ekskul_desc  FROM mst_r_ekskul " & _
                    " order by ekskul_kode "
            ' The connection was closed just before the state check, so that check always reaches
            ' Open.
            MyConn2.Close()
            Cmd = New OleDbCommand(MySQL, MyConn2)
            If MyConn2.State = ConnectionState.Open Then
                MyConn2.Close()
            Else
                MyConn2.Open()
            End If

            DrOle = Cmd.ExecuteReader


            ' Records start on row 12, directly under the header row 11, and move down one row per
            ' record in ekskul_kode order.
            iCol = 12
            Do While DrOle.Read
                kode = DrOle.Item("ekskul_kode").ToString
                desc = DrOle.Item("ekskul_desc").ToString
                ' The apostrophe keeps codes as text, so a code such as "01" keeps its leading
                ' zero.
                Ws.Cells(iCol, 2).value = "'" & kode
                Ws.Cells(iCol, 3).value = "" & desc
                iCol = iCol + 1
            Loop
            iCol = 9
            ' With iCol reset to 9, this range is A11:C211: the header plus 200 rows, bordered
            ' however many records were read.
            With Ws.Range("A" & 2 + iCol & ":" & "C" & 2 + iCol + 200)
                .VerticalAlignment = Excel.Constants.xlCenter
                .HorizontalAlignment = Excel.Constants.xlLeft
                .Borders.LineStyle = Excel.Constants.xlSolid
            End With
            ' Column A is numbered 1 to 200 on rows 12 to 211, independent of the record count.
            For i = 1 To 200
                Ws.Cells(2 + iCol + i, "A").value() = i
            Next
            With Ws.Range("A11:C11")
                .Font.Bold = True
                .Interior.ColorIndex = 35
                .RowHeight = 30
            End With

            Ws.Name = "KET-PENGEMBANGAN"
            ' xlExcel8 writes the Excel 97-2003 format that matches the .xls extension.
            Ws.SaveAs(ExcelFileName, Excel.XlFileFormat.xlExcel8)
            ExcelBook.Close()
            ' Excel is quit before its COM objects are handed to releaseObject.
            ExcelX.Quit()
            releaseObject(ExcelX)
            releaseObject(ExcelBook)
            releaseObject(Ws)

            MessageBox.Show("Data disimpan di " & ExcelFileName, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Process.Start("explorer.exe", Application.StartupPath & "\template\")

        Catch ex As Exception
            ' Any failure in the query or the Excel calls ends up in this message.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Finally

        End Try
    End Sub

End Class
