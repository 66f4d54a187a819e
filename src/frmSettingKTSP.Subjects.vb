' Manages the ekskul reference list and the KTSP subject and template tabs of the settings form,
' reading and writing an OLE DB database through the shared connection string. Loading fills the
' class list, the ekskul grid and the 1–30 rombel choices; switching tabs reloads the grid,
' checklist or template list for that tab. Edits to the ekskul grid are saved row by row as each
' row is validated: an existing code triggers an update, and a blank code gets a generated one and
' an insert. Most queries share the form-level MySQL, Cmd and DrOle fields, so each loader
' reassigns them before use.
Imports System.Data.OleDb
Imports System.Windows.Forms.ListView
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmSettingKTSP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the serial number of every Win32_BaseBoard instance over WMI and joins them with ", ".
    ''' Each pass prepends ", ", so boards "X" and "Y" give ", X, Y", and the Substring(2) at the
    ''' end turns that into "X, Y". With no boards the result stays "" and nothing is trimmed.
    ''' </summary>
    Private Function SystemSerialNumber() As String
        Dim moHD, moDisks
        'Make a Management Object collection (WMI > Win32_BaseBoard)
        moHD = GetObject("WinMgmts:").InstancesOf("Win32_BaseBoard")

        SystemSerialNumber = ""
        For Each moHDs In moHD
            'Get System Serial Number (like 2050-1469770)
            SystemSerialNumber = SystemSerialNumber & ", " & moHDs.SerialNumber
        Next
        If SystemSerialNumber.Length > 0 Then
            SystemSerialNumber = SystemSerialNumber.Substring(2)
        End If
    End Function

    Private Sub frmSettingKTSP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before the loaders so the grid setup is in place when LoadMapelRef fills
        ' DataGridView2.
        MonoGrid.RowValidatedOnLeave(Me)
        Posisi_Awal()
        KelasLoad()
        LoadMapelRef()

        For i = 1 To 30
            cboRombel.Items.Add(i)
        Next i


    End Sub
    ''' <summary>
    ''' Fills the form-level table dtk with every row of mst_r_kelompok; the adapter opens and
    ''' closes the connection itself.
    ''' </summary>
    Sub Posisi_Awal()
        Dim Kon As New OleDbConnection(MyconnStr)
        MySQL = "SELECT * FROM mst_r_kelompok   "

        Dim Da As New OleDbDataAdapter(MySQL, Kon)
        Da.Fill(dtk)

    End Sub

    Sub KelasLoad()
        Dim Kon As New OleDbConnection(MyconnStr)
        Dim sKode As String = "0"
        MySQL = " select a.kelas_kd,  a.kelas_desc  from   mst_kelas a "
        Cmd = New OleDbCommand(MySQL, Kon)
        ' A freshly created connection is always closed, so this branch opens it for the reader.
        If Kon.State = ConnectionState.Open Then Kon.Close() Else Kon.Open()

        DrOle = Cmd.ExecuteReader
        Do While DrOle.Read

            ' Only the description is kept, so the combo holds class names and not their kelas_kd
            ' codes.
            cboKelas.Items.Add(DrOle.Item("kelas_desc").ToString)
        Loop
        Kon.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView2 from mst_r_ekskul with the code in cell 0 and the description in cell
    ''' 1. Clearing first keeps repeated calls from duplicating rows, and the RowValidated and
    ''' delete handlers depend on the code sitting in cell 0.
    ''' </summary>
    Sub LoadMapelRef()
        Dim Kon As New OleDbConnection(MyconnStr)
        Dim sKode As String = "0"
        MySQL = " select a.*   from   mst_r_ekskul a  "
        Cmd = New OleDbCommand(MySQL, Kon)
        If Kon.State = ConnectionState.Open Then Kon.Close() Else Kon.Open()
        DataGridView2.Rows.Clear()
        DataGridView2.Refresh()
        DrOle = Cmd.ExecuteReader
        Do While DrOle.Read
            Dim row As String() = New String() {DrOle.Item("ekskul_kode").ToString, _
                                                DrOle.Item("ekskul_desc").ToString}
            DataGridView2.Rows.Add(row)
        Loop
        Kon.Close()
    End Sub

    ''' <summary>
    ''' Each tab index loads its own data: 0 the ekskul grid, 1 to 3 the subject grids for groups A,
    ''' B and C, and 4 the template tab.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex <> -1 Then
        End If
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

            ' The 1 and 0 arguments become True and False, so only btnTempT is enabled, and the
            ' template text fields and checklists start disabled.
            btnTempKondisi(1, 0, 0, 0, 0, 0, 0, 0)
            txtTempKondisi(0, 0, 0, 0, 0, 0, 0, 0)
            CheckListKondisi(0, 0, 0, 0, 0)
            LoadDataTemplate()

            CheckListA.Items.Clear()
            CheckListA.BeginUpdate()
            CheckListData("A", "")


            ' CheckListB and CheckListMulok are both cleared before the single group B call,
            ' because CheckListData fills both lists from that one query.
            CheckListB.Items.Clear()
            CheckListB.BeginUpdate()

            CheckListMulok.Items.Clear()
            CheckListMulok.BeginUpdate()
            CheckListData("B", "")
        End If
    End Sub
    ''' <summary>
    ''' Lists the KTSP templates in lvTemplate with their code, description and curriculum columns.
    ''' dtkX.Reset() at the end empties the table, so the next call starts from no rows instead of
    ''' adding to the old ones.
    ''' </summary>
    Sub LoadDataTemplate()
        Dim Kon As New OleDbConnection(MyconnStr)

        MySQL = "SELECT * FROM mst_r_template   where kelompok_kurikulum='KTSP' "

        Dim Da As New OleDbDataAdapter(MySQL, Kon)
        Da.Fill(dtkX)
        With lvTemplate
            .Items.Clear()
        End With
        lvTemplate.Refresh()

        Dim lvTmp As ListViewItem

        ' Resets the shared SK1 field to -1 each time the template list is rebuilt.
        SK1 = -1

        For Each row As DataRow In dtkX.Rows
            lvTmp = lvTemplate.Items.Add(row("kelompok_kode"))
            lvTmp.SubItems.Add(row("kelompok_desc"))
            lvTmp.SubItems.Add(row("kelompok_kurikulum"))

        Next row
        dtkX.Reset()
    End Sub
    ''' <summary>
    ''' Fills the subject checklists for a group from mst_r_matapelajaran_ktsp. Jurusan "IPA",
    ''' "IPS", "Agama" or "Bahasa" becomes an extra kelompok_induk filter, and an empty Jurusan adds
    ''' no filter.
    ''' </summary>
    Sub CheckListData(ByVal Mapel As String, ByVal Jurusan As String)
        Dim Kon As New OleDbConnection(MyconnStr)
        Dim sKode, sNama, sExtra1, sExtra2 As String
        sKode = "0"
        sNama = "0"
        If Jurusan = "IPA" Then Jurusan = " and (kelompok_induk='IPA'  )  "
        If Jurusan = "IPS" Then Jurusan = " and (kelompok_induk='IPS'  ) "
        If Jurusan = "Agama" Then Jurusan = " and (kelompok_induk='Agama'  ) "
        If Jurusan = "Bahasa" Then Jurusan = " and (kelompok_induk='Bahasa'  ) "
        ' For "D" the query runs against group C, while sExtra1 keeps "D" so it can be put back
        ' into Mapel after the query group is chosen.
        If Mapel = "D" Then
            sExtra1 = Mapel
            Mapel = "C"
        End If


        MySQL = " select a.matapelajaran_kd,  a.matapelajaran_desc, a.kelompok_level  from   mst_r_matapelajaran_ktsp a  where  a.kelompok_kode=? " & Jurusan
        ' sKelompok holds the group used in the query before Mapel is possibly changed back to
        ' "D".
        Dim sKelompok As String = Mapel
        If sExtra1 = "D" Then Mapel = sExtra1
        Cmd = New OleDbCommand(MySQL, Kon)
        Cmd.Parameters.AddWithValue("?", If(sKelompok, ""))
        If Kon.State = ConnectionState.Open Then Kon.Close() Else Kon.Open()

        DrOle = Cmd.ExecuteReader
        If Mapel = "A" Then
        End If
        If Mapel = "B" Then
        End If
        If Mapel = "C" Then
        End If


        Do While DrOle.Read
            Dim row As String() = New String() {DrOle.Item("matapelajaran_kd").ToString}
            If Mapel = "A" Then
                CheckListA.Items.Add(DrOle.Item("matapelajaran_desc").ToString, True)
                CheckListA.EndUpdate()
            End If
            ' Group B is split on kelompok_level: level "1" goes to CheckListB already checked,
            ' and any other level goes to CheckListMulok unchecked.
            If Mapel = "B" Then
                sExtra1 = DrOle.Item("kelompok_level").ToString
                sExtra2 = DrOle.Item("matapelajaran_desc").ToString
                If sExtra1 = "1" Then
                    CheckListB.Items.Add(sExtra2, True)
                End If
                If sExtra1 <> "1" Then
                    CheckListMulok.Items.Add(sExtra2, False)
                End If
                CheckListB.EndUpdate()
                CheckListMulok.EndUpdate()

            End If
            ' Group C uses the same level test but keeps every row in CheckListC, with only level
            ' "1" rows checked.
            If Mapel = "C" Then
                sExtra1 = DrOle.Item("kelompok_level").ToString
                sExtra2 = DrOle.Item("matapelajaran_desc").ToString
                If sExtra1 = "1" Then
                    CheckListC.Items.Add(sExtra2, True)

                End If
                If sExtra1 <> "1" Then
                    CheckListC.Items.Add(sExtra2, False)
                End If
                CheckListC.EndUpdate()
            End If
            ' Cleared on every row so the "D" marker and the previous level do not carry over into
            ' the next pass.
            sExtra1 = ""
        Loop
        ' These EndUpdate calls close the BeginUpdate made by the caller, including the case where
        ' the reader returned no rows.
        If Mapel = "A" Then CheckListA.EndUpdate()
        If Mapel = "B" Then
            CheckListB.EndUpdate()
            CheckListMulok.EndUpdate()
        End If
        If Mapel = "C" Then CheckListC.EndUpdate()
        Kon.Close()
        If Mapel = "A" Then CheckListA.Enabled = False

    End Sub
    ''' <summary>
    ''' Sets the enabled state of the eight template buttons, one flag each, in argument order.
    ''' </summary>
    Sub btnTempKondisi(ByVal opt1 As Boolean, ByVal opt2 As Boolean, ByVal opt3 As Boolean, ByVal opt4 As Boolean, ByVal opt5 As Boolean, ByVal opt6 As Boolean, ByVal opt7 As Boolean, ByVal opt8 As Boolean)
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
    ''' Sets the enabled state of the checklists; CheckListMulok takes the fifth flag.
    ''' </summary>
    Sub CheckListKondisi(ByVal opt1 As Boolean, ByVal opt2 As Boolean, ByVal opt3 As Boolean, ByVal opt4 As Boolean, ByVal opt5 As Boolean)
        CheckListA.Enabled = opt1
        CheckListB.Enabled = opt2
        CheckListC.Enabled = opt3
        CheckListMulok.Enabled = opt5
    End Sub
    ''' <summary>
    ''' opt5 controls the semester, rombel and class combos together. The KTSP radio is always
    ''' enabled and the Kurtilas radio always disabled, whatever the arguments.
    ''' </summary>
    Sub txtTempKondisi(ByVal opt1 As Boolean, ByVal opt2 As Boolean, ByVal opt3 As Boolean, ByVal opt4 As Boolean, ByVal opt5 As Boolean, ByVal opt6 As Boolean, ByVal opt7 As Boolean, ByVal opt8 As Boolean)
        txtTempKode.Enabled = opt1
        txtTempDesc.Enabled = opt2
        txtTempThn1.Enabled = opt3
        txtTempThn2.Enabled = opt4
        cboSemester.Enabled = opt5
        RadioKtsp.Enabled = True
        RadioKurtilas.Enabled = False
        cboRombel.Enabled = opt5
        cboKelas.Enabled = opt5
    End Sub
    ''' <summary>
    ''' Reloads the subject grid for group A, B or C with code and description columns, clearing
    ''' that grid first. Other values match no grid, so their rows are read but not shown.
    ''' </summary>
    Sub MapelLoad(ByVal Mapel As String)
        Dim Kon As New OleDbConnection(MyconnStr)
        Dim sKode As String = "0"
        MySQL = " select a.matapelajaran_kd,  a.matapelajaran_desc  from   mst_r_matapelajaran_ktsp a  where    a.kelompok_kode=? "
        Cmd = New OleDbCommand(MySQL, Kon)
        Cmd.Parameters.AddWithValue("?", If(Mapel, ""))
        If Kon.State = ConnectionState.Open Then Kon.Close() Else Kon.Open()
        DrOle = Cmd.ExecuteReader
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
        Do While DrOle.Read
            Dim row As String() = New String() {DrOle.Item("matapelajaran_kd").ToString, _
                                                DrOle.Item("matapelajaran_desc").ToString}
            If Mapel = "A" Then GridViewMapelA.Rows.Add(row)
            If Mapel = "B" Then GridViewMapelB.Rows.Add(row)
            If Mapel = "C" Then GridViewMapelC.Rows.Add(row)

        Loop
        Kon.Close()
    End Sub

    ''' <summary>
    ''' Cell 0 holds the code, so a filled cell leads to an update of the description. A blank cell
    ''' with a description leads to a new code and an insert. An empty string compares equal to
    ''' Nothing here, so it counts as blank too.
    ''' </summary>
    Private Sub DataGridView2_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.RowValidated
        Dim getRowid, Nilai1 As String

        getRowid = DataGridView2.Rows(e.RowIndex).Cells(0).Value

        If getRowid <> Nothing Then

            getRowid = DataGridView2.Rows(e.RowIndex).Cells(0).Value.ToString
            Nilai1 = DataGridView2.Rows(e.RowIndex).Cells(1).Value.ToString


            UpdateNilai(getRowid, Nilai1)
        End If


        If getRowid = Nothing Then
            Nilai1 = DataGridView2.Rows(e.RowIndex).Cells(1).Value

            If Nilai1 <> Nothing Then
                abc = SystemSerialNumber()
                Dim r As New Random()
                ' Next's upper bound is exclusive, so the number falls between 100000 and 999998.
                randomid = r.Next(100000, 999999)
                ' The code is the board serial, then today's date, then the random number.
                ' Date.Today is at midnight, so H and m each give "0" and "i" is copied as a
                ' literal. With serial "ABC" and random 123456 that is "ABC", the eight date
                ' digits, "00i", then "123456".
                randomid = abc & Date.Today.ToString("yyyyMMddHmi") & randomid


                InsertNilai(randomid, Nilai1)
                ' The new code is written back so the next validation of this row takes the update
                ' path and does not insert again.
                DataGridView2.Rows(e.RowIndex).Cells(0).Value = randomid

            End If
        End If
    End Sub
    Sub InsertNilai(ByVal getRowid As String, ByVal Nilai1 As String)

        Dim Kon As New OleDbConnection(MyconnStr)
        Dim cmd As New OleDbCommand()

        If Kon.State <> ConnectionState.Open Then
            Kon.Open()
        End If
        cmd.Connection = Kon
        ' OLE DB binds ? placeholders by position, so the three AddWithValue calls must stay in
        ' code, description, nss order.
        sSql = "insert into mst_r_ekskul ( ekskul_kode, ekskul_desc, nss ) values  (?, ?, ?); "

        cmd.Connection = Kon
        cmd.CommandText = sSql
        cmd.Parameters.AddWithValue("?", If(getRowid, ""))
        cmd.Parameters.AddWithValue("?", If(Nilai1, ""))
        cmd.Parameters.AddWithValue("?", If(myID, ""))
        cmd.ExecuteNonQuery()
        Kon.Close()

    End Sub
    Sub UpdateNilai(ByVal getRowid As String, ByVal Nilai1 As String)

        Dim Kon As New OleDbConnection(MyconnStr)
        Dim cmd As New OleDbCommand()

        If Kon.State <> ConnectionState.Open Then
            Kon.Open()
        End If
        cmd.Connection = Kon

        ' Parameters are added in description, code, nss order to match the placeholders, and only
        ' the row whose nss equals myID is changed.
        sSql = "UPDATE mst_r_ekskul set   ekskul_desc = ?  where ekskul_kode=? and nss=? ; "
        cmd.Connection = Kon
        cmd.CommandText = sSql
        cmd.Parameters.AddWithValue("?", If(Nilai1, ""))
        cmd.Parameters.AddWithValue("?", If(getRowid, ""))
        cmd.Parameters.AddWithValue("?", If(myID, ""))
        cmd.ExecuteNonQuery()
        Kon.Close()

    End Sub


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        LoadMapelRef()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The delete runs only when exactly one row is selected. The grid is reloaded in both
        ' cases so it reflects the database.
        If DataGridView2.SelectedRows.Count = 1 Then
            DeleteRowTemplateEkskul(DataGridView2.SelectedRows(0).Cells(0).Value.ToString)
        Else
            MessageBox.Show("Pilih baris yang akan dihapus (Keterampilan).")
        End If
        LoadMapelRef()

    End Sub
    ''' <summary>
    ''' Deletes every mst_r_ekskul row with the given code, matching on code alone and not on nss,
    ''' and reports success or failure in a message box. Finally closes the connection on both
    ''' paths; closing one already closed does no harm.
    ''' </summary>
    Sub DeleteRowTemplateEkskul(ByVal strROwID As String)

        Dim Kon As OleDbConnection = Nothing
        Try
            Kon = New OleDbConnection(MyconnStr)
            Dim Cmd As New OleDbCommand

            If Kon.State <> ConnectionState.Open Then Kon.Open()
            Cmd.Connection = Kon
            strSQL = "delete from  mst_r_ekskul   where ekskul_kode=? "
            Cmd.Connection = Kon
            Cmd.CommandText = strSQL
            Cmd.Parameters.AddWithValue("?", If(strROwID, ""))
            Cmd.ExecuteNonQuery()
            Kon.Close()

            MessageBox.Show("Data berhasil dihapus.", "Hapus Data", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Data tidak dapat dihapus.", "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            If Kon IsNot Nothing Then Kon.Close()
        End Try

    End Sub

End Class
