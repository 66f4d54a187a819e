<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDataPTK_Update
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim PendidikanLabel As System.Windows.Forms.Label
        Dim Pendidikan_jurLabel As System.Windows.Forms.Label
        Dim StatusguruLabel As System.Windows.Forms.Label
        Dim Inpassing_statusLabel As System.Windows.Forms.Label
        Dim Inspassing_tmtLabel As System.Windows.Forms.Label
        Dim StatusgolonganLabel As System.Windows.Forms.Label
        Dim TgupdLabel As System.Windows.Forms.Label
        Dim StatustmtLabel As System.Windows.Forms.Label
        Dim StatusinstansiLabel As System.Windows.Forms.Label
        Dim Gaji_pokokLabel As System.Windows.Forms.Label
        Dim StatustugaspersonalLabel As System.Windows.Forms.Label
        Dim TugasutamaLabel As System.Windows.Forms.Label
        Dim PendidikmapelutamaLabel As System.Windows.Forms.Label
        Dim PendidikjammapelutamaLabel As System.Windows.Forms.Label
        Dim TugaskependidikanLabel As System.Windows.Forms.Label
        Dim Satminkal_jenisLabel As System.Windows.Forms.Label
        Dim Satminkal_jamLabel As System.Windows.Forms.Label
        Dim Satminkal_lain_jenisLabel As System.Windows.Forms.Label
        Dim Satminkal_lain_nsmLabel As System.Windows.Forms.Label
        Dim Satminkal_lain_mapelLabel As System.Windows.Forms.Label
        Dim Satminkal_lain_jamLabel As System.Windows.Forms.Label
        Dim SertifikasipesertaLabel As System.Windows.Forms.Label
        Dim SertifikasistatusLabel As System.Windows.Forms.Label
        Dim SertifikasilulustahunLabel As System.Windows.Forms.Label
        Dim SertifikasimapelLabel As System.Windows.Forms.Label
        Dim SertifikasinrgLabel As System.Windows.Forms.Label
        Dim Sertifikasinrg_tahunLabel As System.Windows.Forms.Label
        Dim Tpg_statusLabel As System.Windows.Forms.Label
        Dim Tpg_mulaiLabel As System.Windows.Forms.Label
        Dim Tpg_nilaiLabel As System.Windows.Forms.Label
        Dim Tfg_statusLabel As System.Windows.Forms.Label
        Dim Tfg_mulaiLabel As System.Windows.Forms.Label
        Dim Tfg_nilaiLabel As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.PendidikanTextBox = New System.Windows.Forms.TextBox
        Me.Pendidikan_jurTextBox = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Gaji_pokokTextBox = New System.Windows.Forms.TextBox
        Me.StatustugaspersonalTextBox = New System.Windows.Forms.TextBox
        Me.StatusguruTextBox = New System.Windows.Forms.TextBox
        Me.Inpassing_statusTextBox = New System.Windows.Forms.TextBox
        Me.Inspassing_tmtTextBox = New System.Windows.Forms.TextBox
        Me.StatusgolonganTextBox = New System.Windows.Forms.TextBox
        Me.TgupdTextBox = New System.Windows.Forms.TextBox
        Me.StatustmtTextBox = New System.Windows.Forms.TextBox
        Me.StatusinstansiTextBox = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TugasutamaTextBox = New System.Windows.Forms.TextBox
        Me.PendidikmapelutamaTextBox = New System.Windows.Forms.TextBox
        Me.PendidikjammapelutamaTextBox = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TugaskependidikanTextBox = New System.Windows.Forms.TextBox
        Me.Satminkal_jenisTextBox = New System.Windows.Forms.TextBox
        Me.Satminkal_jamTextBox = New System.Windows.Forms.TextBox
        Me.Satminkal_lain_jenisTextBox = New System.Windows.Forms.TextBox
        Me.Satminkal_lain_nsmTextBox = New System.Windows.Forms.TextBox
        Me.Satminkal_lain_mapelTextBox = New System.Windows.Forms.TextBox
        Me.Satminkal_lain_jamTextBox = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.SertifikasipesertaTextBox = New System.Windows.Forms.TextBox
        Me.SertifikasistatusTextBox = New System.Windows.Forms.TextBox
        Me.SertifikasilulustahunTextBox = New System.Windows.Forms.TextBox
        Me.SertifikasimapelTextBox = New System.Windows.Forms.TextBox
        Me.SertifikasinrgTextBox = New System.Windows.Forms.TextBox
        Me.Sertifikasinrg_tahunTextBox = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Tpg_statusTextBox = New System.Windows.Forms.TextBox
        Me.Tpg_mulaiTextBox = New System.Windows.Forms.TextBox
        Me.Tpg_nilaiTextBox = New System.Windows.Forms.TextBox
        Me.Tfg_statusTextBox = New System.Windows.Forms.TextBox
        Me.Tfg_mulaiTextBox = New System.Windows.Forms.TextBox
        Me.Tfg_nilaiTextBox = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        PendidikanLabel = New System.Windows.Forms.Label
        Pendidikan_jurLabel = New System.Windows.Forms.Label
        StatusguruLabel = New System.Windows.Forms.Label
        Inpassing_statusLabel = New System.Windows.Forms.Label
        Inspassing_tmtLabel = New System.Windows.Forms.Label
        StatusgolonganLabel = New System.Windows.Forms.Label
        TgupdLabel = New System.Windows.Forms.Label
        StatustmtLabel = New System.Windows.Forms.Label
        StatusinstansiLabel = New System.Windows.Forms.Label
        Gaji_pokokLabel = New System.Windows.Forms.Label
        StatustugaspersonalLabel = New System.Windows.Forms.Label
        TugasutamaLabel = New System.Windows.Forms.Label
        PendidikmapelutamaLabel = New System.Windows.Forms.Label
        PendidikjammapelutamaLabel = New System.Windows.Forms.Label
        TugaskependidikanLabel = New System.Windows.Forms.Label
        Satminkal_jenisLabel = New System.Windows.Forms.Label
        Satminkal_jamLabel = New System.Windows.Forms.Label
        Satminkal_lain_jenisLabel = New System.Windows.Forms.Label
        Satminkal_lain_nsmLabel = New System.Windows.Forms.Label
        Satminkal_lain_mapelLabel = New System.Windows.Forms.Label
        Satminkal_lain_jamLabel = New System.Windows.Forms.Label
        SertifikasipesertaLabel = New System.Windows.Forms.Label
        SertifikasistatusLabel = New System.Windows.Forms.Label
        SertifikasilulustahunLabel = New System.Windows.Forms.Label
        SertifikasimapelLabel = New System.Windows.Forms.Label
        SertifikasinrgLabel = New System.Windows.Forms.Label
        Sertifikasinrg_tahunLabel = New System.Windows.Forms.Label
        Tpg_statusLabel = New System.Windows.Forms.Label
        Tpg_mulaiLabel = New System.Windows.Forms.Label
        Tpg_nilaiLabel = New System.Windows.Forms.Label
        Tfg_statusLabel = New System.Windows.Forms.Label
        Tfg_mulaiLabel = New System.Windows.Forms.Label
        Tfg_nilaiLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PendidikanLabel
        '
        PendidikanLabel.AutoSize = True
        PendidikanLabel.Location = New System.Drawing.Point(478, 32)
        PendidikanLabel.Name = "PendidikanLabel"
        PendidikanLabel.Size = New System.Drawing.Size(148, 13)
        PendidikanLabel.TabIndex = 299
        PendidikanLabel.Text = "Pendidikan Terakhir (Jenjang)"
        '
        'Pendidikan_jurLabel
        '
        Pendidikan_jurLabel.AutoSize = True
        Pendidikan_jurLabel.Location = New System.Drawing.Point(478, 58)
        Pendidikan_jurLabel.Name = "Pendidikan_jurLabel"
        Pendidikan_jurLabel.Size = New System.Drawing.Size(123, 13)
        Pendidikan_jurLabel.TabIndex = 301
        Pendidikan_jurLabel.Text = "Kelompok Program Studi"
        '
        'StatusguruLabel
        '
        StatusguruLabel.AutoSize = True
        StatusguruLabel.Location = New System.Drawing.Point(83, 53)
        StatusguruLabel.Name = "StatusguruLabel"
        StatusguruLabel.Size = New System.Drawing.Size(105, 13)
        StatusguruLabel.TabIndex = 297
        StatusguruLabel.Text = "Status Kepegawaian"
        '
        'Inpassing_statusLabel
        '
        Inpassing_statusLabel.AutoSize = True
        Inpassing_statusLabel.Location = New System.Drawing.Point(83, 79)
        Inpassing_statusLabel.Name = "Inpassing_statusLabel"
        Inpassing_statusLabel.Size = New System.Drawing.Size(85, 13)
        Inpassing_statusLabel.TabIndex = 299
        Inpassing_statusLabel.Text = "Inpassing Status"
        '
        'Inspassing_tmtLabel
        '
        Inspassing_tmtLabel.AutoSize = True
        Inspassing_tmtLabel.Location = New System.Drawing.Point(83, 105)
        Inspassing_tmtLabel.Name = "Inspassing_tmtLabel"
        Inspassing_tmtLabel.Size = New System.Drawing.Size(78, 13)
        Inspassing_tmtLabel.TabIndex = 301
        Inspassing_tmtLabel.Text = "Inpassing TMT"
        '
        'StatusgolonganLabel
        '
        StatusgolonganLabel.AutoSize = True
        StatusgolonganLabel.Location = New System.Drawing.Point(83, 131)
        StatusgolonganLabel.Name = "StatusgolonganLabel"
        StatusgolonganLabel.Size = New System.Drawing.Size(53, 13)
        StatusgolonganLabel.TabIndex = 303
        StatusgolonganLabel.Text = "Golongan"
        '
        'TgupdLabel
        '
        TgupdLabel.AutoSize = True
        TgupdLabel.Location = New System.Drawing.Point(83, 157)
        TgupdLabel.Name = "TgupdLabel"
        TgupdLabel.Size = New System.Drawing.Size(129, 13)
        TgupdLabel.TabIndex = 305
        TgupdLabel.Text = "TMT Awal Pengangkatan"
        '
        'StatustmtLabel
        '
        StatustmtLabel.AutoSize = True
        StatustmtLabel.Location = New System.Drawing.Point(83, 183)
        StatustmtLabel.Name = "StatustmtLabel"
        StatustmtLabel.Size = New System.Drawing.Size(130, 13)
        StatustmtLabel.TabIndex = 307
        StatustmtLabel.Text = "TMT Akhir Pengangkatan"
        '
        'StatusinstansiLabel
        '
        StatusinstansiLabel.AutoSize = True
        StatusinstansiLabel.Location = New System.Drawing.Point(83, 209)
        StatusinstansiLabel.Name = "StatusinstansiLabel"
        StatusinstansiLabel.Size = New System.Drawing.Size(43, 13)
        StatusinstansiLabel.TabIndex = 309
        StatusinstansiLabel.Text = "Instansi"
        '
        'Gaji_pokokLabel
        '
        Gaji_pokokLabel.AutoSize = True
        Gaji_pokokLabel.Location = New System.Drawing.Point(454, 49)
        Gaji_pokokLabel.Name = "Gaji_pokokLabel"
        Gaji_pokokLabel.Size = New System.Drawing.Size(59, 13)
        Gaji_pokokLabel.TabIndex = 311
        Gaji_pokokLabel.Text = "Gaji Pokok"
        '
        'StatustugaspersonalLabel
        '
        StatustugaspersonalLabel.AutoSize = True
        StatustugaspersonalLabel.Location = New System.Drawing.Point(454, 75)
        StatustugaspersonalLabel.Name = "StatustugaspersonalLabel"
        StatustugaspersonalLabel.Size = New System.Drawing.Size(109, 13)
        StatustugaspersonalLabel.TabIndex = 313
        StatustugaspersonalLabel.Text = "Status Tempat Tugas"
        '
        'TugasutamaLabel
        '
        TugasutamaLabel.AutoSize = True
        TugasutamaLabel.Location = New System.Drawing.Point(272, 105)
        TugasutamaLabel.Name = "TugasutamaLabel"
        TugasutamaLabel.Size = New System.Drawing.Size(70, 13)
        TugasutamaLabel.TabIndex = 307
        TugasutamaLabel.Text = "Mapel Utama"
        '
        'PendidikmapelutamaLabel
        '
        PendidikmapelutamaLabel.AutoSize = True
        PendidikmapelutamaLabel.Location = New System.Drawing.Point(272, 131)
        PendidikmapelutamaLabel.Name = "PendidikmapelutamaLabel"
        PendidikmapelutamaLabel.Size = New System.Drawing.Size(100, 13)
        PendidikmapelutamaLabel.TabIndex = 309
        PendidikmapelutamaLabel.Text = "Total Jam Mengajar"
        '
        'PendidikjammapelutamaLabel
        '
        PendidikjammapelutamaLabel.AutoSize = True
        PendidikjammapelutamaLabel.Location = New System.Drawing.Point(272, 157)
        PendidikjammapelutamaLabel.Name = "PendidikjammapelutamaLabel"
        PendidikjammapelutamaLabel.Size = New System.Drawing.Size(105, 13)
        PendidikjammapelutamaLabel.TabIndex = 311
        PendidikjammapelutamaLabel.Text = "Tugas Kependidikan"
        '
        'TugaskependidikanLabel
        '
        TugaskependidikanLabel.AutoSize = True
        TugaskependidikanLabel.Location = New System.Drawing.Point(272, 53)
        TugaskependidikanLabel.Name = "TugaskependidikanLabel"
        TugaskependidikanLabel.Size = New System.Drawing.Size(146, 13)
        TugaskependidikanLabel.TabIndex = 321
        TugaskependidikanLabel.Text = "Tugas Tambahan (Satminkal)"
        '
        'Satminkal_jenisLabel
        '
        Satminkal_jenisLabel.AutoSize = True
        Satminkal_jenisLabel.Location = New System.Drawing.Point(272, 79)
        Satminkal_jenisLabel.Name = "Satminkal_jenisLabel"
        Satminkal_jenisLabel.Size = New System.Drawing.Size(78, 13)
        Satminkal_jenisLabel.TabIndex = 323
        Satminkal_jenisLabel.Text = "satminkal jenis:"
        '
        'Satminkal_jamLabel
        '
        Satminkal_jamLabel.AutoSize = True
        Satminkal_jamLabel.Location = New System.Drawing.Point(272, 105)
        Satminkal_jamLabel.Name = "Satminkal_jamLabel"
        Satminkal_jamLabel.Size = New System.Drawing.Size(81, 13)
        Satminkal_jamLabel.TabIndex = 325
        Satminkal_jamLabel.Text = "Jam (Satminkal)"
        '
        'Satminkal_lain_jenisLabel
        '
        Satminkal_lain_jenisLabel.AutoSize = True
        Satminkal_lain_jenisLabel.Location = New System.Drawing.Point(272, 131)
        Satminkal_lain_jenisLabel.Name = "Satminkal_lain_jenisLabel"
        Satminkal_lain_jenisLabel.Size = New System.Drawing.Size(97, 13)
        Satminkal_lain_jenisLabel.TabIndex = 327
        Satminkal_lain_jenisLabel.Text = "satminkal lain jenis:"
        '
        'Satminkal_lain_nsmLabel
        '
        Satminkal_lain_nsmLabel.AutoSize = True
        Satminkal_lain_nsmLabel.Location = New System.Drawing.Point(272, 157)
        Satminkal_lain_nsmLabel.Name = "Satminkal_lain_nsmLabel"
        Satminkal_lain_nsmLabel.Size = New System.Drawing.Size(95, 13)
        Satminkal_lain_nsmLabel.TabIndex = 329
        Satminkal_lain_nsmLabel.Text = "satminkal lain nsm:"
        '
        'Satminkal_lain_mapelLabel
        '
        Satminkal_lain_mapelLabel.AutoSize = True
        Satminkal_lain_mapelLabel.Location = New System.Drawing.Point(272, 183)
        Satminkal_lain_mapelLabel.Name = "Satminkal_lain_mapelLabel"
        Satminkal_lain_mapelLabel.Size = New System.Drawing.Size(104, 13)
        Satminkal_lain_mapelLabel.TabIndex = 331
        Satminkal_lain_mapelLabel.Text = "satminkal lain mapel:"
        '
        'Satminkal_lain_jamLabel
        '
        Satminkal_lain_jamLabel.AutoSize = True
        Satminkal_lain_jamLabel.Location = New System.Drawing.Point(272, 209)
        Satminkal_lain_jamLabel.Name = "Satminkal_lain_jamLabel"
        Satminkal_lain_jamLabel.Size = New System.Drawing.Size(92, 13)
        Satminkal_lain_jamLabel.TabIndex = 333
        Satminkal_lain_jamLabel.Text = "satminkal lain jam:"
        '
        'SertifikasipesertaLabel
        '
        SertifikasipesertaLabel.AutoSize = True
        SertifikasipesertaLabel.Location = New System.Drawing.Point(272, 66)
        SertifikasipesertaLabel.Name = "SertifikasipesertaLabel"
        SertifikasipesertaLabel.Size = New System.Drawing.Size(94, 13)
        SertifikasipesertaLabel.TabIndex = 333
        SertifikasipesertaLabel.Text = "Sertifikasi Peserta:"
        '
        'SertifikasistatusLabel
        '
        SertifikasistatusLabel.AutoSize = True
        SertifikasistatusLabel.Location = New System.Drawing.Point(272, 92)
        SertifikasistatusLabel.Name = "SertifikasistatusLabel"
        SertifikasistatusLabel.Size = New System.Drawing.Size(88, 13)
        SertifikasistatusLabel.TabIndex = 335
        SertifikasistatusLabel.Text = "Sertifikasi Status:"
        '
        'SertifikasilulustahunLabel
        '
        SertifikasilulustahunLabel.AutoSize = True
        SertifikasilulustahunLabel.Location = New System.Drawing.Point(272, 118)
        SertifikasilulustahunLabel.Name = "SertifikasilulustahunLabel"
        SertifikasilulustahunLabel.Size = New System.Drawing.Size(89, 13)
        SertifikasilulustahunLabel.TabIndex = 337
        SertifikasilulustahunLabel.Text = "Tahun Sertifikasi:"
        '
        'SertifikasimapelLabel
        '
        SertifikasimapelLabel.AutoSize = True
        SertifikasimapelLabel.Location = New System.Drawing.Point(272, 144)
        SertifikasimapelLabel.Name = "SertifikasimapelLabel"
        SertifikasimapelLabel.Size = New System.Drawing.Size(87, 13)
        SertifikasimapelLabel.TabIndex = 339
        SertifikasimapelLabel.Text = "Sertifikasi Mapel:"
        '
        'SertifikasinrgLabel
        '
        SertifikasinrgLabel.AutoSize = True
        SertifikasinrgLabel.Location = New System.Drawing.Point(272, 170)
        SertifikasinrgLabel.Name = "SertifikasinrgLabel"
        SertifikasinrgLabel.Size = New System.Drawing.Size(82, 13)
        SertifikasinrgLabel.TabIndex = 341
        SertifikasinrgLabel.Text = "Sertifikasi NRG:"
        '
        'Sertifikasinrg_tahunLabel
        '
        Sertifikasinrg_tahunLabel.AutoSize = True
        Sertifikasinrg_tahunLabel.Location = New System.Drawing.Point(272, 196)
        Sertifikasinrg_tahunLabel.Name = "Sertifikasinrg_tahunLabel"
        Sertifikasinrg_tahunLabel.Size = New System.Drawing.Size(116, 13)
        Sertifikasinrg_tahunLabel.TabIndex = 343
        Sertifikasinrg_tahunLabel.Text = "Tahun Sertifikasi NRG:"
        '
        'Tpg_statusLabel
        '
        Tpg_statusLabel.AutoSize = True
        Tpg_statusLabel.Location = New System.Drawing.Point(272, 66)
        Tpg_statusLabel.Name = "Tpg_statusLabel"
        Tpg_statusLabel.Size = New System.Drawing.Size(64, 13)
        Tpg_statusLabel.TabIndex = 345
        Tpg_statusLabel.Text = "Status TFG:"
        '
        'Tpg_mulaiLabel
        '
        Tpg_mulaiLabel.AutoSize = True
        Tpg_mulaiLabel.Location = New System.Drawing.Point(272, 92)
        Tpg_mulaiLabel.Name = "Tpg_mulaiLabel"
        Tpg_mulaiLabel.Size = New System.Drawing.Size(59, 13)
        Tpg_mulaiLabel.TabIndex = 347
        Tpg_mulaiLabel.Text = "TFG Mulai:"
        '
        'Tpg_nilaiLabel
        '
        Tpg_nilaiLabel.AutoSize = True
        Tpg_nilaiLabel.Location = New System.Drawing.Point(272, 118)
        Tpg_nilaiLabel.Name = "Tpg_nilaiLabel"
        Tpg_nilaiLabel.Size = New System.Drawing.Size(53, 13)
        Tpg_nilaiLabel.TabIndex = 349
        Tpg_nilaiLabel.Text = "TPG nilai:"
        '
        'Tfg_statusLabel
        '
        Tfg_statusLabel.AutoSize = True
        Tfg_statusLabel.Location = New System.Drawing.Point(272, 144)
        Tfg_statusLabel.Name = "Tfg_statusLabel"
        Tfg_statusLabel.Size = New System.Drawing.Size(62, 13)
        Tfg_statusLabel.TabIndex = 351
        Tfg_statusLabel.Text = "TFG status:"
        '
        'Tfg_mulaiLabel
        '
        Tfg_mulaiLabel.AutoSize = True
        Tfg_mulaiLabel.Location = New System.Drawing.Point(272, 170)
        Tfg_mulaiLabel.Name = "Tfg_mulaiLabel"
        Tfg_mulaiLabel.Size = New System.Drawing.Size(58, 13)
        Tfg_mulaiLabel.TabIndex = 353
        Tfg_mulaiLabel.Text = "TFG mulai:"
        '
        'Tfg_nilaiLabel
        '
        Tfg_nilaiLabel.AutoSize = True
        Tfg_nilaiLabel.Location = New System.Drawing.Point(272, 196)
        Tfg_nilaiLabel.Name = "Tfg_nilaiLabel"
        Tfg_nilaiLabel.Size = New System.Drawing.Size(52, 13)
        Tfg_nilaiLabel.TabIndex = 355
        Tfg_nilaiLabel.Text = "TFG nilai:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(13, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(876, 48)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(245, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Update Data Guru MA"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(13, 69)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(880, 303)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ComboBox4)
        Me.TabPage1.Controls.Add(Me.ComboBox3)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(872, 277)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Identitas MA"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(381, 216)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(249, 21)
        Me.ComboBox4.TabIndex = 276
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(381, 186)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(249, 21)
        Me.ComboBox3.TabIndex = 275
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(381, 156)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(249, 21)
        Me.ComboBox2.TabIndex = 274
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(242, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 273
        Me.Label7.Text = "Kecamatan"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(242, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 272
        Me.Label6.Text = "Kab/Kota"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(242, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 271
        Me.Label5.Text = "Provinsi"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(381, 127)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(249, 20)
        Me.TextBox3.TabIndex = 270
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(242, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 269
        Me.Label4.Text = "Alamat"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"MAN", "MAS"})
        Me.ComboBox1.Location = New System.Drawing.Point(381, 97)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 268
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(242, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 267
        Me.Label3.Text = "Status Lembaga"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(381, 68)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(192, 20)
        Me.TextBox2.TabIndex = 266
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(242, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 265
        Me.Label2.Text = "Nama Madrasah Aliyah"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(381, 39)
        Me.TextBox1.MaxLength = 12
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(192, 20)
        Me.TextBox1.TabIndex = 264
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(242, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 263
        Me.Label8.Text = "NSM"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(PendidikanLabel)
        Me.TabPage2.Controls.Add(Me.PendidikanTextBox)
        Me.TabPage2.Controls.Add(Pendidikan_jurLabel)
        Me.TabPage2.Controls.Add(Me.Pendidikan_jurTextBox)
        Me.TabPage2.Controls.Add(Me.TextBox10)
        Me.TabPage2.Controls.Add(Me.ComboBox5)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TextBox9)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.TextBox7)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(872, 277)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Identitas Personal"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PendidikanTextBox
        '
        Me.PendidikanTextBox.Location = New System.Drawing.Point(642, 29)
        Me.PendidikanTextBox.MaxLength = 1
        Me.PendidikanTextBox.Name = "PendidikanTextBox"
        Me.PendidikanTextBox.Size = New System.Drawing.Size(53, 20)
        Me.PendidikanTextBox.TabIndex = 300
        '
        'Pendidikan_jurTextBox
        '
        Me.Pendidikan_jurTextBox.Location = New System.Drawing.Point(642, 55)
        Me.Pendidikan_jurTextBox.MaxLength = 2
        Me.Pendidikan_jurTextBox.Name = "Pendidikan_jurTextBox"
        Me.Pendidikan_jurTextBox.Size = New System.Drawing.Size(53, 20)
        Me.Pendidikan_jurTextBox.TabIndex = 302
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(240, 233)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(192, 20)
        Me.TextBox10.TabIndex = 298
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"L", "P"})
        Me.ComboBox5.Location = New System.Drawing.Point(240, 203)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox5.TabIndex = 297
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(101, 237)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 296
        Me.Label15.Text = "Nama Ibu"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(101, 207)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 295
        Me.Label14.Text = "Jenis Kelamin"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(240, 174)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(192, 20)
        Me.TextBox9.TabIndex = 294
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(240, 145)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(192, 20)
        Me.TextBox8.TabIndex = 293
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(101, 178)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 292
        Me.Label13.Text = "Tgl. Lahir"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(101, 149)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 13)
        Me.Label12.TabIndex = 291
        Me.Label12.Text = "Tempat Lahir"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(240, 116)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(192, 20)
        Me.TextBox7.TabIndex = 290
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(240, 87)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(192, 20)
        Me.TextBox6.TabIndex = 289
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(101, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 288
        Me.Label11.Text = "NIK/No. KTP"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(101, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 13)
        Me.Label10.TabIndex = 287
        Me.Label10.Text = "Nama Lengkap"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(240, 58)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(192, 20)
        Me.TextBox5.TabIndex = 286
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(240, 29)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(192, 20)
        Me.TextBox4.TabIndex = 285
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(101, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 13)
        Me.Label9.TabIndex = 284
        Me.Label9.Text = "NUPTK/PEG ID"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(101, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 283
        Me.Label16.Text = "NIP"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Gaji_pokokLabel)
        Me.TabPage3.Controls.Add(Me.Gaji_pokokTextBox)
        Me.TabPage3.Controls.Add(StatustugaspersonalLabel)
        Me.TabPage3.Controls.Add(Me.StatustugaspersonalTextBox)
        Me.TabPage3.Controls.Add(StatusguruLabel)
        Me.TabPage3.Controls.Add(Me.StatusguruTextBox)
        Me.TabPage3.Controls.Add(Inpassing_statusLabel)
        Me.TabPage3.Controls.Add(Me.Inpassing_statusTextBox)
        Me.TabPage3.Controls.Add(Inspassing_tmtLabel)
        Me.TabPage3.Controls.Add(Me.Inspassing_tmtTextBox)
        Me.TabPage3.Controls.Add(StatusgolonganLabel)
        Me.TabPage3.Controls.Add(Me.StatusgolonganTextBox)
        Me.TabPage3.Controls.Add(TgupdLabel)
        Me.TabPage3.Controls.Add(Me.TgupdTextBox)
        Me.TabPage3.Controls.Add(StatustmtLabel)
        Me.TabPage3.Controls.Add(Me.StatustmtTextBox)
        Me.TabPage3.Controls.Add(StatusinstansiLabel)
        Me.TabPage3.Controls.Add(Me.StatusinstansiTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(872, 277)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Status Kepegawaian"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Gaji_pokokTextBox
        '
        Me.Gaji_pokokTextBox.Location = New System.Drawing.Point(583, 46)
        Me.Gaji_pokokTextBox.Name = "Gaji_pokokTextBox"
        Me.Gaji_pokokTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Gaji_pokokTextBox.TabIndex = 312
        '
        'StatustugaspersonalTextBox
        '
        Me.StatustugaspersonalTextBox.Location = New System.Drawing.Point(583, 72)
        Me.StatustugaspersonalTextBox.Name = "StatustugaspersonalTextBox"
        Me.StatustugaspersonalTextBox.Size = New System.Drawing.Size(200, 20)
        Me.StatustugaspersonalTextBox.TabIndex = 314
        '
        'StatusguruTextBox
        '
        Me.StatusguruTextBox.Location = New System.Drawing.Point(220, 50)
        Me.StatusguruTextBox.MaxLength = 1
        Me.StatusguruTextBox.Name = "StatusguruTextBox"
        Me.StatusguruTextBox.Size = New System.Drawing.Size(73, 20)
        Me.StatusguruTextBox.TabIndex = 298
        '
        'Inpassing_statusTextBox
        '
        Me.Inpassing_statusTextBox.Location = New System.Drawing.Point(220, 76)
        Me.Inpassing_statusTextBox.MaxLength = 1
        Me.Inpassing_statusTextBox.Name = "Inpassing_statusTextBox"
        Me.Inpassing_statusTextBox.Size = New System.Drawing.Size(73, 20)
        Me.Inpassing_statusTextBox.TabIndex = 300
        '
        'Inspassing_tmtTextBox
        '
        Me.Inspassing_tmtTextBox.Location = New System.Drawing.Point(220, 102)
        Me.Inspassing_tmtTextBox.Name = "Inspassing_tmtTextBox"
        Me.Inspassing_tmtTextBox.Size = New System.Drawing.Size(192, 20)
        Me.Inspassing_tmtTextBox.TabIndex = 302
        '
        'StatusgolonganTextBox
        '
        Me.StatusgolonganTextBox.Location = New System.Drawing.Point(220, 128)
        Me.StatusgolonganTextBox.MaxLength = 2
        Me.StatusgolonganTextBox.Name = "StatusgolonganTextBox"
        Me.StatusgolonganTextBox.Size = New System.Drawing.Size(73, 20)
        Me.StatusgolonganTextBox.TabIndex = 304
        '
        'TgupdTextBox
        '
        Me.TgupdTextBox.Location = New System.Drawing.Point(220, 154)
        Me.TgupdTextBox.Name = "TgupdTextBox"
        Me.TgupdTextBox.Size = New System.Drawing.Size(192, 20)
        Me.TgupdTextBox.TabIndex = 306
        '
        'StatustmtTextBox
        '
        Me.StatustmtTextBox.Location = New System.Drawing.Point(220, 180)
        Me.StatustmtTextBox.Name = "StatustmtTextBox"
        Me.StatustmtTextBox.Size = New System.Drawing.Size(192, 20)
        Me.StatustmtTextBox.TabIndex = 308
        '
        'StatusinstansiTextBox
        '
        Me.StatusinstansiTextBox.Location = New System.Drawing.Point(220, 206)
        Me.StatusinstansiTextBox.MaxLength = 1
        Me.StatusinstansiTextBox.Name = "StatusinstansiTextBox"
        Me.StatusinstansiTextBox.Size = New System.Drawing.Size(73, 20)
        Me.StatusinstansiTextBox.TabIndex = 310
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(TugasutamaLabel)
        Me.TabPage4.Controls.Add(Me.TugasutamaTextBox)
        Me.TabPage4.Controls.Add(PendidikmapelutamaLabel)
        Me.TabPage4.Controls.Add(Me.PendidikmapelutamaTextBox)
        Me.TabPage4.Controls.Add(PendidikjammapelutamaLabel)
        Me.TabPage4.Controls.Add(Me.PendidikjammapelutamaTextBox)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(872, 277)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Tugas Utama"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TugasutamaTextBox
        '
        Me.TugasutamaTextBox.Location = New System.Drawing.Point(401, 102)
        Me.TugasutamaTextBox.Name = "TugasutamaTextBox"
        Me.TugasutamaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TugasutamaTextBox.TabIndex = 308
        '
        'PendidikmapelutamaTextBox
        '
        Me.PendidikmapelutamaTextBox.Location = New System.Drawing.Point(401, 128)
        Me.PendidikmapelutamaTextBox.Name = "PendidikmapelutamaTextBox"
        Me.PendidikmapelutamaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PendidikmapelutamaTextBox.TabIndex = 310
        '
        'PendidikjammapelutamaTextBox
        '
        Me.PendidikjammapelutamaTextBox.Location = New System.Drawing.Point(401, 154)
        Me.PendidikjammapelutamaTextBox.Name = "PendidikjammapelutamaTextBox"
        Me.PendidikjammapelutamaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PendidikjammapelutamaTextBox.TabIndex = 312
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(TugaskependidikanLabel)
        Me.TabPage5.Controls.Add(Me.TugaskependidikanTextBox)
        Me.TabPage5.Controls.Add(Satminkal_jenisLabel)
        Me.TabPage5.Controls.Add(Me.Satminkal_jenisTextBox)
        Me.TabPage5.Controls.Add(Satminkal_jamLabel)
        Me.TabPage5.Controls.Add(Me.Satminkal_jamTextBox)
        Me.TabPage5.Controls.Add(Satminkal_lain_jenisLabel)
        Me.TabPage5.Controls.Add(Me.Satminkal_lain_jenisTextBox)
        Me.TabPage5.Controls.Add(Satminkal_lain_nsmLabel)
        Me.TabPage5.Controls.Add(Me.Satminkal_lain_nsmTextBox)
        Me.TabPage5.Controls.Add(Satminkal_lain_mapelLabel)
        Me.TabPage5.Controls.Add(Me.Satminkal_lain_mapelTextBox)
        Me.TabPage5.Controls.Add(Satminkal_lain_jamLabel)
        Me.TabPage5.Controls.Add(Me.Satminkal_lain_jamTextBox)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(872, 277)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Tugas Tambahan"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TugaskependidikanTextBox
        '
        Me.TugaskependidikanTextBox.Location = New System.Drawing.Point(441, 50)
        Me.TugaskependidikanTextBox.Name = "TugaskependidikanTextBox"
        Me.TugaskependidikanTextBox.Size = New System.Drawing.Size(160, 20)
        Me.TugaskependidikanTextBox.TabIndex = 322
        '
        'Satminkal_jenisTextBox
        '
        Me.Satminkal_jenisTextBox.Location = New System.Drawing.Point(441, 76)
        Me.Satminkal_jenisTextBox.Name = "Satminkal_jenisTextBox"
        Me.Satminkal_jenisTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Satminkal_jenisTextBox.TabIndex = 324
        '
        'Satminkal_jamTextBox
        '
        Me.Satminkal_jamTextBox.Location = New System.Drawing.Point(441, 102)
        Me.Satminkal_jamTextBox.Name = "Satminkal_jamTextBox"
        Me.Satminkal_jamTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Satminkal_jamTextBox.TabIndex = 326
        '
        'Satminkal_lain_jenisTextBox
        '
        Me.Satminkal_lain_jenisTextBox.Location = New System.Drawing.Point(441, 128)
        Me.Satminkal_lain_jenisTextBox.Name = "Satminkal_lain_jenisTextBox"
        Me.Satminkal_lain_jenisTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Satminkal_lain_jenisTextBox.TabIndex = 328
        '
        'Satminkal_lain_nsmTextBox
        '
        Me.Satminkal_lain_nsmTextBox.Location = New System.Drawing.Point(441, 154)
        Me.Satminkal_lain_nsmTextBox.Name = "Satminkal_lain_nsmTextBox"
        Me.Satminkal_lain_nsmTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Satminkal_lain_nsmTextBox.TabIndex = 330
        '
        'Satminkal_lain_mapelTextBox
        '
        Me.Satminkal_lain_mapelTextBox.Location = New System.Drawing.Point(441, 180)
        Me.Satminkal_lain_mapelTextBox.Name = "Satminkal_lain_mapelTextBox"
        Me.Satminkal_lain_mapelTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Satminkal_lain_mapelTextBox.TabIndex = 332
        '
        'Satminkal_lain_jamTextBox
        '
        Me.Satminkal_lain_jamTextBox.Location = New System.Drawing.Point(441, 206)
        Me.Satminkal_lain_jamTextBox.Name = "Satminkal_lain_jamTextBox"
        Me.Satminkal_lain_jamTextBox.Size = New System.Drawing.Size(160, 20)
        Me.Satminkal_lain_jamTextBox.TabIndex = 334
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(SertifikasipesertaLabel)
        Me.TabPage6.Controls.Add(Me.SertifikasipesertaTextBox)
        Me.TabPage6.Controls.Add(SertifikasistatusLabel)
        Me.TabPage6.Controls.Add(Me.SertifikasistatusTextBox)
        Me.TabPage6.Controls.Add(SertifikasilulustahunLabel)
        Me.TabPage6.Controls.Add(Me.SertifikasilulustahunTextBox)
        Me.TabPage6.Controls.Add(SertifikasimapelLabel)
        Me.TabPage6.Controls.Add(Me.SertifikasimapelTextBox)
        Me.TabPage6.Controls.Add(SertifikasinrgLabel)
        Me.TabPage6.Controls.Add(Me.SertifikasinrgTextBox)
        Me.TabPage6.Controls.Add(Sertifikasinrg_tahunLabel)
        Me.TabPage6.Controls.Add(Me.Sertifikasinrg_tahunTextBox)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(872, 277)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Info Sertifikasi Guru"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'SertifikasipesertaTextBox
        '
        Me.SertifikasipesertaTextBox.Location = New System.Drawing.Point(401, 63)
        Me.SertifikasipesertaTextBox.Name = "SertifikasipesertaTextBox"
        Me.SertifikasipesertaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SertifikasipesertaTextBox.TabIndex = 334
        '
        'SertifikasistatusTextBox
        '
        Me.SertifikasistatusTextBox.Location = New System.Drawing.Point(401, 89)
        Me.SertifikasistatusTextBox.Name = "SertifikasistatusTextBox"
        Me.SertifikasistatusTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SertifikasistatusTextBox.TabIndex = 336
        '
        'SertifikasilulustahunTextBox
        '
        Me.SertifikasilulustahunTextBox.Location = New System.Drawing.Point(401, 115)
        Me.SertifikasilulustahunTextBox.Name = "SertifikasilulustahunTextBox"
        Me.SertifikasilulustahunTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SertifikasilulustahunTextBox.TabIndex = 338
        '
        'SertifikasimapelTextBox
        '
        Me.SertifikasimapelTextBox.Location = New System.Drawing.Point(401, 141)
        Me.SertifikasimapelTextBox.Name = "SertifikasimapelTextBox"
        Me.SertifikasimapelTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SertifikasimapelTextBox.TabIndex = 340
        '
        'SertifikasinrgTextBox
        '
        Me.SertifikasinrgTextBox.Location = New System.Drawing.Point(401, 167)
        Me.SertifikasinrgTextBox.Name = "SertifikasinrgTextBox"
        Me.SertifikasinrgTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SertifikasinrgTextBox.TabIndex = 342
        '
        'Sertifikasinrg_tahunTextBox
        '
        Me.Sertifikasinrg_tahunTextBox.Location = New System.Drawing.Point(401, 193)
        Me.Sertifikasinrg_tahunTextBox.Name = "Sertifikasinrg_tahunTextBox"
        Me.Sertifikasinrg_tahunTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Sertifikasinrg_tahunTextBox.TabIndex = 344
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Tpg_statusLabel)
        Me.TabPage7.Controls.Add(Me.Tpg_statusTextBox)
        Me.TabPage7.Controls.Add(Tpg_mulaiLabel)
        Me.TabPage7.Controls.Add(Me.Tpg_mulaiTextBox)
        Me.TabPage7.Controls.Add(Tpg_nilaiLabel)
        Me.TabPage7.Controls.Add(Me.Tpg_nilaiTextBox)
        Me.TabPage7.Controls.Add(Tfg_statusLabel)
        Me.TabPage7.Controls.Add(Me.Tfg_statusTextBox)
        Me.TabPage7.Controls.Add(Tfg_mulaiLabel)
        Me.TabPage7.Controls.Add(Me.Tfg_mulaiTextBox)
        Me.TabPage7.Controls.Add(Tfg_nilaiLabel)
        Me.TabPage7.Controls.Add(Me.Tfg_nilaiTextBox)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(872, 277)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Info Tunjangan Profesi"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Tpg_statusTextBox
        '
        Me.Tpg_statusTextBox.Location = New System.Drawing.Point(401, 63)
        Me.Tpg_statusTextBox.Name = "Tpg_statusTextBox"
        Me.Tpg_statusTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Tpg_statusTextBox.TabIndex = 346
        '
        'Tpg_mulaiTextBox
        '
        Me.Tpg_mulaiTextBox.Location = New System.Drawing.Point(401, 89)
        Me.Tpg_mulaiTextBox.Name = "Tpg_mulaiTextBox"
        Me.Tpg_mulaiTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Tpg_mulaiTextBox.TabIndex = 348
        '
        'Tpg_nilaiTextBox
        '
        Me.Tpg_nilaiTextBox.Location = New System.Drawing.Point(401, 115)
        Me.Tpg_nilaiTextBox.Name = "Tpg_nilaiTextBox"
        Me.Tpg_nilaiTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Tpg_nilaiTextBox.TabIndex = 350
        '
        'Tfg_statusTextBox
        '
        Me.Tfg_statusTextBox.Location = New System.Drawing.Point(401, 141)
        Me.Tfg_statusTextBox.Name = "Tfg_statusTextBox"
        Me.Tfg_statusTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Tfg_statusTextBox.TabIndex = 352
        '
        'Tfg_mulaiTextBox
        '
        Me.Tfg_mulaiTextBox.Location = New System.Drawing.Point(401, 167)
        Me.Tfg_mulaiTextBox.Name = "Tfg_mulaiTextBox"
        Me.Tfg_mulaiTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Tfg_mulaiTextBox.TabIndex = 354
        '
        'Tfg_nilaiTextBox
        '
        Me.Tfg_nilaiTextBox.Location = New System.Drawing.Point(401, 193)
        Me.Tfg_nilaiTextBox.Name = "Tfg_nilaiTextBox"
        Me.Tfg_nilaiTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Tfg_nilaiTextBox.TabIndex = 356
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(16, 377)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(873, 45)
        Me.Panel2.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(439, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 348
        Me.Button2.Text = "Tutup"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(358, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 347
        Me.Button1.Text = "Simpan"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmDataPTK_Update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(905, 434)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmDataPTK_Update"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Data Guru MA"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents PendidikanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pendidikan_jurTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Gaji_pokokTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatustugaspersonalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusguruTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Inpassing_statusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Inspassing_tmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusgolonganTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TgupdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatustmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusinstansiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TugasutamaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PendidikmapelutamaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PendidikjammapelutamaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TugaskependidikanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Satminkal_jenisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Satminkal_jamTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Satminkal_lain_jenisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Satminkal_lain_nsmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Satminkal_lain_mapelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Satminkal_lain_jamTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SertifikasipesertaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SertifikasistatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SertifikasilulustahunTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SertifikasimapelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SertifikasinrgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sertifikasinrg_tahunTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tpg_statusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tpg_mulaiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tpg_nilaiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tfg_statusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tfg_mulaiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tfg_nilaiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
