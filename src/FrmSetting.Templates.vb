' Manages the subject grids and the lesson templates on the settings form, reading and writing
' both through OleDb with MyconnStr and with fields such as Cmd, DrOleS, strSQL and randomid that
' these methods share. A subject grid row is saved when it is validated: a row that already has an
' id is updated, and a row with only a name gets a generated id and is inserted. Templates move
' through a mode cycle: the add or edit button sets tambahKurang and unlocks the inputs, then the
' save button validates, writes the header row when adding, blanks every mapel column, and hands
' off to CariDalamCheckListChecked and LoadDataTemplate. Selecting a template in lvTemplate
' reloads its fields and ticks its B-group subjects, and the copy button duplicates the current
' template under a new id and name.
Partial Public Class FrmSetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds "Tambah" after the add button or "Edit" after the edit button; btnTempS_Click inserts
    ''' a new header row only when the value is "Tambah".
    ''' </summary>
    Dim tambahKurang As String

    ''' <summary>
    ''' Deletes every subject row whose matapelajaran_kd equals the given code on a new connection;
    ''' a Nothing code is sent as an empty string and so matches only rows whose code is empty.
    ''' </summary>
    Public Sub MapelDelete(ByVal getRowid As String)
        Dim conn As New OleDb.OleDbConnection(MyconnStr)
        Dim Cmd As New OleDb.OleDbCommand
        If conn.State = ConnectionState.Open Then
        Else
            conn.Open()
        End If
        Cmd.Connection = conn
        ' The single ? placeholder is bound by position to the one parameter added below.
        sSql = "delete from    mst_r_matapelajaran where matapelajaran_kd=?  ; "

        Cmd.Connection = conn
        Cmd.CommandText = sSql
        Cmd.Parameters.AddWithValue("?", If(getRowid, ""))
        Cmd.ExecuteNonQuery()
    End Sub

    Private Sub GridViewMapelB_RowValidated(ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
      Handles GridViewMapelB.RowValidated
        Dim mapelid, mapels As String
        ' In VB an = or <> comparison against Nothing treats Nothing as an empty string, so an
        ' empty id cell counts as no id and the row goes down the insert path.
        Dim valID As String = GridViewMapelB.Rows(e.RowIndex).Cells(0).Value
        If valID <> Nothing Then
            mapelid = GridViewMapelB.Rows(e.RowIndex).Cells(0).Value.ToString
            mapels = GridViewMapelB.Rows(e.RowIndex).Cells(1).Value.ToString
            ' A row that already carries an id is an existing subject, so only its name is written
            ' back through MapelUpdate.
            MapelUpdate(mapelid, mapels)
        End If
        If valID = Nothing Then
            mapels = GridViewMapelB.Rows(e.RowIndex).Cells(1).Value
            ' A new row with an empty name cell is left alone, so no record is created for a blank
            ' row.
            If mapels <> Nothing Then
                abc = SystemSerialNumber()
                Dim uniqueID As New Random
                ' Random.Next with these bounds gives a six-digit number from 100000 to 999998,
                ' which is joined after the SystemSerialNumber result and today's date text to
                ' form the id.
                randomid = uniqueID.Next(100000, 999999)
                randomid = abc + DateTime.Today.ToString("yyyyMMddHmi") + randomid
                MapelInsert(randomid, mapels, "B")
                ' The id is written into the hidden id cell so that the next validation of the
                ' same row takes the update path and does not insert it a second time.
                GridViewMapelB.Rows(e.RowIndex).Cells(0).Value = randomid
            End If
        End If
    End Sub
    Private Sub GridViewMapelC_RowValidated(ByVal sender As Object, _
      ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
      Handles GridViewMapelC.RowValidated
        Dim mapelid, mapels As String
        ' Mirrors the B grid handler but inserts with the group "C"; the same empty-or-Nothing
        ' rule decides between update and insert.
        Dim valID As String = GridViewMapelC.Rows(e.RowIndex).Cells(0).Value
        If valID <> Nothing Then
            mapelid = GridViewMapelC.Rows(e.RowIndex).Cells(0).Value.ToString
            mapels = GridViewMapelC.Rows(e.RowIndex).Cells(1).Value.ToString
            MapelUpdate(mapelid, mapels)
        End If
        If valID = Nothing Then
            mapels = GridViewMapelC.Rows(e.RowIndex).Cells(1).Value
            If mapels <> Nothing Then
                abc = SystemSerialNumber()
                Dim uniqueID As New Random
                randomid = uniqueID.Next(100000, 999999)
                randomid = abc + DateTime.Today.ToString("yyyyMMddHmi") + randomid

                MapelInsert(randomid, mapels, "C")
                GridViewMapelC.Rows(e.RowIndex).Cells(0).Value = randomid
            End If
        End If
    End Sub
    Private Sub GridViewMapelD_RowValidated(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub
    Private Sub RadioKurtilas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioKurtilas.CheckedChanged
        ' Only the checked state is acted on; the matching unchecked event is ignored so that the
        ' two radio handlers do not undo each other.
        If RadioKurtilas.Checked = True Then
            GrpKurtilas.Visible = True
        End If
    End Sub
    Private Sub RadioKtsp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioKtsp.CheckedChanged
        If RadioKtsp.Checked = True Then
            GrpKurtilas.Visible = False
        End If
    End Sub

    Private Sub btnTempT_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempT.MouseHover
        ToolTip1.SetToolTip(btnTempT, "Tambah Template.")
    End Sub

    Private Sub btnTempE_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempE.MouseHover
        ToolTip1.SetToolTip(btnTempE, "Ubah Template.")
    End Sub

    Private Sub btnTempS_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempS.MouseHover
        ToolTip1.SetToolTip(btnTempS, "Simpan Template.")
    End Sub

    Private Sub btnTempEx_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempEx.MouseHover
        ToolTip1.SetToolTip(btnTempEx, "Eksport Template ke Excel.")
    End Sub

    Private Sub btnTempH_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempH.MouseHover
        ToolTip1.SetToolTip(btnTempH, "Hapus Template.")
    End Sub

    Private Sub btnTempCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempCopy.Click
        Try
            ' The tooltip is set only when the copy button is clicked, unlike the other buttons,
            ' which set theirs on hover.
            ToolTip1.SetToolTip(btnTempCopy, "Copy Template.")
            Dim templateCopy As String = InputBox("Masukan Nama Template Hasil Duplikasi/Copy", "Nama Template")
            ' An empty name, which is also what InputBox returns when cancelled, stops the copy
            ' before any database work.
            If templateCopy = "" Then
                MessageBox.Show("Nama Template harus diisi")
            Else
                abc = SystemSerialNumber()
                'Template ID
                Dim uniqueID As New Random
                randomid = uniqueID.Next(100000, 999999)

                randomid = abc + DateTime.Today.ToString("yyyyMMddHmi") + randomid

                ' The source template is the one whose code is currently in txtTempKode, so a
                ' template must be loaded or created first.
                MySQL = " select * FROM mst_r_template  where kelompok_kode=?   "
                Cmd = New OleDb.OleDbCommand(MySQL, myConn)
                Cmd.Parameters.AddWithValue("?", txtTempKode.Text)
                If myConn.State = ConnectionState.Open Then
                Else
                    myConn.Open()
                End If
                DrOleS = Cmd.ExecuteReader
                Dim copyValues As New List(Of String)
                Do While DrOleS.Read
                    strSQL = "insert into  mst_r_template " & _
                       "(kelompok_kode, kelompok_desc, kelompok_kurikulum, mapel_thn,  mapel_semester, mapel_jurusan, mapel_kelas, mapel_rombel, " & _
                       "mapela01, mapela02, mapela03, mapela04, mapela05, mapela06, mapela07, mapela08, mapela09, mapela10, " & _
                       " mapela011, mapela012, mapela013, mapela014, " & _
                       "mapelb01, mapelb02, mapelb03, mapelb04, mapelb05, mapelb06, mapelb07, mapelb08) " & _
                       "values ( ?, ?, ?, ?, ?, ?, ?, ?, " & _
                       "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                       "?, ?, ?, ?, " & _
                       "?, ?, ?, ?, ?, ?, ?, ? ) "
                    ' OleDb parameters are matched by position, not by name, so this list must
                    ' follow the column order of the insert exactly: 8 header values, 14 mapela
                    ' values and 8 mapelb values, 30 in all. The new id and the entered name
                    ' replace the source's code and description.
                    copyValues = New List(Of String) From {randomid, templateCopy, DrOleS.Item("kelompok_kurikulum").ToString, _
                       DrOleS.Item("mapel_thn").ToString, DrOleS.Item("mapel_semester").ToString, DrOleS.Item("mapel_jurusan").ToString, _
                       DrOleS.Item("mapel_kelas").ToString, DrOleS.Item("mapel_rombel").ToString, _
                       DrOleS.Item("mapela01").ToString, DrOleS.Item("mapela02").ToString, DrOleS.Item("mapela03").ToString, DrOleS.Item("mapela04").ToString, DrOleS.Item("mapela05").ToString, _
                       DrOleS.Item("mapela06").ToString, DrOleS.Item("mapela07").ToString, DrOleS.Item("mapela08").ToString, DrOleS.Item("mapela09").ToString, DrOleS.Item("mapela10").ToString, _
                       DrOleS.Item("mapela011").ToString, DrOleS.Item("mapela012").ToString, DrOleS.Item("mapela013").ToString, DrOleS.Item("mapela014").ToString, _
                       DrOleS.Item("mapelb01").ToString, DrOleS.Item("mapelb02").ToString(), DrOleS.Item("mapelb03").ToString, DrOleS.Item("mapelb04").ToString, _
                       DrOleS.Item("mapelb05").ToString, DrOleS.Item("mapelb06").ToString, DrOleS.Item("mapelb07").ToString, DrOleS.Item("mapelb08").ToString}
                Loop
                ' Closing the connection also ends the open reader, which has to happen before the
                ' same connection can run the insert.
                myConn.Close()
                If myConn.State = ConnectionState.Open Then
                Else
                    myConn.Open()
                End If
                Cmd.Connection = myConn
                Cmd.CommandText = strSQL
                ' The select's code parameter is cleared so that only the 30 copied values remain,
                ' bound in the order of the insert's columns.
                Cmd.Parameters.Clear()
                For Each copyValue As String In copyValues
                    Cmd.Parameters.AddWithValue("?", copyValue)
                Next
                Cmd.ExecuteNonQuery()
                MessageBox.Show("Data berhasil diduplikasi/copy", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs after success and after failure alike, so the template list is always refreshed
            ' once the copy attempt ends.
            LoadDataTemplate()
        End Try
    End Sub

    ''' <summary>
    ''' Enters add mode: the inputs are cleared and unlocked, only the save button and btnTempC stay
    ''' enabled, and only the B and Mulok lists can be ticked.
    ''' </summary>
    Private Sub btnTempT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempT.Click
        Call ClearTextBox()
        tambahKurang = "Tambah"
        txtTempKondisi(False, True, True, True, True, True, True, True)
        btnTempKondisi(False, False, True, False, False, False, True, False)
        CheckListKondisi(False, True, False, False, True)
        abc = SystemSerialNumber()
        'Template ID
        Dim uniqueID As New Random
        randomid = uniqueID.Next(100000, 999999)

        randomid = abc + DateTime.Today.ToString("yyyyMMddHmi") + randomid
        ' The generated code goes into txtTempKode, which txtTempKondisi has just disabled, so the
        ' user cannot edit the new key.
        txtTempKode.Text = randomid
    End Sub

    ''' <summary>
    ''' Empties the header inputs only; check list states are left unchanged.
    ''' </summary>
    Public Sub ClearTextBox()
        txtTempKode.Text = ""
        txtTempDesc.Text = ""
        txtTempThn1.Text = ""
        txtTempThn2.Text = ""
        cboKelas.Text = ""
        cboRombel.Text = ""
        cboSemester.Text = ""
    End Sub

    ''' <summary>
    ''' Enables the eight template buttons in the order T, E, S, Ex, H, Copy, C, DownloadGuru;
    ''' callers pass one fixed pattern for edit mode and another for view mode.
    ''' </summary>
    Public Sub btnTempKondisi(ByVal opt1 As Boolean, ByVal opt2 As Boolean, ByVal opt3 As Boolean, ByVal opt4 As Boolean, ByVal opt5 As Boolean, ByVal opt6 As Boolean, ByVal opt7 As Boolean, ByVal opt8 As Boolean)
        btnTempT.Enabled = opt1
        btnTempE.Enabled = opt2
        btnTempS.Enabled = opt3
        btnTempEx.Enabled = opt4
        btnTempH.Enabled = opt5
        btnTempCopy.Enabled = opt6
        btnTempC.Enabled = opt7
        btnDownloadGuru.Enabled = opt8
    End Sub

    ''' <summary>
    ''' Enables the check lists in the order A, B, C, D, Mulok.
    ''' </summary>
    Public Sub CheckListKondisi(ByVal opt1 As Boolean, ByVal opt2 As Boolean, ByVal opt3 As Boolean, ByVal opt4 As Boolean, ByVal opt5 As Boolean)
        CheckListA.Enabled = opt1
        CheckListB.Enabled = opt2
        CheckListC.Enabled = opt3
        CheckListD.Enabled = opt4
        CheckListMulok.Enabled = opt5
    End Sub

    ''' <summary>
    ''' opt1 to opt4 lock or unlock the code, name and two year boxes, and opt5 drives semester,
    ''' rombel and kelas together; opt6 to opt8 are not read, and the two radio buttons get fixed
    ''' states whatever is passed.
    ''' </summary>
    Public Sub txtTempKondisi(ByVal opt1 As Boolean, ByVal opt2 As Boolean, ByVal opt3 As Boolean, ByVal opt4 As Boolean, ByVal opt5 As Boolean, ByVal opt6 As Boolean, ByVal opt7 As Boolean, ByVal opt8 As Boolean)
        txtTempKode.Enabled = opt1
        txtTempDesc.Enabled = opt2
        txtTempThn1.Enabled = opt3
        txtTempThn2.Enabled = opt4
        cboSemester.Enabled = opt5
        RadioKtsp.Enabled = False
        RadioKurtilas.Enabled = True
        cboRombel.Enabled = opt5
        cboKelas.Enabled = opt5
    End Sub

    Private Sub lvTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvTemplate.SelectedIndexChanged
        Dim kodeTemplate As String = ""
        Dim apel As String = ""
        Dim isiNM As String = ""
        ' With no selection, nothing is cleared or loaded.
        If lvTemplate.SelectedItems.Count > 0 Then
            ' B, Mulok, C and D ticks are cleared before loading so that ticks from the previously
            ' selected template do not carry over; list A is not touched.
            For apel3 = 0 To CheckListB.Items.Count - 1
                CheckListB.SetItemChecked(apel3, False)
            Next
            For apel1 = 0 To CheckListMulok.Items.Count - 1
                CheckListMulok.SetItemChecked(apel1, False)
            Next
            For apel6 = 0 To CheckListC.Items.Count - 1
                CheckListC.SetItemChecked(apel6, False)
            Next
            For apel5 = 0 To CheckListD.Items.Count - 1
                CheckListD.SetItemChecked(apel5, False)
            Next
            kodeTemplate = lvTemplate.SelectedItems(0).SubItems(0).Text
            ClearTextBox()

            Dim thnpelajaran As String = ""
            ' A new local connection hides the shared myConn, so this lookup uses its own
            ' connection while still storing the reader in the shared DrOleS.
            Dim myConn As New OleDb.OleDbConnection(MyconnStr)
            MySQL = " select * FROM mst_r_template  where kelompok_kode=?   "
            Cmd = New OleDb.OleDbCommand(MySQL, myConn)
            Cmd.Parameters.AddWithValue("?", kodeTemplate)
            If myConn.State = ConnectionState.Open Then
                myConn.Close()
            Else
                myConn.Open()
            End If
            DrOleS = Cmd.ExecuteReader
            While DrOleS.Read
                txtTempKode.Text = DrOleS.Item("kelompok_kode").ToString
                txtTempDesc.Text = DrOleS.Item("kelompok_desc").ToString
                ' A kurikulum value other than "Kurtilas" or "KTSP" leaves both radio buttons as
                ' they were.
                If DrOleS.Item("kelompok_kurikulum").ToString = "Kurtilas" Then
                    RadioKtsp.Checked = False
                    RadioKurtilas.Checked = True
                End If
                If DrOleS.Item("kelompok_kurikulum").ToString = "KTSP" Then
                    RadioKtsp.Checked = True
                    RadioKurtilas.Checked = False
                End If
                ' mapel_thn is saved as first year, dash, second year. The part before the first
                ' dash gives the first year and the rest the second.
                Dim thnParts As String() = DrOleS.Item("mapel_thn").ToString.Split(New Char() {"-"c}, 2)
                ' Split with a limit of 2 keeps everything after the first dash together, so
                ' "11-12" gives "11" and "12", "11-12-13" gives "11" and "12-13", and a value
                ' without a dash gives an empty second year.
                txtTempThn1.Text = thnParts(0)
                txtTempThn2.Text = If(thnParts.Length > 1, thnParts(1), "")
                cboSemester.Text = DrOleS.Item("mapel_semester").ToString
                cboKelas.Text = DrOleS.Item("mapel_kelas").ToString
                cboRombel.Text = DrOleS.Item("mapel_rombel").ToString

                ' Marks that at least one row was read, which later switches the form into view
                ' mode.
                thnpelajaran = "1"
                'Check Mapel B (B01 s/d B08)
                If DrOleS.Item("mapelb01").ToString <> "" Then
                    apel = DrOleS.Item("mapelb01").ToString
                    isiNM = CariDeskripsiMapel(apel)
                    CariDalamCheckList(isiNM, "B")
                End If
                If DrOleS.Item("mapelb02").ToString <> "" Then
                    apel = DrOleS.Item("mapelb02").ToString
                    isiNM = CariDeskripsiMapel(apel)
                    CariDalamCheckList(isiNM, "B")
                End If
                If DrOleS.Item("mapelb03").ToString <> "" Then
                    apel = DrOleS.Item("mapelb03").ToString
                    isiNM = CariDeskripsiMapel(apel)
                    CariDalamCheckList(isiNM, "B")
                End If
                If DrOleS.Item("mapelb04").ToString <> "" Then
                    apel = DrOleS.Item("mapelb04").ToString
                    isiNM = CariDeskripsiMapel(apel)
                    CariDalamCheckList(isiNM, "B")
                End If
                If DrOleS.Item("mapelb05").ToString <> "" Then
                    apel = DrOleS.Item("mapelb05").ToString
                    isiNM = CariDeskripsiMapel(apel)
                    CariDalamCheckList(isiNM, "B")
                End If
                If DrOleS.Item("mapelb06").ToString <> "" Then
                    apel = DrOleS.Item("mapelb06").ToString
                    isiNM = CariDeskripsiMapel(apel)
                    CariDalamCheckList(isiNM, "B")
                End If
                For Each kolomB As String In {"mapelb07", "mapelb08"}
                    If DrOleS.Item(kolomB).ToString <> "" Then CariDalamCheckList(CariDeskripsiMapel(DrOleS.Item(kolomB).ToString), "B")
                Next
            End While

            ' When the code matched no row, the buttons and inputs keep whatever state they had
            ' before the selection.
            If thnpelajaran = "1" Then
                btnTempKondisi(True, True, False, True, True, True, False, True)
                txtTempKondisi(False, False, False, False, False, False, False, False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Looks up a subject description by code on its own connection, which the Using blocks close
    ''' on every return path; both no row and a null value give an empty string.
    ''' </summary>
    Private Function CariDeskripsiMapel(ByVal kodeMapel As String) As String
        Using connMapel As New OleDb.OleDbConnection(MyconnStr)
            Using cmdMapel As New OleDb.OleDbCommand("select top 1 matapelajaran_desc from mst_r_matapelajaran where matapelajaran_kd=?", connMapel)
                cmdMapel.Parameters.AddWithValue("?", kodeMapel)
                connMapel.Open()
                Dim hasil As Object = cmdMapel.ExecuteScalar()
                If hasil Is Nothing OrElse IsDBNull(hasil) Then
                    Return ""
                End If
                Return hasil.ToString
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Ticks every item whose text equals strCari, so duplicate items are all ticked; group "B"
    ''' searches both CheckListB and CheckListMulok, "C" and "D" search their own lists, and any
    ''' other group ticks nothing.
    ''' </summary>
    Public Sub CariDalamCheckList(ByVal strCari As String, ByVal Kelompok As String)
        If Kelompok = "B" Then
            For apel5 = 0 To CheckListB.Items.Count - 1
                If strCari = CheckListB.Items(apel5).ToString Then
                    CheckListB.SetItemChecked(apel5, True)
                End If
            Next
            For apel1 = 0 To CheckListMulok.Items.Count - 1
                If strCari = CheckListMulok.Items(apel1).ToString Then
                    CheckListMulok.SetItemChecked(apel1, True)
                End If
            Next
        End If
        If Kelompok = "C" Then
            For apel6 = 0 To CheckListC.Items.Count - 1
                If strCari = CheckListC.Items(apel6).ToString Then
                    CheckListC.SetItemChecked(apel6, True)
                End If
            Next
        End If
        If Kelompok = "D" Then
            For apel6 = 0 To CheckListD.Items.Count - 1
                If strCari = CheckListD.Items(apel6).ToString Then
                    CheckListD.SetItemChecked(apel6, True)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Enters edit mode with the same input, button and list states as add mode but keeps the
    ''' loaded code, so saving updates the existing template rather than inserting.
    ''' </summary>
    Private Sub btnTempE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempE.Click
        tambahKurang = "Edit"
        txtTempKondisi(False, True, True, True, True, True, True, True)
        btnTempKondisi(False, False, True, False, False, False, True, False)
        CheckListKondisi(False, True, False, False, True)
    End Sub

    Private Sub btnTempS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTempS.Click
        ' The checks run in this order and only the first failing one is reported, with focus
        ' moved to its control.
        If CheckListA.Items.Count > 12 Then
            MessageBox.Show("Mapel A (Umum) tidak boleh lebih dari 12 mapel", "Kesalahan Mapel A", MessageBoxButtons.OK)
            CheckListA.Focus()
        ElseIf CheckListB.CheckedItems.Count > 6 Then
            MessageBox.Show("Mapel B (Pilihan) tidak boleh lebih dari 6 mapel", "Kesalahan Mapel Pilihan", MessageBoxButtons.OK)
            CheckListB.Focus()
        ElseIf CheckListB.CheckedItems.Count = 0 Then
            MessageBox.Show("Mapel B (Pilihan) belum dipilih", "Kesalahan Mapel Pilihan", MessageBoxButtons.OK)
            CheckListB.Focus()
        ElseIf txtTempDesc.Text = "" Then
            txtTempDesc.Focus()
            MessageBox.Show("Nama Template harus diisi", "Kesalahan Nama", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf txtTempKode.Text = "" Then
            txtTempKode.Focus()
            MessageBox.Show("Kode harus diisi", "Kesalahan Kode", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf txtTempThn1.Text = "" Or txtTempThn2.Text = "" Then
            txtTempThn1.Focus()
            MessageBox.Show("Tahun Pelajaran harus diisi", "Kesalahan TP", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf cboKelas.Text = "" Then
            cboKelas.Focus()
            MessageBox.Show("Kelas Harus dipilih", "Kesalahan Kelas", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf cboRombel.Text = "" Then
            cboRombel.Focus()
            MessageBox.Show("Rombel harus dipilih", "Kesalahan Rombel", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf cboSemester.Text = "" Then
            cboSemester.Focus()
            MessageBox.Show("Semester harus dipilih", "Kesalahan Semester", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf CheckListMulok.CheckedItems.Count > 2 Then
            MessageBox.Show("Mapel D (Mulok) tidak boleh lebih dari 2 mapel", "Kesalahan Mapel Mulok", MessageBoxButtons.OK)
            CheckListMulok.Focus()
        Else
            ' The form returns to view mode before the database write starts.
            txtTempKondisi(False, False, False, False, False, False, False, False)
            btnTempKondisi(True, True, False, True, True, True, False, True)
            CheckListKondisi(False, False, False, False, False)
            Dim myConn As New OleDb.OleDbConnection(MyconnStr)
            Dim myCommand As New OleDb.OleDbCommand
            If myConn.State = ConnectionState.Open Then
            Else
                myConn.Open()
            End If
            Dim madrasahStr As String = ""
            myCommand.Connection = myConn
            ' Only one of the two radio buttons can be checked, so madrasahStr ends up as "KTSP",
            ' "Kurtilas" or empty when neither is checked.
            If RadioKtsp.Checked = True Then
                madrasahStr = "KTSP"
            End If
            If RadioKurtilas.Checked = True Then
                madrasahStr = "Kurtilas"
            End If

            ' Only a new template gets a header row here; mapel_jurusan is always stored as an
            ' empty string and the mapel columns are filled by the steps that follow.
            If tambahKurang = "Tambah" Then
                strSQL = "insert into mst_r_template " & _
                      " (kelompok_kode, kelompok_desc, kelompok_kurikulum, " & _
                      " mapel_thn, mapel_semester, mapel_jurusan, mapel_kelas, mapel_rombel) " & _
                      "values (?, ?, ?, ?, ?, '', ?, ?)"
                myCommand.Parameters.AddWithValue("?", txtTempKode.Text)
                myCommand.Parameters.AddWithValue("?", txtTempDesc.Text)
                myCommand.Parameters.AddWithValue("?", madrasahStr)
                ' For example, years "11" and "12" are stored as "11-12", the form that the split
                ' in lvTemplate_SelectedIndexChanged reads back.
                myCommand.Parameters.AddWithValue("?", txtTempThn1.Text & "-" & txtTempThn2.Text)
                myCommand.Parameters.AddWithValue("?", cboSemester.Text)
                myCommand.Parameters.AddWithValue("?", cboKelas.Text)
                myCommand.Parameters.AddWithValue("?", cboRombel.Text)
                myCommand.Connection = myConn
                myCommand.CommandText = strSQL
                myCommand.ExecuteNonQuery()
            End If
            ' Every mapela and mapelb column of this template is blanked in both add and edit
            ' mode, so CariDalamCheckListChecked starts from an empty set of subjects.
            strSQL = "update mst_r_template set mapela01='', mapela02='', mapela03='', mapela04='', mapela05='', mapela06='', mapela07='', mapela08='', mapela09='', mapela10='', " & _
             "mapelb01='', mapelb02='', mapelb03='', mapelb04='', mapelb05='', mapelb06='', mapelb07='', mapelb08='', " & _
             "mapela011='', mapela012='', mapela013='', mapela014='', mapela015=''  where kelompok_kode=? "
            ' Clears the header insert's parameters so the single ? in the update binds to the
            ' template code.
            myCommand.Parameters.Clear()
            myCommand.Parameters.AddWithValue("?", txtTempKode.Text)
            myCommand.Connection = myConn
            myCommand.CommandText = strSQL
            myCommand.ExecuteNonQuery()
            CariDalamCheckListChecked()
            ' Reloads the template list so it shows the saved template.
            LoadDataTemplate()
        End If
    End Sub
End Class
