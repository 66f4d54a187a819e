<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProfilLembaga_1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProfilLembaga_1))
        Dim WebsiteLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim No_sk_lembagaLabel As System.Windows.Forms.Label
        Dim Berdiri_tglLabel As System.Windows.Forms.Label
        Dim No_skLabel As System.Windows.Forms.Label
        Dim Tanggal_skLabel As System.Windows.Forms.Label
        Dim Status_akreditasiLabel As System.Windows.Forms.Label
        Dim No_sk_akreditasiLabel As System.Windows.Forms.Label
        Dim Tgl_akreditasiLabel As System.Windows.Forms.Label
        Dim Kkm_statusLabel As System.Windows.Forms.Label
        Dim Kkm_indukLabel As System.Windows.Forms.Label
        Dim Kkm_anak_jumlahLabel As System.Windows.Forms.Label
        Dim KomiteLabel As System.Windows.Forms.Label
        Dim Asrama_siswaLabel As System.Windows.Forms.Label
        Dim Madrasah_penyelenggaraLabel As System.Windows.Forms.Label
        Dim Madrasah_organisasiLabel As System.Windows.Forms.Label
        Dim Madrasah_organisasi_namaLabel As System.Windows.Forms.Label
        Dim Madrasah_pontrenLabel As System.Windows.Forms.Label
        Dim Madrasah_pontren_namaLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Madrasah_penyelenggaraComboBox = New System.Windows.Forms.ComboBox()
        Me.Madrasah_organisasiComboBox = New System.Windows.Forms.ComboBox()
        Me.Madrasah_organisasi_namaTextBox = New System.Windows.Forms.TextBox()
        Me.Madrasah_pontrenComboBox = New System.Windows.Forms.ComboBox()
        Me.Madrasah_pontren_namaTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Kkm_statusComboBox = New System.Windows.Forms.ComboBox()
        Me.Kkm_indukTextBox = New System.Windows.Forms.TextBox()
        Me.Kkm_anak_jumlahTextBox = New System.Windows.Forms.TextBox()
        Me.KomiteComboBox = New System.Windows.Forms.ComboBox()
        Me.Asrama_siswaComboBox = New System.Windows.Forms.ComboBox()
        Me.No_sk_lembagaTextBox = New System.Windows.Forms.TextBox()
        Me.Berdiri_tglTextBox = New System.Windows.Forms.TextBox()
        Me.No_skTextBox = New System.Windows.Forms.TextBox()
        Me.Tanggal_skTextBox = New System.Windows.Forms.TextBox()
        Me.Status_akreditasiComboBox = New System.Windows.Forms.ComboBox()
        Me.No_sk_akreditasiTextBox = New System.Windows.Forms.TextBox()
        Me.Tgl_akreditasiTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WebsiteTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        WebsiteLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        No_sk_lembagaLabel = New System.Windows.Forms.Label()
        Berdiri_tglLabel = New System.Windows.Forms.Label()
        No_skLabel = New System.Windows.Forms.Label()
        Tanggal_skLabel = New System.Windows.Forms.Label()
        Status_akreditasiLabel = New System.Windows.Forms.Label()
        No_sk_akreditasiLabel = New System.Windows.Forms.Label()
        Tgl_akreditasiLabel = New System.Windows.Forms.Label()
        Kkm_statusLabel = New System.Windows.Forms.Label()
        Kkm_indukLabel = New System.Windows.Forms.Label()
        Kkm_anak_jumlahLabel = New System.Windows.Forms.Label()
        KomiteLabel = New System.Windows.Forms.Label()
        Asrama_siswaLabel = New System.Windows.Forms.Label()
        Madrasah_penyelenggaraLabel = New System.Windows.Forms.Label()
        Madrasah_organisasiLabel = New System.Windows.Forms.Label()
        Madrasah_organisasi_namaLabel = New System.Windows.Forms.Label()
        Madrasah_pontrenLabel = New System.Windows.Forms.Label()
        Madrasah_pontren_namaLabel = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebsiteLabel
        '
        WebsiteLabel.AutoSize = True
        WebsiteLabel.Location = New System.Drawing.Point(33, 36)
        WebsiteLabel.Name = "WebsiteLabel"
        WebsiteLabel.Size = New System.Drawing.Size(143, 13)
        WebsiteLabel.TabIndex = 55
        WebsiteLabel.Text = "1. Alamat Website Madrasah"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(33, 62)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(129, 13)
        EmailLabel.TabIndex = 57
        EmailLabel.Text = "2. Alamat Email Madrasah"
        '
        'No_sk_lembagaLabel
        '
        No_sk_lembagaLabel.AutoSize = True
        No_sk_lembagaLabel.Location = New System.Drawing.Point(37, 120)
        No_sk_lembagaLabel.Name = "No_sk_lembagaLabel"
        No_sk_lembagaLabel.Size = New System.Drawing.Size(97, 13)
        No_sk_lembagaLabel.TabIndex = 60
        No_sk_lembagaLabel.Text = "1. No SK Pendirian"
        '
        'Berdiri_tglLabel
        '
        Berdiri_tglLabel.AutoSize = True
        Berdiri_tglLabel.Location = New System.Drawing.Point(37, 146)
        Berdiri_tglLabel.Name = "Berdiri_tglLabel"
        Berdiri_tglLabel.Size = New System.Drawing.Size(98, 13)
        Berdiri_tglLabel.TabIndex = 62
        Berdiri_tglLabel.Text = "2. Tgl SK Pendirian"
        '
        'No_skLabel
        '
        No_skLabel.AutoSize = True
        No_skLabel.Location = New System.Drawing.Point(37, 173)
        No_skLabel.Name = "No_skLabel"
        No_skLabel.Size = New System.Drawing.Size(128, 13)
        No_skLabel.TabIndex = 64
        No_skLabel.Text = "3. No. SK Ijin Operasional"
        '
        'Tanggal_skLabel
        '
        Tanggal_skLabel.AutoSize = True
        Tanggal_skLabel.Location = New System.Drawing.Point(37, 199)
        Tanggal_skLabel.Name = "Tanggal_skLabel"
        Tanggal_skLabel.Size = New System.Drawing.Size(126, 13)
        Tanggal_skLabel.TabIndex = 66
        Tanggal_skLabel.Text = "4. Tgl SK Ijin Operasional"
        '
        'Status_akreditasiLabel
        '
        Status_akreditasiLabel.AutoSize = True
        Status_akreditasiLabel.Location = New System.Drawing.Point(37, 225)
        Status_akreditasiLabel.Name = "Status_akreditasiLabel"
        Status_akreditasiLabel.Size = New System.Drawing.Size(98, 13)
        Status_akreditasiLabel.TabIndex = 68
        Status_akreditasiLabel.Text = "5. Status Akreditasi"
        '
        'No_sk_akreditasiLabel
        '
        No_sk_akreditasiLabel.AutoSize = True
        No_sk_akreditasiLabel.Location = New System.Drawing.Point(37, 252)
        No_sk_akreditasiLabel.Name = "No_sk_akreditasiLabel"
        No_sk_akreditasiLabel.Size = New System.Drawing.Size(102, 13)
        No_sk_akreditasiLabel.TabIndex = 70
        No_sk_akreditasiLabel.Text = "6. No. SK Akreditasi"
        '
        'Tgl_akreditasiLabel
        '
        Tgl_akreditasiLabel.AutoSize = True
        Tgl_akreditasiLabel.Location = New System.Drawing.Point(37, 278)
        Tgl_akreditasiLabel.Name = "Tgl_akreditasiLabel"
        Tgl_akreditasiLabel.Size = New System.Drawing.Size(100, 13)
        Tgl_akreditasiLabel.TabIndex = 72
        Tgl_akreditasiLabel.Text = "7. Tgl SK Akreditasi"
        '
        'Kkm_statusLabel
        '
        Kkm_statusLabel.AutoSize = True
        Kkm_statusLabel.Location = New System.Drawing.Point(457, 34)
        Kkm_statusLabel.Name = "Kkm_statusLabel"
        Kkm_statusLabel.Size = New System.Drawing.Size(106, 13)
        Kkm_statusLabel.TabIndex = 74
        Kkm_statusLabel.Text = "1. Status dalam KKM"
        '
        'Kkm_indukLabel
        '
        Kkm_indukLabel.AutoSize = True
        Kkm_indukLabel.Location = New System.Drawing.Point(457, 61)
        Kkm_indukLabel.Name = "Kkm_indukLabel"
        Kkm_indukLabel.Size = New System.Drawing.Size(274, 13)
        Kkm_indukLabel.TabIndex = 76
        Kkm_indukLabel.Text = "2. Jika sebagai Anggota, sebutkan Nama Madrasah Induk"
        '
        'Kkm_anak_jumlahLabel
        '
        Kkm_anak_jumlahLabel.AutoSize = True
        Kkm_anak_jumlahLabel.Location = New System.Drawing.Point(457, 87)
        Kkm_anak_jumlahLabel.Name = "Kkm_anak_jumlahLabel"
        Kkm_anak_jumlahLabel.Size = New System.Drawing.Size(282, 13)
        Kkm_anak_jumlahLabel.TabIndex = 78
        Kkm_anak_jumlahLabel.Text = "3. Jika sebagai Induk KKM, berapa jumlah anggota KKM"
        '
        'KomiteLabel
        '
        KomiteLabel.AutoSize = True
        KomiteLabel.Location = New System.Drawing.Point(457, 113)
        KomiteLabel.Name = "KomiteLabel"
        KomiteLabel.Size = New System.Drawing.Size(101, 13)
        KomiteLabel.TabIndex = 80
        KomiteLabel.Text = "4. Komite Madrasah"
        '
        'Asrama_siswaLabel
        '
        Asrama_siswaLabel.AutoSize = True
        Asrama_siswaLabel.Location = New System.Drawing.Point(457, 140)
        Asrama_siswaLabel.Name = "Asrama_siswaLabel"
        Asrama_siswaLabel.Size = New System.Drawing.Size(85, 13)
        Asrama_siswaLabel.TabIndex = 82
        Asrama_siswaLabel.Text = "5. Asrama Siswa"
        '
        'Madrasah_penyelenggaraLabel
        '
        Madrasah_penyelenggaraLabel.AutoSize = True
        Madrasah_penyelenggaraLabel.Location = New System.Drawing.Point(459, 210)
        Madrasah_penyelenggaraLabel.Name = "Madrasah_penyelenggaraLabel"
        Madrasah_penyelenggaraLabel.Size = New System.Drawing.Size(140, 13)
        Madrasah_penyelenggaraLabel.TabIndex = 86
        Madrasah_penyelenggaraLabel.Text = "1. Penyelenggara Madrasah"
        '
        'Madrasah_organisasiLabel
        '
        Madrasah_organisasiLabel.AutoSize = True
        Madrasah_organisasiLabel.Location = New System.Drawing.Point(459, 237)
        Madrasah_organisasiLabel.Name = "Madrasah_organisasiLabel"
        Madrasah_organisasiLabel.Size = New System.Drawing.Size(337, 13)
        Madrasah_organisasiLabel.TabIndex = 88
        Madrasah_organisasiLabel.Text = "2. Jika ""Yayasan/Organisasi Keagamaan"", sebutkan afiliasi organisasi"
        '
        'Madrasah_organisasi_namaLabel
        '
        Madrasah_organisasi_namaLabel.AutoSize = True
        Madrasah_organisasi_namaLabel.Location = New System.Drawing.Point(459, 287)
        Madrasah_organisasi_namaLabel.Name = "Madrasah_organisasi_namaLabel"
        Madrasah_organisasi_namaLabel.Size = New System.Drawing.Size(96, 13)
        Madrasah_organisasi_namaLabel.TabIndex = 90
        Madrasah_organisasi_namaLabel.Text = "Lainnya, Sebutkan"
        '
        'Madrasah_pontrenLabel
        '
        Madrasah_pontrenLabel.AutoSize = True
        Madrasah_pontrenLabel.Location = New System.Drawing.Point(459, 313)
        Madrasah_pontrenLabel.Name = "Madrasah_pontrenLabel"
        Madrasah_pontrenLabel.Size = New System.Drawing.Size(324, 13)
        Madrasah_pontrenLabel.TabIndex = 92
        Madrasah_pontrenLabel.Text = "3. Apakah Madrasah berada di bawah naungan Pondok Pesantren"
        '
        'Madrasah_pontren_namaLabel
        '
        Madrasah_pontren_namaLabel.AutoSize = True
        Madrasah_pontren_namaLabel.Location = New System.Drawing.Point(459, 340)
        Madrasah_pontren_namaLabel.Name = "Madrasah_pontren_namaLabel"
        Madrasah_pontren_namaLabel.Size = New System.Drawing.Size(277, 13)
        Madrasah_pontren_namaLabel.TabIndex = 94
        Madrasah_pontren_namaLabel.Text = "4. Jika ""Ya"", sebutkan Nama Pondok Pesantren tersebut"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.Snow
        Label9.Location = New System.Drawing.Point(296, 146)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(123, 13)
        Label9.TabIndex = 96
        Label9.Text = "Contoh: 27/02/2014"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.Snow
        Label10.Location = New System.Drawing.Point(296, 199)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(123, 13)
        Label10.TabIndex = 97
        Label10.Text = "Contoh: 27/02/2014"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Snow
        Label11.Location = New System.Drawing.Point(296, 278)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(123, 13)
        Label11.TabIndex = 98
        Label11.Text = "Contoh: 27/02/2014"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 563)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Simpan"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel3.Controls.Add(Label11)
        Me.Panel3.Controls.Add(Label10)
        Me.Panel3.Controls.Add(Label9)
        Me.Panel3.Controls.Add(Madrasah_penyelenggaraLabel)
        Me.Panel3.Controls.Add(Me.Madrasah_penyelenggaraComboBox)
        Me.Panel3.Controls.Add(Madrasah_organisasiLabel)
        Me.Panel3.Controls.Add(Me.Madrasah_organisasiComboBox)
        Me.Panel3.Controls.Add(Madrasah_organisasi_namaLabel)
        Me.Panel3.Controls.Add(Me.Madrasah_organisasi_namaTextBox)
        Me.Panel3.Controls.Add(Madrasah_pontrenLabel)
        Me.Panel3.Controls.Add(Me.Madrasah_pontrenComboBox)
        Me.Panel3.Controls.Add(Madrasah_pontren_namaLabel)
        Me.Panel3.Controls.Add(Me.Madrasah_pontren_namaTextBox)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Kkm_statusLabel)
        Me.Panel3.Controls.Add(Me.Kkm_statusComboBox)
        Me.Panel3.Controls.Add(Kkm_indukLabel)
        Me.Panel3.Controls.Add(Me.Kkm_indukTextBox)
        Me.Panel3.Controls.Add(Kkm_anak_jumlahLabel)
        Me.Panel3.Controls.Add(Me.Kkm_anak_jumlahTextBox)
        Me.Panel3.Controls.Add(KomiteLabel)
        Me.Panel3.Controls.Add(Me.KomiteComboBox)
        Me.Panel3.Controls.Add(Asrama_siswaLabel)
        Me.Panel3.Controls.Add(Me.Asrama_siswaComboBox)
        Me.Panel3.Controls.Add(No_sk_lembagaLabel)
        Me.Panel3.Controls.Add(Me.No_sk_lembagaTextBox)
        Me.Panel3.Controls.Add(Berdiri_tglLabel)
        Me.Panel3.Controls.Add(Me.Berdiri_tglTextBox)
        Me.Panel3.Controls.Add(No_skLabel)
        Me.Panel3.Controls.Add(Me.No_skTextBox)
        Me.Panel3.Controls.Add(Tanggal_skLabel)
        Me.Panel3.Controls.Add(Me.Tanggal_skTextBox)
        Me.Panel3.Controls.Add(Status_akreditasiLabel)
        Me.Panel3.Controls.Add(Me.Status_akreditasiComboBox)
        Me.Panel3.Controls.Add(No_sk_akreditasiLabel)
        Me.Panel3.Controls.Add(Me.No_sk_akreditasiTextBox)
        Me.Panel3.Controls.Add(Tgl_akreditasiLabel)
        Me.Panel3.Controls.Add(Me.Tgl_akreditasiTextBox)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(WebsiteLabel)
        Me.Panel3.Controls.Add(Me.WebsiteTextBox)
        Me.Panel3.Controls.Add(EmailLabel)
        Me.Panel3.Controls.Add(Me.EmailTextBox)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(7, 155)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(924, 397)
        Me.Panel3.TabIndex = 8
        '
        'Madrasah_penyelenggaraComboBox
        '
        Me.Madrasah_penyelenggaraComboBox.FormattingEnabled = True
        Me.Madrasah_penyelenggaraComboBox.Items.AddRange(New Object() {"Organisasi Keagamaan", "Yayasan", "Perorangan"})
        Me.Madrasah_penyelenggaraComboBox.Location = New System.Drawing.Point(614, 207)
        Me.Madrasah_penyelenggaraComboBox.Name = "Madrasah_penyelenggaraComboBox"
        Me.Madrasah_penyelenggaraComboBox.Size = New System.Drawing.Size(226, 21)
        Me.Madrasah_penyelenggaraComboBox.TabIndex = 87
        '
        'Madrasah_organisasiComboBox
        '
        Me.Madrasah_organisasiComboBox.FormattingEnabled = True
        Me.Madrasah_organisasiComboBox.Items.AddRange(New Object() {"NU", "DDI", "Hidayatulloh", "Mandiri", "Muhammadiyah", "MathlaulAnwar", "AlWashliah", "Persis", "AlKhairaat", "NW", "PUI", "PERTI", "GUPPI"})
        Me.Madrasah_organisasiComboBox.Location = New System.Drawing.Point(614, 257)
        Me.Madrasah_organisasiComboBox.Name = "Madrasah_organisasiComboBox"
        Me.Madrasah_organisasiComboBox.Size = New System.Drawing.Size(226, 21)
        Me.Madrasah_organisasiComboBox.TabIndex = 89
        '
        'Madrasah_organisasi_namaTextBox
        '
        Me.Madrasah_organisasi_namaTextBox.Location = New System.Drawing.Point(614, 284)
        Me.Madrasah_organisasi_namaTextBox.Name = "Madrasah_organisasi_namaTextBox"
        Me.Madrasah_organisasi_namaTextBox.Size = New System.Drawing.Size(226, 20)
        Me.Madrasah_organisasi_namaTextBox.TabIndex = 91
        '
        'Madrasah_pontrenComboBox
        '
        Me.Madrasah_pontrenComboBox.FormattingEnabled = True
        Me.Madrasah_pontrenComboBox.Items.AddRange(New Object() {"Ya", "Tidak"})
        Me.Madrasah_pontrenComboBox.Location = New System.Drawing.Point(784, 310)
        Me.Madrasah_pontrenComboBox.Name = "Madrasah_pontrenComboBox"
        Me.Madrasah_pontrenComboBox.Size = New System.Drawing.Size(56, 21)
        Me.Madrasah_pontrenComboBox.TabIndex = 93
        '
        'Madrasah_pontren_namaTextBox
        '
        Me.Madrasah_pontren_namaTextBox.Location = New System.Drawing.Point(614, 360)
        Me.Madrasah_pontren_namaTextBox.Name = "Madrasah_pontren_namaTextBox"
        Me.Madrasah_pontren_namaTextBox.Size = New System.Drawing.Size(226, 20)
        Me.Madrasah_pontren_namaTextBox.TabIndex = 95
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(457, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(293, 17)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "(Pertanyaan Khusus Madrasah Swasta)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(437, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(273, 17)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "F. Penyelenggara Madrasah Swasta "
        '
        'Kkm_statusComboBox
        '
        Me.Kkm_statusComboBox.FormattingEnabled = True
        Me.Kkm_statusComboBox.Items.AddRange(New Object() {"Induk", "Anggota", "Tidak Termasuk KKM"})
        Me.Kkm_statusComboBox.Location = New System.Drawing.Point(614, 31)
        Me.Kkm_statusComboBox.Name = "Kkm_statusComboBox"
        Me.Kkm_statusComboBox.Size = New System.Drawing.Size(226, 21)
        Me.Kkm_statusComboBox.TabIndex = 75
        '
        'Kkm_indukTextBox
        '
        Me.Kkm_indukTextBox.Location = New System.Drawing.Point(755, 58)
        Me.Kkm_indukTextBox.Name = "Kkm_indukTextBox"
        Me.Kkm_indukTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Kkm_indukTextBox.TabIndex = 77
        '
        'Kkm_anak_jumlahTextBox
        '
        Me.Kkm_anak_jumlahTextBox.Location = New System.Drawing.Point(755, 84)
        Me.Kkm_anak_jumlahTextBox.Name = "Kkm_anak_jumlahTextBox"
        Me.Kkm_anak_jumlahTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Kkm_anak_jumlahTextBox.TabIndex = 79
        '
        'KomiteComboBox
        '
        Me.KomiteComboBox.FormattingEnabled = True
        Me.KomiteComboBox.Items.AddRange(New Object() {"Sudah Terbentuk", "Belum Terbentuk"})
        Me.KomiteComboBox.Location = New System.Drawing.Point(614, 110)
        Me.KomiteComboBox.Name = "KomiteComboBox"
        Me.KomiteComboBox.Size = New System.Drawing.Size(226, 21)
        Me.KomiteComboBox.TabIndex = 81
        '
        'Asrama_siswaComboBox
        '
        Me.Asrama_siswaComboBox.FormattingEnabled = True
        Me.Asrama_siswaComboBox.Items.AddRange(New Object() {"Tersedia", "Tidak Tersedia"})
        Me.Asrama_siswaComboBox.Location = New System.Drawing.Point(614, 137)
        Me.Asrama_siswaComboBox.Name = "Asrama_siswaComboBox"
        Me.Asrama_siswaComboBox.Size = New System.Drawing.Size(226, 21)
        Me.Asrama_siswaComboBox.TabIndex = 83
        '
        'No_sk_lembagaTextBox
        '
        Me.No_sk_lembagaTextBox.Location = New System.Drawing.Point(182, 117)
        Me.No_sk_lembagaTextBox.Name = "No_sk_lembagaTextBox"
        Me.No_sk_lembagaTextBox.Size = New System.Drawing.Size(226, 20)
        Me.No_sk_lembagaTextBox.TabIndex = 61
        '
        'Berdiri_tglTextBox
        '
        Me.Berdiri_tglTextBox.Location = New System.Drawing.Point(182, 143)
        Me.Berdiri_tglTextBox.Name = "Berdiri_tglTextBox"
        Me.Berdiri_tglTextBox.Size = New System.Drawing.Size(109, 20)
        Me.Berdiri_tglTextBox.TabIndex = 63
        '
        'No_skTextBox
        '
        Me.No_skTextBox.Location = New System.Drawing.Point(182, 170)
        Me.No_skTextBox.Name = "No_skTextBox"
        Me.No_skTextBox.Size = New System.Drawing.Size(226, 20)
        Me.No_skTextBox.TabIndex = 65
        '
        'Tanggal_skTextBox
        '
        Me.Tanggal_skTextBox.Location = New System.Drawing.Point(182, 196)
        Me.Tanggal_skTextBox.Name = "Tanggal_skTextBox"
        Me.Tanggal_skTextBox.Size = New System.Drawing.Size(109, 20)
        Me.Tanggal_skTextBox.TabIndex = 67
        '
        'Status_akreditasiComboBox
        '
        Me.Status_akreditasiComboBox.FormattingEnabled = True
        Me.Status_akreditasiComboBox.Items.AddRange(New Object() {"A", "B", "C", "Tidak Terakreditasi"})
        Me.Status_akreditasiComboBox.Location = New System.Drawing.Point(182, 222)
        Me.Status_akreditasiComboBox.Name = "Status_akreditasiComboBox"
        Me.Status_akreditasiComboBox.Size = New System.Drawing.Size(226, 21)
        Me.Status_akreditasiComboBox.TabIndex = 69
        '
        'No_sk_akreditasiTextBox
        '
        Me.No_sk_akreditasiTextBox.Location = New System.Drawing.Point(182, 249)
        Me.No_sk_akreditasiTextBox.Name = "No_sk_akreditasiTextBox"
        Me.No_sk_akreditasiTextBox.Size = New System.Drawing.Size(226, 20)
        Me.No_sk_akreditasiTextBox.TabIndex = 71
        '
        'Tgl_akreditasiTextBox
        '
        Me.Tgl_akreditasiTextBox.Location = New System.Drawing.Point(182, 275)
        Me.Tgl_akreditasiTextBox.Name = "Tgl_akreditasiTextBox"
        Me.Tgl_akreditasiTextBox.Size = New System.Drawing.Size(109, 20)
        Me.Tgl_akreditasiTextBox.TabIndex = 73
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(13, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(333, 17)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = "D. Dokumen Perijinan && Akreditasi Madrasah"
        '
        'WebsiteTextBox
        '
        Me.WebsiteTextBox.Location = New System.Drawing.Point(182, 33)
        Me.WebsiteTextBox.Name = "WebsiteTextBox"
        Me.WebsiteTextBox.Size = New System.Drawing.Size(226, 20)
        Me.WebsiteTextBox.TabIndex = 56
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(182, 59)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(226, 20)
        Me.EmailTextBox.TabIndex = 58
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(408, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(511, 17)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "E. Kelompok Kerja Madrasah (KKM), Komite Madrasah & Asrama Siswa"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(10, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(238, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "C. Website dan Email Madrasah"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(238, 563)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(142, 43)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Halaman Berikutnya"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(5, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(211, 29)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "I. Profil Lembaga"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(386, 563)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 43)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Tutup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(7, 91)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(924, 55)
        Me.Panel2.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 7)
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
        Me.Label1.Location = New System.Drawing.Point(112, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(472, 39)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "KEMENTERIAN AGAMA R.I"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(7, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(924, 83)
        Me.Panel1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(112, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(547, 29)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Format Pendataan Madrasah Aliyah TP 2015/2016"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(90, 563)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(142, 43)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Halaman Sebelumnya"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'FrmProfilLembaga_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(938, 615)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmProfilLembaga_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WebsiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents No_sk_lembagaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Berdiri_tglTextBox As System.Windows.Forms.TextBox
    Friend WithEvents No_skTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tanggal_skTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Status_akreditasiComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents No_sk_akreditasiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tgl_akreditasiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kkm_statusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Kkm_indukTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kkm_anak_jumlahTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KomiteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Asrama_siswaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Madrasah_penyelenggaraComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Madrasah_organisasiComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Madrasah_organisasi_namaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Madrasah_pontrenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Madrasah_pontren_namaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
