<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSapras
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
        Dim Milik_sendiri_sudah_sertifikatLabel As System.Windows.Forms.Label
        Dim Sewa_sudah_sertifikatLabel As System.Windows.Forms.Label
        Dim Bangunan_sudahLabel As System.Windows.Forms.Label
        Dim LapanganOlahraga_sudahLabel As System.Windows.Forms.Label
        Dim Halaman_sudahLabel As System.Windows.Forms.Label
        Dim KebunTaman_sudahLabel As System.Windows.Forms.Label
        Dim Belumdigunakan_sudahLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSapras))
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Bangunan_totalTextBox = New System.Windows.Forms.TextBox
        Me.LapanganOlahraga_totalTextBox = New System.Windows.Forms.TextBox
        Me.Halaman_totalTextBox = New System.Windows.Forms.TextBox
        Me.KebunTaman_totalTextBox = New System.Windows.Forms.TextBox
        Me.Belumdigunakan_totalTextBox = New System.Windows.Forms.TextBox
        Me.Bangunan_belumTextBox = New System.Windows.Forms.TextBox
        Me.LapanganOlahraga_belumTextBox = New System.Windows.Forms.TextBox
        Me.Halaman_belumTextBox = New System.Windows.Forms.TextBox
        Me.KebunTaman_belumTextBox = New System.Windows.Forms.TextBox
        Me.Belumdigunakan_belumTextBox = New System.Windows.Forms.TextBox
        Me.Bangunan_sudahTextBox = New System.Windows.Forms.TextBox
        Me.LapanganOlahraga_sudahTextBox = New System.Windows.Forms.TextBox
        Me.Halaman_sudahTextBox = New System.Windows.Forms.TextBox
        Me.KebunTaman_sudahTextBox = New System.Windows.Forms.TextBox
        Me.Belumdigunakan_sudahTextBox = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Sewa_sudah_sertifikatTextBox = New System.Windows.Forms.TextBox
        Me.Sewa_belum_sertifikatTextBox = New System.Windows.Forms.TextBox
        Me.Sewa_totalTextBox = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Milik_sendiri_sudah_sertifikatTextBox = New System.Windows.Forms.TextBox
        Me.Milik_sendiri_belum_sertifikatTextBox = New System.Windows.Forms.TextBox
        Me.Milik_sendiri_totalTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Milik_sendiri_sudah_sertifikatLabel = New System.Windows.Forms.Label
        Sewa_sudah_sertifikatLabel = New System.Windows.Forms.Label
        Bangunan_sudahLabel = New System.Windows.Forms.Label
        LapanganOlahraga_sudahLabel = New System.Windows.Forms.Label
        Halaman_sudahLabel = New System.Windows.Forms.Label
        KebunTaman_sudahLabel = New System.Windows.Forms.Label
        Belumdigunakan_sudahLabel = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Milik_sendiri_sudah_sertifikatLabel
        '
        Milik_sendiri_sudah_sertifikatLabel.AutoSize = True
        Milik_sendiri_sudah_sertifikatLabel.Location = New System.Drawing.Point(1, 14)
        Milik_sendiri_sudah_sertifikatLabel.Name = "Milik_sendiri_sudah_sertifikatLabel"
        Milik_sendiri_sudah_sertifikatLabel.Size = New System.Drawing.Size(75, 13)
        Milik_sendiri_sudah_sertifikatLabel.TabIndex = 55
        Milik_sendiri_sudah_sertifikatLabel.Text = "1. Milik Sendiri"
        '
        'Sewa_sudah_sertifikatLabel
        '
        Sewa_sudah_sertifikatLabel.AutoSize = True
        Sewa_sudah_sertifikatLabel.Location = New System.Drawing.Point(4, 14)
        Sewa_sudah_sertifikatLabel.Name = "Sewa_sudah_sertifikatLabel"
        Sewa_sudah_sertifikatLabel.Size = New System.Drawing.Size(88, 13)
        Sewa_sudah_sertifikatLabel.TabIndex = 67
        Sewa_sudah_sertifikatLabel.Text = "2. Sewa / Pinjam"
        '
        'Bangunan_sudahLabel
        '
        Bangunan_sudahLabel.AutoSize = True
        Bangunan_sudahLabel.Location = New System.Drawing.Point(2, 9)
        Bangunan_sudahLabel.Name = "Bangunan_sudahLabel"
        Bangunan_sudahLabel.Size = New System.Drawing.Size(68, 13)
        Bangunan_sudahLabel.TabIndex = 75
        Bangunan_sudahLabel.Text = "1. Bangunan"
        '
        'LapanganOlahraga_sudahLabel
        '
        LapanganOlahraga_sudahLabel.AutoSize = True
        LapanganOlahraga_sudahLabel.Location = New System.Drawing.Point(2, 35)
        LapanganOlahraga_sudahLabel.Name = "LapanganOlahraga_sudahLabel"
        LapanganOlahraga_sudahLabel.Size = New System.Drawing.Size(113, 13)
        LapanganOlahraga_sudahLabel.TabIndex = 77
        LapanganOlahraga_sudahLabel.Text = "2. Lapangan Olahraga"
        '
        'Halaman_sudahLabel
        '
        Halaman_sudahLabel.AutoSize = True
        Halaman_sudahLabel.Location = New System.Drawing.Point(2, 61)
        Halaman_sudahLabel.Name = "Halaman_sudahLabel"
        Halaman_sudahLabel.Size = New System.Drawing.Size(61, 13)
        Halaman_sudahLabel.TabIndex = 79
        Halaman_sudahLabel.Text = "3. Halaman"
        '
        'KebunTaman_sudahLabel
        '
        KebunTaman_sudahLabel.AutoSize = True
        KebunTaman_sudahLabel.Location = New System.Drawing.Point(2, 87)
        KebunTaman_sudahLabel.Name = "KebunTaman_sudahLabel"
        KebunTaman_sudahLabel.Size = New System.Drawing.Size(88, 13)
        KebunTaman_sudahLabel.TabIndex = 81
        KebunTaman_sudahLabel.Text = "4. Kebun/Taman"
        '
        'Belumdigunakan_sudahLabel
        '
        Belumdigunakan_sudahLabel.AutoSize = True
        Belumdigunakan_sudahLabel.Location = New System.Drawing.Point(2, 113)
        Belumdigunakan_sudahLabel.Name = "Belumdigunakan_sudahLabel"
        Belumdigunakan_sudahLabel.Size = New System.Drawing.Size(101, 13)
        Belumdigunakan_sudahLabel.TabIndex = 83
        Belumdigunakan_sudahLabel.Text = "5. Belum digunakan"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(89, 548)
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
        Me.Label3.Location = New System.Drawing.Point(5, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(343, 29)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "II. Kondisi Sarana Prasarana"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(7, 145)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(709, 397)
        Me.Panel3.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Bangunan_totalTextBox)
        Me.Panel8.Controls.Add(Me.LapanganOlahraga_totalTextBox)
        Me.Panel8.Controls.Add(Me.Halaman_totalTextBox)
        Me.Panel8.Controls.Add(Me.KebunTaman_totalTextBox)
        Me.Panel8.Controls.Add(Me.Belumdigunakan_totalTextBox)
        Me.Panel8.Controls.Add(Me.Bangunan_belumTextBox)
        Me.Panel8.Controls.Add(Me.LapanganOlahraga_belumTextBox)
        Me.Panel8.Controls.Add(Me.Halaman_belumTextBox)
        Me.Panel8.Controls.Add(Me.KebunTaman_belumTextBox)
        Me.Panel8.Controls.Add(Me.Belumdigunakan_belumTextBox)
        Me.Panel8.Controls.Add(Bangunan_sudahLabel)
        Me.Panel8.Controls.Add(Me.Bangunan_sudahTextBox)
        Me.Panel8.Controls.Add(LapanganOlahraga_sudahLabel)
        Me.Panel8.Controls.Add(Me.LapanganOlahraga_sudahTextBox)
        Me.Panel8.Controls.Add(Halaman_sudahLabel)
        Me.Panel8.Controls.Add(Me.Halaman_sudahTextBox)
        Me.Panel8.Controls.Add(KebunTaman_sudahLabel)
        Me.Panel8.Controls.Add(Me.KebunTaman_sudahTextBox)
        Me.Panel8.Controls.Add(Belumdigunakan_sudahLabel)
        Me.Panel8.Controls.Add(Me.Belumdigunakan_sudahTextBox)
        Me.Panel8.Location = New System.Drawing.Point(36, 236)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(468, 142)
        Me.Panel8.TabIndex = 98
        '
        'Bangunan_totalTextBox
        '
        Me.Bangunan_totalTextBox.Location = New System.Drawing.Point(356, 6)
        Me.Bangunan_totalTextBox.Name = "Bangunan_totalTextBox"
        Me.Bangunan_totalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bangunan_totalTextBox.TabIndex = 93
        '
        'LapanganOlahraga_totalTextBox
        '
        Me.LapanganOlahraga_totalTextBox.Location = New System.Drawing.Point(356, 32)
        Me.LapanganOlahraga_totalTextBox.Name = "LapanganOlahraga_totalTextBox"
        Me.LapanganOlahraga_totalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LapanganOlahraga_totalTextBox.TabIndex = 94
        '
        'Halaman_totalTextBox
        '
        Me.Halaman_totalTextBox.Location = New System.Drawing.Point(356, 58)
        Me.Halaman_totalTextBox.Name = "Halaman_totalTextBox"
        Me.Halaman_totalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Halaman_totalTextBox.TabIndex = 95
        '
        'KebunTaman_totalTextBox
        '
        Me.KebunTaman_totalTextBox.Location = New System.Drawing.Point(356, 84)
        Me.KebunTaman_totalTextBox.Name = "KebunTaman_totalTextBox"
        Me.KebunTaman_totalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KebunTaman_totalTextBox.TabIndex = 96
        '
        'Belumdigunakan_totalTextBox
        '
        Me.Belumdigunakan_totalTextBox.Location = New System.Drawing.Point(356, 110)
        Me.Belumdigunakan_totalTextBox.Name = "Belumdigunakan_totalTextBox"
        Me.Belumdigunakan_totalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Belumdigunakan_totalTextBox.TabIndex = 97
        '
        'Bangunan_belumTextBox
        '
        Me.Bangunan_belumTextBox.Location = New System.Drawing.Point(250, 6)
        Me.Bangunan_belumTextBox.Name = "Bangunan_belumTextBox"
        Me.Bangunan_belumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bangunan_belumTextBox.TabIndex = 88
        '
        'LapanganOlahraga_belumTextBox
        '
        Me.LapanganOlahraga_belumTextBox.Location = New System.Drawing.Point(250, 32)
        Me.LapanganOlahraga_belumTextBox.Name = "LapanganOlahraga_belumTextBox"
        Me.LapanganOlahraga_belumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LapanganOlahraga_belumTextBox.TabIndex = 89
        '
        'Halaman_belumTextBox
        '
        Me.Halaman_belumTextBox.Location = New System.Drawing.Point(250, 58)
        Me.Halaman_belumTextBox.Name = "Halaman_belumTextBox"
        Me.Halaman_belumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Halaman_belumTextBox.TabIndex = 90
        '
        'KebunTaman_belumTextBox
        '
        Me.KebunTaman_belumTextBox.Location = New System.Drawing.Point(250, 84)
        Me.KebunTaman_belumTextBox.Name = "KebunTaman_belumTextBox"
        Me.KebunTaman_belumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KebunTaman_belumTextBox.TabIndex = 91
        '
        'Belumdigunakan_belumTextBox
        '
        Me.Belumdigunakan_belumTextBox.Location = New System.Drawing.Point(250, 110)
        Me.Belumdigunakan_belumTextBox.Name = "Belumdigunakan_belumTextBox"
        Me.Belumdigunakan_belumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Belumdigunakan_belumTextBox.TabIndex = 92
        '
        'Bangunan_sudahTextBox
        '
        Me.Bangunan_sudahTextBox.Location = New System.Drawing.Point(144, 6)
        Me.Bangunan_sudahTextBox.Name = "Bangunan_sudahTextBox"
        Me.Bangunan_sudahTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bangunan_sudahTextBox.TabIndex = 76
        '
        'LapanganOlahraga_sudahTextBox
        '
        Me.LapanganOlahraga_sudahTextBox.Location = New System.Drawing.Point(144, 32)
        Me.LapanganOlahraga_sudahTextBox.Name = "LapanganOlahraga_sudahTextBox"
        Me.LapanganOlahraga_sudahTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LapanganOlahraga_sudahTextBox.TabIndex = 78
        '
        'Halaman_sudahTextBox
        '
        Me.Halaman_sudahTextBox.Location = New System.Drawing.Point(144, 58)
        Me.Halaman_sudahTextBox.Name = "Halaman_sudahTextBox"
        Me.Halaman_sudahTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Halaman_sudahTextBox.TabIndex = 80
        '
        'KebunTaman_sudahTextBox
        '
        Me.KebunTaman_sudahTextBox.Location = New System.Drawing.Point(144, 84)
        Me.KebunTaman_sudahTextBox.Name = "KebunTaman_sudahTextBox"
        Me.KebunTaman_sudahTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KebunTaman_sudahTextBox.TabIndex = 82
        '
        'Belumdigunakan_sudahTextBox
        '
        Me.Belumdigunakan_sudahTextBox.Location = New System.Drawing.Point(144, 110)
        Me.Belumdigunakan_sudahTextBox.Name = "Belumdigunakan_sudahTextBox"
        Me.Belumdigunakan_sudahTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Belumdigunakan_sudahTextBox.TabIndex = 84
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(35, 179)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 13)
        Me.Label17.TabIndex = 87
        Me.Label17.Text = "2. Penggunaan Tanah"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.ForeColor = System.Drawing.Color.Red
        Me.Panel7.Location = New System.Drawing.Point(35, 198)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(470, 37)
        Me.Panel7.TabIndex = 86
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(383, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 71
        Me.Label12.Text = "Total"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(252, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 13)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "Belum Sertifikat"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(145, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 13)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "Sudah Sertifikat"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(238, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(156, 13)
        Me.Label15.TabIndex = 68
        Me.Label15.Text = "Luas Tanah Meter Persegi"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 13)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Kepemilikan"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(35, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = "1. Luas Tanah"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.ForeColor = System.Drawing.Color.Red
        Me.Panel6.Location = New System.Drawing.Point(35, 52)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(470, 37)
        Me.Panel6.TabIndex = 74
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(383, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "Total"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(252, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "Belum Sertifikat"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(145, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 13)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "Sudah Sertifikat"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(238, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(156, 13)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Luas Tanah Meter Persegi"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Kepemilikan"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Sewa_sudah_sertifikatLabel)
        Me.Panel5.Controls.Add(Me.Sewa_sudah_sertifikatTextBox)
        Me.Panel5.Controls.Add(Me.Sewa_belum_sertifikatTextBox)
        Me.Panel5.Controls.Add(Me.Sewa_totalTextBox)
        Me.Panel5.Location = New System.Drawing.Point(35, 129)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(470, 43)
        Me.Panel5.TabIndex = 73
        '
        'Sewa_sudah_sertifikatTextBox
        '
        Me.Sewa_sudah_sertifikatTextBox.Location = New System.Drawing.Point(145, 7)
        Me.Sewa_sudah_sertifikatTextBox.Name = "Sewa_sudah_sertifikatTextBox"
        Me.Sewa_sudah_sertifikatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sewa_sudah_sertifikatTextBox.TabIndex = 62
        '
        'Sewa_belum_sertifikatTextBox
        '
        Me.Sewa_belum_sertifikatTextBox.Location = New System.Drawing.Point(251, 7)
        Me.Sewa_belum_sertifikatTextBox.Name = "Sewa_belum_sertifikatTextBox"
        Me.Sewa_belum_sertifikatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sewa_belum_sertifikatTextBox.TabIndex = 64
        '
        'Sewa_totalTextBox
        '
        Me.Sewa_totalTextBox.Location = New System.Drawing.Point(357, 7)
        Me.Sewa_totalTextBox.Name = "Sewa_totalTextBox"
        Me.Sewa_totalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sewa_totalTextBox.TabIndex = 66
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Milik_sendiri_sudah_sertifikatLabel)
        Me.Panel4.Controls.Add(Me.Milik_sendiri_sudah_sertifikatTextBox)
        Me.Panel4.Controls.Add(Me.Milik_sendiri_belum_sertifikatTextBox)
        Me.Panel4.Controls.Add(Me.Milik_sendiri_totalTextBox)
        Me.Panel4.Location = New System.Drawing.Point(35, 89)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(470, 40)
        Me.Panel4.TabIndex = 72
        '
        'Milik_sendiri_sudah_sertifikatTextBox
        '
        Me.Milik_sendiri_sudah_sertifikatTextBox.Location = New System.Drawing.Point(144, 10)
        Me.Milik_sendiri_sudah_sertifikatTextBox.Name = "Milik_sendiri_sudah_sertifikatTextBox"
        Me.Milik_sendiri_sudah_sertifikatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Milik_sendiri_sudah_sertifikatTextBox.TabIndex = 56
        '
        'Milik_sendiri_belum_sertifikatTextBox
        '
        Me.Milik_sendiri_belum_sertifikatTextBox.Location = New System.Drawing.Point(250, 10)
        Me.Milik_sendiri_belum_sertifikatTextBox.Name = "Milik_sendiri_belum_sertifikatTextBox"
        Me.Milik_sendiri_belum_sertifikatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Milik_sendiri_belum_sertifikatTextBox.TabIndex = 58
        '
        'Milik_sendiri_totalTextBox
        '
        Me.Milik_sendiri_totalTextBox.Location = New System.Drawing.Point(356, 10)
        Me.Milik_sendiri_totalTextBox.Name = "Milik_sendiri_totalTextBox"
        Me.Milik_sendiri_totalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Milik_sendiri_totalTextBox.TabIndex = 60
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(10, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(476, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "A. Keberadaan Tanah (Status Kepemilikan dan Penggunaannya)"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(7, 84)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(709, 55)
        Me.Panel2.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 548)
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
        Me.Button3.Location = New System.Drawing.Point(238, 548)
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
        Me.Panel1.Size = New System.Drawing.Size(709, 83)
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
        'FrmSapras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(721, 596)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmSapras"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Milik_sendiri_sudah_sertifikatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Milik_sendiri_belum_sertifikatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Milik_sendiri_totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sewa_sudah_sertifikatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sewa_belum_sertifikatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sewa_totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Bangunan_sudahTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LapanganOlahraga_sudahTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Halaman_sudahTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KebunTaman_sudahTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Belumdigunakan_sudahTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bangunan_totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LapanganOlahraga_totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Halaman_totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KebunTaman_totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Belumdigunakan_totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bangunan_belumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LapanganOlahraga_belumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Halaman_belumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KebunTaman_belumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Belumdigunakan_belumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
End Class
