' Shows and edits one institution's profile row from the ma_umum table, keyed by myID, on a
' Windows Forms form. On load, the lookup combo boxes are filled from master tables first. The
' code then checks whether a row for myID exists; if so, FillData binds dozens of controls to that
' row through the shared BSource binding source. A final field3 query decides whether TextBox2 may
' be edited. FillKabupaten and FillKecamatan narrow the region lists by the province and district
' text currently shown in ComboBox2 and ComboBox3.
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic
Partial Public Class DataUmum
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control fields declared WithEvents so that Handles clauses can attach to their events;
    ''' FillData binds several of them, such as TextBox33 to kepala_nip and ComboBox26 to n_iso.
    ''' </summary>
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cboJenisBahasa As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label

    Private Sub DataUmum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label13.Text = "Profil Lembaga"
        TextBox17.Enabled = False
        ' The lookup lists are filled before FillData runs, so the items already exist when the
        ' bound Text values from the row are applied to these combo boxes.
        FillProvinsi()
        FillDipa()
        FillWaktuBelajar()
        FillOrganisasi()
        FillDaftarBank()

        ' Single quotes in myID are doubled so the ID stays inside the SQL string literal; for
        ' example, an ID of 12'3 becomes '12''3'.
        MySQL = "Select * from ma_umum where nss_baru= '" & Replace(myID, "'", "''") & "'  "
        Dim strNss As String
        strNss = CekStatus(MySQL, "nss_baru")
        ' Only the exact string "1" from CekStatus counts as an existing row; any other result
        ' shows GroupBox9 and leaves TextBox1 editable.
        If strNss = "1" Then
            ' MySQL is a shared string, so the same query text is set again right before it is
            ' handed to FillData.
            MySQL = "Select * from ma_umum where nss_baru= '" & Replace(myID, "'", "''") & "'  "
            FillData(MySQL)
            AkreditasiLoad()
            GroupBox9.Visible = False
            ' This runs after FillData, so it overrides the ReadOnly value that FillData chose
            ' from nss_baru, and TextBox1 ends up locked.
            TextBox1.ReadOnly = True
        Else
            GroupBox9.Visible = True
            TextBox1.ReadOnly = False
        End If
        ' A second lookup that reads only field3 for the same ID; it controls editing of TextBox2,
        ' which FillData binds to npsn.
        MySQL = "Select field3 from ma_umum where nss_baru= '" & Replace(myID, "'", "''") & "'  "
        Dim tmp As String
        tmp = CariData(MySQL, "field3")
        ' TextBox2 is disabled when the result is "Lembaga Baru" or the literal text "field3"; any
        ' other value enables it.
        If tmp = "Lembaga Baru" Or tmp = "field3" Then
            TextBox2.Enabled = False
        Else
            TextBox2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Loads the rows for sql into the shared Table, makes it the data source of BSource and BNav,
    ''' and binds each profile control to a column of the current row.
    ''' </summary>
    Sub FillData(ByVal sql As String)
        Dim MyconnDB As New OleDb.OleDbConnection(MyconnStr)
        Dim nss As String = ""
        Dim strnamaprogram As String = ""
        Dim drprogram As DataRowView
        ' Only TextBox1's bindings are cleared. Adding a second Text binding to any other control
        ' raises an ArgumentException, so this routine can run only once per form instance.
        TextBox1.DataBindings.Clear()
        Adapt = New OleDb.OleDbDataAdapter
        Table = New DataTable
        Cmd = New OleDb.OleDbCommand(sql)
        Adapt.SelectCommand = Cmd
        Adapt.SelectCommand.Connection = MyconnDB
        ' The data adapter opens the closed connection itself for the fill and closes it again
        ' afterwards.
        Adapt.Fill(Table)
        BSource.DataSource = Table
        BNav.BindingSource = BSource
        ' After the data source is set, Current is the first row. If the query returns no rows,
        ' Current is Nothing and the next line throws.
        drprogram = BSource.Current
        nss = drprogram("nss_baru").ToString
        ' TextBox1 is editable when nss_baru holds a value and read-only when the column is
        ' DBNull.
        If Not IsDBNull(drprogram("nss_baru")) Then
            TextBox1.ReadOnly = False
        Else
            TextBox1.ReadOnly = True
        End If
        ' Passing True for formattingEnabled makes the binding convert values between the column
        ' type and the control's Text, as the date pickers and numeric columns need.
        TextBox1.DataBindings.Add(New Binding("Text", BSource, "nss_baru", True))
        TextBox2.DataBindings.Add(New Binding("Text", BSource, "npsn", True))
        TextBox3.DataBindings.Add(New Binding("Text", BSource, "nama_ma", True))
        TextBox4.DataBindings.Add(New Binding("Text", BSource, "npwp", True))
        TextBox5.DataBindings.Add(New Binding("Text", BSource, "telepon", True))
        TextBox6.DataBindings.Add(New Binding("Text", BSource, "kode_satker", True))
        TextBox7.DataBindings.Add(New Binding("Text", BSource, "no_dipa", True))
        TextBox8.DataBindings.Add(New Binding("Text", BSource, "alamat", True))
        TextBox9.DataBindings.Add(New Binding("Text", BSource, "kelurahan", True))
        TextBox10.DataBindings.Add(New Binding("Text", BSource, "kodepos", True))
        TextBox11.DataBindings.Add(New Binding("Text", BSource, "lat", True))
        TextBox12.DataBindings.Add(New Binding("Text", BSource, "lng", True))
        TextBox19.DataBindings.Add(New Binding("Text", BSource, "website", True))
        TextBox20.DataBindings.Add(New Binding("Text", BSource, "email", True))
        TextBox21.DataBindings.Add(New Binding("Text", BSource, "berdiri_sk", True))
        TextBox22.DataBindings.Add(New Binding("Text", BSource, "no_sk", True))
        TextBox23.DataBindings.Add(New Binding("Text", BSource, "kepala_nama", True))
        TextBox24.DataBindings.Add(New Binding("Text", BSource, "no_sk_lembaga", True))
        TextBox25.DataBindings.Add(New Binding("Text", BSource, "kkm_anak_jumlah", True))
        TextBox26.DataBindings.Add(New Binding("Text", BSource, "kkm_madrasah_induk", True))
        TextBox31.DataBindings.Add(New Binding("Text", BSource, "kkm_induk_nsm", True))
        TextBox28.DataBindings.Add(New Binding("Text", BSource, "madrasah_organisasi_nama", True))
        TextBox27.DataBindings.Add(New Binding("Text", BSource, "kepala_telp", True))
        TextBox29.DataBindings.Add(New Binding("Text", BSource, "madrasah_pontren_nspp", True))
        TextBox18.DataBindings.Add(New Binding("Text", BSource, "madrasah_pontren_nama", True))
        ComboBox30.DataBindings.Add(New Binding("Text", BSource, "status", True))
        TextBox13.DataBindings.Add(New Binding("Text", BSource, "bos_bendahara", True))
        TextBox14.DataBindings.Add(New Binding("Text", BSource, "bos_rekening", True))
        TextBox15.DataBindings.Add(New Binding("Text", BSource, "bos_info", True))

        ComboBox1.DataBindings.Add(New Binding("Text", BSource, "tempat_dipa", True))
        ComboBox2.DataBindings.Add(New Binding("Text", BSource, "propinsi", True))
        ComboBox3.DataBindings.Add(New Binding("Text", BSource, "kabupaten", True))
        ComboBox4.DataBindings.Add(New Binding("Text", BSource, "kecamatan", True))
        ComboBox5.DataBindings.Add(New Binding("Text", BSource, "waktu_belajar", True))
        ComboBox7.DataBindings.Add(New Binding("Text", BSource, "status_akreditasi", True))
        ComboBox8.DataBindings.Add(New Binding("Text", BSource, "komite", True))
        ComboBox16.DataBindings.Add(New Binding("Text", BSource, "kkm_status", True))
        ComboBox9.DataBindings.Add(New Binding("Text", BSource, "kepala_jnskelamin", True))
        ComboBox12.DataBindings.Add(New Binding("Text", BSource, "madrasah_organisasi", True))
        ComboBox13.DataBindings.Add(New Binding("Text", BSource, "kepala_status", True))
        ComboBox14.DataBindings.Add(New Binding("Text", BSource, "kepala_pendidikan", True))
        CBoxPenyelenggara.DataBindings.Add(New Binding("Text", BSource, "madrasah_penyelenggara", True))
        ComboBox31.DataBindings.Add(New Binding("Text", BSource, "madrasah_pontren", True))
        DateTimePicker1.DataBindings.Add(New Binding("Text", BSource, "tgl_sk", True))
        DateTimePicker2.DataBindings.Add(New Binding("Text", BSource, "tanggal_sk", True))
        DateTimePicker3.DataBindings.Add(New Binding("Text", BSource, "berdiri_tgl", True))
        DateTimePicker4.DataBindings.Add(New Binding("Text", BSource, "tanggal_sk_akhir", True))
        ComboBox18.DataBindings.Add(New Binding("Text", BSource, "jarak_prov", True))
        ComboBox11.DataBindings.Add(New Binding("Text", BSource, "jarak_kab", True))
        ComboBox10.DataBindings.Add(New Binding("Text", BSource, "jarak_mts", True))
        ComboBox21.DataBindings.Add(New Binding("Text", BSource, "jarak_smp", True))
        ComboBox20.DataBindings.Add(New Binding("Text", BSource, "jarak_ma", True))
        ComboBox19.DataBindings.Add(New Binding("Text", BSource, "jarak_sma", True))
        ComboBox24.DataBindings.Add(New Binding("Text", BSource, "jarak_ptai", True))
        ComboBox23.DataBindings.Add(New Binding("Text", BSource, "jarak_ptu", True))
        ComboBox17.DataBindings.Add(New Binding("Text", BSource, "geografis", True))
        ComboBox6.DataBindings.Add(New Binding("Text", BSource, "kategorimadrasah", True))
        asrama_siswacbo.DataBindings.Add(New Binding("Text", BSource, "asrama_siswa", True))
        ' The check boxes use OnPropertyChanged, so each click is written to the row at once. The
        ' final False is the null value, so a DBNull column shows as unchecked.
        CheckBox1.DataBindings.Add(New Binding("Checked", BSource, "jipa", False, DataSourceUpdateMode.OnPropertyChanged, False))
        CheckBox2.DataBindings.Add(New Binding("Checked", BSource, "jips", False, DataSourceUpdateMode.OnPropertyChanged, False))
        CheckBox3.DataBindings.Add(New Binding("Checked", BSource, "jbahasa", False, DataSourceUpdateMode.OnPropertyChanged, False))
        CheckBox4.DataBindings.Add(New Binding("Checked", BSource, "jagama", False, DataSourceUpdateMode.OnPropertyChanged, False))
        ComboBox22.DataBindings.Add(New Binding("Text", BSource, "kepala_setifikasi", True))
        TextBox33.DataBindings.Add(New Binding("Text", BSource, "kepala_nip", True))
        TextBox16.DataBindings.Add(New Binding("Text", BSource, "bos_rekening_milik", True))
        TextBox17.DataBindings.Add(New Binding("Text", BSource, "bos_bank_lain", True))
        ComboBox15.DataBindings.Add(New Binding("Text", BSource, "bos_bank", True))
        ComboBox26.DataBindings.Add(New Binding("Text", BSource, "n_iso", True))
        TextBox36.DataBindings.Add(New Binding("Text", BSource, "n_akreditasi_nilai", True))
        TextBox37.DataBindings.Add(New Binding("Text", BSource, "n_tampung_asrama", True))
        ComboBox27.DataBindings.Add(New Binding("Text", BSource, "n_is_bos", True))
        TextBox39.DataBindings.Add(New Binding("Text", BSource, "n_kepala_dpn", True))
        TextBox38.DataBindings.Add(New Binding("Text", BSource, "n_kepala_blk", True))
        ComboBox25.DataBindings.Add(New Binding("Text", BSource, "kategori_wilayah", True))
        TextBox34.DataBindings.Add(New Binding("Text", BSource, "n_fax", True))
        ' The status text read here already comes from the bound row. For "Swasta" the satker
        ' code, DIPA number and DIPA place are blanked and disabled; any other status, including
        ' an empty one, enables them.
        If ComboBox30.Text = "Swasta" Then
            TextBox6.Text = ""
            TextBox7.Text = ""
            ComboBox1.Text = ""
            TextBox6.Enabled = False
            TextBox7.Enabled = False
            ComboBox1.Enabled = False
        Else
            TextBox6.Enabled = True
            TextBox7.Enabled = True
            ComboBox1.Enabled = True
        End If

        ' The fill has already closed the connection; Close leaves it closed, and Dispose releases
        ' it.
        MyconnDB.Close()
        MyconnDB.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the organisation list for ComboBox12: orgdesc is shown and orgid is the value, in
    ''' orgid order.
    ''' </summary>
    Sub FillOrganisasi()
        Dim MyconnDB As New OleDb.OleDbConnection(MyconnStr)
        Dim strT As String = ""
        MySQL = "Select orgid, orgdesc from mst_organisasi  order by orgid"
        Dim tblData As New DataTable
        Dim daData As New OleDb.OleDbDataAdapter(MySQL, MyconnDB)
        daData.Fill(tblData)
        ComboBox12.DataSource = tblData
        ComboBox12.DisplayMember = "orgdesc"
        ComboBox12.ValueMember = "orgid"
        ' Binding a list selects its first item; clearing Text leaves the box blank until the
        ' bound madrasah_organisasi value is applied.
        ComboBox12.Text = ""
        ' Only the local references are dropped; the combo box still holds the table as its data
        ' source.
        tblData = Nothing
        daData = Nothing
    End Sub
    ''' <summary>
    ''' Fills ComboBox15 with banks ordered by bankid; bankdesc is shown, and FillData binds the
    ''' Text to bos_bank.
    ''' </summary>
    Sub FillDaftarBank()
        Dim MyconnDB As New OleDb.OleDbConnection(MyconnStr)
        Dim strT As String = ""
        MySQL = "Select bankid, bankdesc from mst_daftarbank  order by bankid"
        Dim tblData As New DataTable
        Dim daData As New OleDb.OleDbDataAdapter(MySQL, MyconnDB)
        daData.Fill(tblData)
        ComboBox15.DataSource = tblData
        ComboBox15.DisplayMember = "bankdesc"
        ComboBox15.ValueMember = "bankid"
        ' Clears the first item that binding selected by default, so no bank appears chosen before
        ' a row is bound.
        ComboBox15.Text = ""
        tblData = Nothing
        daData = Nothing
    End Sub
    ''' <summary>
    ''' Fills the province list in ComboBox2. The FillKabupaten and FillKecamatan filters later read
    ''' its displayed text, not its cprov value.
    ''' </summary>
    Sub FillProvinsi()
        Dim MyconnDB As New OleDb.OleDbConnection(MyconnStr)
        Dim strT As String = ""
        MySQL = "Select cprov, propinsi from mst_propinsi order by cprov"
        Dim tblData As New DataTable
        Dim daData As New OleDb.OleDbDataAdapter(MySQL, MyconnDB)
        daData.Fill(tblData)
        ComboBox2.DataSource = tblData
        ComboBox2.DisplayMember = "propinsi"
        ComboBox2.ValueMember = "cprov"
        ComboBox2.Text = ""
        tblData = Nothing
        daData = Nothing
    End Sub

    ''' <summary>
    ''' Reloads ComboBox3 with the districts whose propinsi column matches the province name shown
    ''' in ComboBox2.
    ''' </summary>
    Sub FillKabupaten(ByVal strProv As String)
        Dim MyconnDB As New OleDb.OleDbConnection(MyconnStr)
        Dim strT As String = ""
        ' OleDb matches ? placeholders by position, so the "@propinsi" name below is only a label;
        ' the order of the parameters is what counts.
        MySQL = "Select cdist, kabupaten from mst_kabupaten where propinsi=? order by cdist"
        Dim tblData As New DataTable
        Dim daData As New OleDb.OleDbDataAdapter(MySQL, MyconnDB)
        daData.SelectCommand.Parameters.AddWithValue("@propinsi", ComboBox2.Text)
        daData.Fill(tblData)
        ComboBox3.DataSource = tblData
        ComboBox3.DisplayMember = "kabupaten"
        ComboBox3.ValueMember = "cdist"
        ' Blanking the text means that after a province change no stale district stays shown until
        ' the user picks one.
        ComboBox3.Text = ""
        tblData = Nothing
        daData = Nothing
    End Sub

    ''' <summary>
    ''' Reloads ComboBox4 with the subdistricts that match both the province text in ComboBox2 and
    ''' the district text in ComboBox3, sorted by cdist.
    ''' </summary>
    Sub FillKecamatan(ByVal strProv As String, ByVal strKab As String)
        Dim MyconnDB As New OleDb.OleDbConnection(MyconnStr)
        Dim strT As String = ""
        ' The two placeholders are bound in the order the parameters are added: province first,
        ' then district. Swapping the AddWithValue calls would swap the filters.
        MySQL = "Select ckec, kecamatan from mst_kecamatan where propinsi=?" & " and  kabupaten=? order by cdist"
        Dim tblData As New DataTable
        Dim daData As New OleDb.OleDbDataAdapter(MySQL, MyconnDB)
        daData.SelectCommand.Parameters.AddWithValue("@propinsi", ComboBox2.Text)
        daData.SelectCommand.Parameters.AddWithValue("@kabupaten", ComboBox3.Text)
        daData.Fill(tblData)
        ComboBox4.DataSource = tblData
        ComboBox4.DisplayMember = "kecamatan"
        ComboBox4.ValueMember = "ckec"
        ' The list starts blank; ckec is kept as the value, and kecamatan is the text that
        ' FillData binds.
        ComboBox4.Text = ""
        tblData = Nothing
        daData = Nothing
    End Sub
End Class
