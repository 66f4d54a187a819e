<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProfilLembaga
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Nss_baruLabel As System.Windows.Forms.Label
        Dim Nss_lamaLabel As System.Windows.Forms.Label
        Dim Nama_maLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Waktu_belajarLabel As System.Windows.Forms.Label
        Dim JipaLabel As System.Windows.Forms.Label
        Dim JipsLabel As System.Windows.Forms.Label
        Dim NpwpLabel As System.Windows.Forms.Label
        Dim Kode_satkerLabel As System.Windows.Forms.Label
        Dim No_dipaLabel As System.Windows.Forms.Label
        Dim Tempat_dipaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProfilLembaga))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.latTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.kodeposTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.teleponTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.kelurahanTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.kecamatanComboBox = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.kabupatenComboBox = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.propinsiComboBox = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.alamatTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Nss_baruTextBox = New System.Windows.Forms.TextBox()
        Me.Nss_lamaTextBox = New System.Windows.Forms.TextBox()
        Me.Nama_maTextBox = New System.Windows.Forms.TextBox()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.Waktu_belajarComboBox = New System.Windows.Forms.ComboBox()
        Me.JipaCheckBox = New System.Windows.Forms.CheckBox()
        Me.JipsCheckBox = New System.Windows.Forms.CheckBox()
        Me.JbahasaCheckBox = New System.Windows.Forms.CheckBox()
        Me.JagamaCheckBox = New System.Windows.Forms.CheckBox()
        Me.NpwpTextBox = New System.Windows.Forms.TextBox()
        Me.Kode_satkerTextBox = New System.Windows.Forms.TextBox()
        Me.No_dipaTextBox = New System.Windows.Forms.TextBox()
        Me.Tempat_dipaComboBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lngTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Nss_baruLabel = New System.Windows.Forms.Label()
        Nss_lamaLabel = New System.Windows.Forms.Label()
        Nama_maLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        Waktu_belajarLabel = New System.Windows.Forms.Label()
        JipaLabel = New System.Windows.Forms.Label()
        JipsLabel = New System.Windows.Forms.Label()
        NpwpLabel = New System.Windows.Forms.Label()
        Kode_satkerLabel = New System.Windows.Forms.Label()
        No_dipaLabel = New System.Windows.Forms.Label()
        Tempat_dipaLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Nss_baruLabel
        '
        Nss_baruLabel.AutoSize = True
        Nss_baruLabel.Location = New System.Drawing.Point(35, 39)
        Nss_baruLabel.Name = "Nss_baruLabel"
        Nss_baruLabel.Size = New System.Drawing.Size(43, 13)
        Nss_baruLabel.TabIndex = 27
        Nss_baruLabel.Text = "1. NSM"
        '
        'Nss_lamaLabel
        '
        Nss_lamaLabel.AutoSize = True
        Nss_lamaLabel.Location = New System.Drawing.Point(35, 64)
        Nss_lamaLabel.Name = "Nss_lamaLabel"
        Nss_lamaLabel.Size = New System.Drawing.Size(50, 13)
        Nss_lamaLabel.TabIndex = 29
        Nss_lamaLabel.Text = "2. NPSM"
        '
        'Nama_maLabel
        '
        Nama_maLabel.AutoSize = True
        Nama_maLabel.Location = New System.Drawing.Point(35, 90)
        Nama_maLabel.Name = "Nama_maLabel"
        Nama_maLabel.Size = New System.Drawing.Size(97, 13)
        Nama_maLabel.TabIndex = 31
        Nama_maLabel.Text = "3. Nama Madrasah"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(35, 116)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(99, 13)
        StatusLabel.TabIndex = 33
        StatusLabel.Text = "4. Status Madrasah"
        '
        'Waktu_belajarLabel
        '
        Waktu_belajarLabel.AutoSize = True
        Waktu_belajarLabel.Location = New System.Drawing.Point(35, 143)
        Waktu_belajarLabel.Name = "Waktu_belajarLabel"
        Waktu_belajarLabel.Size = New System.Drawing.Size(86, 13)
        Waktu_belajarLabel.TabIndex = 35
        Waktu_belajarLabel.Text = "5. Waktu Belajar"
        '
        'JipaLabel
        '
        JipaLabel.AutoSize = True
        JipaLabel.Location = New System.Drawing.Point(35, 167)
        JipaLabel.Name = "JipaLabel"
        JipaLabel.Size = New System.Drawing.Size(100, 13)
        JipaLabel.TabIndex = 37
        JipaLabel.Text = "6. Jurusan/Program"
        '
        'JipsLabel
        '
        JipsLabel.AutoSize = True
        JipsLabel.ForeColor = System.Drawing.Color.Red
        JipsLabel.Location = New System.Drawing.Point(196, 192)
        JipsLabel.Name = "JipsLabel"
        JipsLabel.Size = New System.Drawing.Size(127, 13)
        JipsLabel.TabIndex = 39
        JipsLabel.Text = "(Boleh lebih dari 1 pilihan)"
        '
        'NpwpLabel
        '
        NpwpLabel.AutoSize = True
        NpwpLabel.Location = New System.Drawing.Point(35, 214)
        NpwpLabel.Name = "NpwpLabel"
        NpwpLabel.Size = New System.Drawing.Size(52, 13)
        NpwpLabel.TabIndex = 45
        NpwpLabel.Text = "7. NPWP"
        '
        'Kode_satkerLabel
        '
        Kode_satkerLabel.AutoSize = True
        Kode_satkerLabel.Location = New System.Drawing.Point(35, 266)
        Kode_satkerLabel.Name = "Kode_satkerLabel"
        Kode_satkerLabel.Size = New System.Drawing.Size(81, 13)
        Kode_satkerLabel.TabIndex = 47
        Kode_satkerLabel.Text = "8. Kode Satker:"
        '
        'No_dipaLabel
        '
        No_dipaLabel.AutoSize = True
        No_dipaLabel.Location = New System.Drawing.Point(35, 292)
        No_dipaLabel.Name = "No_dipaLabel"
        No_dipaLabel.Size = New System.Drawing.Size(139, 13)
        No_dipaLabel.TabIndex = 49
        No_dipaLabel.Text = "9. Nomor DIPA Tahun 2015"
        '
        'Tempat_dipaLabel
        '
        Tempat_dipaLabel.AutoSize = True
        Tempat_dipaLabel.Location = New System.Drawing.Point(35, 318)
        Tempat_dipaLabel.Name = "Tempat_dipaLabel"
        Tempat_dipaLabel.Size = New System.Drawing.Size(113, 13)
        Tempat_dipaLabel.TabIndex = 51
        Tempat_dipaLabel.Text = "10. Penempatan DIPA"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.Red
        Label5.Location = New System.Drawing.Point(196, 241)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(230, 13)
        Label5.TabIndex = 53
        Label5.Text = "Poin 8 s/d 10 hanya diisi oleh Madrasah Negeri"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(924, 83)
        Me.Panel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(112, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(547, 29)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Format Pendataan Madrasah Aliyah TP 2015/2016"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(112, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(472, 39)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "KEMENTERIAN AGAMA R.I"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 75)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(8, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(924, 55)
        Me.Panel2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(5, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(211, 29)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "I. Profil Lembaga"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.lngTextBox)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.latTextBox)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.kodeposTextBox)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.teleponTextBox)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.kelurahanTextBox)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.kecamatanComboBox)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.kabupatenComboBox)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.propinsiComboBox)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.alamatTextBox)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Label5)
        Me.Panel3.Controls.Add(Nss_baruLabel)
        Me.Panel3.Controls.Add(Me.Nss_baruTextBox)
        Me.Panel3.Controls.Add(Nss_lamaLabel)
        Me.Panel3.Controls.Add(Me.Nss_lamaTextBox)
        Me.Panel3.Controls.Add(Nama_maLabel)
        Me.Panel3.Controls.Add(Me.Nama_maTextBox)
        Me.Panel3.Controls.Add(StatusLabel)
        Me.Panel3.Controls.Add(Me.StatusComboBox)
        Me.Panel3.Controls.Add(Waktu_belajarLabel)
        Me.Panel3.Controls.Add(Me.Waktu_belajarComboBox)
        Me.Panel3.Controls.Add(JipaLabel)
        Me.Panel3.Controls.Add(Me.JipaCheckBox)
        Me.Panel3.Controls.Add(JipsLabel)
        Me.Panel3.Controls.Add(Me.JipsCheckBox)
        Me.Panel3.Controls.Add(Me.JbahasaCheckBox)
        Me.Panel3.Controls.Add(Me.JagamaCheckBox)
        Me.Panel3.Controls.Add(NpwpLabel)
        Me.Panel3.Controls.Add(Me.NpwpTextBox)
        Me.Panel3.Controls.Add(Kode_satkerLabel)
        Me.Panel3.Controls.Add(Me.Kode_satkerTextBox)
        Me.Panel3.Controls.Add(No_dipaLabel)
        Me.Panel3.Controls.Add(Me.No_dipaTextBox)
        Me.Panel3.Controls.Add(Tempat_dipaLabel)
        Me.Panel3.Controls.Add(Me.Tempat_dipaComboBox)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(8, 159)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(924, 397)
        Me.Panel3.TabIndex = 2
        '
        'latTextBox
        '
        Me.latTextBox.Location = New System.Drawing.Point(628, 221)
        Me.latTextBox.Name = "latTextBox"
        Me.latTextBox.Size = New System.Drawing.Size(100, 20)
        Me.latTextBox.TabIndex = 70
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(489, 224)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 13)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "Latitude (Lintang)"
        '
        'kodeposTextBox
        '
        Me.kodeposTextBox.Location = New System.Drawing.Point(628, 194)
        Me.kodeposTextBox.Name = "kodeposTextBox"
        Me.kodeposTextBox.Size = New System.Drawing.Size(100, 20)
        Me.kodeposTextBox.TabIndex = 68
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(489, 198)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "Kode POS"
        '
        'teleponTextBox
        '
        Me.teleponTextBox.Location = New System.Drawing.Point(628, 165)
        Me.teleponTextBox.Name = "teleponTextBox"
        Me.teleponTextBox.Size = New System.Drawing.Size(273, 20)
        Me.teleponTextBox.TabIndex = 66
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(489, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 13)
        Me.Label12.TabIndex = 65
        Me.Label12.Text = "Nomor Telepon"
        '
        'kelurahanTextBox
        '
        Me.kelurahanTextBox.Location = New System.Drawing.Point(628, 140)
        Me.kelurahanTextBox.Name = "kelurahanTextBox"
        Me.kelurahanTextBox.Size = New System.Drawing.Size(273, 20)
        Me.kelurahanTextBox.TabIndex = 64
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(489, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 63
        Me.Label11.Text = "Desa/Kelurahan"
        '
        'kecamatanComboBox
        '
        Me.kecamatanComboBox.FormattingEnabled = True
        Me.kecamatanComboBox.Location = New System.Drawing.Point(628, 113)
        Me.kecamatanComboBox.Name = "kecamatanComboBox"
        Me.kecamatanComboBox.Size = New System.Drawing.Size(273, 21)
        Me.kecamatanComboBox.TabIndex = 62
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(489, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 13)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "Kecamatan"
        '
        'kabupatenComboBox
        '
        Me.kabupatenComboBox.FormattingEnabled = True
        Me.kabupatenComboBox.Location = New System.Drawing.Point(628, 87)
        Me.kabupatenComboBox.Name = "kabupatenComboBox"
        Me.kabupatenComboBox.Size = New System.Drawing.Size(273, 21)
        Me.kabupatenComboBox.TabIndex = 60
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(489, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "Kabupaten/Kota"
        '
        'propinsiComboBox
        '
        Me.propinsiComboBox.FormattingEnabled = True
        Me.propinsiComboBox.Location = New System.Drawing.Point(628, 61)
        Me.propinsiComboBox.Name = "propinsiComboBox"
        Me.propinsiComboBox.Size = New System.Drawing.Size(273, 21)
        Me.propinsiComboBox.TabIndex = 58
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(489, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 13)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "Propinsi"
        '
        'alamatTextBox
        '
        Me.alamatTextBox.Location = New System.Drawing.Point(628, 35)
        Me.alamatTextBox.Name = "alamatTextBox"
        Me.alamatTextBox.Size = New System.Drawing.Size(273, 20)
        Me.alamatTextBox.TabIndex = 56
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(489, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(133, 13)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Jalan/Kampung && RT/RW"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(486, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(151, 17)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "B. Lokasi Madrasah"
        '
        'Nss_baruTextBox
        '
        Me.Nss_baruTextBox.Location = New System.Drawing.Point(199, 35)
        Me.Nss_baruTextBox.MaxLength = 12
        Me.Nss_baruTextBox.Name = "Nss_baruTextBox"
        Me.Nss_baruTextBox.Size = New System.Drawing.Size(227, 20)
        Me.Nss_baruTextBox.TabIndex = 28
        '
        'Nss_lamaTextBox
        '
        Me.Nss_lamaTextBox.Location = New System.Drawing.Point(199, 61)
        Me.Nss_lamaTextBox.MaxLength = 8
        Me.Nss_lamaTextBox.Name = "Nss_lamaTextBox"
        Me.Nss_lamaTextBox.Size = New System.Drawing.Size(227, 20)
        Me.Nss_lamaTextBox.TabIndex = 30
        '
        'Nama_maTextBox
        '
        Me.Nama_maTextBox.Location = New System.Drawing.Point(199, 87)
        Me.Nama_maTextBox.Name = "Nama_maTextBox"
        Me.Nama_maTextBox.Size = New System.Drawing.Size(227, 20)
        Me.Nama_maTextBox.TabIndex = 32
        '
        'StatusComboBox
        '
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {"Negeri", "Swasta"})
        Me.StatusComboBox.Location = New System.Drawing.Point(199, 113)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(227, 21)
        Me.StatusComboBox.TabIndex = 34
        '
        'Waktu_belajarComboBox
        '
        Me.Waktu_belajarComboBox.FormattingEnabled = True
        Me.Waktu_belajarComboBox.Items.AddRange(New Object() {"Pagi", "Siang", "Kombinasi (Pagi dan Siang)"})
        Me.Waktu_belajarComboBox.Location = New System.Drawing.Point(199, 140)
        Me.Waktu_belajarComboBox.Name = "Waktu_belajarComboBox"
        Me.Waktu_belajarComboBox.Size = New System.Drawing.Size(227, 21)
        Me.Waktu_belajarComboBox.TabIndex = 36
        '
        'JipaCheckBox
        '
        Me.JipaCheckBox.AutoSize = True
        Me.JipaCheckBox.Location = New System.Drawing.Point(199, 167)
        Me.JipaCheckBox.Name = "JipaCheckBox"
        Me.JipaCheckBox.Size = New System.Drawing.Size(43, 17)
        Me.JipaCheckBox.TabIndex = 38
        Me.JipaCheckBox.Text = "IPA"
        Me.JipaCheckBox.UseVisualStyleBackColor = True
        '
        'JipsCheckBox
        '
        Me.JipsCheckBox.AutoSize = True
        Me.JipsCheckBox.Location = New System.Drawing.Point(248, 167)
        Me.JipsCheckBox.Name = "JipsCheckBox"
        Me.JipsCheckBox.Size = New System.Drawing.Size(43, 17)
        Me.JipsCheckBox.TabIndex = 40
        Me.JipsCheckBox.Text = "IPS"
        Me.JipsCheckBox.UseVisualStyleBackColor = True
        '
        'JbahasaCheckBox
        '
        Me.JbahasaCheckBox.AutoSize = True
        Me.JbahasaCheckBox.Location = New System.Drawing.Point(292, 167)
        Me.JbahasaCheckBox.Name = "JbahasaCheckBox"
        Me.JbahasaCheckBox.Size = New System.Drawing.Size(62, 17)
        Me.JbahasaCheckBox.TabIndex = 42
        Me.JbahasaCheckBox.Text = "Bahasa"
        Me.JbahasaCheckBox.UseVisualStyleBackColor = True
        '
        'JagamaCheckBox
        '
        Me.JagamaCheckBox.AutoSize = True
        Me.JagamaCheckBox.Location = New System.Drawing.Point(356, 167)
        Me.JagamaCheckBox.Name = "JagamaCheckBox"
        Me.JagamaCheckBox.Size = New System.Drawing.Size(59, 17)
        Me.JagamaCheckBox.TabIndex = 44
        Me.JagamaCheckBox.Text = "Agama"
        Me.JagamaCheckBox.UseVisualStyleBackColor = True
        '
        'NpwpTextBox
        '
        Me.NpwpTextBox.Location = New System.Drawing.Point(199, 211)
        Me.NpwpTextBox.Name = "NpwpTextBox"
        Me.NpwpTextBox.Size = New System.Drawing.Size(227, 20)
        Me.NpwpTextBox.TabIndex = 46
        '
        'Kode_satkerTextBox
        '
        Me.Kode_satkerTextBox.Location = New System.Drawing.Point(199, 263)
        Me.Kode_satkerTextBox.MaxLength = 6
        Me.Kode_satkerTextBox.Name = "Kode_satkerTextBox"
        Me.Kode_satkerTextBox.Size = New System.Drawing.Size(227, 20)
        Me.Kode_satkerTextBox.TabIndex = 48
        '
        'No_dipaTextBox
        '
        Me.No_dipaTextBox.Location = New System.Drawing.Point(199, 289)
        Me.No_dipaTextBox.Name = "No_dipaTextBox"
        Me.No_dipaTextBox.Size = New System.Drawing.Size(227, 20)
        Me.No_dipaTextBox.TabIndex = 50
        '
        'Tempat_dipaComboBox
        '
        Me.Tempat_dipaComboBox.FormattingEnabled = True
        Me.Tempat_dipaComboBox.Items.AddRange(New Object() {"Kanwil Kemenag", "Kemenag Kab/Kota", "Satker"})
        Me.Tempat_dipaComboBox.Location = New System.Drawing.Point(199, 315)
        Me.Tempat_dipaComboBox.Name = "Tempat_dipaComboBox"
        Me.Tempat_dipaComboBox.Size = New System.Drawing.Size(227, 21)
        Me.Tempat_dipaComboBox.TabIndex = 52
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(10, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(187, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "A. Data Umum Madrasah"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(9, 567)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Simpan"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(90, 567)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(142, 43)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Halaman Berikutnya"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(239, 567)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 43)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Tutup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(489, 263)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 13)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = "Longitude (Bujur)"
        '
        'lngTextBox
        '
        Me.lngTextBox.Location = New System.Drawing.Point(628, 259)
        Me.lngTextBox.Name = "lngTextBox"
        Me.lngTextBox.Size = New System.Drawing.Size(100, 20)
        Me.lngTextBox.TabIndex = 72
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label16.Location = New System.Drawing.Point(628, 243)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(262, 13)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "(Beri tanda minus (-) jika berada pada Lintang Selatan)"
        '
        'FrmProfilLembaga
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(938, 618)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmProfilLembaga"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Nss_baruTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nss_lamaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nama_maTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Waktu_belajarComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JipaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents JipsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents JbahasaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents JagamaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NpwpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kode_satkerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents No_dipaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tempat_dipaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents kabupatenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents propinsiComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents alamatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents kodeposTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents teleponTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents kelurahanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents kecamatanComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents latTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lngTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
