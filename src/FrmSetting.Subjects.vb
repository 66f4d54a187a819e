' Loads reference data for a settings form from an OLE DB database and saves grid edits back to
' it. Loading fills a data table, the class combo box and the extracurricular grid. Switching tabs
' reloads the matching view: the extracurricular grid, a subject grid for group code A, B or C, or
' the template list and subject check lists. When a row is validated in the extracurricular grid
' or the group A subject grid, it is updated by the key in its first cell, or inserted under a
' newly built key that is then written back into that cell. Every query method creates its own
' connection but reuses the shared MySQL, Cmd and DrOle fields, so each call overwrites what the
' last one left there.
Imports System.Data.OleDb

Partial Public Class FrmSetting
    Inherits System.Windows.Forms.Form

    Private Sub FrmSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoGrid.RowValidatedOnLeave(Me)
        Posisi_Awal()
        ' Fills cboKelas by appending to it, so it relies on this handler running once per form
        ' instance.
        KelasLoad()
        LoadMapelRef()
        Dim i As Integer
        For i = 1 To 30
            ' The items are the Integer values 1 to 30, not strings.
            cboRombel.Items.Add(i)
        Next
    End Sub
    Sub Posisi_Awal()
        Dim sqladapter As OleDbDataAdapter
        Dim sqlcon As New OleDbConnection(MyconnStr)
        MySQL = "SELECT * FROM mst_r_kelompok   "
        sqladapter = New OleDbDataAdapter(MySQL, sqlcon)
        ' The adapter opens and closes the connection itself, and Fill appends to dtk without
        ' clearing it first.
        sqladapter.Fill(dtk)
    End Sub
    Public Sub LoadMapelRef()
        Dim sqlcon As New OleDbConnection(MyconnStr)
        Dim S_M_tipe As String = "0"
        MySQL = " select a.*   from   mst_r_ekskul a  "
        Cmd = New OleDbCommand(MySQL, sqlcon)
        ' The connection was just created, so it is always closed here and the Else branch opens
        ' it; the same pattern in the other query methods works the same way.
        If sqlcon.State = ConnectionState.Open Then
            sqlcon.Close()
        Else
            sqlcon.Open()
        End If
        ' The grid is emptied before the reader fills it, so re-entering tab 0 shows a fresh list
        ' instead of duplicate rows.
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()
        DrOle = Cmd.ExecuteReader()
        While DrOle.Read
            ' Columns are placed by position: the code goes to cell 0 and the description to cell
            ' 1, which is the layout DataGridView2_RowValidated reads back.
            Dim Row1() As String = New String() {DrOle.Item("ekskul_kode").ToString, DrOle.Item("ekskul_desc").ToString}
            DataGridView2.Rows.Add(Row1)
        End While
        sqlcon.Close()
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        If TypeOf (e.Exception) Is ArgumentException Then
            ' masih kurang tau, error apa ?
        Else
            'abaikan
        End If

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex <> -1 Then

        End If

        ' Tab indexes map to fixed loads: 0 is the extracurricular grid, 1 to 3 are subject groups
        ' A to C, and 4 is the template page.
        If TabControl1.SelectedIndex = 0 Then
            LoadMapelRef()
        End If
        If TabControl1.SelectedIndex = 1 Then
            MapelLoad("A")
        End If
        If TabControl1.SelectedIndex = 2 Then
            MapelLoad("B")
        End If
        If TabControl1.SelectedIndex = 3 Then
            MapelLoad("C")
        End If

        If TabControl1.SelectedIndex = 4 Then
            btnTempKondisi(True, False, False, False, False, False, False, False)
            txtTempKondisi(False, False, False, False, False, False, False, False)
            CheckListKondisi(False, False, False, False, False)
            LoadDataTemplate()
            ' Each check list is cleared and its drawing suspended before CheckListData refills
            ' it; CheckListB and CheckListMulok are both filled by the single "B" call.
            CheckListA.Items.Clear()
            CheckListA.BeginUpdate()
            CheckListData("A", "")
            CheckListB.Items.Clear()
            CheckListB.BeginUpdate()
            CheckListMulok.Items.Clear()
            CheckListMulok.BeginUpdate()
            CheckListData("B", "")
            CheckListD.Items.Clear()
            CheckListD.BeginUpdate()
            CheckListData("D", "")
        End If
    End Sub
    Sub LoadDataTemplate()
        Dim sqladapter As OleDbDataAdapter
        Dim sqlcon As New OleDbConnection(MyconnStr)
        MySQL = "SELECT * FROM mst_r_template where kelompok_kurikulum='Kurtilas'  "
        sqladapter = New OleDbDataAdapter(MySQL, sqlcon)
        ' dtkX must be empty here; the Reset at the end of this method makes sure repeated tab
        ' switches do not pile up rows from earlier loads.
        sqladapter.Fill(dtkX)
        lvTemplate.Items.Clear()
        lvTemplate.Refresh()
        SK1 = -1
        For Each irow As DataRow In dtkX.Rows
            Dim lvtm As ListViewItem
            lvtm = lvTemplate.Items.Add(irow("kelompok_kode"))
            lvtm.SubItems.Add(irow("kelompok_desc"))
            lvtm.SubItems.Add(irow("kelompok_kurikulum"))
        Next
        ' Reset drops both the rows and the columns, so the next Fill rebuilds the table from
        ' scratch.
        dtkX.Reset()
    End Sub

    Sub CheckListData(ByVal Mapel As String, ByVal Jurusan As String)
        Dim sqlcon As New OleDbConnection(MyconnStr)
        Dim S_RowId As String = "0"
        Dim S_M_NamaP As String = "0"


        ' Only these four values become a filter on kelompok_induk; any other value, including the
        ' "" passed from the tab handler, is appended to the query unchanged.
        If Jurusan = "IPA" Then
            Jurusan = " and (kelompok_induk='IPA'  )  "
        End If
        If Jurusan = "IPS" Then
            Jurusan = " and (kelompok_induk='IPS'  ) "
        End If
        If Jurusan = "Agama" Then
            Jurusan = " and (kelompok_induk='Agama'  ) "
        End If
        If Jurusan = "Bahasa" Then
            Jurusan = " and (kelompok_induk='Bahasa'  ) "
        End If
        ' Code "D" has no rows of its own. It queries group "C" and is switched back to "D" after
        ' the SQL is built, so those rows go into CheckListD rather than CheckListC.
        If Mapel = "D" Then
            S_RowId = Mapel
            Mapel = "C"
        End If

        MySQL = " select a.matapelajaran_kd,  a.matapelajaran_desc, a.kelompok_level  from   mst_r_matapelajaran a  where  a.kelompok_kode='" & (Mapel) & "' " & (Jurusan)
        If S_RowId = "D" Then
            Mapel = S_RowId
        End If

        Cmd = New OleDbCommand(MySQL, sqlcon)
        If sqlcon.State = ConnectionState.Open Then
            sqlcon.Close()
        Else
            sqlcon.Open()
        End If

        DrOle = Cmd.ExecuteReader()

        If Mapel = "A" Then
        End If
        If Mapel = "B" Then
        End If
        If Mapel = "C" Then
        End If


        ' Row routing: A puts every row, ticked, in CheckListA. B puts kelompok_level "1" ticked
        ' in CheckListB and all other rows unticked in CheckListMulok. C puts every row in
        ' CheckListC, ticked only when the level is "1". D puts every row unticked in CheckListD.
        While DrOle.Read
            Dim Row1() As String = New String() {DrOle.Item("matapelajaran_kd").ToString}

            If Mapel = "A" Then
                CheckListA.Items.Add(DrOle.Item("matapelajaran_desc").ToString, True)
                CheckListA.EndUpdate()
            End If
            If Mapel = "B" Then
                S_RowId = DrOle.Item("kelompok_level").ToString
                S_M_NamaP = DrOle.Item("matapelajaran_desc").ToString
                If S_RowId = "1" Then
                    CheckListB.Items.Add(S_M_NamaP, True)

                End If
                If S_RowId <> "1" Then
                    CheckListMulok.Items.Add(S_M_NamaP, False)

                End If
                CheckListB.EndUpdate()
                CheckListMulok.EndUpdate()
            End If
            If Mapel = "C" Then
                S_RowId = DrOle.Item("kelompok_level").ToString
                S_M_NamaP = DrOle.Item("matapelajaran_desc").ToString
                If S_RowId = "1" Then
                    CheckListC.Items.Add(S_M_NamaP, True)

                End If
                If S_RowId <> "1" Then
                    CheckListC.Items.Add(S_M_NamaP, False)

                End If

                CheckListC.EndUpdate()
            End If
            If Mapel = "D" Then

                CheckListD.Items.Add(DrOle.Item("matapelajaran_desc").ToString)

                CheckListD.EndUpdate()
            End If
            ' S_RowId is reused as a scratch value for each row's level, so it is cleared before
            ' the next row.
            S_RowId = ""
        End While
        sqlcon.Close()
        If Mapel = "A" Then CheckListA.EndUpdate()
        If Mapel = "B" Then
            CheckListB.EndUpdate()
            CheckListMulok.EndUpdate()
        End If
        If Mapel = "D" Then CheckListD.EndUpdate()
        ' Group A items are shown ticked but the list is disabled, so the user cannot untick them.
        If Mapel = "A" Then
            CheckListA.Enabled = False
        End If
    End Sub
    Sub MapelLoad(ByVal Mapel As String)
        Dim sqlcon As New OleDbConnection(MyconnStr)
        Dim S_M_tipe As String = "0"
        MySQL = " select a.matapelajaran_kd,  a.matapelajaran_desc  from   mst_r_matapelajaran a  where    a.kelompok_kode='" & (Mapel) & "' "

        Cmd = New OleDbCommand(MySQL, sqlcon)
        If sqlcon.State = ConnectionState.Open Then
            sqlcon.Close()
        Else
            sqlcon.Open()
        End If

        DrOle = Cmd.ExecuteReader()

        ' Only the grid for the requested code is cleared; for "D" no grid is cleared and rows are
        ' read but added nowhere.
        If Mapel = "A" Then
            GridViewMapelA.Rows.Clear()
            GridViewMapelA.Refresh()
        End If
        If Mapel = "B" Then
            GridViewMapelB.Rows.Clear()
            GridViewMapelB.Refresh()
        End If
        If Mapel = "C" Then
            GridViewMapelC.Rows.Clear()
            GridViewMapelC.Refresh()
        End If
        If Mapel = "D" Then

        End If

        While DrOle.Read
            Dim Row1() As String = New String() {DrOle.Item("matapelajaran_kd").ToString, DrOle.Item("matapelajaran_desc").ToString}

            If Mapel = "A" Then
                GridViewMapelA.Rows.Add(Row1)
            End If
            If Mapel = "B" Then
                GridViewMapelB.Rows.Add(Row1)
            End If
            If Mapel = "C" Then
                GridViewMapelC.Rows.Add(Row1)
            End If

        End While
        sqlcon.Close()
    End Sub
    Sub KelasLoad()
        Dim sqlcon As New OleDbConnection(MyconnStr)
        Dim S_M_tipe As String = "0"
        MySQL = " select a.kelas_kd,  a.kelas_desc  from   mst_kelas a "
        Cmd = New OleDbCommand(MySQL, sqlcon)
        If sqlcon.State = ConnectionState.Open Then
            sqlcon.Close()
        Else
            sqlcon.Open()
        End If
        DrOle = Cmd.ExecuteReader()
        While DrOle.Read
            cboKelas.Items.Add(DrOle.Item("kelas_desc").ToString)
        End While
        sqlcon.Close()
    End Sub

    Private Function SystemSerialNumber() As String
        Dim xx As Object, Result As String, Obj As Object
        ' Late-bound WMI access through GetObject; the calls on xx and Obj only compile because
        ' the members are resolved at run time.
        xx = GetObject("WinMgmts:")
        Result = ""

        For Each Obj In xx.InstancesOf("Win32_BaseBoard")
            Result = Result & ", " & Obj.SerialNumber
        Next

        ' Each serial is prefixed with ", ", so the first two characters are cut off. For boards
        ' "S1" and "S2", ", S1, S2" becomes "S1, S2"; with no boards the result stays "".
        If Result.Length > 0 Then _
            Result = Result.Substring(2)
        Return (Result)
    End Function
    Sub InsertNilai(ByVal getRowid As String, ByVal Nilai1 As String)
        Dim sqlcon As New OleDbConnection(MyconnStr)
        Dim sqlcmd As OleDbCommand
        sqlcmd = New OleDbCommand
        If sqlcon.State <> ConnectionState.Open Then
            sqlcon.Open()
        End If
        sqlcmd.Connection = sqlcon
        ' OleDb matches parameters by position, not name, so the AddWithValue calls must stay in
        ' the same order as the question marks.
        sSql = "insert into mst_r_ekskul ( ekskul_kode, ekskul_desc, nss ) values  (?, ?, ?); "
        sqlcmd.Connection = sqlcon
        sqlcmd.CommandText = sSql
        sqlcmd.Parameters.AddWithValue("@ekskul_kode", If(getRowid, ""))
        sqlcmd.Parameters.AddWithValue("@ekskul_desc", If(Nilai1, ""))
        ' If(x, "") turns a Nothing argument into an empty string so that no parameter is sent
        ' without a value.
        sqlcmd.Parameters.AddWithValue("@nss", If(myID, ""))
        sqlcmd.ExecuteNonQuery()
        sqlcon.Close()
    End Sub
    Sub UpdateNilai(ByVal getRowid As String, ByVal Nilai1 As String)
        Dim sqlcon As New OleDbConnection(MyconnStr)
        Dim sqlcmd As OleDbCommand
        sqlcmd = New OleDbCommand
        If sqlcon.State <> ConnectionState.Open Then
            sqlcon.Open()
        End If
        sqlcmd.Connection = sqlcon
        ' The update matches both the code and nss, so only rows stored under the current myID are
        ' changed.
        sSql = "UPDATE mst_r_ekskul set   ekskul_desc = ?  where ekskul_kode=? and nss=? ; "
        sqlcmd.Connection = sqlcon
        sqlcmd.CommandText = sSql
        sqlcmd.Parameters.AddWithValue("@ekskul_desc", If(Nilai1, ""))
        sqlcmd.Parameters.AddWithValue("@ekskul_kode", If(getRowid, ""))
        sqlcmd.Parameters.AddWithValue("@nss", If(myID, ""))
        sqlcmd.ExecuteNonQuery()
        sqlcon.Close()

    End Sub

    Private Sub DataGridView2_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.RowEnter

    End Sub

    Private Sub DataGridView2_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.RowValidated
        Dim getRowid As String
        Dim Nilai1 As String
        Dim sx As String = DataGridView2.Rows(e.RowIndex).Cells(0).Value
        ' VB treats Nothing and "" as equal in string comparisons, so an empty key cell also
        ' counts as a new row.
        If sx <> Nothing Then
            getRowid = DataGridView2.Rows(e.RowIndex).Cells(0).Value.ToString
            Nilai1 = DataGridView2.Rows(e.RowIndex).Cells(1).Value.ToString
            UpdateNilai(getRowid, Nilai1)
        End If
        If sx = Nothing Then
            Nilai1 = DataGridView2.Rows(e.RowIndex).Cells(1).Value
            ' A new row is inserted only once its description cell holds text, so a blank new row
            ' writes nothing.
            If Nilai1 <> Nothing Then
                abc = SystemSerialNumber()
                Dim r As Random = New Random()
                ' The upper bound of Random.Next is exclusive, so the number falls between 100000
                ' and 999998.
                randomid = r.Next(100000, 999999)
                randomid = abc + Date.Today.ToString("yyyyMMddHmi") + randomid
                InsertNilai(randomid, Nilai1)
                ' Writing the key back means the next validation of this row takes the update
                ' branch instead of inserting it again.
                DataGridView2.Rows(e.RowIndex).Cells(0).Value = randomid
            End If

        End If
    End Sub

    Private Sub GridViewMapelA_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewMapelA.RowValidated
        Dim getRowid As String
        Dim Nilai1 As String
        Dim sx As String = GridViewMapelA.Rows(e.RowIndex).Cells(0).Value
        If sx <> Nothing Then
            getRowid = GridViewMapelA.Rows(e.RowIndex).Cells(0).Value.ToString
            Nilai1 = GridViewMapelA.Rows(e.RowIndex).Cells(1).Value.ToString
            MapelUpdate(getRowid, Nilai1)
        End If
        If sx = Nothing Then
            Nilai1 = GridViewMapelA.Rows(e.RowIndex).Cells(1).Value
            If Nilai1 <> Nothing Then
                abc = SystemSerialNumber()
                Dim r As Random = New Random()
                randomid = r.Next(100000, 999999)
                randomid = abc + Date.Today.ToString("yyyyMMddHmi") + randomid
                ' The group code is fixed to "A" because this handler only serves the group A
                ' grid.
                MapelInsert(randomid, Nilai1, "A")
                GridViewMapelA.Rows(e.RowIndex).Cells(0).Value = randomid
            End If

        End If
    End Sub
    Sub MapelUpdate(ByVal getRowid As String, ByVal Nilai1 As String)
        Dim sqlcon As New OleDbConnection(MyconnStr)
        Dim sqlcmd As OleDbCommand
        sqlcmd = New OleDbCommand
        If sqlcon.State <> ConnectionState.Open Then
            sqlcon.Open()
        End If
        sqlcmd.Connection = sqlcon
        ' Unlike UpdateNilai, this matches only on the subject code and does not filter by nss.
        sSql = "UPDATE mst_r_matapelajaran set   matapelajaran_desc = ?  where matapelajaran_kd=?  ; "
        sqlcmd.Connection = sqlcon
        sqlcmd.CommandText = sSql
        sqlcmd.Parameters.AddWithValue("@matapelajaran_desc", If(Nilai1, ""))
        sqlcmd.Parameters.AddWithValue("@matapelajaran_kd", If(getRowid, ""))
        sqlcmd.ExecuteNonQuery()
        sqlcon.Close()

    End Sub
    Sub MapelInsert(ByVal getRowid As String, ByVal Nilai1 As String, ByVal KodeMapel As String)
        Dim sqlcon As New OleDbConnection(MyconnStr)
        Dim sqlcmd As OleDbCommand
        sqlcmd = New OleDbCommand
        If sqlcon.State <> ConnectionState.Open Then
            sqlcon.Open()
        End If
        sqlcmd.Connection = sqlcon
        ' kelompok_level is stored as an empty string, so in CheckListData a subject inserted here
        ' goes into CheckListMulok for group B and shows unticked for group C.
        sSql = "insert into mst_r_matapelajaran ( matapelajaran_kd, matapelajaran_desc,   kelompok_kode, kelompok_level, nss ) values  (?, ?, ?, '', ?  ); "
        sqlcmd.Connection = sqlcon
        sqlcmd.CommandText = sSql
        sqlcmd.Parameters.AddWithValue("@matapelajaran_kd", If(getRowid, ""))
        sqlcmd.Parameters.AddWithValue("@matapelajaran_desc", If(Nilai1, ""))
        sqlcmd.Parameters.AddWithValue("@kelompok_kode", If(KodeMapel, ""))
        sqlcmd.Parameters.AddWithValue("@nss", If(myID, ""))
        sqlcmd.ExecuteNonQuery()
        sqlcon.Close()
    End Sub
End Class
