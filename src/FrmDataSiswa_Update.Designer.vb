<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDataSiswa_Update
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
        Me.components = New System.ComponentModel.Container()
        Dim NssLabel As System.Windows.Forms.Label
        Dim Lembaga_namaLabel As System.Windows.Forms.Label
        Dim Lembaga_statusLabel As System.Windows.Forms.Label
        Dim Lembaga_alamatLabel As System.Windows.Forms.Label
        Dim Lembaga_provLabel As System.Windows.Forms.Label
        Dim Lembaga_kabLabel As System.Windows.Forms.Label
        Dim Lembaga_kecLabel As System.Windows.Forms.Label
        Dim Nis_lokalLabel As System.Windows.Forms.Label
        Dim Nis_nasionalLabel As System.Windows.Forms.Label
        Dim Nama_lengkapLabel As System.Windows.Forms.Label
        Dim Lahir_tempatLabel As System.Windows.Forms.Label
        Dim Lahir_tanggalLabel As System.Windows.Forms.Label
        Dim Jenis_kelaminLabel As System.Windows.Forms.Label
        Dim Status_aktif_tingkatLabel As System.Windows.Forms.Label
        Dim Status_aktif_jurusanLabel As System.Windows.Forms.Label
        Dim Status_aktifLabel As System.Windows.Forms.Label
        Dim Sekolah_asalLabel As System.Windows.Forms.Label
        Dim AlamatLabel As System.Windows.Forms.Label
        Dim PropinsiLabel As System.Windows.Forms.Label
        Dim KabupatenLabel As System.Windows.Forms.Label
        Dim KecamatanLabel As System.Windows.Forms.Label
        Dim Tuna_runguLabel As System.Windows.Forms.Label
        Dim Tuna_netraLabel As System.Windows.Forms.Label
        Dim Tuna_daksaLabel As System.Windows.Forms.Label
        Dim Tuna_grahitaLabel As System.Windows.Forms.Label
        Dim Tuna_larasLabel As System.Windows.Forms.Label
        Dim Lamban_belajarLabel As System.Windows.Forms.Label
        Dim Sulit_belajarLabel As System.Windows.Forms.Label
        Dim Gangguan_komunikasiLabel As System.Windows.Forms.Label
        Dim Bakat_luar_biasaLabel As System.Windows.Forms.Label
        Dim No_kkLabel As System.Windows.Forms.Label
        Dim Ayah_namaLabel As System.Windows.Forms.Label
        Dim Ayah_pendidikanLabel As System.Windows.Forms.Label
        Dim Ayah_pekerjaanLabel As System.Windows.Forms.Label
        Dim Ibu_namaLabel As System.Windows.Forms.Label
        Dim Ibu_pendidikanLabel As System.Windows.Forms.Label
        Dim Ibu_pekerjaanLabel As System.Windows.Forms.Label
        Dim Penghasilan_ortuLabel As System.Windows.Forms.Label
        Dim BsmLabel As System.Windows.Forms.Label
        Dim Bsm_alasanLabel As System.Windows.Forms.Label
        Dim No_kpsLabel As System.Windows.Forms.Label
        Dim Bsm_noLabel As System.Windows.Forms.Label
        Dim No_kphLabel As System.Windows.Forms.Label
        Dim Bsm_periodeLabel As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NssTextBox = New System.Windows.Forms.TextBox()
        Me.Lembaga_namaTextBox = New System.Windows.Forms.TextBox()
        Me.Lembaga_statusTextBox = New System.Windows.Forms.TextBox()
        Me.Lembaga_alamatTextBox = New System.Windows.Forms.TextBox()
        Me.Lembaga_provTextBox = New System.Windows.Forms.TextBox()
        Me.Lembaga_kabTextBox = New System.Windows.Forms.TextBox()
        Me.Lembaga_kecTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Nis_lokalTextBox = New System.Windows.Forms.TextBox()
        Me.Nis_nasionalTextBox = New System.Windows.Forms.TextBox()
        Me.Nama_lengkapTextBox = New System.Windows.Forms.TextBox()
        Me.Lahir_tempatTextBox = New System.Windows.Forms.TextBox()
        Me.Lahir_tanggalTextBox = New System.Windows.Forms.TextBox()
        Me.Jenis_kelaminTextBox = New System.Windows.Forms.TextBox()
        Me.Status_aktif_tingkatTextBox = New System.Windows.Forms.TextBox()
        Me.Status_aktif_jurusanTextBox = New System.Windows.Forms.TextBox()
        Me.Status_aktifTextBox = New System.Windows.Forms.TextBox()
        Me.Sekolah_asalTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.AlamatTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Tuna_runguTextBox = New System.Windows.Forms.TextBox()
        Me.Tuna_netraTextBox = New System.Windows.Forms.TextBox()
        Me.Tuna_daksaTextBox = New System.Windows.Forms.TextBox()
        Me.Tuna_grahitaTextBox = New System.Windows.Forms.TextBox()
        Me.Tuna_larasTextBox = New System.Windows.Forms.TextBox()
        Me.Lamban_belajarTextBox = New System.Windows.Forms.TextBox()
        Me.Sulit_belajarTextBox = New System.Windows.Forms.TextBox()
        Me.Gangguan_komunikasiTextBox = New System.Windows.Forms.TextBox()
        Me.Bakat_luar_biasaTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.No_kkTextBox = New System.Windows.Forms.TextBox()
        Me.Ayah_namaTextBox = New System.Windows.Forms.TextBox()
        Me.Ayah_pendidikanTextBox = New System.Windows.Forms.TextBox()
        Me.Ayah_pekerjaanTextBox = New System.Windows.Forms.TextBox()
        Me.Ibu_namaTextBox = New System.Windows.Forms.TextBox()
        Me.Ibu_pendidikanTextBox = New System.Windows.Forms.TextBox()
        Me.Ibu_pekerjaanTextBox = New System.Windows.Forms.TextBox()
        Me.Penghasilan_ortuTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.BsmTextBox = New System.Windows.Forms.TextBox()
        Me.Bsm_alasanTextBox = New System.Windows.Forms.TextBox()
        Me.No_kpsTextBox = New System.Windows.Forms.TextBox()
        Me.Bsm_noTextBox = New System.Windows.Forms.TextBox()
        Me.No_kphTextBox = New System.Windows.Forms.TextBox()
        Me.Bsm_periodeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropinsiTextBox = New System.Windows.Forms.ComboBox()
        Me.KabupatenTextBox = New System.Windows.Forms.ComboBox()
        Me.KecamatanTextBox = New System.Windows.Forms.ComboBox()
        NssLabel = New System.Windows.Forms.Label()
        Lembaga_namaLabel = New System.Windows.Forms.Label()
        Lembaga_statusLabel = New System.Windows.Forms.Label()
        Lembaga_alamatLabel = New System.Windows.Forms.Label()
        Lembaga_provLabel = New System.Windows.Forms.Label()
        Lembaga_kabLabel = New System.Windows.Forms.Label()
        Lembaga_kecLabel = New System.Windows.Forms.Label()
        Nis_lokalLabel = New System.Windows.Forms.Label()
        Nis_nasionalLabel = New System.Windows.Forms.Label()
        Nama_lengkapLabel = New System.Windows.Forms.Label()
        Lahir_tempatLabel = New System.Windows.Forms.Label()
        Lahir_tanggalLabel = New System.Windows.Forms.Label()
        Jenis_kelaminLabel = New System.Windows.Forms.Label()
        Status_aktif_tingkatLabel = New System.Windows.Forms.Label()
        Status_aktif_jurusanLabel = New System.Windows.Forms.Label()
        Status_aktifLabel = New System.Windows.Forms.Label()
        Sekolah_asalLabel = New System.Windows.Forms.Label()
        AlamatLabel = New System.Windows.Forms.Label()
        PropinsiLabel = New System.Windows.Forms.Label()
        KabupatenLabel = New System.Windows.Forms.Label()
        KecamatanLabel = New System.Windows.Forms.Label()
        Tuna_runguLabel = New System.Windows.Forms.Label()
        Tuna_netraLabel = New System.Windows.Forms.Label()
        Tuna_daksaLabel = New System.Windows.Forms.Label()
        Tuna_grahitaLabel = New System.Windows.Forms.Label()
        Tuna_larasLabel = New System.Windows.Forms.Label()
        Lamban_belajarLabel = New System.Windows.Forms.Label()
        Sulit_belajarLabel = New System.Windows.Forms.Label()
        Gangguan_komunikasiLabel = New System.Windows.Forms.Label()
        Bakat_luar_biasaLabel = New System.Windows.Forms.Label()
        No_kkLabel = New System.Windows.Forms.Label()
        Ayah_namaLabel = New System.Windows.Forms.Label()
        Ayah_pendidikanLabel = New System.Windows.Forms.Label()
        Ayah_pekerjaanLabel = New System.Windows.Forms.Label()
        Ibu_namaLabel = New System.Windows.Forms.Label()
        Ibu_pendidikanLabel = New System.Windows.Forms.Label()
        Ibu_pekerjaanLabel = New System.Windows.Forms.Label()
        Penghasilan_ortuLabel = New System.Windows.Forms.Label()
        BsmLabel = New System.Windows.Forms.Label()
        Bsm_alasanLabel = New System.Windows.Forms.Label()
        No_kpsLabel = New System.Windows.Forms.Label()
        Bsm_noLabel = New System.Windows.Forms.Label()
        No_kphLabel = New System.Windows.Forms.Label()
        Bsm_periodeLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NssLabel
        '
        NssLabel.AutoSize = True
        NssLabel.Location = New System.Drawing.Point(197, 45)
        NssLabel.Name = "NssLabel"
        NssLabel.Size = New System.Drawing.Size(32, 13)
        NssLabel.TabIndex = 15
        NssLabel.Text = "NSS:"
        '
        'Lembaga_namaLabel
        '
        Lembaga_namaLabel.AutoSize = True
        Lembaga_namaLabel.Location = New System.Drawing.Point(197, 71)
        Lembaga_namaLabel.Name = "Lembaga_namaLabel"
        Lembaga_namaLabel.Size = New System.Drawing.Size(85, 13)
        Lembaga_namaLabel.TabIndex = 17
        Lembaga_namaLabel.Text = "Nama Lembaga:"
        '
        'Lembaga_statusLabel
        '
        Lembaga_statusLabel.AutoSize = True
        Lembaga_statusLabel.Location = New System.Drawing.Point(197, 97)
        Lembaga_statusLabel.Name = "Lembaga_statusLabel"
        Lembaga_statusLabel.Size = New System.Drawing.Size(40, 13)
        Lembaga_statusLabel.TabIndex = 19
        Lembaga_statusLabel.Text = "Status:"
        '
        'Lembaga_alamatLabel
        '
        Lembaga_alamatLabel.AutoSize = True
        Lembaga_alamatLabel.Location = New System.Drawing.Point(197, 123)
        Lembaga_alamatLabel.Name = "Lembaga_alamatLabel"
        Lembaga_alamatLabel.Size = New System.Drawing.Size(42, 13)
        Lembaga_alamatLabel.TabIndex = 21
        Lembaga_alamatLabel.Text = "Alamat:"
        '
        'Lembaga_provLabel
        '
        Lembaga_provLabel.AutoSize = True
        Lembaga_provLabel.Location = New System.Drawing.Point(197, 149)
        Lembaga_provLabel.Name = "Lembaga_provLabel"
        Lembaga_provLabel.Size = New System.Drawing.Size(47, 13)
        Lembaga_provLabel.TabIndex = 23
        Lembaga_provLabel.Text = "Provinsi:"
        '
        'Lembaga_kabLabel
        '
        Lembaga_kabLabel.AutoSize = True
        Lembaga_kabLabel.Location = New System.Drawing.Point(197, 175)
        Lembaga_kabLabel.Name = "Lembaga_kabLabel"
        Lembaga_kabLabel.Size = New System.Drawing.Size(62, 13)
        Lembaga_kabLabel.TabIndex = 25
        Lembaga_kabLabel.Text = "Kabupaten:"
        '
        'Lembaga_kecLabel
        '
        Lembaga_kecLabel.AutoSize = True
        Lembaga_kecLabel.Location = New System.Drawing.Point(197, 201)
        Lembaga_kecLabel.Name = "Lembaga_kecLabel"
        Lembaga_kecLabel.Size = New System.Drawing.Size(64, 13)
        Lembaga_kecLabel.TabIndex = 27
        Lembaga_kecLabel.Text = "Kecamatan:"
        '
        'Nis_lokalLabel
        '
        Nis_lokalLabel.AutoSize = True
        Nis_lokalLabel.Location = New System.Drawing.Point(138, 8)
        Nis_lokalLabel.Name = "Nis_lokalLabel"
        Nis_lokalLabel.Size = New System.Drawing.Size(57, 13)
        Nis_lokalLabel.TabIndex = 35
        Nis_lokalLabel.Text = "NIS Lokal:"
        '
        'Nis_nasionalLabel
        '
        Nis_nasionalLabel.AutoSize = True
        Nis_nasionalLabel.Location = New System.Drawing.Point(138, 34)
        Nis_nasionalLabel.Name = "Nis_nasionalLabel"
        Nis_nasionalLabel.Size = New System.Drawing.Size(72, 13)
        Nis_nasionalLabel.TabIndex = 37
        Nis_nasionalLabel.Text = "NIS Nasional:"
        '
        'Nama_lengkapLabel
        '
        Nama_lengkapLabel.AutoSize = True
        Nama_lengkapLabel.Location = New System.Drawing.Point(138, 60)
        Nama_lengkapLabel.Name = "Nama_lengkapLabel"
        Nama_lengkapLabel.Size = New System.Drawing.Size(83, 13)
        Nama_lengkapLabel.TabIndex = 39
        Nama_lengkapLabel.Text = "Nama Lengkap:"
        '
        'Lahir_tempatLabel
        '
        Lahir_tempatLabel.AutoSize = True
        Lahir_tempatLabel.Location = New System.Drawing.Point(138, 86)
        Lahir_tempatLabel.Name = "Lahir_tempatLabel"
        Lahir_tempatLabel.Size = New System.Drawing.Size(72, 13)
        Lahir_tempatLabel.TabIndex = 41
        Lahir_tempatLabel.Text = "Tempat Lahir:"
        '
        'Lahir_tanggalLabel
        '
        Lahir_tanggalLabel.AutoSize = True
        Lahir_tanggalLabel.Location = New System.Drawing.Point(138, 112)
        Lahir_tanggalLabel.Name = "Lahir_tanggalLabel"
        Lahir_tanggalLabel.Size = New System.Drawing.Size(142, 13)
        Lahir_tanggalLabel.TabIndex = 43
        Lahir_tanggalLabel.Text = "Tanggal Lahir (dd/mm/yyyy):"
        '
        'Jenis_kelaminLabel
        '
        Jenis_kelaminLabel.AutoSize = True
        Jenis_kelaminLabel.Location = New System.Drawing.Point(138, 138)
        Jenis_kelaminLabel.Name = "Jenis_kelaminLabel"
        Jenis_kelaminLabel.Size = New System.Drawing.Size(101, 13)
        Jenis_kelaminLabel.TabIndex = 45
        Jenis_kelaminLabel.Text = "Jenis Kelamin (L/P):"
        '
        'Status_aktif_tingkatLabel
        '
        Status_aktif_tingkatLabel.AutoSize = True
        Status_aktif_tingkatLabel.Location = New System.Drawing.Point(138, 164)
        Status_aktif_tingkatLabel.Name = "Status_aktif_tingkatLabel"
        Status_aktif_tingkatLabel.Size = New System.Drawing.Size(46, 13)
        Status_aktif_tingkatLabel.TabIndex = 47
        Status_aktif_tingkatLabel.Text = "Tingkat:"
        '
        'Status_aktif_jurusanLabel
        '
        Status_aktif_jurusanLabel.AutoSize = True
        Status_aktif_jurusanLabel.Location = New System.Drawing.Point(138, 190)
        Status_aktif_jurusanLabel.Name = "Status_aktif_jurusanLabel"
        Status_aktif_jurusanLabel.Size = New System.Drawing.Size(47, 13)
        Status_aktif_jurusanLabel.TabIndex = 49
        Status_aktif_jurusanLabel.Text = "Jurusan:"
        '
        'Status_aktifLabel
        '
        Status_aktifLabel.AutoSize = True
        Status_aktifLabel.Location = New System.Drawing.Point(138, 216)
        Status_aktifLabel.Name = "Status_aktifLabel"
        Status_aktifLabel.Size = New System.Drawing.Size(40, 13)
        Status_aktifLabel.TabIndex = 51
        Status_aktifLabel.Text = "Status:"
        '
        'Sekolah_asalLabel
        '
        Sekolah_asalLabel.AutoSize = True
        Sekolah_asalLabel.Location = New System.Drawing.Point(138, 242)
        Sekolah_asalLabel.Name = "Sekolah_asalLabel"
        Sekolah_asalLabel.Size = New System.Drawing.Size(72, 13)
        Sekolah_asalLabel.TabIndex = 53
        Sekolah_asalLabel.Text = "Asal Sekolah:"
        '
        'AlamatLabel
        '
        AlamatLabel.AutoSize = True
        AlamatLabel.Location = New System.Drawing.Point(182, 74)
        AlamatLabel.Name = "AlamatLabel"
        AlamatLabel.Size = New System.Drawing.Size(42, 13)
        AlamatLabel.TabIndex = 43
        AlamatLabel.Text = "Alamat:"
        '
        'PropinsiLabel
        '
        PropinsiLabel.AutoSize = True
        PropinsiLabel.Location = New System.Drawing.Point(182, 104)
        PropinsiLabel.Name = "PropinsiLabel"
        PropinsiLabel.Size = New System.Drawing.Size(47, 13)
        PropinsiLabel.TabIndex = 45
        PropinsiLabel.Text = "Propinsi:"
        '
        'KabupatenLabel
        '
        KabupatenLabel.AutoSize = True
        KabupatenLabel.Location = New System.Drawing.Point(182, 131)
        KabupatenLabel.Name = "KabupatenLabel"
        KabupatenLabel.Size = New System.Drawing.Size(62, 13)
        KabupatenLabel.TabIndex = 47
        KabupatenLabel.Text = "Kabupaten:"
        '
        'KecamatanLabel
        '
        KecamatanLabel.AutoSize = True
        KecamatanLabel.Location = New System.Drawing.Point(182, 158)
        KecamatanLabel.Name = "KecamatanLabel"
        KecamatanLabel.Size = New System.Drawing.Size(64, 13)
        KecamatanLabel.TabIndex = 49
        KecamatanLabel.Text = "Kecamatan:"
        '
        'Tuna_runguLabel
        '
        Tuna_runguLabel.AutoSize = True
        Tuna_runguLabel.Location = New System.Drawing.Point(316, 20)
        Tuna_runguLabel.Name = "Tuna_runguLabel"
        Tuna_runguLabel.Size = New System.Drawing.Size(70, 13)
        Tuna_runguLabel.TabIndex = 61
        Tuna_runguLabel.Text = "Tuna Rungu:"
        '
        'Tuna_netraLabel
        '
        Tuna_netraLabel.AutoSize = True
        Tuna_netraLabel.Location = New System.Drawing.Point(316, 46)
        Tuna_netraLabel.Name = "Tuna_netraLabel"
        Tuna_netraLabel.Size = New System.Drawing.Size(64, 13)
        Tuna_netraLabel.TabIndex = 63
        Tuna_netraLabel.Text = "Tuna Netra:"
        '
        'Tuna_daksaLabel
        '
        Tuna_daksaLabel.AutoSize = True
        Tuna_daksaLabel.Location = New System.Drawing.Point(316, 72)
        Tuna_daksaLabel.Name = "Tuna_daksaLabel"
        Tuna_daksaLabel.Size = New System.Drawing.Size(69, 13)
        Tuna_daksaLabel.TabIndex = 65
        Tuna_daksaLabel.Text = "Tuna Daksa:"
        '
        'Tuna_grahitaLabel
        '
        Tuna_grahitaLabel.AutoSize = True
        Tuna_grahitaLabel.Location = New System.Drawing.Point(316, 98)
        Tuna_grahitaLabel.Name = "Tuna_grahitaLabel"
        Tuna_grahitaLabel.Size = New System.Drawing.Size(72, 13)
        Tuna_grahitaLabel.TabIndex = 67
        Tuna_grahitaLabel.Text = "Tuna Grahita:"
        '
        'Tuna_larasLabel
        '
        Tuna_larasLabel.AutoSize = True
        Tuna_larasLabel.Location = New System.Drawing.Point(316, 124)
        Tuna_larasLabel.Name = "Tuna_larasLabel"
        Tuna_larasLabel.Size = New System.Drawing.Size(64, 13)
        Tuna_larasLabel.TabIndex = 69
        Tuna_larasLabel.Text = "Tuna Laras:"
        '
        'Lamban_belajarLabel
        '
        Lamban_belajarLabel.AutoSize = True
        Lamban_belajarLabel.Location = New System.Drawing.Point(316, 150)
        Lamban_belajarLabel.Name = "Lamban_belajarLabel"
        Lamban_belajarLabel.Size = New System.Drawing.Size(83, 13)
        Lamban_belajarLabel.TabIndex = 71
        Lamban_belajarLabel.Text = "Lamban Belajar:"
        '
        'Sulit_belajarLabel
        '
        Sulit_belajarLabel.AutoSize = True
        Sulit_belajarLabel.Location = New System.Drawing.Point(316, 176)
        Sulit_belajarLabel.Name = "Sulit_belajarLabel"
        Sulit_belajarLabel.Size = New System.Drawing.Size(65, 13)
        Sulit_belajarLabel.TabIndex = 73
        Sulit_belajarLabel.Text = "Sulit Belajar:"
        '
        'Gangguan_komunikasiLabel
        '
        Gangguan_komunikasiLabel.AutoSize = True
        Gangguan_komunikasiLabel.Location = New System.Drawing.Point(316, 202)
        Gangguan_komunikasiLabel.Name = "Gangguan_komunikasiLabel"
        Gangguan_komunikasiLabel.Size = New System.Drawing.Size(117, 13)
        Gangguan_komunikasiLabel.TabIndex = 75
        Gangguan_komunikasiLabel.Text = "Gangguan Komunikasi:"
        '
        'Bakat_luar_biasaLabel
        '
        Bakat_luar_biasaLabel.AutoSize = True
        Bakat_luar_biasaLabel.Location = New System.Drawing.Point(316, 228)
        Bakat_luar_biasaLabel.Name = "Bakat_luar_biasaLabel"
        Bakat_luar_biasaLabel.Size = New System.Drawing.Size(91, 13)
        Bakat_luar_biasaLabel.TabIndex = 77
        Bakat_luar_biasaLabel.Text = "Bakat Luar Biasa:"
        '
        'No_kkLabel
        '
        No_kkLabel.AutoSize = True
        No_kkLabel.Location = New System.Drawing.Point(243, 34)
        No_kkLabel.Name = "No_kkLabel"
        No_kkLabel.Size = New System.Drawing.Size(41, 13)
        No_kkLabel.TabIndex = 77
        No_kkLabel.Text = "No KK:"
        '
        'Ayah_namaLabel
        '
        Ayah_namaLabel.AutoSize = True
        Ayah_namaLabel.Location = New System.Drawing.Point(243, 60)
        Ayah_namaLabel.Name = "Ayah_namaLabel"
        Ayah_namaLabel.Size = New System.Drawing.Size(65, 13)
        Ayah_namaLabel.TabIndex = 79
        Ayah_namaLabel.Text = "Nama Ayah:"
        '
        'Ayah_pendidikanLabel
        '
        Ayah_pendidikanLabel.AutoSize = True
        Ayah_pendidikanLabel.Location = New System.Drawing.Point(243, 86)
        Ayah_pendidikanLabel.Name = "Ayah_pendidikanLabel"
        Ayah_pendidikanLabel.Size = New System.Drawing.Size(90, 13)
        Ayah_pendidikanLabel.TabIndex = 81
        Ayah_pendidikanLabel.Text = "Pendidikan Ayah:"
        '
        'Ayah_pekerjaanLabel
        '
        Ayah_pekerjaanLabel.AutoSize = True
        Ayah_pekerjaanLabel.Location = New System.Drawing.Point(243, 112)
        Ayah_pekerjaanLabel.Name = "Ayah_pekerjaanLabel"
        Ayah_pekerjaanLabel.Size = New System.Drawing.Size(85, 13)
        Ayah_pekerjaanLabel.TabIndex = 83
        Ayah_pekerjaanLabel.Text = "Pekerjaan Ayah:"
        '
        'Ibu_namaLabel
        '
        Ibu_namaLabel.AutoSize = True
        Ibu_namaLabel.Location = New System.Drawing.Point(243, 138)
        Ibu_namaLabel.Name = "Ibu_namaLabel"
        Ibu_namaLabel.Size = New System.Drawing.Size(56, 13)
        Ibu_namaLabel.TabIndex = 85
        Ibu_namaLabel.Text = "Nama Ibu:"
        '
        'Ibu_pendidikanLabel
        '
        Ibu_pendidikanLabel.AutoSize = True
        Ibu_pendidikanLabel.Location = New System.Drawing.Point(243, 164)
        Ibu_pendidikanLabel.Name = "Ibu_pendidikanLabel"
        Ibu_pendidikanLabel.Size = New System.Drawing.Size(81, 13)
        Ibu_pendidikanLabel.TabIndex = 87
        Ibu_pendidikanLabel.Text = "Pendidikan Ibu:"
        '
        'Ibu_pekerjaanLabel
        '
        Ibu_pekerjaanLabel.AutoSize = True
        Ibu_pekerjaanLabel.Location = New System.Drawing.Point(243, 190)
        Ibu_pekerjaanLabel.Name = "Ibu_pekerjaanLabel"
        Ibu_pekerjaanLabel.Size = New System.Drawing.Size(76, 13)
        Ibu_pekerjaanLabel.TabIndex = 89
        Ibu_pekerjaanLabel.Text = "Pekerjaan Ibu:"
        '
        'Penghasilan_ortuLabel
        '
        Penghasilan_ortuLabel.AutoSize = True
        Penghasilan_ortuLabel.Location = New System.Drawing.Point(243, 216)
        Penghasilan_ortuLabel.Name = "Penghasilan_ortuLabel"
        Penghasilan_ortuLabel.Size = New System.Drawing.Size(91, 13)
        Penghasilan_ortuLabel.TabIndex = 91
        Penghasilan_ortuLabel.Text = "Penghasilan Ortu:"
        '
        'BsmLabel
        '
        BsmLabel.AutoSize = True
        BsmLabel.Location = New System.Drawing.Point(273, 60)
        BsmLabel.Name = "BsmLabel"
        BsmLabel.Size = New System.Drawing.Size(113, 13)
        BsmLabel.TabIndex = 89
        BsmLabel.Text = "Status Penerima BSM:"
        '
        'Bsm_alasanLabel
        '
        Bsm_alasanLabel.AutoSize = True
        Bsm_alasanLabel.Location = New System.Drawing.Point(273, 86)
        Bsm_alasanLabel.Name = "Bsm_alasanLabel"
        Bsm_alasanLabel.Size = New System.Drawing.Size(117, 13)
        Bsm_alasanLabel.TabIndex = 91
        Bsm_alasanLabel.Text = "Alasan Menerima BSM:"
        '
        'No_kpsLabel
        '
        No_kpsLabel.AutoSize = True
        No_kpsLabel.Location = New System.Drawing.Point(273, 112)
        No_kpsLabel.Name = "No_kpsLabel"
        No_kpsLabel.Size = New System.Drawing.Size(65, 13)
        No_kpsLabel.TabIndex = 93
        No_kpsLabel.Text = "Nomor KPS:"
        '
        'Bsm_noLabel
        '
        Bsm_noLabel.AutoSize = True
        Bsm_noLabel.Location = New System.Drawing.Point(273, 138)
        Bsm_noLabel.Name = "Bsm_noLabel"
        Bsm_noLabel.Size = New System.Drawing.Size(95, 13)
        Bsm_noLabel.TabIndex = 95
        Bsm_noLabel.Text = "Nomor Kartu BSM:"
        '
        'No_kphLabel
        '
        No_kphLabel.AutoSize = True
        No_kphLabel.Location = New System.Drawing.Point(273, 164)
        No_kphLabel.Name = "No_kphLabel"
        No_kphLabel.Size = New System.Drawing.Size(94, 13)
        No_kphLabel.TabIndex = 97
        No_kphLabel.Text = "Nomor Kartu PKH:"
        '
        'Bsm_periodeLabel
        '
        Bsm_periodeLabel.AutoSize = True
        Bsm_periodeLabel.Location = New System.Drawing.Point(273, 190)
        Bsm_periodeLabel.Name = "Bsm_periodeLabel"
        Bsm_periodeLabel.Size = New System.Drawing.Size(121, 13)
        Bsm_periodeLabel.TabIndex = 99
        Bsm_periodeLabel.Text = "Periode Menerima BSM:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(15, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(898, 51)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DATA SISWA MA"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(15, 66)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(902, 297)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(NssLabel)
        Me.TabPage1.Controls.Add(Me.NssTextBox)
        Me.TabPage1.Controls.Add(Lembaga_namaLabel)
        Me.TabPage1.Controls.Add(Me.Lembaga_namaTextBox)
        Me.TabPage1.Controls.Add(Lembaga_statusLabel)
        Me.TabPage1.Controls.Add(Me.Lembaga_statusTextBox)
        Me.TabPage1.Controls.Add(Lembaga_alamatLabel)
        Me.TabPage1.Controls.Add(Me.Lembaga_alamatTextBox)
        Me.TabPage1.Controls.Add(Lembaga_provLabel)
        Me.TabPage1.Controls.Add(Me.Lembaga_provTextBox)
        Me.TabPage1.Controls.Add(Lembaga_kabLabel)
        Me.TabPage1.Controls.Add(Me.Lembaga_kabTextBox)
        Me.TabPage1.Controls.Add(Lembaga_kecLabel)
        Me.TabPage1.Controls.Add(Me.Lembaga_kecTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(894, 271)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Identitas MA"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'NssTextBox
        '
        Me.NssTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NssTextBox.Location = New System.Drawing.Point(317, 42)
        Me.NssTextBox.MaxLength = 12
        Me.NssTextBox.Name = "NssTextBox"
        Me.NssTextBox.ReadOnly = True
        Me.NssTextBox.Size = New System.Drawing.Size(363, 20)
        Me.NssTextBox.TabIndex = 16
        '
        'Lembaga_namaTextBox
        '
        Me.Lembaga_namaTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lembaga_namaTextBox.Location = New System.Drawing.Point(317, 68)
        Me.Lembaga_namaTextBox.Name = "Lembaga_namaTextBox"
        Me.Lembaga_namaTextBox.ReadOnly = True
        Me.Lembaga_namaTextBox.Size = New System.Drawing.Size(363, 20)
        Me.Lembaga_namaTextBox.TabIndex = 18
        '
        'Lembaga_statusTextBox
        '
        Me.Lembaga_statusTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lembaga_statusTextBox.Location = New System.Drawing.Point(317, 94)
        Me.Lembaga_statusTextBox.Name = "Lembaga_statusTextBox"
        Me.Lembaga_statusTextBox.ReadOnly = True
        Me.Lembaga_statusTextBox.Size = New System.Drawing.Size(363, 20)
        Me.Lembaga_statusTextBox.TabIndex = 20
        '
        'Lembaga_alamatTextBox
        '
        Me.Lembaga_alamatTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lembaga_alamatTextBox.Location = New System.Drawing.Point(317, 120)
        Me.Lembaga_alamatTextBox.Name = "Lembaga_alamatTextBox"
        Me.Lembaga_alamatTextBox.ReadOnly = True
        Me.Lembaga_alamatTextBox.Size = New System.Drawing.Size(363, 20)
        Me.Lembaga_alamatTextBox.TabIndex = 22
        '
        'Lembaga_provTextBox
        '
        Me.Lembaga_provTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lembaga_provTextBox.Location = New System.Drawing.Point(317, 146)
        Me.Lembaga_provTextBox.Name = "Lembaga_provTextBox"
        Me.Lembaga_provTextBox.ReadOnly = True
        Me.Lembaga_provTextBox.Size = New System.Drawing.Size(363, 20)
        Me.Lembaga_provTextBox.TabIndex = 24
        '
        'Lembaga_kabTextBox
        '
        Me.Lembaga_kabTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lembaga_kabTextBox.Location = New System.Drawing.Point(317, 172)
        Me.Lembaga_kabTextBox.Name = "Lembaga_kabTextBox"
        Me.Lembaga_kabTextBox.ReadOnly = True
        Me.Lembaga_kabTextBox.Size = New System.Drawing.Size(363, 20)
        Me.Lembaga_kabTextBox.TabIndex = 26
        '
        'Lembaga_kecTextBox
        '
        Me.Lembaga_kecTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lembaga_kecTextBox.Location = New System.Drawing.Point(317, 198)
        Me.Lembaga_kecTextBox.Name = "Lembaga_kecTextBox"
        Me.Lembaga_kecTextBox.ReadOnly = True
        Me.Lembaga_kecTextBox.Size = New System.Drawing.Size(363, 20)
        Me.Lembaga_kecTextBox.TabIndex = 28
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Nis_lokalLabel)
        Me.TabPage2.Controls.Add(Me.Nis_lokalTextBox)
        Me.TabPage2.Controls.Add(Nis_nasionalLabel)
        Me.TabPage2.Controls.Add(Me.Nis_nasionalTextBox)
        Me.TabPage2.Controls.Add(Nama_lengkapLabel)
        Me.TabPage2.Controls.Add(Me.Nama_lengkapTextBox)
        Me.TabPage2.Controls.Add(Lahir_tempatLabel)
        Me.TabPage2.Controls.Add(Me.Lahir_tempatTextBox)
        Me.TabPage2.Controls.Add(Lahir_tanggalLabel)
        Me.TabPage2.Controls.Add(Me.Lahir_tanggalTextBox)
        Me.TabPage2.Controls.Add(Jenis_kelaminLabel)
        Me.TabPage2.Controls.Add(Me.Jenis_kelaminTextBox)
        Me.TabPage2.Controls.Add(Status_aktif_tingkatLabel)
        Me.TabPage2.Controls.Add(Me.Status_aktif_tingkatTextBox)
        Me.TabPage2.Controls.Add(Status_aktif_jurusanLabel)
        Me.TabPage2.Controls.Add(Me.Status_aktif_jurusanTextBox)
        Me.TabPage2.Controls.Add(Status_aktifLabel)
        Me.TabPage2.Controls.Add(Me.Status_aktifTextBox)
        Me.TabPage2.Controls.Add(Sekolah_asalLabel)
        Me.TabPage2.Controls.Add(Me.Sekolah_asalTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(894, 271)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Informasi Pribadi Siswa"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Nis_lokalTextBox
        '
        Me.Nis_lokalTextBox.Location = New System.Drawing.Point(302, 5)
        Me.Nis_lokalTextBox.Name = "Nis_lokalTextBox"
        Me.Nis_lokalTextBox.Size = New System.Drawing.Size(407, 20)
        Me.Nis_lokalTextBox.TabIndex = 36
        '
        'Nis_nasionalTextBox
        '
        Me.Nis_nasionalTextBox.Location = New System.Drawing.Point(302, 31)
        Me.Nis_nasionalTextBox.Name = "Nis_nasionalTextBox"
        Me.Nis_nasionalTextBox.Size = New System.Drawing.Size(407, 20)
        Me.Nis_nasionalTextBox.TabIndex = 38
        '
        'Nama_lengkapTextBox
        '
        Me.Nama_lengkapTextBox.Location = New System.Drawing.Point(302, 57)
        Me.Nama_lengkapTextBox.Name = "Nama_lengkapTextBox"
        Me.Nama_lengkapTextBox.Size = New System.Drawing.Size(407, 20)
        Me.Nama_lengkapTextBox.TabIndex = 40
        '
        'Lahir_tempatTextBox
        '
        Me.Lahir_tempatTextBox.Location = New System.Drawing.Point(302, 83)
        Me.Lahir_tempatTextBox.Name = "Lahir_tempatTextBox"
        Me.Lahir_tempatTextBox.Size = New System.Drawing.Size(407, 20)
        Me.Lahir_tempatTextBox.TabIndex = 42
        '
        'Lahir_tanggalTextBox
        '
        Me.Lahir_tanggalTextBox.Location = New System.Drawing.Point(302, 109)
        Me.Lahir_tanggalTextBox.Name = "Lahir_tanggalTextBox"
        Me.Lahir_tanggalTextBox.Size = New System.Drawing.Size(407, 20)
        Me.Lahir_tanggalTextBox.TabIndex = 44
        '
        'Jenis_kelaminTextBox
        '
        Me.Jenis_kelaminTextBox.Location = New System.Drawing.Point(302, 135)
        Me.Jenis_kelaminTextBox.MaxLength = 1
        Me.Jenis_kelaminTextBox.Name = "Jenis_kelaminTextBox"
        Me.Jenis_kelaminTextBox.Size = New System.Drawing.Size(94, 20)
        Me.Jenis_kelaminTextBox.TabIndex = 46
        '
        'Status_aktif_tingkatTextBox
        '
        Me.Status_aktif_tingkatTextBox.Location = New System.Drawing.Point(302, 161)
        Me.Status_aktif_tingkatTextBox.MaxLength = 2
        Me.Status_aktif_tingkatTextBox.Name = "Status_aktif_tingkatTextBox"
        Me.Status_aktif_tingkatTextBox.Size = New System.Drawing.Size(94, 20)
        Me.Status_aktif_tingkatTextBox.TabIndex = 48
        '
        'Status_aktif_jurusanTextBox
        '
        Me.Status_aktif_jurusanTextBox.Location = New System.Drawing.Point(302, 187)
        Me.Status_aktif_jurusanTextBox.MaxLength = 1
        Me.Status_aktif_jurusanTextBox.Name = "Status_aktif_jurusanTextBox"
        Me.Status_aktif_jurusanTextBox.Size = New System.Drawing.Size(407, 20)
        Me.Status_aktif_jurusanTextBox.TabIndex = 50
        '
        'Status_aktifTextBox
        '
        Me.Status_aktifTextBox.Location = New System.Drawing.Point(302, 213)
        Me.Status_aktifTextBox.MaxLength = 1
        Me.Status_aktifTextBox.Name = "Status_aktifTextBox"
        Me.Status_aktifTextBox.Size = New System.Drawing.Size(407, 20)
        Me.Status_aktifTextBox.TabIndex = 52
        '
        'Sekolah_asalTextBox
        '
        Me.Sekolah_asalTextBox.Location = New System.Drawing.Point(302, 239)
        Me.Sekolah_asalTextBox.MaxLength = 1
        Me.Sekolah_asalTextBox.Name = "Sekolah_asalTextBox"
        Me.Sekolah_asalTextBox.Size = New System.Drawing.Size(407, 20)
        Me.Sekolah_asalTextBox.TabIndex = 54
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.KecamatanTextBox)
        Me.TabPage3.Controls.Add(Me.KabupatenTextBox)
        Me.TabPage3.Controls.Add(Me.PropinsiTextBox)
        Me.TabPage3.Controls.Add(AlamatLabel)
        Me.TabPage3.Controls.Add(Me.AlamatTextBox)
        Me.TabPage3.Controls.Add(PropinsiLabel)
        Me.TabPage3.Controls.Add(KabupatenLabel)
        Me.TabPage3.Controls.Add(KecamatanLabel)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(894, 271)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Alamat Tempat Tinggal Siswa"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'AlamatTextBox
        '
        Me.AlamatTextBox.Location = New System.Drawing.Point(302, 71)
        Me.AlamatTextBox.Name = "AlamatTextBox"
        Me.AlamatTextBox.Size = New System.Drawing.Size(401, 20)
        Me.AlamatTextBox.TabIndex = 44
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Tuna_runguLabel)
        Me.TabPage4.Controls.Add(Me.Tuna_runguTextBox)
        Me.TabPage4.Controls.Add(Tuna_netraLabel)
        Me.TabPage4.Controls.Add(Me.Tuna_netraTextBox)
        Me.TabPage4.Controls.Add(Tuna_daksaLabel)
        Me.TabPage4.Controls.Add(Me.Tuna_daksaTextBox)
        Me.TabPage4.Controls.Add(Tuna_grahitaLabel)
        Me.TabPage4.Controls.Add(Me.Tuna_grahitaTextBox)
        Me.TabPage4.Controls.Add(Tuna_larasLabel)
        Me.TabPage4.Controls.Add(Me.Tuna_larasTextBox)
        Me.TabPage4.Controls.Add(Lamban_belajarLabel)
        Me.TabPage4.Controls.Add(Me.Lamban_belajarTextBox)
        Me.TabPage4.Controls.Add(Sulit_belajarLabel)
        Me.TabPage4.Controls.Add(Me.Sulit_belajarTextBox)
        Me.TabPage4.Controls.Add(Gangguan_komunikasiLabel)
        Me.TabPage4.Controls.Add(Me.Gangguan_komunikasiTextBox)
        Me.TabPage4.Controls.Add(Bakat_luar_biasaLabel)
        Me.TabPage4.Controls.Add(Me.Bakat_luar_biasaTextBox)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(894, 271)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Kategori Kebutuhan Khusus yang diperlukan Siswa"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Tuna_runguTextBox
        '
        Me.Tuna_runguTextBox.Location = New System.Drawing.Point(455, 17)
        Me.Tuna_runguTextBox.MaxLength = 1
        Me.Tuna_runguTextBox.Name = "Tuna_runguTextBox"
        Me.Tuna_runguTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tuna_runguTextBox.TabIndex = 62
        '
        'Tuna_netraTextBox
        '
        Me.Tuna_netraTextBox.Location = New System.Drawing.Point(455, 43)
        Me.Tuna_netraTextBox.MaxLength = 1
        Me.Tuna_netraTextBox.Name = "Tuna_netraTextBox"
        Me.Tuna_netraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tuna_netraTextBox.TabIndex = 64
        '
        'Tuna_daksaTextBox
        '
        Me.Tuna_daksaTextBox.Location = New System.Drawing.Point(455, 69)
        Me.Tuna_daksaTextBox.MaxLength = 1
        Me.Tuna_daksaTextBox.Name = "Tuna_daksaTextBox"
        Me.Tuna_daksaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tuna_daksaTextBox.TabIndex = 66
        '
        'Tuna_grahitaTextBox
        '
        Me.Tuna_grahitaTextBox.Location = New System.Drawing.Point(455, 95)
        Me.Tuna_grahitaTextBox.MaxLength = 1
        Me.Tuna_grahitaTextBox.Name = "Tuna_grahitaTextBox"
        Me.Tuna_grahitaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tuna_grahitaTextBox.TabIndex = 68
        '
        'Tuna_larasTextBox
        '
        Me.Tuna_larasTextBox.Location = New System.Drawing.Point(455, 121)
        Me.Tuna_larasTextBox.MaxLength = 1
        Me.Tuna_larasTextBox.Name = "Tuna_larasTextBox"
        Me.Tuna_larasTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tuna_larasTextBox.TabIndex = 70
        '
        'Lamban_belajarTextBox
        '
        Me.Lamban_belajarTextBox.Location = New System.Drawing.Point(455, 147)
        Me.Lamban_belajarTextBox.MaxLength = 1
        Me.Lamban_belajarTextBox.Name = "Lamban_belajarTextBox"
        Me.Lamban_belajarTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Lamban_belajarTextBox.TabIndex = 72
        '
        'Sulit_belajarTextBox
        '
        Me.Sulit_belajarTextBox.Location = New System.Drawing.Point(455, 173)
        Me.Sulit_belajarTextBox.MaxLength = 1
        Me.Sulit_belajarTextBox.Name = "Sulit_belajarTextBox"
        Me.Sulit_belajarTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sulit_belajarTextBox.TabIndex = 74
        '
        'Gangguan_komunikasiTextBox
        '
        Me.Gangguan_komunikasiTextBox.Location = New System.Drawing.Point(455, 199)
        Me.Gangguan_komunikasiTextBox.MaxLength = 1
        Me.Gangguan_komunikasiTextBox.Name = "Gangguan_komunikasiTextBox"
        Me.Gangguan_komunikasiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Gangguan_komunikasiTextBox.TabIndex = 76
        '
        'Bakat_luar_biasaTextBox
        '
        Me.Bakat_luar_biasaTextBox.Location = New System.Drawing.Point(455, 225)
        Me.Bakat_luar_biasaTextBox.MaxLength = 1
        Me.Bakat_luar_biasaTextBox.Name = "Bakat_luar_biasaTextBox"
        Me.Bakat_luar_biasaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bakat_luar_biasaTextBox.TabIndex = 78
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(No_kkLabel)
        Me.TabPage6.Controls.Add(Me.No_kkTextBox)
        Me.TabPage6.Controls.Add(Ayah_namaLabel)
        Me.TabPage6.Controls.Add(Me.Ayah_namaTextBox)
        Me.TabPage6.Controls.Add(Ayah_pendidikanLabel)
        Me.TabPage6.Controls.Add(Me.Ayah_pendidikanTextBox)
        Me.TabPage6.Controls.Add(Ayah_pekerjaanLabel)
        Me.TabPage6.Controls.Add(Me.Ayah_pekerjaanTextBox)
        Me.TabPage6.Controls.Add(Ibu_namaLabel)
        Me.TabPage6.Controls.Add(Me.Ibu_namaTextBox)
        Me.TabPage6.Controls.Add(Ibu_pendidikanLabel)
        Me.TabPage6.Controls.Add(Me.Ibu_pendidikanTextBox)
        Me.TabPage6.Controls.Add(Ibu_pekerjaanLabel)
        Me.TabPage6.Controls.Add(Me.Ibu_pekerjaanTextBox)
        Me.TabPage6.Controls.Add(Penghasilan_ortuLabel)
        Me.TabPage6.Controls.Add(Me.Penghasilan_ortuTextBox)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(894, 271)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Informasi Orang Tua Siswa"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'No_kkTextBox
        '
        Me.No_kkTextBox.Location = New System.Drawing.Point(363, 31)
        Me.No_kkTextBox.Name = "No_kkTextBox"
        Me.No_kkTextBox.Size = New System.Drawing.Size(307, 20)
        Me.No_kkTextBox.TabIndex = 78
        '
        'Ayah_namaTextBox
        '
        Me.Ayah_namaTextBox.Location = New System.Drawing.Point(363, 57)
        Me.Ayah_namaTextBox.Name = "Ayah_namaTextBox"
        Me.Ayah_namaTextBox.Size = New System.Drawing.Size(307, 20)
        Me.Ayah_namaTextBox.TabIndex = 80
        '
        'Ayah_pendidikanTextBox
        '
        Me.Ayah_pendidikanTextBox.Location = New System.Drawing.Point(363, 83)
        Me.Ayah_pendidikanTextBox.MaxLength = 1
        Me.Ayah_pendidikanTextBox.Name = "Ayah_pendidikanTextBox"
        Me.Ayah_pendidikanTextBox.Size = New System.Drawing.Size(58, 20)
        Me.Ayah_pendidikanTextBox.TabIndex = 82
        '
        'Ayah_pekerjaanTextBox
        '
        Me.Ayah_pekerjaanTextBox.Location = New System.Drawing.Point(363, 109)
        Me.Ayah_pekerjaanTextBox.MaxLength = 2
        Me.Ayah_pekerjaanTextBox.Name = "Ayah_pekerjaanTextBox"
        Me.Ayah_pekerjaanTextBox.Size = New System.Drawing.Size(58, 20)
        Me.Ayah_pekerjaanTextBox.TabIndex = 84
        '
        'Ibu_namaTextBox
        '
        Me.Ibu_namaTextBox.Location = New System.Drawing.Point(363, 135)
        Me.Ibu_namaTextBox.Name = "Ibu_namaTextBox"
        Me.Ibu_namaTextBox.Size = New System.Drawing.Size(307, 20)
        Me.Ibu_namaTextBox.TabIndex = 86
        '
        'Ibu_pendidikanTextBox
        '
        Me.Ibu_pendidikanTextBox.Location = New System.Drawing.Point(363, 161)
        Me.Ibu_pendidikanTextBox.MaxLength = 1
        Me.Ibu_pendidikanTextBox.Name = "Ibu_pendidikanTextBox"
        Me.Ibu_pendidikanTextBox.Size = New System.Drawing.Size(58, 20)
        Me.Ibu_pendidikanTextBox.TabIndex = 88
        '
        'Ibu_pekerjaanTextBox
        '
        Me.Ibu_pekerjaanTextBox.Location = New System.Drawing.Point(363, 187)
        Me.Ibu_pekerjaanTextBox.MaxLength = 2
        Me.Ibu_pekerjaanTextBox.Name = "Ibu_pekerjaanTextBox"
        Me.Ibu_pekerjaanTextBox.Size = New System.Drawing.Size(58, 20)
        Me.Ibu_pekerjaanTextBox.TabIndex = 90
        '
        'Penghasilan_ortuTextBox
        '
        Me.Penghasilan_ortuTextBox.Location = New System.Drawing.Point(363, 213)
        Me.Penghasilan_ortuTextBox.MaxLength = 1
        Me.Penghasilan_ortuTextBox.Name = "Penghasilan_ortuTextBox"
        Me.Penghasilan_ortuTextBox.Size = New System.Drawing.Size(58, 20)
        Me.Penghasilan_ortuTextBox.TabIndex = 92
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(BsmLabel)
        Me.TabPage5.Controls.Add(Me.BsmTextBox)
        Me.TabPage5.Controls.Add(Bsm_alasanLabel)
        Me.TabPage5.Controls.Add(Me.Bsm_alasanTextBox)
        Me.TabPage5.Controls.Add(No_kpsLabel)
        Me.TabPage5.Controls.Add(Me.No_kpsTextBox)
        Me.TabPage5.Controls.Add(Bsm_noLabel)
        Me.TabPage5.Controls.Add(Me.Bsm_noTextBox)
        Me.TabPage5.Controls.Add(No_kphLabel)
        Me.TabPage5.Controls.Add(Me.No_kphTextBox)
        Me.TabPage5.Controls.Add(Bsm_periodeLabel)
        Me.TabPage5.Controls.Add(Me.Bsm_periodeTextBox)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(894, 271)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Bantuan Siswa Miskin (BSM)"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'BsmTextBox
        '
        Me.BsmTextBox.Location = New System.Drawing.Point(419, 57)
        Me.BsmTextBox.MaxLength = 1
        Me.BsmTextBox.Name = "BsmTextBox"
        Me.BsmTextBox.Size = New System.Drawing.Size(42, 20)
        Me.BsmTextBox.TabIndex = 90
        '
        'Bsm_alasanTextBox
        '
        Me.Bsm_alasanTextBox.Location = New System.Drawing.Point(419, 83)
        Me.Bsm_alasanTextBox.MaxLength = 1
        Me.Bsm_alasanTextBox.Name = "Bsm_alasanTextBox"
        Me.Bsm_alasanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.Bsm_alasanTextBox.TabIndex = 92
        '
        'No_kpsTextBox
        '
        Me.No_kpsTextBox.Location = New System.Drawing.Point(419, 109)
        Me.No_kpsTextBox.Name = "No_kpsTextBox"
        Me.No_kpsTextBox.Size = New System.Drawing.Size(249, 20)
        Me.No_kpsTextBox.TabIndex = 94
        '
        'Bsm_noTextBox
        '
        Me.Bsm_noTextBox.Location = New System.Drawing.Point(419, 135)
        Me.Bsm_noTextBox.Name = "Bsm_noTextBox"
        Me.Bsm_noTextBox.Size = New System.Drawing.Size(249, 20)
        Me.Bsm_noTextBox.TabIndex = 96
        '
        'No_kphTextBox
        '
        Me.No_kphTextBox.Location = New System.Drawing.Point(419, 161)
        Me.No_kphTextBox.Name = "No_kphTextBox"
        Me.No_kphTextBox.Size = New System.Drawing.Size(249, 20)
        Me.No_kphTextBox.TabIndex = 98
        '
        'Bsm_periodeTextBox
        '
        Me.Bsm_periodeTextBox.Location = New System.Drawing.Point(419, 187)
        Me.Bsm_periodeTextBox.Name = "Bsm_periodeTextBox"
        Me.Bsm_periodeTextBox.Size = New System.Drawing.Size(249, 20)
        Me.Bsm_periodeTextBox.TabIndex = 100
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 373)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(893, 48)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(100, 15)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "&Tutup"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(19, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "&Simpan"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.OwnerDraw = True
        Me.ToolTip1.ReshowDelay = 10
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.StripAmpersands = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'PropinsiTextBox
        '
        Me.PropinsiTextBox.FormattingEnabled = True
        Me.PropinsiTextBox.Location = New System.Drawing.Point(302, 100)
        Me.PropinsiTextBox.Name = "PropinsiTextBox"
        Me.PropinsiTextBox.Size = New System.Drawing.Size(401, 21)
        Me.PropinsiTextBox.TabIndex = 50
        '
        'KabupatenTextBox
        '
        Me.KabupatenTextBox.FormattingEnabled = True
        Me.KabupatenTextBox.Location = New System.Drawing.Point(302, 127)
        Me.KabupatenTextBox.Name = "KabupatenTextBox"
        Me.KabupatenTextBox.Size = New System.Drawing.Size(401, 21)
        Me.KabupatenTextBox.TabIndex = 51
        '
        'KecamatanTextBox
        '
        Me.KecamatanTextBox.FormattingEnabled = True
        Me.KecamatanTextBox.Location = New System.Drawing.Point(302, 154)
        Me.KecamatanTextBox.Name = "KecamatanTextBox"
        Me.KecamatanTextBox.Size = New System.Drawing.Size(401, 21)
        Me.KecamatanTextBox.TabIndex = 52
        '
        'FrmDataSiswa_Update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(929, 435)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmDataSiswa_Update"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Data Siswa"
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
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents NssTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lembaga_namaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lembaga_statusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lembaga_alamatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lembaga_provTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lembaga_kabTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lembaga_kecTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nis_lokalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nis_nasionalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nama_lengkapTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lahir_tempatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lahir_tanggalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Jenis_kelaminTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Status_aktif_tingkatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Status_aktif_jurusanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Status_aktifTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sekolah_asalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlamatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tuna_runguTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tuna_netraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tuna_daksaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tuna_grahitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tuna_larasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lamban_belajarTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sulit_belajarTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Gangguan_komunikasiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bakat_luar_biasaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents No_kkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ayah_namaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ayah_pendidikanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ayah_pekerjaanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ibu_namaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ibu_pendidikanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ibu_pekerjaanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Penghasilan_ortuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BsmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bsm_alasanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents No_kpsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bsm_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents No_kphTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bsm_periodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents KecamatanTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents KabupatenTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents PropinsiTextBox As System.Windows.Forms.ComboBox
End Class
