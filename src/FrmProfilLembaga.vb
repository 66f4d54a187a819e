' Edits one row of ma_umum, chosen by the shared myID value: an empty myID means a new row,
' otherwise it is the nss_baru of the row to change. On load the fields are cleared, the province
' list is bound, and for an existing key the row is copied into the controls. Simpan inserts or
' updates using positional OleDb parameters built by AddFieldParameters, and sets simpanOk, which
' both save buttons check before taking the typed nss_baru as the new key. Picking a province
' reloads the district list, and picking a district reloads the subdistrict list; each list is
' filtered by the parent combo boxes' displayed text.
Imports System.Data.OleDb

Public Class FrmProfilLembaga
    Dim sSql As String = ""
    ''' <summary>
    ''' Reset to False at the start of each Simpan and set True only once the command has run
    ''' without an exception; the buttons read it right after calling Simpan.
    ''' </summary>
    Dim simpanOk As Boolean = False

    Private Sub FrmProfilLembaga_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearFields()

        FillProvinsi()
        ' A new record has no key to load.
        If Not myID = "" Then
            FillData()
        End If

    End Sub

    ''' <summary>
    ''' Only the first returned row is read, so the key must match a row; an empty result throws at
    ''' Rows(0). Fill opens and closes the connection by itself.
    ''' </summary>
    Sub FillData()
        Dim Cn As New OleDb.OleDbConnection(MyconnStr)
        Dim Sql As String = "SELECT * FROM ma_umum   where nss_baru=? "
        Dim Da As New OleDbDataAdapter(Sql, Cn)
        Da.SelectCommand.Parameters.AddWithValue("@nss_baru", myID)
        Dim Dt As New DataTable
        Da.Fill(Dt)

        Nss_baruTextBox.Text = Dt.Rows(0)("nss_baru").ToString
        Nss_lamaTextBox.Text = Dt.Rows(0)("nss_lama").ToString
        Nama_maTextBox.Text = Dt.Rows(0)("nama_ma").ToString
        StatusComboBox.Text = Dt.Rows(0)("status").ToString
        Waktu_belajarComboBox.Text = Dt.Rows(0)("waktu_belajar").ToString
        ' The field value is converted to Boolean implicitly, so a DBNull in any of these four
        ' columns fails the conversion and stops the load.
        JipaCheckBox.Checked = Dt.Rows(0)("jipa")
        JipsCheckBox.Checked = Dt.Rows(0)("jips")
        JbahasaCheckBox.Checked = Dt.Rows(0)("jbahasa")
        JagamaCheckBox.Checked = Dt.Rows(0)("jagama")

        NpwpTextBox.Text = Dt.Rows(0)("npwp").ToString
        Kode_satkerTextBox.Text = Dt.Rows(0)("kode_satker").ToString
        No_dipaTextBox.Text = Dt.Rows(0)("no_dipa").ToString
        Tempat_dipaComboBox.Text = Dt.Rows(0)("tempat_dipa").ToString

        alamatTextBox.Text = Dt.Rows(0)("alamat").ToString

        propinsiComboBox.Text = Dt.Rows(0)("propinsi").ToString
        kabupatenComboBox.Text = Dt.Rows(0)("kabupaten").ToString
        kecamatanComboBox.Text = Dt.Rows(0)("kecamatan").ToString
        kelurahanTextBox.Text = Dt.Rows(0)("kelurahan").ToString

        teleponTextBox.Text = Dt.Rows(0)("telepon").ToString
        kodeposTextBox.Text = Dt.Rows(0)("kodepos").ToString
        latTextBox.Text = Dt.Rows(0)("lat").ToString
        lngTextBox.Text = Dt.Rows(0)("lng").ToString

        Cn.Close()
        Cn.Dispose()
    End Sub

    Sub ClearFields()
        Nss_baruTextBox.Text = ""
        Nss_lamaTextBox.Text = ""
        Nama_maTextBox.Text = ""
        StatusComboBox.Text = ""
        Waktu_belajarComboBox.Text = ""

        NpwpTextBox.Text = ""
        Kode_satkerTextBox.Text = ""
        No_dipaTextBox.Text = ""
        Tempat_dipaComboBox.Text = ""

        alamatTextBox.Text = ""
        propinsiComboBox.Text = ""
        kabupatenComboBox.Text = ""
        kecamatanComboBox.Text = ""
        kelurahanTextBox.Text = ""
        teleponTextBox.Text = ""
        kodeposTextBox.Text = ""
        latTextBox.Text = ""
        lngTextBox.Text = ""

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Call Simpan()
        ' Later saves become UPDATEs. Taking the typed NSM keeps the next WHERE matched to a
        ' renamed row; after a failed save the key stays as it was.
        If simpanOk Then myID = Nss_baruTextBox.Text

    End Sub

    Private Sub AddFieldParameters(ByVal cmd As OleDbCommand)
        ' OleDb ignores parameter names and binds by position, so this order must match both the
        ' INSERT column list and the UPDATE SET list. There are 22 values for the 22 placeholders
        ' in each statement.
        Dim values() As Object = {Nss_baruTextBox.Text, Nss_lamaTextBox.Text, Nama_maTextBox.Text, StatusComboBox.Text, Waktu_belajarComboBox.Text, JipaCheckBox.Checked, JipsCheckBox.Checked, JbahasaCheckBox.Checked, JagamaCheckBox.Checked, NpwpTextBox.Text, Kode_satkerTextBox.Text, No_dipaTextBox.Text, Tempat_dipaComboBox.Text, alamatTextBox.Text, propinsiComboBox.Text, kabupatenComboBox.Text, kecamatanComboBox.Text, kelurahanTextBox.Text, teleponTextBox.Text, kodeposTextBox.Text, latTextBox.Text, lngTextBox.Text}
        For Each v As Object In values
            ' Each parameter's type comes from its .NET value: a string for text boxes and combo
            ' boxes, a Boolean for check boxes.
            cmd.Parameters.AddWithValue("?", v)
        Next
    End Sub

    Sub Simpan()
        simpanOk = False
        Dim Cn As New OleDb.OleDbConnection(MyconnStr)
        Dim cmd As New OleDbCommand

        ' A newly created connection is always closed, so this always opens it.
        If Not Cn.State = ConnectionState.Open Then
            Cn.Open()
        End If
        cmd.Connection = Cn
        Try
            If myID = "" Then
                cmd.CommandText = "INSERT INTO ma_umum(nss_baru,nss_lama,nama_ma,status,waktu_belajar,jipa,jips,jbahasa,jagama,npwp,kode_satker,no_dipa,tempat_dipa,alamat,propinsi,kabupaten,kecamatan,kelurahan,telepon,kodepos,lat,lng)  VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ? )"
                AddFieldParameters(cmd)

                cmd.ExecuteNonQuery()
            Else

                sSql = "UPDATE ma_umum set   nss_baru = ? , nss_lama = ? , nama_ma = ? , status = ? , waktu_belajar = ? , jipa = ? , jips = ? , jbahasa = ? , jagama = ? , npwp = ? , kode_satker = ? , no_dipa = ? , tempat_dipa = ?  ,alamat = ?   ,propinsi = ?   ,kabupaten = ?   ,kecamatan = ?   ,kelurahan = ?   ,telepon = ?   ,kodepos = ?   ,lat = ?   ,lng = ?   where nss_baru=? "
                cmd.CommandText = sSql
                AddFieldParameters(cmd)
                ' This 23rd parameter fills the WHERE placeholder with the old key, so an edited
                ' nss_baru renames the row. For example, with myID "A1" and the text box showing
                ' "A2", row A1 becomes A2.
                cmd.Parameters.AddWithValue("?", myID)
                cmd.ExecuteNonQuery()

            End If


            ' Reached only after ExecuteNonQuery returns. The affected-row count is not checked,
            ' so an UPDATE that matches no row still counts as a success.
            simpanOk = True
            MsgBox("Simpan Data Sukses")
            Cn.Close()
        Catch ex As Exception
            ' Inside the Catch, Err holds the caught exception, so the user sees its message and
            ' simpanOk stays False.
            MsgBox(Err.Description)
            Err.Clear()
        End Try

    End Sub

    Sub FillProvinsi()
        Dim fProvinsi As String = ""
        Dim Cn As New OleDbConnection(MyconnStr)
        ' MySQL is a variable declared outside this form; each Fill routine overwrites it before
        ' use.
        MySQL = "Select cprov, propinsi from mst_propinsi order by cprov"
        Dim Dt As New DataTable
        Dim Da = New OleDbDataAdapter(MySQL, Cn)
        Da.Fill(Dt)
        propinsiComboBox.DataSource = Dt
        propinsiComboBox.DisplayMember = "propinsi"
        propinsiComboBox.ValueMember = "cprov"
        propinsiComboBox.Text = ""
        Dt = Nothing
        Da = Nothing
    End Sub
    Sub FillKabupaten(ByVal strProv As String)
        Dim fKabupaten As String = ""
        Dim Cn As New OleDbConnection(MyconnStr)
        MySQL = "Select cdist, kabupaten from mst_kabupaten where propinsi=? order by cdist"
        Dim Dt As New DataTable
        Dim Da = New OleDbDataAdapter(MySQL, Cn)
        ' The filter value is the province combo box's displayed name, not its cprov value, so
        ' mst_kabupaten.propinsi is compared against the name.
        Da.SelectCommand.Parameters.AddWithValue("@propinsi", propinsiComboBox.Text)
        Da.Fill(Dt)
        kabupatenComboBox.DataSource = Dt
        kabupatenComboBox.DisplayMember = "kabupaten"
        kabupatenComboBox.ValueMember = "cdist"
        ' Clearing the text after binding leaves no district shown as chosen until the user picks
        ' one.
        kabupatenComboBox.Text = ""
        Dt = Nothing
        Da = Nothing
    End Sub

    Sub FillKecamatan(ByVal strProv As String, ByVal strKab As String)
        Dim fKecamatan As String = ""
        Dim Cn As New OleDbConnection(MyconnStr)
        ' The two positional parameters bind in order, province first and then district, both
        ' taken as displayed names.
        MySQL = "Select ckec, kecamatan from mst_kecamatan where propinsi=? and  kabupaten=? order by cdist"
        Dim Dt As New DataTable
        Dim Da = New OleDbDataAdapter(MySQL, Cn)
        Da.SelectCommand.Parameters.AddWithValue("@propinsi", propinsiComboBox.Text)
        Da.SelectCommand.Parameters.AddWithValue("@kabupaten", kabupatenComboBox.Text)
        Da.Fill(Dt)
        kecamatanComboBox.DataSource = Dt
        kecamatanComboBox.DisplayMember = "kecamatan"
        kecamatanComboBox.ValueMember = "ckec"
        kecamatanComboBox.Text = ""
        Dt = Nothing
        Da = Nothing
    End Sub

    Private Sub propinsiComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles propinsiComboBox.SelectedIndexChanged
        ' Each province selection re-queries and rebinds the district list.
        FillKabupaten(propinsiComboBox.Text)
    End Sub

    Private Sub kabupatenComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kabupatenComboBox.SelectedIndexChanged
        FillKecamatan(propinsiComboBox.Text, kabupatenComboBox.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Simpan reports failures by message box; the form stays open when the save failed.
        Call Simpan()
        If Not simpanOk Then Exit Sub
        ' Only a successful save reaches this line, so myID then holds the key the row now has.
        myID = Nss_baruTextBox.Text
        Me.Close()
        ' The next form opens as an MDI child of MDIMain only when the save succeeded.
        FrmProfilLembaga_1.MdiParent = MDIMain
        FrmProfilLembaga_1.Show()
    End Sub


End Class
