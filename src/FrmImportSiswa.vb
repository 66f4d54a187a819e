' Imports student records from a semicolon-separated .emis file into a preview grid, saves them
' into the rekap_siswa_ma table, and lists, deletes or exports the rows stored for the current nss
' value myID. Control runs from Button2, which picks the file and enables Button4, to Button4,
' which parses the lines into DataGridView2 and enables Button1, to Button1. Button1 calls
' InsertDetail and then reloads DataGridView1 through refreshGridData and LoadSiswa. InsertDetail
' reports its outcome through the shared simpanOk flag, which Button1 checks before clearing the
' preview. LoadSiswa and CreateDaftarSiswa both read through the shared DrOle reader and Cmd
' command, each on its own new connection built from MyconnStr.
Imports System.IO
Imports excel = Microsoft.Office.Interop.Excel 'add .net (Microsoft Excel 14.0 Object Library) reference in the COM tab
Imports System.Data
Imports System.Data.OleDb
Public Class FrmImportSiswa
    Dim sSql As String = ""
    Dim strSQL As String = ""
    ''' <summary>
    ''' Shared data reader, reassigned by both LoadSiswa and CreateDaftarSiswa; each assignment
    ''' replaces the previous reader.
    ''' </summary>
    Public DrOle As OleDbDataReader
    Dim myConn As New OleDbConnection(MyconnStr)
    ''' <summary>
    ''' Result flag of the latest InsertDetail call: reset to False on entry and set True only after
    ''' every preview row has been inserted.
    ''' </summary>
    Dim simpanOk As Boolean = False

    ''' <summary>
    ''' Lets the user choose the .emis file; Button4 is disabled first and re-enabled only when the
    ''' dialog returns OK, so a cancelled dialog leaves reading disabled.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim expl As OpenFileDialog = New OpenFileDialog
        ProgressBar1.Value = 0
        expl.Filter = "File EMIS (*.emis)|*.emis"
        expl.FilterIndex = 2
        expl.RestoreDirectory = True
        Button4.Enabled = False

        Dim retval As DialogResult = expl.ShowDialog() 'Dialog Show()

        If retval = Windows.Forms.DialogResult.OK Then
            Dim PathFileName As String = expl.FileName
            txtFileSiswa.Text = PathFileName
            Button4.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Parses the chosen file into DataGridView2 for preview. The first line is skipped as a
    ''' header; each later line is split on semicolons and kept only when its first field is not
    ''' blank. Fields 1 through 30 become the 30 grid cells with every double quote removed, so each
    ''' kept line must split into at least 31 fields.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim vbline As String = ""
        If txtFileSiswa.Text = "" Then
            MessageBox.Show("Anda belum memilih file .emis", "Pesan Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            If txtFileSiswa.Text <> "" Then
                DataGridView2.Rows.Clear()
                DataGridView2.Refresh()
                Dim i As Short = 1
                Dim vari As Short = 0

                ' Total line count, header included, used only to scale the progress bar.
                Dim Baris As Integer = File.ReadAllLines(txtFileSiswa.Text).Length
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = 100
                ProgressBar1.Value = 0
                TabControl1.SelectedIndex = 1
                TabControl1.TabPages(1).Focus()
                ' read file per line  
                Dim SourceStrings() As String = IO.File.ReadAllLines(txtFileSiswa.Text)
                For Each vbline In SourceStrings
                    Dim StringSplit() As String = vbline.Split(New Char() {";"c})
                    ' i counts lines from 1, so this skips only the first line.
                    If i > 1 Then
                        If StringSplit(0).Trim() <> "" Then
                            DataGridView2.Rows.Add(New Object() {StringSplit(1).Replace("""", ""), StringSplit(2).Replace("""", ""), StringSplit(3).Replace("""", ""), StringSplit(4).Replace("""", ""), StringSplit(5).Replace("""", ""), StringSplit(6).Replace("""", ""), StringSplit(7).Replace("""", ""), StringSplit(8).Replace("""", ""), StringSplit(9).Replace("""", ""), StringSplit(10).Replace("""", ""), StringSplit(11).Replace("""", ""), StringSplit(12).Replace("""", ""), StringSplit(13).Replace("""", ""), StringSplit(14).Replace("""", ""), StringSplit(15).Replace("""", ""), StringSplit(16).Replace("""", ""), StringSplit(17).Replace("""", ""), StringSplit(18).Replace("""", ""), StringSplit(19).Replace("""", ""), StringSplit(20).Replace("""", ""), StringSplit(21).Replace("""", ""), StringSplit(22).Replace("""", ""), StringSplit(23).Replace("""", ""), StringSplit(24).Replace("""", ""), StringSplit(25).Replace("""", ""), StringSplit(26).Replace("""", ""), StringSplit(27).Replace("""", ""), StringSplit(28).Replace("""", ""), StringSplit(29).Replace("""", ""), StringSplit(30).Replace("""", "")})
                            vari = vari + 1
                        End If
                        ' Percentage of lines processed: with Baris = 5, the second line gives (2
                        ' / 5) * 100 = 40 and the last gives 100.
                        ProgressBar1.Value = (i / Baris) * 100
                    End If
                    i = i + 1


                Next
                ' Saving becomes possible only after a read; the path box is cleared, so reading
                ' again requires a new file choice or the empty-path message appears.
                Button1.Enabled = True
                txtFileSiswa.Text = ""
                ProgressBar1.Value = 100
                Label1.Text = "Jumlah Data dibaca : " & vari
                MessageBox.Show("file .emis berhasil dibaca dengan data sebanyak : " & vari, "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)


            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the file's lines in order; Peek gives -1 at end of stream, which ends the loop, and
    ''' an empty file yields an empty array.
    ''' </summary>
    Public Function ReadFile(ByVal Filename As String) As String()
        Dim RetVal As List(Of String) = New List(Of String)
        Using sr As New IO.StreamReader(Filename)
            While sr.Peek >= 0
                RetVal.Add(sr.ReadLine)
            End While
        End Using
        Return RetVal.ToArray
    End Function

    ''' <summary>
    ''' Asks for confirmation, inserts the previewed rows and, only when every insert succeeded,
    ''' empties the preview, switches to the first tab and reloads the stored list so it shows the
    ''' new rows.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ans As Integer
        ' MessageBox returns a DialogResult, held here as its Integer value and compared against
        ' the Yes and No members.
        ans = MessageBox.Show("Apakah data file .emis akan disimpan?", "Konfirmasi", MessageBoxButtons.YesNo)
        If ans = DialogResult.No Then
            Exit Sub
        ElseIf ans = DialogResult.Yes Then
            Call InsertDetail()
            ' After a failed save the rows stay in the grid, so none is lost unseen.
            If Not simpanOk Then Exit Sub
            DataGridView2.Rows.Clear()
            DataGridView2.Refresh()
            TabControl1.SelectedIndex = 0
            TabControl1.TabPages(0).Focus()
            Call refreshGridData()
            Call LoadSiswa()
            ' Saving stays off until Button4 reads another file.
            Button1.Enabled = False
        End If
    End Sub

    Public Sub refreshGridData()
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
    End Sub

    Public Sub refreshGridTemp()
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()
    End Sub

    ''' <summary>
    ''' Rows are appended to DataGridView1 without clearing it. Callers that want a fresh list call
    ''' refreshGridData first, as Button3, Button6 and Button7 do.
    ''' </summary>
    Public Sub LoadSiswa()
        ' A new connection starts closed, so the state check below takes the Open branch.
        Dim cnOle As New OleDbConnection(MyconnStr)

        ' Selects 30 columns in the same order as arr below, limited to rows whose nss equals myID
        ' and sorted by active status, class and roll number.
        MySQL = " SELECT siswa_id_emis, nama_lengkap, jenis_kelamin, " & _
                " nis_nasional, lahir_tempat, lahir_tanggal, alamat, agama_id, agama ,  " & _
                " ayah_nama ,  kebutuhan_khusus_id, nss, npsn, sebelum_npsp, asal_skhun, sebelum_seri ,   " & _
                " nis_lokal, status_aktif,  kurikulum_id, kurikulum, kelas_paralel, status_aktif_jurusan ,   " & _
                " status_aktif_jurusan_id, jurusan_desc, jurusan_id, bhs_pilih, bahasa_asing_diambil_str, " & _
                " nama_rombel_custom, no_absen, myfield1 " & _
                " FROM rekap_siswa_ma  where nss=? " & _
                " order by status_aktif asc, kelas_paralel asc, no_absen asc  "
        Cmd = New OleDbCommand(MySQL, cnOle)
        ' OleDb binds ? placeholders by position, so the parameter name is only a label.
        Cmd.Parameters.AddWithValue("@nss", myID)
        If cnOle.State = ConnectionState.Open Then
            cnOle.Close()
        Else
            cnOle.Open()
        End If
        DrOle = Cmd.ExecuteReader
        While DrOle.Read
            ' One cell per selected column; index k of arr fills column k of DataGridView1, so the
            ' grid's columns must follow this order.
            Dim arr(29) As String
            arr(0) = DrOle.Item("siswa_id_emis").ToString()
            arr(1) = DrOle.Item("nama_lengkap").ToString()
            arr(2) = DrOle.Item("jenis_kelamin").ToString()
            arr(3) = DrOle.Item("nis_nasional").ToString()
            arr(4) = DrOle.Item("lahir_tempat").ToString()
            arr(5) = DrOle.Item("lahir_tanggal").ToString()
            arr(6) = DrOle.Item("alamat").ToString()
            arr(7) = DrOle.Item("agama_id").ToString()
            arr(8) = DrOle.Item("agama").ToString()
            arr(9) = DrOle.Item("ayah_nama").ToString()
            arr(10) = DrOle.Item("kebutuhan_khusus_id").ToString()
            arr(11) = DrOle.Item("nss").ToString()
            arr(12) = DrOle.Item("npsn").ToString()
            arr(13) = DrOle.Item("sebelum_npsp").ToString()
            arr(14) = DrOle.Item("asal_skhun").ToString()
            arr(15) = DrOle.Item("sebelum_seri").ToString()
            arr(16) = DrOle.Item("nis_lokal").ToString()
            arr(17) = DrOle.Item("status_aktif").ToString()
            arr(18) = DrOle.Item("kurikulum_id").ToString()
            arr(19) = DrOle.Item("kurikulum").ToString()
            arr(20) = DrOle.Item("kelas_paralel").ToString()
            arr(21) = DrOle.Item("status_aktif_jurusan").ToString()
            arr(22) = DrOle.Item("status_aktif_jurusan_id").ToString()
            arr(23) = DrOle.Item("jurusan_desc").ToString()
            arr(24) = DrOle.Item("jurusan_id").ToString()
            arr(25) = DrOle.Item("bhs_pilih").ToString()
            arr(26) = DrOle.Item("bahasa_asing_diambil_str").ToString()
            arr(27) = DrOle.Item("nama_rombel_custom").ToString()
            arr(28) = DrOle.Item("no_absen").ToString()
            arr(29) = DrOle.Item("myfield1").ToString()
            DataGridView1.Rows.Add(arr)
        End While
        cnOle.Close()
    End Sub

    ''' <summary>
    ''' Inserts every row of DataGridView2 into rekap_siswa_ma, one INSERT per row on its own
    ''' connection. Each statement gets one ? per grid column in column order, then date() for
    ''' createdate and a ? bound to myID for createby, so the grid's 30 columns must line up with
    ''' the 30 listed target columns. Any exception stops the loop and is shown; rows inserted
    ''' before it stay stored, and simpanOk remains False.
    ''' </summary>
    Public Sub InsertDetail()
        simpanOk = False
        Try
            Dim sValue As String = ""
            Dim vValue As String = ""
            Dim delT As Short = 0

            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0

            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                MySQL = " insert into rekap_siswa_ma (siswa_id_emis, nama_lengkap, jenis_kelamin,  " & _
            " nis_nasional, lahir_tempat, lahir_tanggal, alamat, agama_id, agama ,  " & _
            " ayah_nama ,  kebutuhan_khusus_id, nss, npsn, sebelum_npsp, asal_skhun, sebelum_seri ,   " & _
            " nis_lokal, status_aktif,  kurikulum_id, kurikulum, kelas_paralel, status_aktif_jurusan ,   " & _
            " status_aktif_jurusan_id, jurusan_desc, jurusan_id, bhs_pilih, bahasa_asing_diambil_str, " & _
            " nama_rombel_custom, no_absen, myfield1, " & _
            " createdate, createby) values "

                sValue = "("
                Cmd = New OleDbCommand
                ' Adds one placeholder and one positional parameter per cell; an empty cell
                ' becomes an empty string.
                For y As Integer = 0 To DataGridView2.ColumnCount - 1
                    If DataGridView2.Item(y, i).Value Is Nothing Then
                        vValue = ""
                    Else
                        vValue = DataGridView2.Item(y, i).Value
                    End If

                    sValue = sValue & ", ? "
                    Cmd.Parameters.AddWithValue("@p" & y, vValue)
                Next
                ' Drops the comma before the first placeholder: for two columns "(, ? , ? "
                ' becomes "( ? , ? ", and the next line closes it as "( ? , ? , date(), ?)".
                sValue = sValue.Replace("(,", "(")
                sValue = sValue & ", date(), ?)"
                ' Added after the cell parameters so it binds to the final ? placeholder.
                Cmd.Parameters.AddWithValue("@createby", myID)
                sValue = MySQL & sValue

                Dim Konek As New OleDbConnection(MyconnStr)
                Konek.Open()
                Cmd.CommandText = sValue
                Cmd.Connection = Konek
                Cmd.ExecuteNonQuery()
                Konek.Close()


                delT = delT + 1

                ' Progress is delT out of Rows.Count - 1; with 5 rows the fourth insert already
                ' gives 100 and the fifth would give 125, so values above 100 are clamped. With a
                ' single row the divisor is 0, the floating-point quotient is infinite, and the
                ' clamp applies too.
                If (delT / (DataGridView2.Rows.Count - 1)) * 100 > 100 Then
                    ProgressBar1.Value = 100
                Else
                    ProgressBar1.Value = (delT / (DataGridView2.Rows.Count - 1)) * 100
                End If

            Next
            ProgressBar1.Value = 100
            simpanOk = True
            MessageBox.Show("file .emis berhasil disimpan.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears and reloads the stored list from the database.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call refreshGridData()
        Call LoadSiswa()
    End Sub

    ''' <summary>
    ''' Shows the stored rows at startup; saving stays off until a file has been read.
    ''' </summary>
    Private Sub FrmImportSiswa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadSiswa()
        Button1.Enabled = False
    End Sub


    Private Sub Button7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseHover
        'Text in tooltip if mouseHover the button
        ToolTip1.SetToolTip(Button7, "Refresh data Siswa.")
    End Sub

    Private Sub Button5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseHover
        'Tooltip if mouseHover the button
        ToolTip1.SetToolTip(Button5, "Download Data Siswa.")
    End Sub

    Private Sub Button6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseHover
        ToolTip1.SetToolTip(Button6, "Hapus data Siswa.")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Call refreshGridData()
        Call LoadSiswa()
    End Sub

    ''' <summary>
    ''' Reloads the list after SiswaHapus whether the delete ran, was cancelled or failed.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Call SiswaHapus()
        Call refreshGridData()
        Call LoadSiswa()
    End Sub

    ''' <summary>
    ''' After OK confirmation, deletes every rekap_siswa_ma row whose nss equals myID, not a single
    ''' selected row; errors from opening or executing are shown in a message box.
    ''' </summary>
    Public Sub SiswaHapus()
        Try
            Dim Msg As DialogResult
            Msg = MsgBox("Anda yakin akan hapus data Siswa ?  ", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Hapus Data Siswa")
            Select Case Msg
                Case MsgBoxResult.Ok
                    MySQL = "delete from rekap_siswa_ma where nss=?   "
                    Dim Konek As New OleDbConnection(MyconnStr)
                    Konek.Open()
                    Cmd = New OleDbCommand(MySQL, Konek)
                    Cmd.Parameters.AddWithValue("@nss", myID)
                    Cmd.ExecuteNonQuery()
                    Konek.Close()
                    MessageBox.Show("Data Siswa telah dihapus.", "Informasi penghapusan data Siswa", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menghapus data Siswa", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call CreateDaftarSiswa()
    End Sub

    ''' <summary>
    ''' Builds a new Excel workbook listing the stored students for myID, saves it as .xls in the
    ''' template folder under the startup path, and opens that folder in Explorer. Values written
    ''' with a leading apostrophe are stored by Excel as text, which keeps leading zeros in
    ''' identifiers.
    ''' </summary>
    Public Sub CreateDaftarSiswa()
        Dim rw As Int32
        Dim xlApp As excel.Application
        Dim xlBook As excel.Workbook
        Dim xlSheet As excel.Worksheet
        Dim strPath As String
        Dim StartRow As Integer
        Dim urut As Integer
        Dim vNama As String = ""
        Dim vRombel As String = ""
        Dim misval As Object = Reflection.Missing.Value
        'FILENAME
        strPath = System.Windows.Forms.Application.StartupPath & "\template\" & "DAFTAR-SISWA-" & myID & "-" & Now.ToString("ddMMyyyy") & ".xls"
        'End filename
        xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass
        xlBook = xlApp.Workbooks.Add(misval)
        ' Relies on the new workbook containing a sheet named Sheet1.
        xlSheet = xlBook.Sheets("Sheet1")
        ' Table layout: the header row is 2 + StartRow = 19, and data starts at row 20.
        StartRow = 17
        'Start Create Header
        xlSheet.Cells(1, 1).value = "'EDUCATION MANAGEMENT INFORMATION SYSTEM (EMIS)"
        xlSheet.Cells(2, 1).value = "'DAFTAR SISWA "

        With xlSheet.get_Range("A1:B2")
            .Font.Name = "Tahoma"
            .Font.Size = 16
            .Font.Bold = True
        End With

        xlBook.Worksheets.Application.ActiveWindow.DisplayGridlines = False

        xlSheet.Cells(4, 1).value = "'NPSN "
        xlSheet.Cells(5, 1).value = "'Nama Madrasah "
        For rw = 1 To 8

        Next rw

        With xlSheet.get_Range("A4:D12")
            .Font.Name = "Arial"
            .Font.Bold = True
        End With


        ' Column C holds the values for the labels written in column A of rows 4 and 5.
        xlSheet.Cells(4, 3).value = "' : " & myID
        xlSheet.Cells(5, 3).value = "' : " & myNama

        xlSheet.Cells(13, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data."
        xlSheet.Cells(14, 1).value = "'- Dilarang merubah, dan mengganti/mengedit kolom dan format data ID SISWA dan Nama SISWA."
        xlSheet.Cells(15, 1).value = "'- Data ID SISWA dan Nama SISWA harus sama dengan data yang di Download dari VervalUN "
        With xlSheet.get_Range("A13:D15")
            .Font.Name = "Arial"
            .Font.Bold = False
            .Font.Italic = True
        End With

        'Start Create Table
        urut = 1
        xlSheet.Cells(2 + StartRow, 1).Value = "'No. "
        xlSheet.Cells(2 + StartRow, 2).Value = "'EMIS ID"
        xlSheet.Cells(2 + StartRow, 3).Value = "'Nama Siswa"
        xlSheet.Cells(2 + StartRow, 4).Value = "'Rombel"

        xlSheet.get_Range("A1").ColumnWidth = 3
        xlSheet.get_Range("B1").ColumnWidth = 30
        xlSheet.get_Range("c1").ColumnWidth = 70
        xlSheet.get_Range("D1").ColumnWidth = 20

        Dim myConn As New OleDbConnection(MyconnStr)

        Dim mynis As String = "0"
        Dim myasalsek As String = ""
        ' Ordered by rombel and then name, so students of one group are listed together.
        MySQL = " select nama_rombel_custom, nis_lokal, nama_lengkap  FROM rekap_siswa_ma " & _
                " where nss=? " & _
                " order by  " & _
                "  nama_rombel_custom asc , nama_lengkap asc  "
        myConn.Close()
        Cmd = New OleDbCommand(MySQL, myConn)
        Cmd.Parameters.AddWithValue("@nss", myID)
        If myConn.State = ConnectionState.Open Then
            myConn.Close()
        Else
            myConn.Open()
        End If
        DrOle = Cmd.ExecuteReader
        ' Data rows start directly below header row 19.
        StartRow = 20 'Mulai baris ke 20
        While DrOle.Read
            mynis = DrOle.Item("nis_lokal").ToString()
            vNama = DrOle.Item("nama_lengkap").ToString()

            xlSheet.Cells(StartRow, 2).Value = "'" & mynis
            xlSheet.Cells(StartRow, 3).Value = vNama

            vRombel = DrOle.Item("nama_rombel_custom").ToString()

            xlSheet.Cells(StartRow, 4).Value = "'" & vRombel
            StartRow = StartRow + 1
        End While
        ' Reset so the formatting ranges below are measured from the header row: 2 + 17 = 19
        ' through 2 + 17 + 2000 = 2019.
        StartRow = 17 'kembali lagi pada baris ke 17

        ' Borders and alignment cover a fixed block down to row 2019, whatever the number of
        ' students.
        With xlSheet.get_Range("A" & CInt(2 + StartRow) & ":D" & CInt(2 + StartRow + 2000))
            .Font.Name = "Arial"
            .VerticalAlignment = -4108
            .HorizontalAlignment = -4131 'xlLeft
            .Borders.LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
        End With
        StartRow = 17
        ' Runs after the whole-table block, so it replaces that block's horizontal alignment for
        ' column A; the next block does the same for column D.
        With xlSheet.get_Range("A" & CInt(2 + StartRow) & ":A" & CInt(2 + StartRow + 2000))
            .Font.Name = "Arial"
            .VerticalAlignment = -4108
            .HorizontalAlignment = -4108 'Centered
            .Borders.LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
        End With

        StartRow = 17
        With xlSheet.get_Range("D" & CInt(2 + StartRow) & ":D" & CInt(2 + StartRow + 2000))
            .Font.Name = "Arial"
            .VerticalAlignment = -4108
            .HorizontalAlignment = -4108 'Centered
            .Borders.LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
        End With

        StartRow = 17
        With xlSheet.get_Range("A" & CInt(2 + StartRow) & ":D" & CInt(2 + StartRow))
            .Font.Name = "Arial"
            .VerticalAlignment = -4108
            .HorizontalAlignment = -4108 'Centered
            .Borders.LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
        End With
        ' Numbers column A from 1 in row 20 to 1000 in row 1019, independent of how many data rows
        ' were written.
        For rw = 1 To 1000
            xlSheet.Cells(2 + StartRow + rw, "A").Value = rw
        Next rw

        ' Header row styling; row 19 is the same 2 + StartRow used above.
        With xlSheet.get_Range("A19:D19")

            .Font.Name = "Arial"
            .Font.Bold = True
            .Interior.ColorIndex = 35
            .RowHeight = 30
        End With

        ' The sheet is renamed before saving; XlFileFormat.xlExcel8 writes the older binary
        ' workbook format that matches the .xls extension.
        xlSheet.Name = "DAFTAR-SISWA"
        xlSheet.SaveAs(strPath, Excel.XlFileFormat.xlExcel8, misval, misval, misval, misval, misval, _
            misval, misval, misval)
        ' The workbook is closed and Excel quit before the COM references are passed to
        ' releaseObject.
        xlBook.Close(misval, misval, misval)
        xlApp.Quit()
        releaseObject(xlApp)
        releaseObject(xlBook)
        releaseObject(xlSheet)
        MessageBox.Show("Data disimpan di " & strPath, "Informasi hasil validasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Opens the export folder in Explorer, not the saved file itself.
        Process.Start("explorer.exe", System.Windows.Forms.Application.StartupPath & "\template\")
    End Sub

End Class
