''' <summary>
''' Lets the user browse classes and students in a tree, view and edit one student's subject grades
''' per semester in a grid, and save new or changed grade rows to the database. On load, classes
''' from mst_kelas become root nodes, and matching students from rekap_siswa_ma become child nodes.
''' Selecting a student node and then a semester button turns the student's name into nis_lokal and
''' fills the grid from r_tr_template. If nothing is saved, a template can be picked to fill blank
''' rows, and Button6 inserts them. Shared fields such as triSiswa, triNamaSiswa, MapelSemester and
''' PilihKuriKulum carry state between these steps, so the tree selection must come before the
''' semester click, and the semester click before the template or insert.
''' </summary>
Public Class frmRaport

    ''' <summary>
    ''' SQL text used by UpdateNilai and InsertMapelNilai; InsertMapelNilai sets it to Nothing after
    ''' each inserted row.
    ''' </summary>
    Private sSql$ = ""
    ''' <summary>
    ''' Class rows from mst_kelas, filled by Posisi_Awal and walked by LoadKelas to build the root
    ''' nodes.
    ''' </summary>
    Dim dtk As New DataTable

    ''' <summary>
    ''' Description of the class being added to the tree; LoadSiswa uses it as the status_aktif
    ''' filter.
    ''' </summary>
    Dim SKNo$ = ""
    Dim myConn As New OleDb.OleDbConnection(MyconnStr)
    Dim ra As Integer
    Dim dr As DataRow
    Dim dt As DataTable
    Dim ds As New DataSet
    Dim dt_Prop As DataTable
    Dim dt_Kab As DataTable
    Dim dsX As New DataSet
    Dim PropId$, KabId$, PropNm$, CDProp$, CDKab$, strSQL$
    ''' <summary>
    ''' Index of the root node just added; LoadSiswa adds students under TreeView1.Nodes(SK1).
    ''' </summary>
    Dim SK1 As Integer
    Dim Prop1 As Integer
    Public Cmd As OleDb.OleDbCommand
    Public DrOle As OleDb.OleDbDataReader
    Public Adapt As OleDb.OleDbDataAdapter
    Public Table As DataTable
    ''' <summary>
    ''' Curriculum name from the last row read by LoadMapel or LoadMapel13kosong; semester handlers
    ''' reset it to "" first, so a grid with no rows leaves it empty.
    ''' </summary>
    Public PilihKuriKulum$
    ''' <summary>
    ''' Holds the selected student's name after a tree click, then is replaced by nis_lokal in the
    ''' semester handlers and passed as siswa_guid.
    ''' </summary>
    Public triSiswa$
    ''' <summary>
    ''' Root node text without the "Kelas : " prefix; cekKElas compares it with "10", "11" and "12".
    ''' </summary>
    Public trikelas$
    ''' <summary>
    ''' Semester "1" to "6" set by the last semester button; the template load and the inserts reuse
    ''' it.
    ''' </summary>
    Dim MapelSemester$ = ""
    ''' <summary>
    ''' Keeps the student's name after triSiswa is overwritten by nis_lokal, so a second semester
    ''' click can still look the student up by name.
    ''' </summary>
    Dim triNamaSiswa$ = ""
    ''' <summary>
    ''' Order matters: the grid columns are styled, the tree is built, GroupBox1 visibility is set
    ''' from the curriculum combo, and then the template combo is bound.
    ''' </summary>
    Private Sub frmRaport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inisialisasi()
        Posisi_Awal()
        PilihanComboKurikulum()
        LoadTemplate()
    End Sub

    Sub Inisialisasi()
        ' Columns 0 and 1 hold the recid and the subject name in the layout LoadMapel uses, and
        ' are shaded grey.
        DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.Gainsboro
        DataGridView1.Columns(1).DefaultCellStyle.BackColor = Color.Gainsboro
    End Sub

    Sub Posisi_Awal()
        Dim MyConn As New OleDb.OleDbConnection(MyconnStr)
        MySQL = "SELECT * FROM mst_kelas   "
        Dim DaMst As New OleDb.OleDbDataAdapter(MySQL, MyConn)
        DaMst.Fill(dtk)
        LoadKelas()
    End Sub

    ''' <summary>
    ''' Adds one root node per dtk row, labelled "Kelas : " plus kelas_desc. SK1 starts at -1 and
    ''' goes up before each add, so it always equals the new node's index; for example, the third
    ''' class gives SK1 = 2.
    ''' </summary>
    Sub LoadKelas()

        TreeView1.Nodes.Clear()
        SK1 = -1
        For Each dr As DataRow In dtk.Rows
            SKNo = dr("kelas_desc")
            SK1 = SK1 + 1

            With TreeView1
                .BeginUpdate()
                .Nodes.Add("Kelas : " & dr("kelas_desc"))
                ' LoadSiswa depends on SKNo and SK1 having just been set for this class.
                LoadSiswa()
                .EndUpdate()
            End With
        Next

    End Sub
    ''' <summary>
    ''' Loads rekap_siswa_ma rows whose status_aktif equals the class description in SKNo and whose
    ''' nss equals myID. Each nama_lengkap becomes a child node. OleDb binds parameters by position,
    ''' so the AddWithValue order must follow the order of the ? marks.
    ''' </summary>
    Sub LoadSiswa()

        Dim ds As New DataSet
        Dim MyConn As New OleDb.OleDbConnection(MyconnStr)
        MySQL = "SELECT * FROM rekap_siswa_ma  where status_aktif=?  and nss=? "
        Dim da As New OleDb.OleDbDataAdapter(MySQL, MyConn)
        da.SelectCommand.Parameters.AddWithValue("@status_aktif", If(SKNo, ""))
        da.SelectCommand.Parameters.AddWithValue("@nss", If(myID, ""))
        da.Fill(ds)
        dt_Prop = ds.Tables(0)
        Prop1 = -1


        For Each dr In dt_Prop.Rows


            ' The node text is the student's name; TreeView1_AfterSelect later reads it back as
            ' the second path segment.
            TreeView1.Nodes(SK1).Nodes.Add(dr("nama_lengkap"))


        Next
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PilihanComboKurikulum()

    End Sub

    ''' <summary>
    ''' Only these two exact strings change GroupBox1; any other selection leaves its visibility as
    ''' it was.
    ''' </summary>
    Sub PilihanComboKurikulum()
        If ComboKurikulum.SelectedItem = "Kurikulum 2013 (K-13)" Then

            GroupBox1.Visible = True
        End If
        If ComboKurikulum.SelectedItem = "Kurikulum Tingkat Satuan Pendidikan (KTSP)" Then
            GroupBox1.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Clears the grid, sets semester 1 and resets the curriculum. Only when a student node is
    ''' selected does it look up nis_lokal by name and load saved rows. A K-13 result selects that
    ''' item in the combo, and an empty grid shows the template controls so blank rows can be
    ''' created. The handlers for semesters 2 to 6 follow the same steps.
    ''' </summary>
    Private Sub btnSmtr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmtr1.Click
        KlirGrid1()
        MapelSemester = "1"
        PilihKuriKulum = ""

        If triSiswa <> "" Then

            ' Single quotes in the name are doubled so the name stays inside the SQL string
            ' literal.
            strSQL = "select top 1 nis_lokal from rekap_siswa_ma where nama_lengkap='" & triNamaSiswa.Replace("'", "''") & "' and nss='" & myID & "' "
            ' From here on, triSiswa holds the nis_lokal value returned by CariData, not the name.
            triSiswa = CariData(strSQL, "nis_lokal")

            LoadMapel(MapelSemester, triSiswa, "A")

            If PilihKuriKulum = "Kurikulum 2013 (K-13)" Then
                ComboKurikulum.SelectedItem = PilihKuriKulum
                ComboKurikulum.Enabled = True
            End If

            If PilihKuriKulum = "Kurikulum Tingkat Satuan Pendidikan (KTSP)" Then

            End If
            ' No rows means nothing is saved for this student and semester.
            If DataGridView1.Rows.Count = 0 Then
                lblTemplate.Visible = True
                cboTemplate.Visible = True
                btnTemplate.Visible = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' Binds cboTemplate to mst_r_template, showing kelompok_desc and exposing kelompok_kode as
    ''' SelectedValue, which LoadMapel13kosong and InsertMapelNilai read. The text is cleared so no
    ''' template looks chosen.
    ''' </summary>
    Sub LoadTemplate()
        Dim MyConnX As New OleDb.OleDbConnection(MyconnStr)
        Dim coll As String = ""
        MySQL = "Select  kelompok_desc, kelompok_kode from mst_r_template  order by kelompok_kode asc"
        Dim MamaRr As New DataTable
        Dim MyData As New OleDb.OleDbDataAdapter(MySQL, MyConnX)
        MyData.Fill(MamaRr)
        cboTemplate.DataSource = MamaRr
        cboTemplate.DisplayMember = "kelompok_desc"
        cboTemplate.ValueMember = "kelompok_kode"
        cboTemplate.Text = ""

        MamaRr = Nothing
        MyData = Nothing
    End Sub

    ''' <summary>
    ''' Class 10 disables semesters 3 to 6, class 11 enables 3 and 4 and disables 5 and 6, and class
    ''' 12 enables all four. Other values leave the buttons unchanged, and buttons 1 and 2 are never
    ''' touched.
    ''' </summary>
    Sub cekKElas()
        If trikelas = "10" Then
            btnSmtr3.Enabled = False
            btnSmtr4.Enabled = False
            btnSmtr5.Enabled = False
            btnSmtr6.Enabled = False
        End If
        If trikelas = "11" Then
            btnSmtr3.Enabled = True
            btnSmtr4.Enabled = True
            btnSmtr5.Enabled = False
            btnSmtr6.Enabled = False
        End If
        If trikelas = "12" Then
            btnSmtr3.Enabled = True
            btnSmtr4.Enabled = True
            btnSmtr5.Enabled = True
            btnSmtr6.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Empties the grid and hides the template controls, the curriculum combo and Button6; the
    ''' loaders and semester handlers show them again when needed.
    ''' </summary>
    Sub KlirGrid1()
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        lblTemplate.Visible = False
        cboTemplate.Visible = False
        btnTemplate.Visible = False
        ComboKurikulum.Visible = False
        Button6.Visible = False
    End Sub

    ''' <summary>
    ''' Reads r_tr_template rows for nsm = myID, the given semester and siswa_guid = NamaSiswa,
    ''' which the callers pass as nis_lokal. Left joins add the subject name, the template year and
    ''' KKM, and the curriculum. Rows are ordered by subject code.
    ''' </summary>
    Sub LoadMapel(ByVal MapelSemester$, ByVal NamaSiswa$, ByVal KelompokMapel$)


        Dim MyConnX As New OleDb.OleDbConnection(MyconnStr)
        Dim coll As String = "0"


        MySQL = " select a.*, b.matapelajaran_desc, c.mapel_thn, c.mapel_nilai_kkm  , d.kelompok_kurikulum  from   (((r_tr_template a  left join mst_r_matapelajaran b on a.mapel_id=b.matapelajaran_kd  )  left join  r_template c on a.mapel_id=c.mapel_id and a.mapel_template=c.mapel_template)  left join  mst_r_template d on c.mapel_template=d.kelompok_kode)  where a.nsm=? and a.mapel_semester=?    and a.siswa_guid=?  order by b.matapelajaran_kd "

        Cmd = New OleDb.OleDbCommand(MySQL, MyConnX)
        Cmd.Parameters.AddWithValue("@nsm", If(myID, ""))
        Cmd.Parameters.AddWithValue("@mapel_semester", If(MapelSemester, ""))
        Cmd.Parameters.AddWithValue("@siswa_guid", If(NamaSiswa, ""))
        ' The new connection is always closed at this point, so this opens it.
        If MyConnX.State = ConnectionState.Open Then MyConnX.Close() Else MyConnX.Open()
        DrOle = Cmd.ExecuteReader
        While DrOle.Read
            ' Overwritten on every row, so the curriculum of the last row is kept.
            PilihKuriKulum = DrOle("kelompok_kurikulum").ToString

            Dim mpH, mpA, mpS As Integer


            ' An empty or null grade becomes 0; otherwise the text is converted to Integer, so
            ' "85" gives 85.
            If DrOle("mapel_nilai_pengetahuan").ToString <> "" Then
                mpH = DrOle("mapel_nilai_pengetahuan").ToString()
            Else
                mpH = 0
            End If


            If DrOle("mapel_nilai_keterampilan").ToString <> "" Then
                mpA = DrOle("mapel_nilai_keterampilan").ToString()
            Else
                mpA = 0
            End If

            If DrOle("mapel_nilai_sikap").ToString <> "" Then
                mpS = DrOle("mapel_nilai_sikap").ToString()
            Else
                mpS = 0
            End If

            ' Column layout is 0 recid, 1 subject, 2 KKM, and 3 to 5 the three grades;
            ' RowValidated and InsertMapelNilai read cells by these positions.
            Dim row0() As String = {DrOle("recid").ToString, DrOle("matapelajaran_desc").ToString, DrOle("mapel_nilai_kkm").ToString, mpH, mpA, mpS}
            DataGridView1.Rows.Add(row0)


        End While

        MyConnX.Close()

        ' The curriculum combo and the save button appear only when the grid holds more than one
        ' row.
        If DataGridView1.Rows.Count > 1 Then
            ComboKurikulum.Visible = True
            Button6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' FullPath is split on backslash. A class node gives one segment, such as "Kelas : 11", and a
    ''' student node gives two: the class label and the name. trikelas then becomes "11".
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim TriPath() As String = TreeView1.SelectedNode.FullPath.Split("\"c)
        KlirGrid1()

        If TriPath.Length > 0 Then
            trikelas = TriPath(0).ToString.Replace("Kelas : ", "")
            cekKElas()
        End If

        ' Only a student node sets triSiswa; a class node clears it, so the semester buttons then
        ' do nothing.
        If TriPath.Length = 2 Then
            triSiswa = TriPath(1).ToString
            triNamaSiswa = triSiswa
        Else
            triSiswa = ""
            triNamaSiswa = ""
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        KlirGrid1()

    End Sub

    Private Sub btnSmtr3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmtr3.Click
        MapelSemester = "3"
        KlirGrid1()
        PilihKuriKulum = ""

        If triSiswa <> "" Then

            strSQL = "select top 1 nis_lokal from rekap_siswa_ma where nama_lengkap='" & triNamaSiswa.Replace("'", "''") & "' and nss='" & myID & "'  "
            triSiswa = CariData(strSQL, "nis_lokal")

            LoadMapel(MapelSemester, triSiswa, "A")

            If PilihKuriKulum = "Kurikulum 2013 (K-13)" Then
                ComboKurikulum.SelectedItem = PilihKuriKulum
                ComboKurikulum.Enabled = True
            End If

            If PilihKuriKulum = "Kurikulum Tingkat Satuan Pendidikan (KTSP)" Then

            End If
            If DataGridView1.Rows.Count = 0 Then
                lblTemplate.Visible = True
                cboTemplate.Visible = True
                btnTemplate.Visible = True

            End If
        End If
    End Sub

    Private Sub btnSmtr4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmtr4.Click
        MapelSemester = "4"
        KlirGrid1()
        PilihKuriKulum = ""

        If triSiswa <> "" Then

            strSQL = "select top 1 nis_lokal from rekap_siswa_ma where nama_lengkap='" & triNamaSiswa.Replace("'", "''") & "' and nss='" & myID & "'  "
            triSiswa = CariData(strSQL, "nis_lokal")

            LoadMapel(MapelSemester, triSiswa, "A")

            If PilihKuriKulum = "Kurikulum 2013 (K-13)" Then
                ComboKurikulum.SelectedItem = PilihKuriKulum
                ComboKurikulum.Enabled = True
            End If

            If PilihKuriKulum = "Kurikulum Tingkat Satuan Pendidikan (KTSP)" Then

            End If
            If DataGridView1.Rows.Count = 0 Then
                lblTemplate.Visible = True
                cboTemplate.Visible = True
                btnTemplate.Visible = True

            End If
        End If
    End Sub

    Private Sub btnSmtr5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmtr5.Click
        MapelSemester = "5"
        KlirGrid1()
        PilihKuriKulum = ""

        If triSiswa <> "" Then

            strSQL = "select top 1 nis_lokal from rekap_siswa_ma where nama_lengkap='" & triNamaSiswa.Replace("'", "''") & "' and nss='" & myID & "'  "
            triSiswa = CariData(strSQL, "nis_lokal")

            LoadMapel(MapelSemester, triSiswa, "A")

            If PilihKuriKulum = "Kurikulum 2013 (K-13)" Then
                ComboKurikulum.SelectedItem = PilihKuriKulum
                ComboKurikulum.Enabled = True
            End If

            If PilihKuriKulum = "Kurikulum Tingkat Satuan Pendidikan (KTSP)" Then

            End If
            If DataGridView1.Rows.Count = 0 Then
                lblTemplate.Visible = True
                cboTemplate.Visible = True
                btnTemplate.Visible = True

            End If
        End If
    End Sub

    Private Sub btnSmtr6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmtr6.Click
        MapelSemester = "6"
        KlirGrid1()
        PilihKuriKulum = ""


        If triSiswa <> "" Then
            strSQL = "select top 1 nis_lokal from rekap_siswa_ma where nama_lengkap='" & triNamaSiswa.Replace("'", "''") & "' and nss='" & myID & "' "
            triSiswa = CariData(strSQL, "nis_lokal")

            LoadMapel(MapelSemester, triSiswa, "A")

            If PilihKuriKulum = "Kurikulum 2013 (K-13)" Then
                ComboKurikulum.SelectedItem = PilihKuriKulum
                ComboKurikulum.Enabled = True
            End If

            If PilihKuriKulum = "Kurikulum Tingkat Satuan Pendidikan (KTSP)" Then

            End If
            If DataGridView1.Rows.Count = 0 Then
                lblTemplate.Visible = True
                cboTemplate.Visible = True
                btnTemplate.Visible = True

            End If
        End If
    End Sub

    Private Sub DataGridView1_RowLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowLeave


    End Sub

    ''' <summary>
    ''' Writes the three grades of one r_tr_template row chosen by recid. The parameters are
    ''' positional, so the three grades must be added first and recid last. A null argument is sent
    ''' as "".
    ''' </summary>
    Sub UpdateNilai(ByVal getRowid$, ByVal Nilai1$, ByVal Nilai2$, ByVal Nilai3$)
        Dim MyConnIns As New OleDb.OleDbConnection(MyconnStr)
        Dim cmdIns As New OleDb.OleDbCommand

        If MyConnIns.State <> ConnectionState.Open Then MyConnIns.Open()
        cmdIns.Connection = MyConnIns
        sSql = "UPDATE r_tr_template set   mapel_nilai_pengetahuan = ?,   mapel_nilai_keterampilan = ?,   mapel_nilai_sikap = ?    where recid=? ; "

        cmdIns.Connection = MyConnIns

        cmdIns.CommandText = sSql
        cmdIns.Parameters.AddWithValue("@mapel_nilai_pengetahuan", If(Nilai1, ""))
        cmdIns.Parameters.AddWithValue("@mapel_nilai_keterampilan", If(Nilai2, ""))
        cmdIns.Parameters.AddWithValue("@mapel_nilai_sikap", If(Nilai3, ""))
        cmdIns.Parameters.AddWithValue("@recid", If(getRowid, ""))

        cmdIns.ExecuteNonQuery()
        MyConnIns.Close()
    End Sub
    Private Sub btnSmtr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmtr2.Click
        MapelSemester = "2"
        KlirGrid1()
        PilihKuriKulum = ""

        If triSiswa <> "" Then

            strSQL = "select top 1 nis_lokal from rekap_siswa_ma where nama_lengkap='" & triNamaSiswa.Replace("'", "''") & "'and nss='" & myID & "'  "
            triSiswa = CariData(strSQL, "nis_lokal")

            LoadMapel(MapelSemester, triSiswa, "A")

            If PilihKuriKulum = "Kurikulum 2013 (K-13)" Then
                ComboKurikulum.SelectedItem = PilihKuriKulum
                ComboKurikulum.Enabled = True
            End If

            If PilihKuriKulum = "Kurikulum Tingkat Satuan Pendidikan (KTSP)" Then

            End If
            If DataGridView1.Rows.Count = 0 Then
                lblTemplate.Visible = True
                cboTemplate.Visible = True
                btnTemplate.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses MapelSemester and triSiswa from the last semester click, so a semester button must be
    ''' pressed first.
    ''' </summary>
    Private Sub btnTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTemplate.Click
        KlirGrid1()
        LoadMapel13kosong(MapelSemester, triSiswa, "A")
    End Sub


    ''' <summary>
    ''' Lists every subject of the template chosen in cboTemplate, with an empty recid and zero
    ''' grades. The empty recid marks the row as unsaved for InsertMapelNilai. The right join keeps
    ''' template rows even when no subject name matches, in which case the name cell is empty.
    ''' </summary>
    Sub LoadMapel13kosong(ByVal MapelSemester$, ByVal NamaSiswa$, ByVal KelompokMapel$)


        Dim MyConnX As New OleDb.OleDbConnection(MyconnStr)
        Dim coll As String = "0"

        MySQL = " SELECT r_template.*, mst_r_template.kelompok_kurikulum, mst_r_template.kelompok_desc,    mst_r_matapelajaran.matapelajaran_desc   FROM mst_r_matapelajaran RIGHT JOIN (mst_r_template LEFT JOIN r_template    ON mst_r_template.kelompok_kode = r_template.mapel_template)    ON mst_r_matapelajaran.matapelajaran_kd = r_template.mapel_id   where  mst_r_template.kelompok_kode = ? " & " order by mst_r_matapelajaran.matapelajaran_kd "

        Cmd = New OleDb.OleDbCommand(MySQL, MyConnX)
        ' SelectedValue is kelompok_kode; Convert.ToString turns Nothing into "".
        Cmd.Parameters.AddWithValue("@kelompok_kode", Convert.ToString(cboTemplate.SelectedValue))
        If MyConnX.State = ConnectionState.Open Then MyConnX.Close() Else MyConnX.Open()
        DrOle = Cmd.ExecuteReader
        While DrOle.Read
            PilihKuriKulum = DrOle("kelompok_kurikulum").ToString
            ' The combo text follows each row's curriculum, so the last row decides what it shows.
            ComboKurikulum.Text = PilihKuriKulum
            Dim mpH, mpA, mpS As Integer

            mpH = 0
            mpA = 0
            mpS = 0

            Dim row0() As String = {"", DrOle("matapelajaran_desc").ToString, DrOle("mapel_nilai_kkm").ToString, mpH, mpA, mpS}
            DataGridView1.Rows.Add(row0)


        End While

        MyConnX.Close()

        If DataGridView1.Rows.Count > 1 Then
            ComboKurikulum.Visible = True
            Button6.Visible = True
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        InsertMapelNilai()

    End Sub
    ''' <summary>
    ''' Asks WMI for every Win32_BaseBoard, joins their SerialNumber values with ", " and drops the
    ''' leading ", ". One board with serial X gives ", X", which becomes "X"; no boards gives "".
    ''' </summary>
    Private Function SystemSerialNumber() As String
        Dim objWMIService As Object
        Dim objItems As Object
        Dim objItem As Object

        objWMIService = GetObject("WinMgmts:")
        SystemSerialNumber = ""
        objItems = objWMIService.InstancesOf("Win32_BaseBoard")
        For Each objItem In objItems
            SystemSerialNumber &= ", " & objItem.SerialNumber ' [string] Serial number used to identify a baseboard (container) 
        Next objItem
        If SystemSerialNumber.Length > 0 Then
            SystemSerialNumber = SystemSerialNumber.Substring(2)
        End If

    End Function
    ''' <summary>
    ''' Inserts one r_tr_template row per unsaved grid row (empty recid), each on its own connection.
    ''' </summary>
    Sub InsertMapelNilai()
        Dim MyConnIns As New OleDb.OleDbConnection(MyconnStr)
        ' Read once per save and placed at the start of every new recid in this batch.
        Dim serialno As String = SystemSerialNumber()
        Dim rnd As New Random

        For x As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Rows that already have a recid exist in the database and are skipped.
            If Convert.ToString(DataGridView1(0, x).Value) <> "" Then Continue For
            Dim TriRndId As String

            ' A random number from 100000 to 999998, because Random.Next excludes its upper bound.
            ' It is stored as text.
            TriRndId = rnd.Next(100000, 999999)

            sSql = "insert into r_tr_template     (recid, nsm, siswa_guid,  mapel_id, mapel_template,  mapel_thn, mapel_semester, mapel_nilai_pengetahuan, mapel_nilai_keterampilan, mapel_nilai_sikap) values "
            Dim str1 As String
            Dim pr1, pr2, pr3 As String
            Dim nilai As New List(Of String)

            ' Column 1 turns the subject name into matapelajaran_kd and fetches the template year
            ' through CariData. Each column after 2 adds one placeholder and one value.
            For t As Integer = 0 To DataGridView1.ColumnCount - 1

                If t = 1 Then
                    pr1 = DataGridView1(t, x).Value.ToString.Replace("'", "''")
                    strSQL = "select matapelajaran_kd from mst_r_matapelajaran where matapelajaran_desc='" & pr1 & "' "
                    pr1 = CariData(strSQL, "matapelajaran_kd")
                    strSQL = "select TOP 1 mapel_thn from r_template where mapel_template='" & cboTemplate.SelectedValue & "' "
                    pr2 = CariData(strSQL, "mapel_thn")
                End If
                If t > 2 Then
                    ' An empty grade cell is sent as "".
                    If DataGridView1(t, x).Value Is Nothing Then
                        pr3 = ""
                    Else
                        pr3 = DataGridView1(t, x).Value
                    End If
                    str1 = str1 & ", ? "
                    nilai.Add(pr3)
                End If
            Next

            ' With six columns, str1 becomes ", ? , ? , ? "; dropping the first two characters
            ' leaves three placeholders. Together with the seven fixed ones, that gives the ten
            ' values in the column list.
            str1 = str1.Substring(2, str1.Length - 2)
            sSql = sSql & "(?, ?, ?, ?, ?, ?, ?, " & str1 & "); "

            MyConnIns = New OleDb.OleDbConnection(MyconnStr)
            MyConnIns.Open()
            Cmd = New OleDb.OleDbCommand(sSql, MyConnIns)
            ' The recid is the board serial, then the current time as yyyyMMddHHmmss, then the
            ' random digits.
            Cmd.Parameters.AddWithValue("@recid", serialno & Date.Now.ToString("yyyyMMddHHmmss") & TriRndId)
            Cmd.Parameters.AddWithValue("@nsm", If(myID, ""))
            Cmd.Parameters.AddWithValue("@siswa_guid", If(triSiswa, ""))
            Cmd.Parameters.AddWithValue("@mapel_id", If(pr1, ""))
            Cmd.Parameters.AddWithValue("@mapel_template", Convert.ToString(cboTemplate.SelectedValue))
            Cmd.Parameters.AddWithValue("@mapel_thn", If(pr2, ""))
            Cmd.Parameters.AddWithValue("@mapel_semester", If(MapelSemester, ""))
            ' Grade values are bound in column order after the seven fixed parameters; OleDb
            ' ignores the repeated names.
            For Each n As String In nilai
                Cmd.Parameters.AddWithValue("@nilai", n)
            Next
            Cmd.ExecuteNonQuery()
            MyConnIns.Close()
            sSql = Nothing
            ' str1 has to start empty for the next row, or its placeholders would pile up.
            str1 = Nothing

        Next

    End Sub

    ''' <summary>
    ''' Once a row is validated, reads recid from cell 0 and the grades from cells 3 to 5, then
    ''' saves them through UpdateNilai, so each edited row is written when the user leaves it.
    ''' </summary>
    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        Dim getRowid As String = row.Cells(0).Value
        Dim Nilai1 As String = row.Cells(3).Value
        Dim Nilai2 As String = row.Cells(4).Value
        Dim Nilai3 As String = row.Cells(5).Value

        UpdateNilai(getRowid, Nilai1, Nilai2, Nilai3)
    End Sub



End Class
