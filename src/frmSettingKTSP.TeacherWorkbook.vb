' Builds an Excel .xls template for recording which teacher handles each subject, and adds small
' input and tooltip handlers for the settings form. CreateGuruMapel starts Excel through COM
' interop and writes a header block from form values and myID/myNama. It then looks up a code
' through CariData for each checked item in four checklists, writes code and name rows, and frames
' a fixed 50-row numbered table. The file is saved under the startup template folder, Excel is
' closed and its objects released, and the folder is opened in Explorer.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.String
Imports Microsoft.Office.Interop

Partial Public Class frmSettingKTSP
    Inherits System.Windows.Forms.Form

    Public Sub CreateGuruMapel()
        Dim MapelKode3 As String = ""
        Dim MapelNama3 As String = ""
        Dim MapelHeader As String = ""
        Dim nMapel1 As String = ""
        Dim nMapel2 As String = ""
        Dim nMapel3 As String = ""
        Dim nMapel4 As String = ""
        Dim nSemester As String = ""
        Dim misValue As Object = System.Reflection.Missing.Value
        Dim sNameTemp As String
        ' The path takes the form template\TMP-<description>-<myID>-<ddMMyyyy>-GURU.xls, so the
        ' same description on the same day produces the same file name.
        sNameTemp = Application.StartupPath & "\template\TMP-" & txtTempDesc.Text & "-" & myID & "-" & Now.ToString("ddMMyyyy") & "-GURU.xls"
        Dim xlApp As New Excel.ApplicationClass
        Dim xlWorkBook As Excel.Workbook
        Dim xlWorkSheet As Excel.Worksheet
        'Create new Workbook
        xlWorkBook = xlApp.Workbooks.Add(misValue)
        'Create new Worksheet 1
        xlWorkSheet = xlWorkBook.Sheets("Sheet1")
        Dim i, j As Integer
        ' 17 is the base offset: the column header row is 2 + j = 19, and data rows start at 20
        ' because j is reset to 19 and incremented before each write.
        j = 17
        ' The leading apostrophe makes Excel store the value as text and does not show in the
        ' cell.
        xlWorkSheet.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
        xlWorkSheet.Cells(2, 1).value = "'GURU MATA PELAJARAN "
        With xlWorkSheet.Range("A1:B2")
            .Font.Size = 16
            .Font.Bold = True
        End With
        xlApp.ActiveWindow.DisplayGridlines = False

        xlWorkSheet.Cells(4, 1).value = "'NPSN "
        xlWorkSheet.Cells(5, 1).value = "'Nama Madrasah "
        xlWorkSheet.Cells(6, 1).value = "'Kurikulum "
        xlWorkSheet.Cells(7, 1).value = "'Jurusan "

        xlWorkSheet.Cells(8, 1).value = "'Kelas "
        xlWorkSheet.Cells(9, 1).value = "'Rombel "
        xlWorkSheet.Cells(10, 1).value = "'Semester "
        xlWorkSheet.Cells(11, 1).value = "'Tahun Ajaran "
        xlWorkSheet.Cells(12, 1).value = "'Kode Temp. "
        For i = 1 To 8
        Next
        With xlWorkSheet.Range("A4:D12")
            .Font.Bold = True
        End With
        ' If neither radio button is checked, nMapel3 stays empty and the Kurikulum row shows only
        ' the colon.
        If RadioKtsp.Checked = True Then
            nMapel3 = "KTSP"
        End If
        If RadioKurtilas.Checked = True Then
            nMapel3 = "K-13"
        End If
        xlWorkSheet.Cells(4, 3).value = "' : " & myID
        xlWorkSheet.Cells(5, 3).value = "' : " & myNama
        xlWorkSheet.Cells(6, 3).value = "' : " & nMapel3
        xlWorkSheet.Cells(7, 3).value = "' : --"
        xlWorkSheet.Cells(8, 3).value = "' : " & cboKelas.Text
        xlWorkSheet.Cells(9, 3).value = "' : " & cboRombel.Text
        xlWorkSheet.Cells(10, 3).value = "' : " & cboSemester.Text
        xlWorkSheet.Cells(11, 3).value = "' : " & txtTempThn1.Text & "-" & txtTempThn2.Text
        xlWorkSheet.Cells(12, 3).value = "' : " & txtTempKode.Text
        '-------------------------------------------------------------
        xlWorkSheet.Cells(13, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data."
        xlWorkSheet.Cells(14, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data kode dan Nama Mapel."
        xlWorkSheet.Cells(15, 1).value = "'- Data NIP/NOPEG dan Nama Guru harus sama dengan data yang di Download dari VervalUN "
        With xlWorkSheet.Range("A13:D15")
            .Font.Bold = False
            .Font.Italic = True
        End With
        ''=========================================
        Dim row As Integer = 1
        xlWorkSheet.Cells(2 + j, 1).value = "'No. "
        xlWorkSheet.Cells(2 + j, 2).value = "'Kode Mapel"
        xlWorkSheet.Cells(2 + j, 3).value = "'Mapel"
        xlWorkSheet.Cells(2 + j, 4).value = "'NIP/Nomor Pegawai"
        xlWorkSheet.Cells(2 + j, 5).value = "'Nama"
        xlWorkSheet.Range("A1").ColumnWidth = 3
        xlWorkSheet.Range("B1").ColumnWidth = 15
        xlWorkSheet.Range("c1").ColumnWidth = 50
        xlWorkSheet.Range("D1").ColumnWidth = 25
        xlWorkSheet.Range("E1").ColumnWidth = 50
        ''-----------------------------------

        j = 19
        For Each item In CheckListA.CheckedItems
            ' Single quotes are doubled so a description containing an apostrophe stays inside the
            ' SQL string literal.
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran_ktsp where matapelajaran_desc='" & CStr(item).Replace("'", "''") & "'   "
            MapelKode3 = CariData(strSQL, "matapelajaran_kd")
            ' A result equal to the column name itself is treated as no match, so that item is
            ' skipped and uses no row.
            If MapelKode3 <> "matapelajaran_kd" Then
                j += 1
                ' The apostrophe keeps the code as text, which preserves any leading zeros.
                xlWorkSheet.Cells(j, 2).value = "'" & MapelKode3
                xlWorkSheet.Cells(j, 3).value = item
            End If
        Next
        ' The same counter j continues here, so rows from lists A, B, C and Mulok follow one
        ' another without gaps, in that order.
        For Each item In CheckListB.CheckedItems
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran_ktsp where matapelajaran_desc='" & CStr(item).Replace("'", "''") & "'   "
            MapelKode3 = CariData(strSQL, "matapelajaran_kd")
            If MapelKode3 <> "matapelajaran_kd" Then
                j += 1
                xlWorkSheet.Cells(j, 2).value = "'" & MapelKode3
                xlWorkSheet.Cells(j, 3).value = item


            End If
        Next
        For Each item In CheckListC.CheckedItems
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran_ktsp where matapelajaran_desc='" & CStr(item).Replace("'", "''") & "'   "
            MapelKode3 = CariData(strSQL, "matapelajaran_kd")
            If MapelKode3 <> "matapelajaran_kd" Then
                j += 1
                xlWorkSheet.Cells(j, 2).value = "'" & MapelKode3
                xlWorkSheet.Cells(j, 3).value = item

            End If
        Next
        For Each item In CheckListMulok.CheckedItems
            strSQL = "select top 1 matapelajaran_kd from mst_r_matapelajaran_ktsp where matapelajaran_desc='" & CStr(item).Replace("'", "''") & "'   "
            MapelKode3 = CariData(strSQL, "matapelajaran_kd")
            If MapelKode3 <> "matapelajaran_kd" Then
                j += 1
                xlWorkSheet.Cells(j, 2).value = "'" & MapelKode3
                xlWorkSheet.Cells(j, 3).value = item

            End If
        Next
        '---------------
        j = 17
        '-----------Data
        With xlWorkSheet.Range("A" & Convert.ToString(2 + j) & ":E" & Convert.ToString(2 + j + 50))
            ' The range runs from row 19 to row 69 (2 + 17 to 2 + 17 + 50), covering the header
            ' row plus 50 data rows.
            .VerticalAlignment = Excel.Constants.xlCenter
            .HorizontalAlignment = Excel.Constants.xlLeft
            .Borders.LineStyle = Excel.Constants.xlSolid
        End With
        ' Numbers 1 to 50 go into rows 20 to 69 whatever the number of subjects written, so any
        ' subject rows past 69 fall outside the bordered, numbered area.
        For k = 1 To 50
            xlWorkSheet.Cells(2 + j + k, "A").value = k
        Next
        '----------------

        With xlWorkSheet.Range("A19:E19")
            ' Only the header row 19 is styled, and this style overrides the left alignment set
            ' above.
            .Font.Bold = True
            .Interior.ColorIndex = 35
            .RowHeight = 30
        End With
        ' Excel rejects sheet names longer than 31 characters or containing characters such as /
        ' or ?, so a long or unusual description makes this assignment throw.
        xlWorkSheet.Name = "TEMP-" & txtTempDesc.Text & "-G"
        ' xlExcel8 is the Excel 97-2003 binary format, which matches the .xls extension.
        xlWorkSheet.SaveAs(sNameTemp, Excel.XlFileFormat.xlExcel8)
        xlWorkBook.Close()
        ' The workbook is closed and Excel told to quit before the three COM references are handed
        ' to releaseObject.
        xlApp.Quit()
        releaseObject(xlApp)
        releaseObject(xlWorkBook)
        releaseObject(xlWorkSheet)
        MessageBox.Show("Data disimpan di " & sNameTemp, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Process.Start("explorer.exe", Application.StartupPath & "\template\")
    End Sub

    Private Sub txtTempThn1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTempThn1.KeyPress
        ' VB evaluates And before Or, so the condition is (not Backspace And not a digit) Or
        ' (period And the text already has a period). Digits and Backspace pass, and every other
        ' key, including the first period, is suppressed. For example, "2" is accepted and "a" is
        ' blocked.
        If Not (e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or e.KeyChar = "." And (txtTempThn1.Text.ToCharArray.Count(Function(c As Char) c = "."c) > 0) Then e.Handled = True

    End Sub

    Private Sub txtTempThn2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTempThn2.KeyPress
        ' This applies the same digit-only rule to the second year, which is written after a dash
        ' to form the Tahun Ajaran range in row 11.
        If Not (e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or e.KeyChar = "." And (txtTempThn2.Text.ToCharArray.Count(Function(c As Char) c = "."c) > 0) Then e.Handled = True

    End Sub

    Private Sub CheckListC_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckListC.SelectedIndexChanged

    End Sub

    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        ' The tooltip is set on every hover, and each call replaces the same text.
        ToolTip1.SetToolTip(Me.Button1, "Refresh")

    End Sub

    Private Sub Button2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseHover
        ToolTip1.SetToolTip(Me.Button2, "Hapus Data.")

    End Sub

    Private Sub Button5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseHover
        ToolTip1.SetToolTip(Me.Button5, "Unduh Kode dan Deskripsi.")

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' This button runs CreateKeterampilan, not the teacher template builder above.
        Call CreateKeterampilan()
    End Sub

End Class
