' Maintains subject master rows and the class templates built from them. Grids A, B and C edit
' subject rows inline: validating a row updates its description or inserts it under a generated
' code, and the delete buttons refuse level '1' rows. Picking a template loads its fields and
' ticks the checklist items whose text matches the stored subject codes' descriptions. The add and
' edit buttons set the shared tambahKurang mode, which the save button reads to decide whether to
' insert before blanking the template's subject columns. Each database step opens its own OleDb
' connection from MyconnStr and binds positional ? parameters.
Imports System.Data.OleDb

Partial Public Class frmSettingKTSP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes one subject row by code unless it is a level '1' row. The outcome is shown to the
    ''' user by message box, and nothing is returned to the caller.
    ''' </summary>
    Sub DeleteRowTemplate(ByVal strROwID As String)
        Try

            Dim objResult As String
            ' The lookup returns the code only when a row with this code has kelompok_level '1'.
            ' Otherwise CariDataKode yields an empty string.
            strSQL = " select top 1 matapelajaran_kd from mst_r_matapelajaran_ktsp  where matapelajaran_kd=?  and kelompok_level='1'   "
            objResult = CariDataKode(strSQL, strROwID)
            ' An empty lookup result compares equal to Nothing in VB string comparison, so the
            ' delete runs exactly when no level '1' row matched.
            If objResult = "matapelajaran_kd" Or objResult = Nothing Then
                Using MyConn As New OleDbConnection(MyconnStr)
                Dim MyCmd As New OleDbCommand
                If MyConn.State <> ConnectionState.Open Then MyConn.Open()
                MyCmd.Connection = MyConn
                strSQL = "delete from  mst_r_matapelajaran_ktsp   where matapelajaran_kd=? "
                MyCmd.Connection = MyConn
                MyCmd.CommandText = strSQL
                MyCmd.Parameters.AddWithValue("?", If(strROwID, ""))
                MyCmd.ExecuteNonQuery()
                MyConn.Close()
                End Using
                MessageBox.Show("Data berhasil dihapus.", "Hapus Data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' When the lookup returned the code itself, the row is a level '1' row and stays in
            ' place. Only the informational message is shown.
            If objResult = strROwID Then MessageBox.Show("Data Utama Master Pelajaran tidak dapat dihapus.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub

        Catch ex As Exception
            ' Any failure in the lookup or the delete ends here with a generic message, so the
            ' caller cannot tell which step failed.
            MessageBox.Show("Data tidak dapat dihapus.", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Runs a query with a single positional parameter and returns the first column of the first
    ''' row as text. A null kode is bound as an empty string.
    ''' </summary>
    Private Function CariDataKode(ByVal sql As String, ByVal kode As String) As String
        Using conn As New OleDbConnection(MyconnStr)
            Using cmd As New OleDbCommand(sql, conn)
                cmd.Parameters.AddWithValue("?", If(kode, ""))
                conn.Open()
                ' Convert.ToString turns both Nothing (no rows) and DBNull into an empty string,
                ' which lets callers test only for "".
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Sub btnARefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnARefresh.Click
        MapelLoad("A")
    End Sub

    Private Sub GridViewMapelAHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridViewMapelAHapus.Click
        ' Exactly one selected row is required, and cell 0 holds the subject code passed to the
        ' delete.
        If GridViewMapelA.SelectedRows.Count = 1 Then
            DeleteRowTemplate(GridViewMapelA.SelectedRows.Item(0).Cells(0).Value.ToString)
        Else
            MessageBox.Show("Pilih baris yang akan dihapus (Mapel Utama).")
        End If
        ' The grid reloads whether or not anything was deleted, so it also discards unsaved edits.
        MapelLoad("A")
    End Sub

    Private Sub GridViewMapelBHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridViewMapelBHapus.Click
        If GridViewMapelB.SelectedRows.Count = 1 Then
            DeleteRowTemplate(GridViewMapelB.SelectedRows.Item(0).Cells(0).Value.ToString)
        Else
            MessageBox.Show("Pilih baris yang akan dihapus (Mapel Jurusan dan Mulok).")
        End If
        MapelLoad("B")
    End Sub

    ''' <summary>
    ''' Saves grid A's row after the user leaves it. Cell 0 is the subject code and cell 1 the
    ''' description. A row that has a code is updated, and a new row with a description is inserted
    ''' under group "A".
    ''' </summary>
    Private Sub GridViewMapelA_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewMapelA.RowValidated
        Dim getRowID, getNilai1 As String
        Dim dTime As Date
        ' The cell value is converted implicitly to String, so an empty code cell leaves getRowID
        ' equal to Nothing.
        getRowID = GridViewMapelA.Rows(e.RowIndex).Cells(0).Value
        If getRowID <> Nothing Then
            getRowID = GridViewMapelA.Rows(e.RowIndex).Cells(0).Value.ToString
            getNilai1 = GridViewMapelA.Rows(e.RowIndex).Cells(1).Value.ToString
            ' Only the description is written, and the code in cell 0 is the key.
            MapelUpdate(getRowID, getNilai1)
        End If
        ' This branch is the new-row path: no code yet, so one is generated if a description was
        ' typed.
        If getRowID = Nothing Then
            getNilai1 = GridViewMapelA.Rows(e.RowIndex).Cells(1).Value
            If getNilai1 <> Nothing Then
                abc = SystemSerialNumber()
                Dim rnd As New Random()
                ' Random.Next excludes its upper bound, so the suffix ranges from 100000 to 999998
                ' and always has six digits.
                Dim rndNum As Integer = rnd.Next(100000, 999999) 'Random Number Integer of Type Integer  
                randomid = rndNum
                ' The code is the serial-number text, then today's date formatted with the
                ' pattern, then the six-digit suffix. Today carries a midnight time, so within one
                ' day only the serial and the random suffix vary.
                randomid = abc & dTime.Today.ToString("yyyyMMddHmi") & randomid
                MapelInsert(randomid, getNilai1, "A")
                ' Writing the generated code back into cell 0 makes the next validation of this
                ' row take the update path instead of inserting again.
                GridViewMapelA.Rows(e.RowIndex).Cells(0).Value = randomid
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets the description of the subject row with the given code. OleDb binds ? placeholders by
    ''' position, so the description must be added before the code.
    ''' </summary>
    Sub MapelUpdate(ByVal getRowid As String, ByVal Nilai1 As String)
        Using MyConn As New OleDbConnection(MyconnStr)
        Dim MyCmd As New OleDbCommand
        If MyConn.State <> ConnectionState.Open Then MyConn.Open()
        MyCmd.Connection = MyConn
        sSql = "UPDATE mst_r_matapelajaran_ktsp set   matapelajaran_desc = ?  where matapelajaran_kd=?  ; "
        MyCmd.Connection = MyConn
        MyCmd.CommandText = sSql
        MyCmd.Parameters.AddWithValue("?", If(Nilai1, ""))
        MyCmd.Parameters.AddWithValue("?", If(getRowid, ""))
        MyCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Inserts a subject row with the given code, description and group letter, and records myID in
    ''' the nss column.
    ''' </summary>
    Sub MapelInsert(ByVal getRowid As String, ByVal Nilai1 As String, ByVal KodeMapel As String)
        Using MyConn As New OleDbConnection(MyconnStr)
        Dim MyCmd As New OleDbCommand
        If MyConn.State <> ConnectionState.Open Then MyConn.Open()
        MyCmd.Connection = MyConn
        ' kelompok_level is stored as an empty string, so rows inserted here are never level '1'
        ' and DeleteRowTemplate will allow their removal.
        sSql = "insert into mst_r_matapelajaran_ktsp ( matapelajaran_kd, matapelajaran_desc,   kelompok_kode, kelompok_level, nss ) values  (?, ?, ?, '', ?  ); "
        MyCmd.Connection = MyConn
        MyCmd.CommandText = sSql
        MyCmd.Parameters.AddWithValue("?", If(getRowid, ""))
        MyCmd.Parameters.AddWithValue("?", If(Nilai1, ""))
        MyCmd.Parameters.AddWithValue("?", If(KodeMapel, ""))
        MyCmd.Parameters.AddWithValue("?", If(myID, ""))
        MyCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Deletes a subject row by code with no level '1' check, unlike DeleteRowTemplate.
    ''' </summary>
    Sub MapelDelete(ByVal getRowid As String)
        Dim MyConn As New OleDbConnection(MyconnStr)
        Dim MyCmd As New OleDbCommand
        If MyConn.State <> ConnectionState.Open Then MyConn.Open()
        MyCmd.Connection = MyConn
        sSql = "delete from    mst_r_matapelajaran_ktsp where matapelajaran_kd=?  ; "
        MyCmd.Connection = MyConn
        MyCmd.CommandText = sSql
        MyCmd.Parameters.AddWithValue("?", If(getRowid, ""))
        MyCmd.ExecuteNonQuery()
    End Sub

    Private Sub GridViewMapelCHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridViewMapelCHapus.Click
        If GridViewMapelC.SelectedRows.Count = 1 Then
            DeleteRowTemplate(GridViewMapelC.SelectedRows.Item(0).Cells(0).Value.ToString)
        Else
            MessageBox.Show("Pilih baris yang akan dihapus (Mapel Utama).")
        End If
        MapelLoad("C")
    End Sub

    ''' <summary>
    ''' Follows the same update-or-insert rules as the grid A handler, and new rows here are
    ''' inserted under group "B".
    ''' </summary>
    Private Sub GridViewMapelB_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewMapelB.RowValidated
        Dim getRowID, getNilai1 As String
        Dim dTime As Date
        getRowID = GridViewMapelB.Rows(e.RowIndex).Cells(0).Value
        If getRowID <> Nothing Then
            getRowID = GridViewMapelB.Rows(e.RowIndex).Cells(0).Value.ToString
            getNilai1 = GridViewMapelB.Rows(e.RowIndex).Cells(1).Value.ToString
            MapelUpdate(getRowID, getNilai1)
        End If
        If getRowID = Nothing Then
            getNilai1 = GridViewMapelB.Rows(e.RowIndex).Cells(1).Value
            If getNilai1 <> Nothing Then
                abc = SystemSerialNumber()
                Dim rnd As New Random()
                Dim rndNum As Integer = rnd.Next(100000, 999999) 'Random Number Integer of Type Integer  
                randomid = rndNum
                randomid = abc & dTime.Today.ToString("yyyyMMddHmi") & randomid
                MapelInsert(randomid, getNilai1, "B")
                GridViewMapelB.Rows(e.RowIndex).Cells(0).Value = randomid
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same update-or-insert rules as the grid A handler, and new rows here are
    ''' inserted under group "C".
    ''' </summary>
    Private Sub GridViewMapelC_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewMapelC.RowValidated
        Dim getRowID, getNilai1 As String
        Dim dTime As Date
        getRowID = GridViewMapelC.Rows(e.RowIndex).Cells(0).Value
        If getRowID <> Nothing Then
            getRowID = GridViewMapelC.Rows(e.RowIndex).Cells(0).Value.ToString
            getNilai1 = GridViewMapelC.Rows(e.RowIndex).Cells(1).Value.ToString
            MapelUpdate(getRowID, getNilai1)
        End If
        If getRowID = Nothing Then
            getNilai1 = GridViewMapelC.Rows(e.RowIndex).Cells(1).Value
            If getNilai1 <> Nothing Then
                abc = SystemSerialNumber()
                Dim rnd As New Random()
                Dim rndNum As Integer = rnd.Next(100000, 999999) 'Random Number Integer of Type Integer  
                randomid = rndNum
                randomid = abc & dTime.Today.ToString("yyyyMMddHmi") & randomid
                MapelInsert(randomid, getNilai1, "C")
                GridViewMapelC.Rows(e.RowIndex).Cells(0).Value = randomid
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads grid C, discarding any edits that were not saved.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MapelLoad("C")
    End Sub

    ''' <summary>
    ''' Reloads grid B, discarding any edits that were not saved.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MapelLoad("B")
    End Sub


    ''' <summary>
    ''' Loads the selected template into the edit fields and ticks the matching subjects. Nothing
    ''' happens when the selection is empty, which also occurs while the selection changes.
    ''' </summary>
    Private Sub lvTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvTemplate.SelectedIndexChanged
        Dim kodeTemplate As String = ""
        Dim cekIndex As String = ""
        Dim temp As String = ""
        Dim objResult As String = ""
        Dim MyConn As OleDbConnection
        If lvTemplate.SelectedItems.Count > 0 Then

            ' All ticks in the B, Mulok and C lists are cleared first so that ticks from the
            ' previously shown template do not carry over.
            For CheckedItem1 As Integer = 0 To CheckListB.Items.Count - 1
                CheckListB.SetItemChecked(CheckedItem1, False)
            Next
            For CheckedItem1A As Integer = 0 To CheckListMulok.Items.Count - 1
                CheckListMulok.SetItemChecked(CheckedItem1A, False)
            Next
            For CheckedItem1B As Integer = 0 To CheckListC.Items.Count - 1
                CheckListC.SetItemChecked(CheckedItem1B, False)
            Next

            ' The template code is taken from the item's first column and is the key into
            ' mst_r_template.
            kodeTemplate = lvTemplate.SelectedItems(0).SubItems(0).Text
            ClearTextBox()
            MyConn = New OleDbConnection(MyconnStr)
            MySQL = " select * FROM mst_r_template  where kelompok_kode=?   "
            Cmd = New OleDbCommand(MySQL, MyConn)
            Cmd.Parameters.AddWithValue("?", If(kodeTemplate, ""))
            ' The connection was just created and is still closed, so in practice this opens it.
            If MyConn.State = ConnectionState.Open Then
                MyConn.Close()
            Else
                MyConn.Open()
            End If
            DrOleS = Cmd.ExecuteReader
            ' If more than one row shared the code, each later row overwrites the fields, and the
            ' ticks from all rows add up.
            While DrOleS.Read
                txtTempKode.Text = DrOleS.Item("kelompok_kode").ToString
                txtTempDesc.Text = DrOleS.Item("kelompok_desc").ToString

                ' The radio buttons change only for the exact values "Kurtilas" and "KTSP". Any
                ' other value leaves both at their previous state.
                If DrOleS.Item("kelompok_kurikulum").ToString = "Kurtilas" Then
                    RadioKtsp.Checked = False
                    RadioKurtilas.Checked = True
                End If
                If DrOleS.Item("kelompok_kurikulum").ToString = "KTSP" Then
                    RadioKtsp.Checked = True
                    RadioKurtilas.Checked = False
                End If

                ' mapel_thn is expected as "first-second", as written by the save. The part before
                ' the first dash gives the first year and the rest the second.
                Dim thnParts As String() = DrOleS.Item("mapel_thn").ToString.Split(New Char() {"-"c}, 2)
                txtTempThn1.Text = thnParts(0)
                txtTempThn2.Text = If(thnParts.Length > 1, thnParts(1), "")
                cboSemester.Text = DrOleS.Item("mapel_semester").ToString
                cboKelas.Text = DrOleS.Item("mapel_kelas").ToString
                cboRombel.Text = DrOleS.Item("mapel_rombel").ToString

                ' This flag is set only when a row was read, so the controls switch to view state
                ' only for a template that exists.
                cekIndex = "1"

                ' Each non-empty mapelb column holds a subject code. It is turned into its
                ' description, and the description is then matched against the checklist item
                ' text.
                If DrOleS.Item("mapelb01").ToString <> "" Then
                    temp = DrOleS.Item("mapelb01").ToString
                    strSQL = "select top 1 matapelajaran_desc from mst_r_matapelajaran_ktsp where matapelajaran_kd=?   "
                    objResult = CariDataKode(strSQL, temp)
                    CariDalamCheckList(objResult, "B")
                End If
                If DrOleS.Item("mapelb02").ToString <> "" Then
                    temp = DrOleS.Item("mapelb02").ToString
                    strSQL = "select top 1 matapelajaran_desc from mst_r_matapelajaran_ktsp where matapelajaran_kd=?   "
                    objResult = CariDataKode(strSQL, temp)
                    CariDalamCheckList(objResult, "B")
                End If
                If DrOleS.Item("mapelb03").ToString <> "" Then
                    temp = DrOleS.Item("mapelb03").ToString
                    strSQL = "select top 1 matapelajaran_desc from mst_r_matapelajaran_ktsp where matapelajaran_kd=?   "
                    objResult = CariDataKode(strSQL, temp)
                    CariDalamCheckList(objResult, "B")
                End If
                If DrOleS.Item("mapelb04").ToString <> "" Then
                    temp = DrOleS.Item("mapelb04").ToString
                    strSQL = "select top 1 matapelajaran_desc from mst_r_matapelajaran_ktsp where matapelajaran_kd=?   "
                    objResult = CariDataKode(strSQL, temp)
                    CariDalamCheckList(objResult, "B")
                End If
                If DrOleS.Item("mapelb05").ToString <> "" Then
                    temp = DrOleS.Item("mapelb05").ToString
                    strSQL = "select top 1 matapelajaran_desc from mst_r_matapelajaran_ktsp where matapelajaran_kd=?   "
                    objResult = CariDataKode(strSQL, temp)
                    CariDalamCheckList(objResult, "B")
                End If
                If DrOleS.Item("mapelb06").ToString <> "" Then
                    temp = DrOleS.Item("mapelb06").ToString
                    strSQL = "select top 1 matapelajaran_desc from mst_r_matapelajaran_ktsp where matapelajaran_kd=?   "
                    objResult = CariDataKode(strSQL, temp)
                    CariDalamCheckList(objResult, "B")
                End If

            End While
            DrOleS.Close()
            MyConn.Close()

            ' Uses the same button and field pattern that the save button applies after a
            ' successful validation.
            If cekIndex = "1" Then
                btnTempKondisi(True, True, False, True, True, True, False, True)
                txtTempKondisi(False, False, False, False, False, False, False, False)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Ticks every checklist item whose text equals strCari exactly. Duplicate texts are all
    ''' ticked, and an unknown Kelompok value ticks nothing.
    ''' </summary>
    Sub CariDalamCheckList(ByVal strCari As String, ByVal Kelompok As String)
        If Kelompok = "B" Then
            For CheckedItem As Integer = 0 To CheckListB.Items.Count - 1
                If strCari = CheckListB.Items.Item(CheckedItem).ToString Then
                    CheckListB.SetItemChecked(CheckedItem, True)
                End If
            Next
            ' Group "B" searches the Mulok list as well, so a code stored in a mapelb column can
            ' tick a Mulok item.
            For CheckedItem As Integer = 0 To CheckListMulok.Items.Count - 1
                If strCari = CheckListMulok.Items.Item(CheckedItem).ToString Then
                    CheckListMulok.SetItemChecked(CheckedItem, True)
                End If
            Next
        End If

        If Kelompok = "C" Then
            For CheckedItem As Integer = 0 To CheckListC.Items.Count - 1
                If strCari = CheckListC.Items.Item(CheckedItem).ToString Then
                    CheckListC.SetItemChecked(CheckedItem, True)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Clears only the text fields and combo boxes. Checklist ticks and the curriculum radio
    ''' buttons are left unchanged.
    ''' </summary>
    Sub ClearTextBox()
        txtTempKode.Text = ""
        txtTempDesc.Text = ""
        txtTempThn1.Text = ""
        txtTempThn2.Text = ""
        cboKelas.Text = ""
        cboRombel.Text = ""
        cboSemester.Text = ""
    End Sub

    ''' <summary>
    ''' Starts a new template: sets the mode read by the save button, switches the controls with the
    ''' same pattern the edit button uses, and fills in a fresh code.
    ''' </summary>
    Private Sub btnTempT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempT.Click
        ClearTextBox()
        tambahKurang = "Tambah"
        txtTempKondisi(False, True, True, True, True, True, True, True)
        btnTempKondisi(False, False, True, False, False, False, True, False)
        CheckListKondisi(False, True, False, True, True)

        ' The code is built the same way as the generated subject codes: serial text, then
        ' formatted date, then a six-digit random suffix.
        abc = SystemSerialNumber()
        Dim rnd As New Random()
        Dim rndNum As Integer = rnd.Next(100000, 999999) 'Random Number Integer of Type Integer  
        randomid = rndNum
        randomid = abc & Date.Today.ToString("yyyyMMddHmi") & randomid
        txtTempKode.Text = randomid
    End Sub

    ''' <summary>
    ''' Edit mode keeps the loaded template code, so the save skips the insert and only runs the
    ''' update.
    ''' </summary>
    Private Sub btnTempE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempE.Click
        tambahKurang = "Edit"
        txtTempKondisi(False, True, True, True, True, True, True, True)
        btnTempKondisi(False, False, True, False, False, False, True, False)
        CheckListKondisi(False, True, False, True, True)
    End Sub

    ''' <summary>
    ''' Saves the template. Each check below stops at the first failure, shows a message and moves
    ''' focus, before any control state changes or any write happens.
    ''' </summary>
    Private Sub btnTempS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempS.Click
        ' List A is limited by its total item count. The B and Mulok lists are limited by their
        ' checked items, to at most 2 and 4.
        If CheckListA.Items.Count > 14 Then
            MessageBox.Show("Mapel A (Umum) tidak boleh lebih dari 14 mapel", "Kesalahan Mapel A", MessageBoxButtons.OK)
            CheckListA.Focus()
            Exit Sub
        End If
        If CheckListB.CheckedItems.Count > 2 Then
            MessageBox.Show("Mapel B (Pilihan) tidak boleh lebih dari 2 mapel", "Kesalahan Mapel Pilihan", MessageBoxButtons.OK)
            CheckListB.Focus()
            Exit Sub
        End If
        If CheckListMulok.CheckedItems.Count > 4 Then
            MessageBox.Show("Mapel Muatan Lokal tidak boleh lebih dari 4 mapel", "Kesalahan Mapel Mulok", MessageBoxButtons.OK)
            CheckListMulok.Focus()
            Exit Sub
        End If
        If txtTempKode.Text = "" Then
            MessageBox.Show("Kode Template belum diisi. ", "Kesalahan Kode Template", MessageBoxButtons.OK)
            txtTempKode.Focus()
            Exit Sub
        End If
        If txtTempDesc.Text = "" Then
            MessageBox.Show("Nama Template harus diisi.", "Kesalahan Nama Temp.", MessageBoxButtons.OK)
            txtTempDesc.Focus()
            Exit Sub
        End If
        If cboKelas.Text = "" Or cboRombel.Text = "" Then
            MessageBox.Show("Kelas atau Rombel belum dipilih", "Kesalahan Kelas/Rombel", MessageBoxButtons.OK)
            cboRombel.Focus()
            Exit Sub
        End If
        If txtTempThn1.Text = "" Or txtTempThn2.Text = "" Then
            MessageBox.Show("Tahun Pelajaran belum diisi", "Kesalahan TP", MessageBoxButtons.OK)
            txtTempThn1.Focus()
            Exit Sub
        End If
        ' Controls return to view state before the database work starts, so they stay in that
        ' state even if a write throws.
        txtTempKondisi(False, False, False, False, False, False, False, False)
        btnTempKondisi(True, True, False, True, True, True, False, True)
        CheckListKondisi(False, False, False, False, False)
        Using MyConn As New OleDbConnection(MyconnStr)
        Dim MyCmd As New OleDbCommand
        If MyConn.State <> ConnectionState.Open Then MyConn.Open()
        Dim kelompokK As String = ""
        MyCmd.Connection = MyConn
        ' If neither radio button is checked, the curriculum is saved as an empty string.
        If RadioKtsp.Checked Then kelompokK = "KTSP"
        If RadioKurtilas.Checked Then kelompokK = "Kurtilas"
        ' The row is inserted only in "Tambah" mode. In any other mode the existing row with this
        ' code is expected to be there already.
        If tambahKurang = "Tambah" Then
            strSQL = "insert into mst_r_template " & _
                " (kelompok_kode, kelompok_desc, kelompok_kurikulum, " & _
                " mapel_thn, mapel_semester, mapel_jurusan, mapel_kelas, mapel_rombel)" & _
                " values (?, ?, ?, ?, ?, '', ?, ?)"
            MyCmd.Connection = MyConn
            MyCmd.CommandText = strSQL
            MyCmd.Parameters.AddWithValue("?", txtTempKode.Text)
            MyCmd.Parameters.AddWithValue("?", txtTempDesc.Text)
            MyCmd.Parameters.AddWithValue("?", kelompokK)
            ' The two year fields are joined with a dash, which is the form the template loader
            ' splits on its first dash.
            MyCmd.Parameters.AddWithValue("?", txtTempThn1.Text & "-" & txtTempThn2.Text)
            MyCmd.Parameters.AddWithValue("?", cboSemester.Text)
            MyCmd.Parameters.AddWithValue("?", cboKelas.Text)
            MyCmd.Parameters.AddWithValue("?", cboRombel.Text)
            MyCmd.ExecuteNonQuery()
        End If
        ' Every subject column of this template is reset to an empty string in both modes. This
        ' happens before CariDalamCheckListChecked is called.
        strSQL = "update mst_r_template set" & _
                  " mapela01='', mapela02='', mapela03='', mapela04='', mapela05=''," & _
                  " mapela06='', mapela07='', mapela08='', mapela09='', mapela10=''," & _
                  " mapelb01='', mapelb02='', mapelb03='', mapelb04='', mapelb05=''," & _
                  " mapelb06='', mapela011='', mapela012='', mapela013='', mapela014=''," & _
                  " mapela015=''  where kelompok_kode=? "
        MyCmd.Connection = MyConn
        MyCmd.CommandText = strSQL
        ' The command still holds the seven insert parameters. Without Clear, the positional
        ' binding would hand this single placeholder the wrong value.
        MyCmd.Parameters.Clear()
        MyCmd.Parameters.AddWithValue("?", txtTempKode.Text)
        MyCmd.ExecuteNonQuery()
        End Using
        ' Runs after the connection block has closed, followed by reloading the template list.
        CariDalamCheckListChecked()
        LoadDataTemplate()
    End Sub

End Class
