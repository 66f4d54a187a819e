' Imports a template from an Excel workbook into the raport_guru table and lets the user view or
' delete what is stored. The template list comes from mst_r_template into cboTemplate, and the
' shown description picks the worksheet that Button4_Click reads through Excel interop. That read
' splits data rows into a valid grid, DataGridView1, and a red-marked grid, DataGridView2. Header
' values from the read stay in form fields until btnSimpan_Click calls SimpanDetail, which inserts
' one row per DataGridView1 row. Refresh, template change and delete each map the selected
' description to a kelompok_kode and filter by it as temp_id, together with nss equal to myID.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class frmEksportTemplateGuru
    Dim sSql As String = ""
    Dim dtk As New DataTable
    Dim SKNo As String = ""
    Dim myConn As New OleDbConnection(MyconnStr)
    Dim ra As Integer
    Dim dr As DataRow
    Dim dt As DataTable
    Dim ds As New DataSet
    Dim dt_Prop As DataTable
    Dim dt_Kab As DataTable
    Dim dsX As New DataSet
    Dim PropId As String
    Dim KabId As String
    Dim PropNm As String
    Dim CDProp As String
    Dim CDKab As String
    Dim strSQL As String
    Dim SK1 As Integer
    Dim Prop1 As Integer
    ''' <summary>
    ''' Command object shared by SimpanDetail, TemplateLoad and SiswaData; each one sets it before
    ''' use.
    ''' </summary>
    Public Cmd As OleDbCommand
    Public DrOle As OleDbDataReader
    Public Adapt As OleDbDataAdapter
    Public Table As DataTable
    Public PilihKuriKulum As String
    Public triSiswa As String
    Public trikelas As String
    Dim MapelSemester As String = ""
    ''' <summary>
    ''' Buffer for one Excel data row: Var1 to Var5 hold columns 1 to 5, in the same order as the
    ''' grid columns and the insert placeholders for norut to nama.
    ''' </summary>
    Dim Var1 As String
    Dim Var2 As String
    Dim Var3 As String
    Dim Var4 As String
    Dim Var5 As String
    Dim Var6 As String
    Dim Var7 As String
    Dim Var8 As String
    Dim Var9 As String
    Dim Var10 As String
    ''' <summary>
    ''' StatVar1 to StatVar5 are "1" when their column was read and "0" after KosongkanVariabel;
    ''' they are parsed as Double to choose the row's grid.
    ''' </summary>
    Dim StatVar1 As String
    Dim StatVar2 As String
    Dim StatVar3 As String
    Dim StatVar4 As String
    Dim StatVar5 As String
    Dim StatVar6 As String
    ''' <summary>
    ''' Header values filled by Button4_Click and reused for every row SimpanDetail inserts; they
    ''' keep the last workbook's values until the next read.
    ''' </summary>
    Dim temp_id As String
    Dim npsn As String
    Dim nama_sekolah As String
    Dim kurikulum As String
    Dim tingkat As String
    Dim jurusan As String
    Dim rombel As String
    Dim semester As String
    Dim tahun As String
    ''' <summary>
    ''' Fills the template combo box when the form opens.
    ''' </summary>
    Private Sub frmEksportTemplateGuru_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inisialisasi()
        LoadListTemplate()
    End Sub

    Public Sub Inisialisasi()

    End Sub
    ''' <summary>
    ''' Binds cboTemplate to mst_r_template so the user sees kelompok_desc; the other handlers map
    ''' that text back to kelompok_kode with a query.
    ''' </summary>
    Public Sub LoadListTemplate()
        Dim MC As New OleDbConnection(MyconnStr)
        Dim MA As OleDbDataAdapter
        Dim strSQL As String = ""
        MySQL = "Select  kelompok_desc, kelompok_kode from mst_r_template  order by kelompok_kode asc"
        Dim TBLA As New DataTable

        ' Fill opens and closes the connection itself, so no Open call is needed here.
        MA = New OleDbDataAdapter(MySQL, MC)
        MA.Fill(TBLA)
        cboTemplate.DataSource = TBLA
        cboTemplate.DisplayMember = "kelompok_desc"
        cboTemplate.ValueMember = "kelompok_kode"
        ' With the text cleared, a read done before choosing a template looks for a sheet named
        ' TEMP--G.
        cboTemplate.Text = ""

        TBLA = Nothing
        MA = Nothing
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim strFile As String

        Dim dlg As New OpenFileDialog
        dlg.Filter = "Excel > 2007 (*.xlsx)|*.xlsx| Excel < 2007 Files (*.xls)|*.xls"
        ' FilterIndex is 1-based, so 2 preselects the .xls filter.
        dlg.FilterIndex = 2
        dlg.RestoreDirectory = True
        If dlg.ShowDialog = DialogResult.OK Then
            strFile = dlg.FileName
            txtFileSiswa.Text = strFile
        End If
    End Sub
    ''' <summary>
    ''' Reads the chosen workbook into the two grids: rows with all five columns present go to
    ''' DataGridView1, and rows missing any go to DataGridView2 with the missing cells painted red.
    ''' btnSimpan is enabled here only when at least one valid row and no invalid rows were read.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If txtFileSiswa.Text = "" Then
            MessageBox.Show("Anda belum memilih file Template", "Pesan Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If txtFileSiswa.Text <> "" Then
            Dim rex As Integer
            Dim oXL As Excel.Application
            Dim oWB As Excel.Workbook
            Dim oSheet As Excel.Worksheet
            Dim oRng As Excel.Range
            Dim oCell As Object
            Dim iRow As Integer, iRow0 As Integer
            Dim ActSheet As String
            Dim check As Boolean
            Dim jj, kk, xx, yy As Integer
            Label3.Text = "0.00%"
            Label3.Visible = False
            ' The sheet name comes from the displayed description; for example, a template shown
            ' as A1 needs a worksheet named TEMP-A1-G.
            ActSheet = "TEMP-" & cboTemplate.Text & "-G"
            DataGridView1.Rows.Clear()
            DataGridView1.Refresh()
            DataGridView2.Rows.Clear()
            DataGridView2.Refresh()

            ' Excel runs as a separate process; each exit path below closes the workbook and calls
            ' Quit before releasing the objects.
            oXL = New Excel.Application
            Try
            oWB = oXL.Workbooks.Open(txtFileSiswa.Text)
            check = False
            ' Checking the names first lets a missing sheet end with a message, because
            ' Worksheets(ActSheet) below is reached only when the name exists.
            For Each currentSheet In oWB.Sheets
                If currentSheet.Name = ActSheet Then
                    check = True
                End If
            Next

            If check = False Then
                MessageBox.Show("Pastikan file template yang diupload benar (nama worksheet sudah sesuai dengan pilihan template).", "Kesalahan nama worksheet", MessageBoxButtons.OK, MessageBoxIcon.Error)
                oWB.Close()
                oXL.Quit()
                releaseObject(oXL)
                releaseObject(oWB)
                Exit Sub
            End If
            oSheet = oWB.Worksheets(ActSheet)
            ' Cells below are relative to UsedRange, so their row and column numbers match the
            ' sheet's own only when the used range starts at A1.
            oRng = oSheet.UsedRange
            ' iRow, the used-range row count, is the last row the data loop may read.
            iRow = oRng.Rows.Count 'total baris keseluruhan
            iRow0 = oRng.Rows.Count - 4  'total baris data yang boleh dibaca
            xx = 170
            ' Resets the row buffers before the first data row, and the header fields below, so an
            ' empty header cell does not keep the value from the previous read.
            KosongkanVariabel()
            kurikulum = ""
            tingkat = ""
            jurusan = ""
            rombel = ""
            semester = ""
            tahun = ""
            temp_id = ""

            ' Header block: column 3 of rows 6 to 12 holds, in row order, kurikulum, jurusan,
            ' tingkat, rombel, semester, tahun and temp_id. With late binding, Nothing compares as
            ' "" against text and as 0 against numbers, so an empty cell, and also a numeric 0,
            ' leaves the field blank.
            oCell = CType(oRng.Cells(6, 3), Excel.Range)
            If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                kurikulum = oCell.value
            End If
            oCell = CType(oRng.Cells(8, 3), Excel.Range)
            If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                tingkat = oCell.value
            End If
            oCell = CType(oRng.Cells(7, 3), Excel.Range)
            If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                jurusan = oCell.value
            End If
            oCell = CType(oRng.Cells(9, 3), Excel.Range)
            If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                rombel = oCell.value
            End If
            oCell = CType(oRng.Cells(10, 3), Excel.Range)
            If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                semester = oCell.value
            End If
            oCell = CType(oRng.Cells(11, 3), Excel.Range)
            If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                tahun = oCell.value
            End If
            oCell = CType(oRng.Cells(12, 3), Excel.Range)
            If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                temp_id = oCell.value
            End If
            ' npsn and nama_sekolah come from the global values myNPSN and myNama, not from the
            ' sheet.
            npsn = myNPSN
            nama_sekolah = myNama

            '--GRID------------------------
            For irow1 = 20 To iRow 'baris mulainya 20
                For icol = 1 To xx 'kolom ada 170
                    oCell = CType(oRng.Cells(irow1, icol), Excel.Range)
                    ' Columns 1 and 2 test only for DBNull, while columns 3 to 5 also require a
                    ' non-empty value before setting their flag.
                    If icol = 1 Then

                        If Not IsDBNull(oCell.value) Then
                            Var1 = oCell.value
                            StatVar1 = "1"
                        End If
                    End If
                    If icol = 2 Then
                        If Not IsDBNull(oCell.value) Then
                            Var2 = oCell.value
                            StatVar2 = "1"
                        End If
                    End If
                    If icol = 3 Then
                        If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                            Var3 = oCell.value
                            StatVar3 = "1"
                        End If
                    End If
                    If icol = 4 Then
                        If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                            Var4 = oCell.value
                            StatVar4 = "1"
                        End If
                    End If
                    If icol = 5 Then
                        If Not IsDBNull(oCell.value) And oCell.value <> Nothing Then
                            Var5 = oCell.value
                            StatVar5 = "1"
                        End If
                    End If
                Next
                ' An unset string compares equal to "", so the first row with columns 2 to 5 all
                ' empty ends the read, as the last row read does.
                If Var2 = "" And Var3 = "" And Var4 = "" And Var5 = "" Then Exit For


                ' Turns any Nothing left in a buffer into "" so the grid receives text rather than
                ' a null cell.
                If Var1 = Nothing Then
                    Var1 = ""
                End If
                If Var2 = Nothing Then
                    Var2 = ""
                End If
                If Var3 = Nothing Then
                    Var3 = ""
                End If
                If Var4 = Nothing Then
                    Var4 = ""
                End If
                If Var5 = Nothing Then
                    Var5 = ""
                End If

                ' A flag still at "0" means its column was not read, and one such column sends the
                ' whole row to DataGridView2. For example, flags 1,1,1,0,1 put the row there with
                ' its fourth cell, index 3, in red.
                If CType(StatVar1, Double) = 0 Or CType(StatVar2, Double) = 0 Or CType(StatVar3, Double) = 0 Or CType(StatVar4, Double) = 0 Or CType(StatVar5, Double) = 0 Then
                    DataGridView2.Rows.Add({Var1, Var2, Var3, Var4, Var5})
                    If CType(StatVar1, Double) = 0 Then
                        ' jj counts the rows added to DataGridView2 during this click, starting at
                        ' 0, so it is the index of the row just added.
                        DataGridView2.Item(0, jj).Style.BackColor = Color.Red
                    End If
                    If CType(StatVar2, Double) = 0 Then
                        DataGridView2.Item(1, jj).Style.BackColor = Color.Red
                    End If
                    If CType(StatVar3, Double) = 0 Then
                        DataGridView2.Item(2, jj).Style.BackColor = Color.Red
                    End If
                    If CType(StatVar4, Double) = 0 Then
                        DataGridView2.Item(3, jj).Style.BackColor = Color.Red
                    End If
                    If CType(StatVar5, Double) = 0 Then
                        DataGridView2.Item(4, jj).Style.BackColor = Color.Red
                    End If
                    jj = jj + 1
                Else
                    DataGridView1.Rows.Add({Var1, Var2, Var3, Var4, Var5})
                End If
                ' Resets the buffers so the next row starts with empty values and "0" flags.
                KosongkanVariabel()
            Next

            oWB.Close()
            oXL.Quit()
            releaseObject(oXL)
            releaseObject(oWB)
            releaseObject(oSheet)
            If Me.DataGridView2.RowCount > 0 Then
                MessageBox.Show("Data belum valid, silakan perbaiki data yang diberu warna merah.", "Terjadi Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            If DataGridView1.RowCount > 0 And DataGridView2.RowCount = 0 Then
                btnSimpan.Enabled = True
            End If
            ' The total counts both grids, valid and invalid rows alike.
            MessageBox.Show("Jumlah Data dibaca : " & DataGridView1.RowCount + DataGridView2.RowCount, "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Label1.Text = "Jumlah Data dibaca : " & DataGridView1.RowCount + DataGridView2.RowCount
            ' A blank row goes into DataGridView2 after the counts are reported, so from then on
            ' its RowCount is above zero, which SimpanDetail's closing check sees.
            DataGridView2.Rows.Add({"", ""})
            Catch
                ' oWB is still Nothing if Open failed. The workbook is closed without saving and
                ' Excel is released before the exception is rethrown to the caller.
                If oWB IsNot Nothing Then oWB.Close(False)
                oXL.Quit()
                releaseObject(oXL)
                releaseObject(oWB)
                Throw
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Sets the row buffer to empty text and every flag to "0"; the first row and each later row
    ''' depend on this reset.
    ''' </summary>
    Public Sub KosongkanVariabel()
        Var1 = ""
        Var2 = ""
        Var3 = ""
        Var4 = ""
        Var5 = ""
        StatVar1 = "0"
        StatVar2 = "0"
        StatVar3 = "0"
        StatVar4 = "0"
        StatVar5 = "0"
    End Sub
    ''' <summary>
    ''' Saves the grid, then clears the file path, so another read needs a fresh file choice.
    ''' </summary>
    Private Sub btnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
        SimpanDetail()
        txtFileSiswa.Text = ""
        Label1.Text = "Jumlah Data "
    End Sub
    ''' <summary>
    ''' Inserts one raport_guru row per DataGridView1 row, combining the header fields from the last
    ''' read with the row's cells. Any exception ends the loop and is shown as a message.
    ''' </summary>
    Public Sub SimpanDetail()
        Try
            Dim MyConnection As OleDbConnection
            Dim strSQL As String
            Dim MyRT, MyRW As String
            Dim CmdInsert As OleDbCommand
            Dim inttel As Integer
            Dim k As Integer
            Dim SillyRand As Random
            MyConnection = New OleDbConnection(MyconnStr)
            strSQL = ""
            MyRT = ""
            MyRW = ""
            CmdInsert = New OleDbCommand
            SillyRand = New Random
            ' Each row uses its own connection and no transaction, so a failure part-way leaves
            ' the earlier rows inserted.
            For inttel = 0 To DataGridView1.Rows.Count - 1
                MySQL = " insert into raport_guru (temp_id, npsn, nama_sekolah, kurikulum,  tingkat, jurusan, rombel, semester, tahun, norut, mapel_id, mapel_nama, nip, nama,  createdate, createby, nss) values "
                ' Placeholder count: 9 header values, one per grid column, date() for createdate,
                ' then createby and nss. With 5 grid columns this gives 17 values for the 17
                ' listed columns, so the grid must keep exactly 5 columns.
                strSQL = "(?, ?, ?, ?, ?, ?, ?, ?, ?"
                For k = 0 To DataGridView1.ColumnCount - 1
                    strSQL = strSQL & ", ?"
                Next
                ' date() is evaluated by the database, so createdate takes no parameter.
                strSQL = strSQL & ", date(), ?, ?)"
                strSQL = MySQL & strSQL
                MyConnection = New OleDbConnection(MyconnStr)
                MyConnection.Open()
                Try
                Cmd = New OleDbCommand(strSQL, MyConnection)
                ' OleDb binds ? placeholders by position, so the parameter names are ignored and
                ' the Add order must follow the column list. Header values lose any " : " text;
                ' for example, " : K13" becomes "K13".
                Cmd.Parameters.AddWithValue("@temp_id", NilaiTeks(temp_id, "").Replace(" : ", ""))
                Cmd.Parameters.AddWithValue("@npsn", NilaiTeks(npsn, "").Replace(" : ", ""))
                Cmd.Parameters.AddWithValue("@nama_sekolah", NilaiTeks(nama_sekolah, "").Replace(" : ", ""))
                Cmd.Parameters.AddWithValue("@kurikulum", NilaiTeks(kurikulum, "").Replace(" : ", ""))
                Cmd.Parameters.AddWithValue("@tingkat", NilaiTeks(tingkat, "").Replace(" : ", ""))
                Cmd.Parameters.AddWithValue("@jurusan", NilaiTeks(jurusan, "").Replace(" : ", ""))
                Cmd.Parameters.AddWithValue("@rombel", NilaiTeks(rombel, "").Replace(" : ", ""))
                Cmd.Parameters.AddWithValue("@semester", NilaiTeks(semester, "").Replace(" : ", ""))
                ' tahun falls back to "0" when it is empty after the " : " text is removed.
                Cmd.Parameters.AddWithValue("@tahun", NilaiTeks(NilaiTeks(tahun, "").Replace(" : ", ""), "0"))
                For k = 0 To DataGridView1.ColumnCount - 1
                    ' An empty grid cell is stored as "0", because NilaiTeks turns "" into its
                    ' default.
                    If DataGridView1.Item(k, inttel).Value Is Nothing Then
                        MyRT = ""
                    Else
                        MyRT = DataGridView1.Item(k, inttel).Value
                    End If
                    Cmd.Parameters.AddWithValue("@kolom" & k, NilaiTeks(MyRT, "0"))
                Next
                ' Both createby and nss take myID; TemplateLoad and SiswaData filter by nss, so
                ' rows saved here are visible only under the same myID.
                Cmd.Parameters.AddWithValue("@createby", NilaiTeks(myID, ""))
                Cmd.Parameters.AddWithValue("@nss", NilaiTeks(myID, ""))
                Cmd.ExecuteNonQuery()
                Finally
                    MyConnection.Close()
                End Try

            Next
            ' After saving, btnSimpan stays enabled only when DataGridView2 is empty; after a
            ' Button4 read that grid holds the appended blank row, so this step disables the
            ' button.
            If DataGridView1.RowCount > 0 And DataGridView2.RowCount = 0 Then
                btnSimpan.Enabled = True
            End If
            If DataGridView2.RowCount > 0 Then
                btnSimpan.Enabled = False 'untuk sekarang data residen tidak bisa disimpan
            End If
            ' The success message appears even when DataGridView1 had no rows.
            MessageBox.Show("Hasil Eksport berhasil disimpan.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Returns kosong when nilai is Nothing or "", otherwise returns nilai unchanged.
    ''' </summary>
    Private Shared Function NilaiTeks(ByVal nilai As String, ByVal kosong As String) As String
        If String.IsNullOrEmpty(nilai) Then
            Return kosong
        End If
        Return nilai
    End Function
    ''' <summary>
    ''' Reloads the stored rows for the selected template: the query passed to CariData selects
    ''' kelompok_kode for the shown description, and the result filters by temp_id.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Dim strTahun As String = ""
        Dim strSemester As String = ""
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()

        strSemester = cboTemplate.Text
        ' Single quotes are doubled because the values are concatenated into the SQL text.
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & strSemester.Replace("'", "''") & "'   "
        strTahun = CariData(strSQL, "kelompok_kode")

        TemplateLoad(" and temp_id='" & Replace(strTahun, "'", "''") & "' ")
    End Sub
    ''' <summary>
    ''' Appends to DataGridView1, so callers clear it first. strWhere is placed as is after the nss
    ''' condition, so it must begin with " and " and carry its own quoting.
    ''' </summary>
    Sub TemplateLoad(ByVal strWhere As String)
        Try
            Dim MyConnection As OleDbConnection
            Dim MyDataReader As OleDbDataReader
            Dim MyItems(4) As String
            Dim Sts As String
            MyConnection = New OleDbConnection(MyconnStr)
            Sts = "0"
            MySQL = " select temp_id, npsn, nama_sekolah, kurikulum,  tingkat, jurusan, rombel, semester, tahun, norut, mapel_id, mapel_nama, nip, nama,  createdate, createby, nss " & _
                    " from raport_guru  where   nss='" & Replace(myID, "'", "''") & "' " & strWhere
            Cmd = New OleDbCommand(MySQL, MyConnection)
            MyConnection.Open()
            Try
            MyDataReader = Cmd.ExecuteReader
            Do While MyDataReader.Read
                ' Reads norut, mapel_id, mapel_nama, nip and nama into the grid's five columns, in
                ' the order SimpanDetail writes them back. A NULL in any of them makes CType
                ' throw, which ends the read with the message below and keeps the rows already
                ' added.
                MyItems(0) = CType(MyDataReader.Item("norut"), String)
                MyItems(1) = CType(MyDataReader.Item("mapel_id"), String)
                MyItems(2) = CType(MyDataReader.Item("mapel_nama"), String)
                MyItems(3) = CType(MyDataReader.Item("nip"), String)
                MyItems(4) = CType(MyDataReader.Item("nama"), String)

                DataGridView1.Rows.Add(MyItems)
            Loop
            Finally
                ' MyDataReader is still Nothing if ExecuteReader threw, hence the check.
                If MyDataReader IsNot Nothing Then MyDataReader.Close()
                MyConnection.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menampilkan data template", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Deletes after confirmation, then reloads the grid. If the user cancels, the reload shows the
    ''' stored rows unchanged.
    ''' </summary>
    Private Sub btnHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHapus.Click

        Dim strTahun As String = ""
        Dim strSemester As String = ""
        strSemester = cboTemplate.Text
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & strSemester.Replace("'", "''") & "'   "
        strTahun = CariData(strSQL, "kelompok_kode")

        SiswaData(" and temp_id='" & Replace(strTahun, "'", "''") & "' ")
        DataGridView1.Rows.Clear()
        TemplateLoad(" and temp_id='" & Replace(strTahun, "'", "''") & "' ")
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes every raport_guru row whose nss is myID and that matches
    ''' strWhere.
    ''' </summary>
    Sub SiswaData(ByVal strWhere As String)
        Try
            Dim MyConnection As OleDbConnection
            Dim Result As DialogResult
            Result = MsgBox("Anda yakin akan hapus isi data template " & cboTemplate.Text & " ?  ", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Hapus Data Siswa")
            ' MsgBox returns MsgBoxResult, whose OK and Cancel values equal those of DialogResult,
            ' so comparing with DialogResult.OK works.
            Select Case Result
                Case DialogResult.OK
                    MyConnection = New OleDbConnection(MyconnStr)

                    ' strWhere follows the nss condition directly, as in TemplateLoad, and must
                    ' start with " and ".
                    MySQL = "delete from raport_guru where nss='" & Replace(myID, "'", "''") & "'  " & strWhere
                    MyConnection = New OleDbConnection(MyconnStr)
                    MyConnection.Open()
                    Try
                    Cmd = New OleDbCommand(MySQL, MyConnection)
                    Cmd.ExecuteNonQuery()
                    Finally
                        MyConnection.Close()
                    End Try
                    MessageBox.Show("Isi Template " & cboTemplate.Text & "  telah dihapus.", "Informasi penghapusan data ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    DataGridView1.Rows.Clear()
                    DataGridView1.Refresh()
                    DataGridView2.Rows.Clear()
                    DataGridView2.Refresh()
                Case DialogResult.Cancel
            End Select

        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menghapus data ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' The tooltip text is set again on each hover.
    ''' </summary>
    Private Sub btnRefresh_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.MouseHover
        ToolTip1.SetToolTip(btnRefresh, "Refresh Data.")
    End Sub

    Private Sub btnHapus_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHapus.MouseHover
        ToolTip1.SetToolTip(btnHapus, "Hapus data.")
    End Sub

    ''' <summary>
    ''' Runs the same lookup and reload as btnRefresh_Click whenever the selection changes.
    ''' </summary>
    Private Sub cboTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTemplate.SelectedIndexChanged
        Dim strTahun As String = ""
        Dim strSemester As String = ""
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()

        strSemester = cboTemplate.Text
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & strSemester.Replace("'", "''") & "'   "
        strTahun = CariData(strSQL, "kelompok_kode")

        TemplateLoad(" and temp_id='" & Replace(strTahun, "'", "''") & "' ")
    End Sub
End Class
