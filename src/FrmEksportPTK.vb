' Loads PTK records from a semicolon-separated .emis file into the rekap_guru_ma table, and also
' lists, deletes and exports to Excel the records stored for the current myID. Import takes three
' steps in order: Button2 picks the file and enables Button4, Button4 parses the file into the
' DataGridView2 preview and enables Button1, and Button1 inserts the preview rows through
' InsertDetail and then reloads DataGridView1 through LoadPersonal. Every query filters or stamps
' its rows with myID. The methods reuse the MySQL and Cmd variables and the DrOle reader, so each
' one builds its own command just before running it. simpanOk passes the result of InsertDetail
' back to Button1_Click.
Imports System.IO
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel

Public Class FrmEksportPTK
    Dim sSql As String = ""
    Dim strSQL As String = ""  'query utama
    'Declare ADO.NET Object
    Public DrOle As OleDb.OleDbDataReader

    Dim myConn As OleDbConnection = New OleDbConnection(MyconnStr)
    ''' <summary>
    ''' Set to False when InsertDetail starts and to True only after every preview row is inserted;
    ''' Button1_Click reads it to decide whether to clear the preview.
    ''' </summary>
    Dim simpanOk As Boolean = False

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The save button stays disabled until Button4_Click has parsed a file into the preview grid.
    ''' </summary>
    Private Sub FrmBelajar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadPersonal()
        Button1.Enabled = False
    End Sub

    ''' <summary>
    ''' Picking a file only records its path; Button4 stays disabled until a file is chosen, so the
    ''' file cannot be parsed before a path exists.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sFile As String

        Dim dlg As New OpenFileDialog
        ProgressBar1.Value = 0
        dlg.Filter = "File EMIS (*.emis)|*.emis"
        dlg.FilterIndex = 2
        dlg.RestoreDirectory = True
        Button4.Enabled = False
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then

            sFile = dlg.FileName


            txtFileSiswa.Text = sFile
            Button4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fills DataGridView2 from the chosen .emis file, one grid row per data line, and counts the
    ''' rows it added in row, which starts at zero.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim sTempLine As String
        Dim ReadData() As String
        Dim row As Short
        Dim cntData As Short

        If txtFileSiswa.Text = "" Then
            MessageBox.Show("Anda belum memilih file .emis", "Pesan Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If txtFileSiswa.Text <> "" Then
            DataGridView2.Rows.Clear()
            DataGridView2.Refresh()

            cntData = 1
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            Dim totalData As Integer
            ' totalData includes the header line and is used only to scale the progress bar.
            totalData = File.ReadAllLines(txtFileSiswa.Text).Length
            TabControl1.SelectedIndex = 1
            TabControl1.TabPages(1).Focus()
            For Each sTempLine In File.ReadAllLines(txtFileSiswa.Text)

                ' The split does not handle quotes; quotes are stripped from each field
                ' afterwards, so a semicolon inside a quoted value shifts the later columns.
                ReadData = sTempLine.Split(";"c)
                ' cntData starts at 1, so the first line of the file is taken as the header and
                ' skipped.
                If cntData > 1 Then 'skip header
                    ' Lines whose first field is blank add no row but still move the progress bar.
                    If Not ReadData(0).Trim = "" Then
                        ' Fields 1 to 25 fill the 25 grid columns in order, and field 0 is only
                        ' checked for blankness, so every non-blank data line needs at least 26
                        ' fields.
                        DataGridView2.Rows.Add(ReadData(1).Replace("""", ""), ReadData(2).Replace("""", ""), ReadData(3).Replace("""", ""), ReadData(4).Replace("""", ""), ReadData(5).Replace("""", ""), ReadData(6).Replace("""", ""),
                                     ReadData(7).Replace("""", ""), ReadData(8).Replace("""", ""), ReadData(9).Replace("""", ""), ReadData(10).Replace("""", ""), ReadData(11).Replace("""", ""), ReadData(12).Replace("""", ""),
                                     ReadData(13).Replace("""", ""), ReadData(14).Replace("""", ""), ReadData(15).Replace("""", ""), ReadData(16).Replace("""", ""), ReadData(17).Replace("""", ""), ReadData(18).Replace("""", ""),
                                     ReadData(19).Replace("""", ""), ReadData(20).Replace("""", ""), ReadData(21).Replace("""", ""), ReadData(22).Replace("""", ""), ReadData(23).Replace("""", ""), ReadData(24).Replace("""", ""),
                                     ReadData(25).Replace("""", ""))
                        row = row + 1
                    End If
                    ProgressBar1.Value = (cntData / totalData) * 100
                End If
                cntData = cntData + 1
            Next sTempLine
            Button1.Enabled = True
            ' Clearing the path means pressing Button4 again shows the "no file" message instead
            ' of adding the same rows a second time.
            txtFileSiswa.Text = ""


            ProgressBar1.Value = 100

            Label1.Text = "Jumlah Data dibaca : " & row
            MessageBox.Show("file .emis berhasil dibaca dengan data sebanyak : " & row, "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Reads the whole file one line at a time until Peek reports no more characters, then returns
    ''' the lines as an array.
    ''' </summary>
    Function ReadFile(ByVal Filename As [String]) As [String]()
        Dim lines As New List(Of [String])()

        Using sr As New StreamReader(Filename)
            While sr.Peek() >= 0
                lines.Add(sr.ReadLine())
            End While
        End Using
        Return lines.ToArray()
    End Function

    ''' <summary>
    ''' Saves the preview only after the user confirms; on success it clears the preview, switches
    ''' back to the first tab and reloads the stored records.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim k As Integer
        k = MessageBox.Show("Apakah data file .emis akan disimpan?", "Konfirmasi", MessageBoxButtons.YesNo)
        If k = DialogResult.No Then Exit Sub
        If k = DialogResult.Yes Then
            ' InsertDetail reports its own errors and does not throw. After a failed save the
            ' preview keeps its rows.
            InsertDetail()
            ' InsertDetail leaves simpanOk False on any error, so the preview and the enabled save
            ' button stay available for another attempt.
            If Not simpanOk Then Exit Sub
            DataGridView2.Rows.Clear()
            DataGridView2.Refresh()
            TabControl1.SelectedIndex = 0
            TabControl1.TabPages(0).Focus()
            refreshGridData()
            LoadPersonal()
            Button1.Enabled = False

        End If

    End Sub

    Sub refreshGridData()
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
    End Sub

    Sub refreshGridTemp()
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()
    End Sub

    ''' <summary>
    ''' Fills DataGridView1 with every rekap_guru_ma record whose nss equals myID, sorted by nmpeg,
    ''' and shows a message box on any database error.
    ''' </summary>
    Sub LoadPersonal()
        Try
            Dim myConn As OleDbConnection
            Dim myData() As String
            Dim ID As String
            myConn = New OleDbConnection(MyconnStr)
            ID = "0"
            MySQL = " SELECT recid, nomorrecord, nip, nmpeg, noktp, tglhr, lolhr, kdseks, " &
             " tgupd, " &
             " nss, " &
             " pendidikan, " &
             " pendidikan_jur," &
             " status_penugasan," &
             " satminkal_jns, " &
             " statusguru," &
             " statustugaspersonal," &
             " pendidikmapelutama, " &
             " pendidikjammapelutama," &
             " tugaskependidikan," &
             " tugasutama," &
             " NPSN," &
             " lembaga_nama, " &
             " s1_gelar," &
             " s2_gelar," &
             " s3_gelar " &
             " " & vbTab & "FROM " &
             " rekap_guru_ma " &
             " where nss=? " &
             " order by nmpeg asc " &
             " "

            Cmd = New OleDbCommand(MySQL, myConn)
            ' OleDb binds ? placeholders by position, not by name, so the parameter name has no
            ' effect on binding.
            Cmd.Parameters.AddWithValue("@nss", myID)
            If myConn.State = ConnectionState.Open Then
                myConn.Close()
            Else
                myConn.Open()
            End If

            DrOle = Cmd.ExecuteReader
            Do While DrOle.Read
                ' A new 25-element array is made for each record because Rows.Add takes its items
                ' from the array passed in; element order matches the SELECT list and the grid
                ' columns.
                ReDim myData(24)
                myData(0) = DrOle.Item("recid").ToString
                myData(1) = DrOle.Item("nomorrecord").ToString
                myData(2) = DrOle.Item("nip").ToString
                myData(3) = DrOle.Item("nmpeg").ToString
                myData(4) = DrOle.Item("noktp").ToString
                myData(5) = DrOle.Item("tglhr").ToString
                myData(6) = DrOle.Item("lolhr").ToString
                myData(7) = DrOle.Item("kdseks").ToString
                myData(8) = DrOle.Item("tgupd").ToString
                myData(9) = DrOle.Item("nss").ToString
                myData(10) = DrOle.Item("pendidikan").ToString
                myData(11) = DrOle.Item("pendidikan_jur").ToString
                myData(12) = DrOle.Item("status_penugasan").ToString
                myData(13) = DrOle.Item("satminkal_jns").ToString
                myData(14) = DrOle.Item("statusguru").ToString
                myData(15) = DrOle.Item("statustugaspersonal").ToString
                myData(16) = DrOle.Item("pendidikmapelutama").ToString
                myData(17) = DrOle.Item("pendidikjammapelutama").ToString
                myData(18) = DrOle.Item("tugaskependidikan").ToString
                myData(19) = DrOle.Item("tugasutama").ToString
                myData(20) = DrOle.Item("npsn").ToString
                myData(21) = DrOle.Item("lembaga_nama").ToString


                myData(22) = DrOle.Item("s1_gelar").ToString
                myData(23) = DrOle.Item("s2_gelar").ToString
                myData(24) = DrOle.Item("s3_gelar").ToString

                Me.DataGridView1.Rows.Add(myData)
            Loop
            myConn.Close()
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan menampilkan dari database.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Inserts every DataGridView2 row into rekap_guru_ma as one parameterised INSERT per row and
    ''' sets simpanOk only when all rows succeed.
    ''' </summary>
    Sub InsertDetail()
        Dim Insert_value As String
        Dim myConn As OleDbConnection
        Dim insertCmd As OleDbCommand
        Dim sValue As String
        Dim sKoma As String
        Dim i As Short
        Dim rnd As System.Random
        Dim iRow As Integer
        Dim iCol As Integer
        simpanOk = False
        Try
            myConn = New OleDbConnection(MyconnStr)
            Insert_value = ""
            sValue = ""
            sKoma = ""
            insertCmd = New OleDbCommand
            i = 0
            rnd = New System.Random
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0


            ' The column list names 27 columns: the 25 grid values fill nomorrecord through ceksum
            ' in grid order, createdate takes date(), and createby takes myID.
            For iRow = 0 To DataGridView2.Rows.Count - 1
                MySQL = " insert into rekap_guru_ma " &
                "(" &
                "  nomorrecord, nip, nmpeg, noktp, tglhr, lolhr, kdseks, " &
                " tgupd, " &
                " nss, " &
                " pendidikan, " &
                " pendidikan_jur," &
                " status_penugasan," &
                " satminkal_jns, " &
                " statusguru," &
                " statustugaspersonal," &
                " pendidikmapelutama, " &
                " pendidikjammapelutama," &
                " tugaskependidikan," &
                " tugasutama," &
                " NPSN," &
                " lembaga_nama, " &
                " s1_gelar," &
                " s2_gelar," &
                " s3_gelar," &
                " ceksum, " &
                " createdate," &
                " createby) values" &
                " "
                Insert_value = "("
                Dim rowValues As New List(Of String)()
                ' A cell with no value is sent as an empty string; any other value is converted to
                ' String.
                For iCol = 0 To DataGridView2.ColumnCount - 1
                    If DataGridView2.Item(iCol, iRow).Value Is Nothing Then
                        sValue = ""
                    Else
                        sValue = DataGridView2.Item(iCol, iRow).Value
                    End If

                    rowValues.Add(sValue)
                    Insert_value = Insert_value + ", ? "
                Next
                ' With two columns the loop builds "(, ? , ? ", and this replace turns it into "(
                ' ? , ? ".
                Insert_value = Insert_value.Replace("(,", "(")
                ' With 25 grid columns the final list is 25 placeholders, date(), and one more
                ' placeholder for createby, which matches the 27 column names.
                Insert_value = Insert_value + ", date(), ?)"
                Insert_value = MySQL + Insert_value
                ' Each row opens and closes its own connection, so rows inserted before a failing
                ' row stay in the table after the error message.
                myConn = New OleDbConnection(MyconnStr)
                myConn.Open()
                Cmd = New OleDbCommand(Insert_value, myConn)
                ' Parameters are added in grid column order and createby last, which is the order
                ' of the ? placeholders.
                For iCol = 0 To rowValues.Count - 1
                    Cmd.Parameters.AddWithValue("@p" & iCol, rowValues(iCol))
                Next
                Cmd.Parameters.AddWithValue("@createby", myID)
                Cmd.ExecuteNonQuery()
                myConn.Close()


                i = i + 1
                ' The divisor is Rows.Count - 1 and VB "/" gives a Double; with 4 rows the fourth
                ' insert gives 4 / 3 * 100 ≈ 133, which is clamped to 100. With one row the
                ' division gives Infinity, which is also clamped.
                If ((i / (DataGridView2.Rows.Count - 1)) * 100) > 100 Then
                    ProgressBar1.Value = 100
                Else
                    ProgressBar1.Value = (i / (DataGridView2.Rows.Count - 1)) * 100
                End If
            Next

            ProgressBar1.Value = 100
            ' Reached only when no insert threw, so simpanOk is True only when every row was
            ' stored.
            simpanOk = True

            MessageBox.Show("file .emis berhasil disimpan (" & i & " data).", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)


        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Finally

        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        refreshGridData()
        LoadPersonal()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' After the user confirms, deletes every rekap_guru_ma record whose nss equals myID; errors
    ''' are shown in a message box and not thrown.
    ''' </summary>
    Sub PersonelHapus()
        Dim hps As DialogResult
        Try
            hps = MsgBox("Anda yakin akan hapus data  PTK ?  ", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Hapus Data Personal")
            Select Case hps
                ' MsgBox returns a MsgBoxResult, and its Ok and Cancel values are numerically
                ' equal to DialogResult.OK and Cancel, so these cases match.
                Case DialogResult.OK
                    Dim myConn As OleDbConnection = New OleDbConnection(MyconnStr)
                    MySQL = "delete from rekap_guru_ma where nss=?   "
                    myConn = New OleDbConnection(MyconnStr)
                    myConn.Open()
                    Cmd = New OleDbCommand(MySQL, myConn)
                    Cmd.Parameters.AddWithValue("@nss", myID)
                    Cmd.ExecuteNonQuery()
                    myConn.Close()

                    MessageBox.Show("Data PTK telah dihapus.", "Informasi penghapusan data PTK", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menghapus data PTK", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' The grid is reloaded whether the delete was confirmed, cancelled or failed.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        PersonelHapus()
        refreshGridData()
        LoadPersonal()
    End Sub

    Private Sub Button3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseHover
        ToolTip1.SetToolTip(Button3, "Refresh data PTK.")
    End Sub

    Private Sub Button6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseHover
        ToolTip1.SetToolTip(Button6, "Hapus data PTK.")
    End Sub

    Private Sub Button5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseHover
        ToolTip1.SetToolTip(Button5, "Download Data PTK.")
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        CreateGuruMapel()
    End Sub
    ''' <summary>
    ''' Writes an .xls sheet that lists nomorrecord and nmpeg for each record whose nss equals myID,
    ''' under title, NPSN and note rows, then opens the output folder.
    ''' </summary>
    Sub CreateGuruMapel()
        Dim i, j As Integer
        Dim nip, nama As String
        Dim Namafile As String
        Dim misValue As Object
        Dim rowxls As Integer
        Dim colxls As Integer
        Dim db As String

        Try

            nip = ""
            nama = ""
            misValue = System.Reflection.Missing.Value

            ' The file goes in the template folder under the startup path and is named with myID
            ' and the current day as ddMMyyyy, so a second export on the same day uses the same
            ' name.
            Namafile = Application.StartupPath & "\template\DAFTAR-GURU-" & myID & "-" & Now.ToString("ddMMyyyy") & ".xls"

            Dim exApp1 As New Microsoft.Office.Interop.Excel.Application
            Dim exBook As Excel.Workbook = exApp1.Workbooks.Add(misValue)
            Dim exSheet As Excel.Worksheet = exBook.Sheets("Sheet1")
            'Persiapan Header
            'Header
            i = 17
            ' The leading apostrophe makes Excel store the cell as text; for nip it also keeps
            ' leading zeros.
            exSheet.Cells(1, 1).value = ("'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)")
            exSheet.Cells(2, 1).value = ("'DAFTAR GURU MATA PELAJARAN ")
            With exSheet.Range("A1:B2")
                .Font.Name = "Tahoma"
                .Font.Size = 16
                .Font.Bold = True
            End With
            exBook.Worksheets.Application.ActiveWindow.DisplayGridlines = False
            exSheet.Cells(4, 1).value = ("'NPSN ")
            exSheet.Cells(5, 1).value = ("'Nama Madrasah ")

            With exSheet.Range("A4:D12")
                .Font.Name = "Arial"
                .Font.Bold = True
            End With
            exSheet.Cells(4, 3).value = ("' : " & myID)
            exSheet.Cells(5, 3).value = ("' : " & myNama)

            exSheet.Cells(13, 1).value = ("'- Dilarang merubah, dan mengganti/mengedit kolom dan format data.")
            exSheet.Cells(14, 1).value = ("'- Dilarang merubah, dan mengganti/mengedit kolom dan format data kode dan Nama Mapel.")
            exSheet.Cells(15, 1).value = ("'- Data NIP/NOPEG dan Nama Guru harus sama dengan data yang di Download dari VervalUN ")
            With exSheet.Range("A13:D15")
                .Font.Name = "Arial"
                .Font.Bold = False
                .Font.Italic = True
            End With

            'Header
            'Isi Data
            colxls = 1

            ' i is 17, so the column header is on row 19 and the data rows begin on row 20.
            exSheet.Cells(2 + i, 1).value = ("'No. ")
            exSheet.Cells(2 + i, 2).value = ("'EMIS ID")
            exSheet.Cells(2 + i, 3).value = ("'Nama Guru")
            exSheet.Range("A1").ColumnWidth = 3
            exSheet.Range("B1").ColumnWidth = 30
            exSheet.Range("c1").ColumnWidth = 70

            Dim myConn As OleDbConnection
            myConn = New OleDbConnection(MyconnStr)
            db = "0"
            MySQL = " select nomorrecord, nmpeg " &
                    " FROM" &
                    " rekap_guru_ma " &
                    " where nss=?  " &
                    " "
            ' Close is called on a connection that was never opened; because it is closed, the
            ' state check below always takes the Open branch.
            myConn.Close()
            Cmd = New OleDbCommand(MySQL, myConn)
            Cmd.Parameters.AddWithValue("@nss", myID)

            If myConn.State = ConnectionState.Open Then
                myConn.Close()
            Else
                myConn.Open()
            End If

            DrOle = Cmd.ExecuteReader
            ' Records go one per row from row 20 in reader order, since the query has no ORDER BY.
            rowxls = 20  ' mulai isi data
            Do While DrOle.Read
                nip = DrOle.Item("nomorrecord").ToString
                nama = DrOle.Item("nmpeg").ToString

                exSheet.Cells(rowxls, 2).value = ("'" & nip)
                exSheet.Cells(rowxls, 3).value = nama

                rowxls = rowxls + 1
            Loop

            i = 17

            ' Borders cover rows 19 to 219 (2 + i + 200), so only the first 200 records fall
            ' inside the bordered table.
            With exSheet.Range("A" & 2 + i & ":C" & 2 + i + 200)
                .Font.Name = "Arial"
                .VerticalAlignment = -4108
                .HorizontalAlignment = -4131
                .Borders.LineStyle = 1
            End With


            i = 17

            With exSheet.Range("A" & 2 + i & ":A" & 2 + i + 200)
                .Font.Name = "Arial"
                .VerticalAlignment = -4108
                .HorizontalAlignment = -4108
                .Borders.LineStyle = 1
            End With


            i = 17

            With exSheet.Range("A" & 2 + i & ":C" & 2 + i)
                .Font.Name = "Arial"
                .VerticalAlignment = -4108
                .HorizontalAlignment = -4108
                .Borders.LineStyle = 1
            End With

            ' Column A is numbered 1 to 200 on rows 20 to 219, whatever the number of records.
            For j = 1 To 200
                exSheet.Cells(2 + i + j, "A").value = j
            Next
            With exSheet.Range("A19:C19")
                .Font.Name = "Arial"
                .Font.Bold = True
                .Interior.ColorIndex = 35
                .RowHeight = 30
            End With

            exSheet.Name = ("DAFTAR-GURU")
            ' xlExcel8 saves in the older .xls format, which matches the file extension; the
            ' template folder must already exist or SaveAs throws and the error is shown.
            exSheet.SaveAs(Namafile, Excel.XlFileFormat.xlExcel8)
            exBook.Close()
            exApp1.Quit()

            releaseObject(exApp1)
            releaseObject(exBook)
            releaseObject(exSheet)

            MessageBox.Show("Data disimpan di " & Namafile, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Opens Explorer on the folder holding the new file so the user can find it.
            Process.Start("explorer.exe", Application.StartupPath & "\template\")

        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam membuat file excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Finally

        End Try
    End Sub
End Class
