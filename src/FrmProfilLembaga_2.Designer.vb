<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProfilLembaga_2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProfilLembaga_2))
        Dim Kepala_namaLabel As System.Windows.Forms.Label
        Dim Kepala_jnskelaminLabel As System.Windows.Forms.Label
        Dim Kepala_statusLabel As System.Windows.Forms.Label
        Dim Kepala_nipLabel As System.Windows.Forms.Label
        Dim Kepala_pendidikanLabel As System.Windows.Forms.Label
        Dim Kepala_setifikasiLabel As System.Windows.Forms.Label
        Dim Kepala_telpLabel As System.Windows.Forms.Label
        Dim Bos_bendaharaLabel As System.Windows.Forms.Label
        Dim Bos_rekeningLabel As System.Windows.Forms.Label
        Dim Bos_rekening_milikLabel As System.Windows.Forms.Label
        Dim Bos_bankLabel As System.Windows.Forms.Label
        Dim Bos_infoLabel As System.Windows.Forms.Label
        Dim Lok_jarak_propLabel As System.Windows.Forms.Label
        Dim Lok_jarak_kabLabel As System.Windows.Forms.Label
        Dim Lok_jarak_mtsLabel As System.Windows.Forms.Label
        Dim Lok_jarak_smpLabel As System.Windows.Forms.Label
        Dim Lok_jarak_maLabel As System.Windows.Forms.Label
        Dim Lok_jarak_smaLabel As System.Windows.Forms.Label
        Dim Lok_jarak_ptaiLabel As System.Windows.Forms.Label
        Dim Lok_jarak_ptuLabel As System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Kepala_namaTextBox = New System.Windows.Forms.TextBox
        Me.Kepala_jnskelaminComboBox = New System.Windows.Forms.ComboBox
        Me.Kepala_statusComboBox = New System.Windows.Forms.ComboBox
        Me.Kepala_nipTextBox = New System.Windows.Forms.TextBox
        Me.Kepala_pendidikanComboBox = New System.Windows.Forms.ComboBox
        Me.Kepala_setifikasiComboBox = New System.Windows.Forms.ComboBox
        Me.Kepala_telpTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Bos_bendaharaTextBox = New System.Windows.Forms.TextBox
        Me.Bos_rekeningTextBox = New System.Windows.Forms.TextBox
        Me.Bos_rekening_milikTextBox = New System.Windows.Forms.TextBox
        Me.Bos_bankTextBox = New System.Windows.Forms.TextBox
        Me.Bos_infoTextBox = New System.Windows.Forms.TextBox
        Me.Lok_jarak_propComboBox = New System.Windows.Forms.ComboBox
        Me.Lok_jarak_kabComboBox = New System.Windows.Forms.ComboBox
        Me.Lok_jarak_mtsComboBox = New System.Windows.Forms.ComboBox
        Me.Lok_jarak_smpComboBox = New System.Windows.Forms.ComboBox
        Me.Lok_jarak_maComboBox = New System.Windows.Forms.ComboBox
        Me.Lok_jarak_smaComboBox = New System.Windows.Forms.ComboBox
        Me.Lok_jarak_ptaiComboBox = New System.Windows.Forms.ComboBox
        Me.Lok_jarak_ptuComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Field1TextBox = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Kepala_namaLabel = New System.Windows.Forms.Label
        Kepala_jnskelaminLabel = New System.Windows.Forms.Label
        Kepala_statusLabel = New System.Windows.Forms.Label
        Kepala_nipLabel = New System.Windows.Forms.Label
        Kepala_pendidikanLabel = New System.Windows.Forms.Label
        Kepala_setifikasiLabel = New System.Windows.Forms.Label
        Kepala_telpLabel = New System.Windows.Forms.Label
        Bos_bendaharaLabel = New System.Windows.Forms.Label
        Bos_rekeningLabel = New System.Windows.Forms.Label
        Bos_rekening_milikLabel = New System.Windows.Forms.Label
        Bos_bankLabel = New System.Windows.Forms.Label
        Bos_infoLabel = New System.Windows.Forms.Label
        Lok_jarak_propLabel = New System.Windows.Forms.Label
        Lok_jarak_kabLabel = New System.Windows.Forms.Label
        Lok_jarak_mtsLabel = New System.Windows.Forms.Label
        Lok_jarak_smpLabel = New System.Windows.Forms.Label
        Lok_jarak_maLabel = New System.Windows.Forms.Label
        Lok_jarak_smaLabel = New System.Windows.Forms.Label
        Lok_jarak_ptaiLabel = New System.Windows.Forms.Label
        Lok_jarak_ptuLabel = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(89, 550)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(142, 43)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Halaman Sebelumnya"
        Me.Button2.UseVisualStyleBackColor = True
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
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Lok_jarak_propLabel)
        Me.Panel3.Controls.Add(Me.Lok_jarak_propComboBox)
        Me.Panel3.Controls.Add(Lok_jarak_kabLabel)
        Me.Panel3.Controls.Add(Me.Lok_jarak_kabComboBox)
        Me.Panel3.Controls.Add(Lok_jarak_mtsLabel)
        Me.Panel3.Controls.Add(Me.Lok_jarak_mtsComboBox)
        Me.Panel3.Controls.Add(Lok_jarak_smpLabel)
        Me.Panel3.Controls.Add(Me.Lok_jarak_smpComboBox)
        Me.Panel3.Controls.Add(Lok_jarak_maLabel)
        Me.Panel3.Controls.Add(Me.Lok_jarak_maComboBox)
        Me.Panel3.Controls.Add(Lok_jarak_smaLabel)
        Me.Panel3.Controls.Add(Me.Lok_jarak_smaComboBox)
        Me.Panel3.Controls.Add(Lok_jarak_ptaiLabel)
        Me.Panel3.Controls.Add(Me.Lok_jarak_ptaiComboBox)
        Me.Panel3.Controls.Add(Lok_jarak_ptuLabel)
        Me.Panel3.Controls.Add(Me.Lok_jarak_ptuComboBox)
        Me.Panel3.Controls.Add(Bos_bendaharaLabel)
        Me.Panel3.Controls.Add(Me.Bos_bendaharaTextBox)
        Me.Panel3.Controls.Add(Bos_rekeningLabel)
        Me.Panel3.Controls.Add(Me.Bos_rekeningTextBox)
        Me.Panel3.Controls.Add(Bos_rekening_milikLabel)
        Me.Panel3.Controls.Add(Me.Bos_rekening_milikTextBox)
        Me.Panel3.Controls.Add(Bos_bankLabel)
        Me.Panel3.Controls.Add(Me.Bos_bankTextBox)
        Me.Panel3.Controls.Add(Bos_infoLabel)
        Me.Panel3.Controls.Add(Me.Bos_infoTextBox)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Kepala_namaLabel)
        Me.Panel3.Controls.Add(Me.Kepala_namaTextBox)
        Me.Panel3.Controls.Add(Kepala_jnskelaminLabel)
        Me.Panel3.Controls.Add(Me.Kepala_jnskelaminComboBox)
        Me.Panel3.Controls.Add(Kepala_statusLabel)
        Me.Panel3.Controls.Add(Me.Kepala_statusComboBox)
        Me.Panel3.Controls.Add(Kepala_nipLabel)
        Me.Panel3.Controls.Add(Me.Kepala_nipTextBox)
        Me.Panel3.Controls.Add(Kepala_pendidikanLabel)
        Me.Panel3.Controls.Add(Me.Kepala_pendidikanComboBox)
        Me.Panel3.Controls.Add(Kepala_setifikasiLabel)
        Me.Panel3.Controls.Add(Me.Kepala_setifikasiComboBox)
        Me.Panel3.Controls.Add(Kepala_telpLabel)
        Me.Panel3.Controls.Add(Me.Kepala_telpTextBox)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(7, 148)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(924, 397)
        Me.Panel3.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(486, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 17)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "I. Jarak Madrasah"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(10, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(195, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "G. Data Kepala Madrasah"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(7, 84)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(924, 55)
        Me.Panel2.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 550)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Simpan"
        Me.Button1.UseVisualStyleBackColor = True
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
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(238, 550)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 43)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Tutup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(7, -3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(924, 83)
        Me.Panel1.TabIndex = 6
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
        'Kepala_namaLabel
        '
        Kepala_namaLabel.AutoSize = True
        Kepala_namaLabel.Location = New System.Drawing.Point(33, 32)
        Kepala_namaLabel.Name = "Kepala_namaLabel"
        Kepala_namaLabel.Size = New System.Drawing.Size(141, 13)
        Kepala_namaLabel.TabIndex = 55
        Kepala_namaLabel.Text = "1. Nama Lengkap dan Gelar"
        '
        'Kepala_namaTextBox
        '
        Me.Kepala_namaTextBox.Location = New System.Drawing.Point(193, 29)
        Me.Kepala_namaTextBox.Name = "Kepala_namaTextBox"
        Me.Kepala_namaTextBox.Size = New System.Drawing.Size(235, 20)
        Me.Kepala_namaTextBox.TabIndex = 56
        '
        'Kepala_jnskelaminLabel
        '
        Kepala_jnskelaminLabel.AutoSize = True
        Kepala_jnskelaminLabel.Location = New System.Drawing.Point(33, 58)
        Kepala_jnskelaminLabel.Name = "Kepala_jnskelaminLabel"
        Kepala_jnskelaminLabel.Size = New System.Drawing.Size(83, 13)
        Kepala_jnskelaminLabel.TabIndex = 57
        Kepala_jnskelaminLabel.Text = "2. Jenis Kelamin"
        '
        'Kepala_jnskelaminComboBox
        '
        Me.Kepala_jnskelaminComboBox.FormattingEnabled = True
        Me.Kepala_jnskelaminComboBox.Items.AddRange(New Object() {"Laki-laki", "Perempuan"})
        Me.Kepala_jnskelaminComboBox.Location = New System.Drawing.Point(193, 55)
        Me.Kepala_jnskelaminComboBox.Name = "Kepala_jnskelaminComboBox"
        Me.Kepala_jnskelaminComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Kepala_jnskelaminComboBox.TabIndex = 58
        '
        'Kepala_statusLabel
        '
        Kepala_statusLabel.AutoSize = True
        Kepala_statusLabel.Location = New System.Drawing.Point(33, 85)
        Kepala_statusLabel.Name = "Kepala_statusLabel"
        Kepala_statusLabel.Size = New System.Drawing.Size(117, 13)
        Kepala_statusLabel.TabIndex = 59
        Kepala_statusLabel.Text = "3. Status Kepegawaian"
        '
        'Kepala_statusComboBox
        '
        Me.Kepala_statusComboBox.FormattingEnabled = True
        Me.Kepala_statusComboBox.Items.AddRange(New Object() {"PNS", "Non-PNS"})
        Me.Kepala_statusComboBox.Location = New System.Drawing.Point(193, 82)
        Me.Kepala_statusComboBox.Name = "Kepala_statusComboBox"
        Me.Kepala_statusComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Kepala_statusComboBox.TabIndex = 60
        '
        'Kepala_nipLabel
        '
        Kepala_nipLabel.AutoSize = True
        Kepala_nipLabel.Location = New System.Drawing.Point(33, 112)
        Kepala_nipLabel.Name = "Kepala_nipLabel"
        Kepala_nipLabel.Size = New System.Drawing.Size(37, 13)
        Kepala_nipLabel.TabIndex = 61
        Kepala_nipLabel.Text = "4. NIP"
        '
        'Kepala_nipTextBox
        '
        Me.Kepala_nipTextBox.Location = New System.Drawing.Point(193, 109)
        Me.Kepala_nipTextBox.Name = "Kepala_nipTextBox"
        Me.Kepala_nipTextBox.Size = New System.Drawing.Size(235, 20)
        Me.Kepala_nipTextBox.TabIndex = 62
        '
        'Kepala_pendidikanLabel
        '
        Kepala_pendidikanLabel.AutoSize = True
        Kepala_pendidikanLabel.Location = New System.Drawing.Point(33, 138)
        Kepala_pendidikanLabel.Name = "Kepala_pendidikanLabel"
        Kepala_pendidikanLabel.Size = New System.Drawing.Size(114, 13)
        Kepala_pendidikanLabel.TabIndex = 63
        Kepala_pendidikanLabel.Text = "5. Pendidikan Terakhir"
        '
        'Kepala_pendidikanComboBox
        '
        Me.Kepala_pendidikanComboBox.FormattingEnabled = True
        Me.Kepala_pendidikanComboBox.Items.AddRange(New Object() {"<= SLTA", "D1", "D2", "D3", "D4", "S1", "S2", "S3"})
        Me.Kepala_pendidikanComboBox.Location = New System.Drawing.Point(193, 135)
        Me.Kepala_pendidikanComboBox.Name = "Kepala_pendidikanComboBox"
        Me.Kepala_pendidikanComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Kepala_pendidikanComboBox.TabIndex = 64
        '
        'Kepala_setifikasiLabel
        '
        Kepala_setifikasiLabel.AutoSize = True
        Kepala_setifikasiLabel.Location = New System.Drawing.Point(33, 165)
        Kepala_setifikasiLabel.Name = "Kepala_setifikasiLabel"
        Kepala_setifikasiLabel.Size = New System.Drawing.Size(97, 13)
        Kepala_setifikasiLabel.TabIndex = 65
        Kepala_setifikasiLabel.Text = "6. Status Sertifikasi"
        '
        'Kepala_setifikasiComboBox
        '
        Me.Kepala_setifikasiComboBox.FormattingEnabled = True
        Me.Kepala_setifikasiComboBox.Items.AddRange(New Object() {"Sudah Sertifikasi", "Belum Sertifikasi"})
        Me.Kepala_setifikasiComboBox.Location = New System.Drawing.Point(193, 162)
        Me.Kepala_setifikasiComboBox.Name = "Kepala_setifikasiComboBox"
        Me.Kepala_setifikasiComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Kepala_setifikasiComboBox.TabIndex = 66
        '
        'Kepala_telpLabel
        '
        Kepala_telpLabel.AutoSize = True
        Kepala_telpLabel.Location = New System.Drawing.Point(33, 192)
        Kepala_telpLabel.Name = "Kepala_telpLabel"
        Kepala_telpLabel.Size = New System.Drawing.Size(68, 13)
        Kepala_telpLabel.TabIndex = 67
        Kepala_telpLabel.Text = "7. Nomor HP"
        '
        'Kepala_telpTextBox
        '
        Me.Kepala_telpTextBox.Location = New System.Drawing.Point(193, 189)
        Me.Kepala_telpTextBox.Name = "Kepala_telpTextBox"
        Me.Kepala_telpTextBox.Size = New System.Drawing.Size(235, 20)
        Me.Kepala_telpTextBox.TabIndex = 68
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(10, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(389, 17)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "H. Pengelolaan Bantuan Operasional Sekolah (BOS)"
        '
        'Bos_bendaharaLabel
        '
        Bos_bendaharaLabel.AutoSize = True
        Bos_bendaharaLabel.Location = New System.Drawing.Point(36, 244)
        Bos_bendaharaLabel.Name = "Bos_bendaharaLabel"
        Bos_bendaharaLabel.Size = New System.Drawing.Size(127, 13)
        Bos_bendaharaLabel.TabIndex = 70
        Bos_bendaharaLabel.Text = "1. Nama Bendahara BOS"
        '
        'Bos_bendaharaTextBox
        '
        Me.Bos_bendaharaTextBox.Location = New System.Drawing.Point(193, 241)
        Me.Bos_bendaharaTextBox.Name = "Bos_bendaharaTextBox"
        Me.Bos_bendaharaTextBox.Size = New System.Drawing.Size(235, 20)
        Me.Bos_bendaharaTextBox.TabIndex = 71
        '
        'Bos_rekeningLabel
        '
        Bos_rekeningLabel.AutoSize = True
        Bos_rekeningLabel.Location = New System.Drawing.Point(36, 270)
        Bos_rekeningLabel.Name = "Bos_rekeningLabel"
        Bos_rekeningLabel.Size = New System.Drawing.Size(149, 13)
        Bos_rekeningLabel.TabIndex = 72
        Bos_rekeningLabel.Text = "2. Nomor Rekening Madrasah"
        '
        'Bos_rekeningTextBox
        '
        Me.Bos_rekeningTextBox.Location = New System.Drawing.Point(193, 267)
        Me.Bos_rekeningTextBox.Name = "Bos_rekeningTextBox"
        Me.Bos_rekeningTextBox.Size = New System.Drawing.Size(235, 20)
        Me.Bos_rekeningTextBox.TabIndex = 73
        '
        'Bos_rekening_milikLabel
        '
        Bos_rekening_milikLabel.AutoSize = True
        Bos_rekening_milikLabel.Location = New System.Drawing.Point(36, 296)
        Bos_rekening_milikLabel.Name = "Bos_rekening_milikLabel"
        Bos_rekening_milikLabel.Size = New System.Drawing.Size(158, 13)
        Bos_rekening_milikLabel.TabIndex = 74
        Bos_rekening_milikLabel.Text = "3. Atas Nama/Pemilik Rekening"
        '
        'Bos_rekening_milikTextBox
        '
        Me.Bos_rekening_milikTextBox.Location = New System.Drawing.Point(193, 293)
        Me.Bos_rekening_milikTextBox.Name = "Bos_rekening_milikTextBox"
        Me.Bos_rekening_milikTextBox.Size = New System.Drawing.Size(235, 20)
        Me.Bos_rekening_milikTextBox.TabIndex = 75
        '
        'Bos_bankLabel
        '
        Bos_bankLabel.AutoSize = True
        Bos_bankLabel.Location = New System.Drawing.Point(36, 322)
        Bos_bankLabel.Name = "Bos_bankLabel"
        Bos_bankLabel.Size = New System.Drawing.Size(79, 13)
        Bos_bankLabel.TabIndex = 76
        Bos_bankLabel.Text = "4. Nama BANK"
        '
        'Bos_bankTextBox
        '
        Me.Bos_bankTextBox.Location = New System.Drawing.Point(193, 319)
        Me.Bos_bankTextBox.Name = "Bos_bankTextBox"
        Me.Bos_bankTextBox.Size = New System.Drawing.Size(235, 20)
        Me.Bos_bankTextBox.TabIndex = 77
        '
        'Bos_infoLabel
        '
        Bos_infoLabel.AutoSize = True
        Bos_infoLabel.Location = New System.Drawing.Point(36, 348)
        Bos_infoLabel.Name = "Bos_infoLabel"
        Bos_infoLabel.Size = New System.Drawing.Size(88, 13)
        Bos_infoLabel.TabIndex = 78
        Bos_infoLabel.Text = "5. Cabang BANK"
        '
        'Bos_infoTextBox
        '
        Me.Bos_infoTextBox.Location = New System.Drawing.Point(193, 345)
        Me.Bos_infoTextBox.Name = "Bos_infoTextBox"
        Me.Bos_infoTextBox.Size = New System.Drawing.Size(235, 20)
        Me.Bos_infoTextBox.TabIndex = 79
        '
        'Lok_jarak_propLabel
        '
        Lok_jarak_propLabel.AutoSize = True
        Lok_jarak_propLabel.Location = New System.Drawing.Point(505, 35)
        Lok_jarak_propLabel.Name = "Lok_jarak_propLabel"
        Lok_jarak_propLabel.Size = New System.Drawing.Size(148, 13)
        Lok_jarak_propLabel.TabIndex = 80
        Lok_jarak_propLabel.Text = "1. Jarak ke Kemenag Propinsi"
        '
        'Lok_jarak_propComboBox
        '
        Me.Lok_jarak_propComboBox.FormattingEnabled = True
        Me.Lok_jarak_propComboBox.Items.AddRange(New Object() {"< 1 km", "1 - 2 km", "3 - 5 km", "6 - 10 km", "> 10 km"})
        Me.Lok_jarak_propComboBox.Location = New System.Drawing.Point(695, 32)
        Me.Lok_jarak_propComboBox.Name = "Lok_jarak_propComboBox"
        Me.Lok_jarak_propComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Lok_jarak_propComboBox.TabIndex = 81
        '
        'Lok_jarak_kabLabel
        '
        Lok_jarak_kabLabel.AutoSize = True
        Lok_jarak_kabLabel.Location = New System.Drawing.Point(505, 62)
        Lok_jarak_kabLabel.Name = "Lok_jarak_kabLabel"
        Lok_jarak_kabLabel.Size = New System.Drawing.Size(157, 13)
        Lok_jarak_kabLabel.TabIndex = 82
        Lok_jarak_kabLabel.Text = "2. Jarak ke Kemenag Kab/Kota"
        '
        'Lok_jarak_kabComboBox
        '
        Me.Lok_jarak_kabComboBox.FormattingEnabled = True
        Me.Lok_jarak_kabComboBox.Items.AddRange(New Object() {"< 1 km", "1 - 2 km", "3 - 5 km", "6 - 10 km", "> 10 km"})
        Me.Lok_jarak_kabComboBox.Location = New System.Drawing.Point(695, 59)
        Me.Lok_jarak_kabComboBox.Name = "Lok_jarak_kabComboBox"
        Me.Lok_jarak_kabComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Lok_jarak_kabComboBox.TabIndex = 83
        '
        'Lok_jarak_mtsLabel
        '
        Lok_jarak_mtsLabel.AutoSize = True
        Lok_jarak_mtsLabel.Location = New System.Drawing.Point(505, 89)
        Lok_jarak_mtsLabel.Name = "Lok_jarak_mtsLabel"
        Lok_jarak_mtsLabel.Size = New System.Drawing.Size(130, 13)
        Lok_jarak_mtsLabel.TabIndex = 84
        Lok_jarak_mtsLabel.Text = "3. Jarak ke MTs Terdekat"
        '
        'Lok_jarak_mtsComboBox
        '
        Me.Lok_jarak_mtsComboBox.FormattingEnabled = True
        Me.Lok_jarak_mtsComboBox.Items.AddRange(New Object() {"< 1 km", "1 - 2 km", "3 - 5 km", "6 - 10 km", "> 10 km"})
        Me.Lok_jarak_mtsComboBox.Location = New System.Drawing.Point(695, 86)
        Me.Lok_jarak_mtsComboBox.Name = "Lok_jarak_mtsComboBox"
        Me.Lok_jarak_mtsComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Lok_jarak_mtsComboBox.TabIndex = 85
        '
        'Lok_jarak_smpLabel
        '
        Lok_jarak_smpLabel.AutoSize = True
        Lok_jarak_smpLabel.Location = New System.Drawing.Point(505, 116)
        Lok_jarak_smpLabel.Name = "Lok_jarak_smpLabel"
        Lok_jarak_smpLabel.Size = New System.Drawing.Size(132, 13)
        Lok_jarak_smpLabel.TabIndex = 86
        Lok_jarak_smpLabel.Text = "4. Jarak ke SMP Terdekat"
        '
        'Lok_jarak_smpComboBox
        '
        Me.Lok_jarak_smpComboBox.FormattingEnabled = True
        Me.Lok_jarak_smpComboBox.Items.AddRange(New Object() {"< 1 km", "1 - 2 km", "3 - 5 km", "6 - 10 km", "> 10 km"})
        Me.Lok_jarak_smpComboBox.Location = New System.Drawing.Point(695, 113)
        Me.Lok_jarak_smpComboBox.Name = "Lok_jarak_smpComboBox"
        Me.Lok_jarak_smpComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Lok_jarak_smpComboBox.TabIndex = 87
        '
        'Lok_jarak_maLabel
        '
        Lok_jarak_maLabel.AutoSize = True
        Lok_jarak_maLabel.Location = New System.Drawing.Point(505, 143)
        Lok_jarak_maLabel.Name = "Lok_jarak_maLabel"
        Lok_jarak_maLabel.Size = New System.Drawing.Size(125, 13)
        Lok_jarak_maLabel.TabIndex = 88
        Lok_jarak_maLabel.Text = "5. Jarak ke MA Terdekat"
        '
        'Lok_jarak_maComboBox
        '
        Me.Lok_jarak_maComboBox.FormattingEnabled = True
        Me.Lok_jarak_maComboBox.Items.AddRange(New Object() {"< 1 km", "1 - 2 km", "3 - 5 km", "6 - 10 km", "> 10 km"})
        Me.Lok_jarak_maComboBox.Location = New System.Drawing.Point(695, 140)
        Me.Lok_jarak_maComboBox.Name = "Lok_jarak_maComboBox"
        Me.Lok_jarak_maComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Lok_jarak_maComboBox.TabIndex = 89
        '
        'Lok_jarak_smaLabel
        '
        Lok_jarak_smaLabel.AutoSize = True
        Lok_jarak_smaLabel.Location = New System.Drawing.Point(505, 170)
        Lok_jarak_smaLabel.Name = "Lok_jarak_smaLabel"
        Lok_jarak_smaLabel.Size = New System.Drawing.Size(132, 13)
        Lok_jarak_smaLabel.TabIndex = 90
        Lok_jarak_smaLabel.Text = "6. Jarak ke SMA Terdekat"
        '
        'Lok_jarak_smaComboBox
        '
        Me.Lok_jarak_smaComboBox.FormattingEnabled = True
        Me.Lok_jarak_smaComboBox.Items.AddRange(New Object() {"< 1 km", "1 - 2 km", "3 - 5 km", "6 - 10 km", "> 10 km"})
        Me.Lok_jarak_smaComboBox.Location = New System.Drawing.Point(695, 167)
        Me.Lok_jarak_smaComboBox.Name = "Lok_jarak_smaComboBox"
        Me.Lok_jarak_smaComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Lok_jarak_smaComboBox.TabIndex = 91
        '
        'Lok_jarak_ptaiLabel
        '
        Lok_jarak_ptaiLabel.AutoSize = True
        Lok_jarak_ptaiLabel.Location = New System.Drawing.Point(505, 197)
        Lok_jarak_ptaiLabel.Name = "Lok_jarak_ptaiLabel"
        Lok_jarak_ptaiLabel.Size = New System.Drawing.Size(134, 13)
        Lok_jarak_ptaiLabel.TabIndex = 92
        Lok_jarak_ptaiLabel.Text = "7. Jarak Ke PTAI Terdekat"
        '
        'Lok_jarak_ptaiComboBox
        '
        Me.Lok_jarak_ptaiComboBox.FormattingEnabled = True
        Me.Lok_jarak_ptaiComboBox.Items.AddRange(New Object() {"< 1 km", "1 - 2 km", "3 - 5 km", "6 - 10 km", "> 10 km"})
        Me.Lok_jarak_ptaiComboBox.Location = New System.Drawing.Point(695, 194)
        Me.Lok_jarak_ptaiComboBox.Name = "Lok_jarak_ptaiComboBox"
        Me.Lok_jarak_ptaiComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Lok_jarak_ptaiComboBox.TabIndex = 93
        '
        'Lok_jarak_ptuLabel
        '
        Lok_jarak_ptuLabel.AutoSize = True
        Lok_jarak_ptuLabel.Location = New System.Drawing.Point(505, 224)
        Lok_jarak_ptuLabel.Name = "Lok_jarak_ptuLabel"
        Lok_jarak_ptuLabel.Size = New System.Drawing.Size(131, 13)
        Lok_jarak_ptuLabel.TabIndex = 94
        Lok_jarak_ptuLabel.Text = "8. Jarak ke PTU Terdekat"
        '
        'Lok_jarak_ptuComboBox
        '
        Me.Lok_jarak_ptuComboBox.FormattingEnabled = True
        Me.Lok_jarak_ptuComboBox.Items.AddRange(New Object() {"< 1 km", "1 - 2 km", "3 - 5 km", "6 - 10 km", "> 10 km"})
        Me.Lok_jarak_ptuComboBox.Location = New System.Drawing.Point(695, 221)
        Me.Lok_jarak_ptuComboBox.Name = "Lok_jarak_ptuComboBox"
        Me.Lok_jarak_ptuComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Lok_jarak_ptuComboBox.TabIndex = 95
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Field1TextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(512, 290)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(303, 74)
        Me.GroupBox1.TabIndex = 98
        Me.GroupBox1.TabStop = False
        '
        'Field1TextBox
        '
        Me.Field1TextBox.Location = New System.Drawing.Point(20, 32)
        Me.Field1TextBox.Name = "Field1TextBox"
        Me.Field1TextBox.Size = New System.Drawing.Size(268, 20)
        Me.Field1TextBox.TabIndex = 98
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(533, 265)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox1.TabIndex = 99
        Me.CheckBox1.Text = "Ganti Password"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FrmProfilLembaga_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(938, 596)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmProfilLembaga_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Kepala_namaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kepala_jnskelaminComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Kepala_statusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Kepala_nipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kepala_pendidikanComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Kepala_setifikasiComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Kepala_telpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bos_bendaharaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bos_rekeningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bos_rekening_milikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bos_bankTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bos_infoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Field1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lok_jarak_propComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Lok_jarak_kabComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Lok_jarak_mtsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Lok_jarak_smpComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Lok_jarak_maComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Lok_jarak_smaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Lok_jarak_ptaiComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Lok_jarak_ptuComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
