<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSapras1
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
        Dim RuangKelas_baikLabel As System.Windows.Forms.Label
        Dim RuangKepalaMadrasah_baikLabel As System.Windows.Forms.Label
        Dim RuangGuru_baikLabel As System.Windows.Forms.Label
        Dim RuangTataUsaha_baikLabel As System.Windows.Forms.Label
        Dim LaboratoriumFisika_baikLabel As System.Windows.Forms.Label
        Dim LaboratoriumKimia_baikLabel As System.Windows.Forms.Label
        Dim LaboratoriumBiologi_baikLabel As System.Windows.Forms.Label
        Dim LaboratoriumKomputer_baikLabel As System.Windows.Forms.Label
        Dim LaboratoriumBahasa_baikLabel As System.Windows.Forms.Label
        Dim RuangPerpustakaan_baikLabel As System.Windows.Forms.Label
        Dim RuangUsahaKesehatanSekolah_baikLabel As System.Windows.Forms.Label
        Dim RuangKeterampilan_baikLabel As System.Windows.Forms.Label
        Dim RuangKesenian_baikLabel As System.Windows.Forms.Label
        Dim RuangToiletGuru_baikLabel As System.Windows.Forms.Label
        Dim RuangToiletSiswa_baikLabel As System.Windows.Forms.Label
        Dim RuangBimbinganKonselingBK_baikLabel As System.Windows.Forms.Label
        Dim GedungSerbaGunaAula_baikLabel As System.Windows.Forms.Label
        Dim RuangOSIS_baikLabel As System.Windows.Forms.Label
        Dim RuangPramuka_baikLabel As System.Windows.Forms.Label
        Dim MasjidMusholla_baikLabel As System.Windows.Forms.Label
        Dim GedungRuangOlahraga_baikLabel As System.Windows.Forms.Label
        Dim RumahDinasGuru_baikLabel As System.Windows.Forms.Label
        Dim KamarAsramaSiswaPutra_baikLabel As System.Windows.Forms.Label
        Dim KamarAsramaSiswiPutri_baikLabel As System.Windows.Forms.Label
        Dim PosSatpam_baikLabel As System.Windows.Forms.Label
        Dim Kantin_baikLabel As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RuangKelas_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangKepalaMadrasah_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangGuru_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangTataUsaha_baikTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumFisika_baikTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumKimia_baikTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumBiologi_baikTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumKomputer_baikTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumBahasa_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangPerpustakaan_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangUsahaKesehatanSekolah_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangKeterampilan_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangKesenian_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangToiletGuru_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangToiletSiswa_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangBimbinganKonselingBK_baikTextBox = New System.Windows.Forms.TextBox
        Me.GedungSerbaGunaAula_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangOSIS_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangPramuka_baikTextBox = New System.Windows.Forms.TextBox
        Me.MasjidMusholla_baikTextBox = New System.Windows.Forms.TextBox
        Me.GedungRuangOlahraga_baikTextBox = New System.Windows.Forms.TextBox
        Me.RumahDinasGuru_baikTextBox = New System.Windows.Forms.TextBox
        Me.KamarAsramaSiswaPutra_baikTextBox = New System.Windows.Forms.TextBox
        Me.KamarAsramaSiswiPutri_baikTextBox = New System.Windows.Forms.TextBox
        Me.PosSatpam_baikTextBox = New System.Windows.Forms.TextBox
        Me.Kantin_baikTextBox = New System.Windows.Forms.TextBox
        Me.RuangKelas_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangKepalaMadrasah_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangGuru_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangTataUsaha_ringanTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumFisika_ringanTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumKimia_ringanTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumBiologi_ringanTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumKomputer_ringanTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumBahasa_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangPerpustakaan_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangUsahaKesehatanSekolah_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangKeterampilan_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangKesenian_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangToiletGuru_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangToiletSiswa_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangBimbinganKonselingBK_ringanTextBox = New System.Windows.Forms.TextBox
        Me.GedungSerbaGunaAula_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangOSIS_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangPramuka_ringanTextBox = New System.Windows.Forms.TextBox
        Me.MasjidMusholla_ringanTextBox = New System.Windows.Forms.TextBox
        Me.GedungRuangOlahraga_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RumahDinasGuru_ringanTextBox = New System.Windows.Forms.TextBox
        Me.KamarAsramaSiswaPutra_ringanTextBox = New System.Windows.Forms.TextBox
        Me.KamarAsramaSiswiPutri_ringanTextBox = New System.Windows.Forms.TextBox
        Me.PosSatpam_ringanTextBox = New System.Windows.Forms.TextBox
        Me.Kantin_ringanTextBox = New System.Windows.Forms.TextBox
        Me.RuangKelas_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangKepalaMadrasah_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangGuru_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangTataUsaha_beratTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumFisika_beratTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumKimia_beratTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumBiologi_beratTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumKomputer_beratTextBox = New System.Windows.Forms.TextBox
        Me.LaboratoriumBahasa_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangPerpustakaan_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangUsahaKesehatanSekolah_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangKeterampilan_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangKesenian_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangToiletGuru_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangToiletSiswa_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangBimbinganKonselingBK_beratTextBox = New System.Windows.Forms.TextBox
        Me.GedungSerbaGunaAula_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangOSIS_beratTextBox = New System.Windows.Forms.TextBox
        Me.RuangPramuka_beratTextBox = New System.Windows.Forms.TextBox
        Me.MasjidMusholla_beratTextBox = New System.Windows.Forms.TextBox
        Me.GedungRuangOlahraga_beratTextBox = New System.Windows.Forms.TextBox
        Me.RumahDinasGuru_beratTextBox = New System.Windows.Forms.TextBox
        Me.KamarAsramaSiswaPutra_beratTextBox = New System.Windows.Forms.TextBox
        Me.KamarAsramaSiswiPutri_beratTextBox = New System.Windows.Forms.TextBox
        Me.PosSatpam_beratTextBox = New System.Windows.Forms.TextBox
        Me.Kantin_beratTextBox = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        RuangKelas_baikLabel = New System.Windows.Forms.Label
        RuangKepalaMadrasah_baikLabel = New System.Windows.Forms.Label
        RuangGuru_baikLabel = New System.Windows.Forms.Label
        RuangTataUsaha_baikLabel = New System.Windows.Forms.Label
        LaboratoriumFisika_baikLabel = New System.Windows.Forms.Label
        LaboratoriumKimia_baikLabel = New System.Windows.Forms.Label
        LaboratoriumBiologi_baikLabel = New System.Windows.Forms.Label
        LaboratoriumKomputer_baikLabel = New System.Windows.Forms.Label
        LaboratoriumBahasa_baikLabel = New System.Windows.Forms.Label
        RuangPerpustakaan_baikLabel = New System.Windows.Forms.Label
        RuangUsahaKesehatanSekolah_baikLabel = New System.Windows.Forms.Label
        RuangKeterampilan_baikLabel = New System.Windows.Forms.Label
        RuangKesenian_baikLabel = New System.Windows.Forms.Label
        RuangToiletGuru_baikLabel = New System.Windows.Forms.Label
        RuangToiletSiswa_baikLabel = New System.Windows.Forms.Label
        RuangBimbinganKonselingBK_baikLabel = New System.Windows.Forms.Label
        GedungSerbaGunaAula_baikLabel = New System.Windows.Forms.Label
        RuangOSIS_baikLabel = New System.Windows.Forms.Label
        RuangPramuka_baikLabel = New System.Windows.Forms.Label
        MasjidMusholla_baikLabel = New System.Windows.Forms.Label
        GedungRuangOlahraga_baikLabel = New System.Windows.Forms.Label
        RumahDinasGuru_baikLabel = New System.Windows.Forms.Label
        KamarAsramaSiswaPutra_baikLabel = New System.Windows.Forms.Label
        KamarAsramaSiswiPutri_baikLabel = New System.Windows.Forms.Label
        PosSatpam_baikLabel = New System.Windows.Forms.Label
        Kantin_baikLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RuangKelas_baikLabel
        '
        RuangKelas_baikLabel.AutoSize = True
        RuangKelas_baikLabel.Location = New System.Drawing.Point(16, 9)
        RuangKelas_baikLabel.Name = "RuangKelas_baikLabel"
        RuangKelas_baikLabel.Size = New System.Drawing.Size(68, 13)
        RuangKelas_baikLabel.TabIndex = 157
        RuangKelas_baikLabel.Text = "Ruang Kelas"
        '
        'RuangKepalaMadrasah_baikLabel
        '
        RuangKepalaMadrasah_baikLabel.AutoSize = True
        RuangKepalaMadrasah_baikLabel.Location = New System.Drawing.Point(16, 35)
        RuangKepalaMadrasah_baikLabel.Name = "RuangKepalaMadrasah_baikLabel"
        RuangKepalaMadrasah_baikLabel.Size = New System.Drawing.Size(125, 13)
        RuangKepalaMadrasah_baikLabel.TabIndex = 159
        RuangKepalaMadrasah_baikLabel.Text = "Ruang Kepala Madrasah"
        '
        'RuangGuru_baikLabel
        '
        RuangGuru_baikLabel.AutoSize = True
        RuangGuru_baikLabel.Location = New System.Drawing.Point(16, 61)
        RuangGuru_baikLabel.Name = "RuangGuru_baikLabel"
        RuangGuru_baikLabel.Size = New System.Drawing.Size(65, 13)
        RuangGuru_baikLabel.TabIndex = 161
        RuangGuru_baikLabel.Text = "Ruang Guru"
        '
        'RuangTataUsaha_baikLabel
        '
        RuangTataUsaha_baikLabel.AutoSize = True
        RuangTataUsaha_baikLabel.Location = New System.Drawing.Point(16, 87)
        RuangTataUsaha_baikLabel.Name = "RuangTataUsaha_baikLabel"
        RuangTataUsaha_baikLabel.Size = New System.Drawing.Size(98, 13)
        RuangTataUsaha_baikLabel.TabIndex = 163
        RuangTataUsaha_baikLabel.Text = "Ruang Tata Usaha"
        '
        'LaboratoriumFisika_baikLabel
        '
        LaboratoriumFisika_baikLabel.AutoSize = True
        LaboratoriumFisika_baikLabel.Location = New System.Drawing.Point(16, 113)
        LaboratoriumFisika_baikLabel.Name = "LaboratoriumFisika_baikLabel"
        LaboratoriumFisika_baikLabel.Size = New System.Drawing.Size(98, 13)
        LaboratoriumFisika_baikLabel.TabIndex = 165
        LaboratoriumFisika_baikLabel.Text = "Laboratorium Fisika"
        '
        'LaboratoriumKimia_baikLabel
        '
        LaboratoriumKimia_baikLabel.AutoSize = True
        LaboratoriumKimia_baikLabel.Location = New System.Drawing.Point(16, 139)
        LaboratoriumKimia_baikLabel.Name = "LaboratoriumKimia_baikLabel"
        LaboratoriumKimia_baikLabel.Size = New System.Drawing.Size(96, 13)
        LaboratoriumKimia_baikLabel.TabIndex = 167
        LaboratoriumKimia_baikLabel.Text = "Laboratorium Kimia"
        '
        'LaboratoriumBiologi_baikLabel
        '
        LaboratoriumBiologi_baikLabel.AutoSize = True
        LaboratoriumBiologi_baikLabel.Location = New System.Drawing.Point(16, 165)
        LaboratoriumBiologi_baikLabel.Name = "LaboratoriumBiologi_baikLabel"
        LaboratoriumBiologi_baikLabel.Size = New System.Drawing.Size(102, 13)
        LaboratoriumBiologi_baikLabel.TabIndex = 169
        LaboratoriumBiologi_baikLabel.Text = "Laboratorium Biologi"
        '
        'LaboratoriumKomputer_baikLabel
        '
        LaboratoriumKomputer_baikLabel.AutoSize = True
        LaboratoriumKomputer_baikLabel.Location = New System.Drawing.Point(16, 191)
        LaboratoriumKomputer_baikLabel.Name = "LaboratoriumKomputer_baikLabel"
        LaboratoriumKomputer_baikLabel.Size = New System.Drawing.Size(116, 13)
        LaboratoriumKomputer_baikLabel.TabIndex = 171
        LaboratoriumKomputer_baikLabel.Text = "Laboratorium Komputer"
        '
        'LaboratoriumBahasa_baikLabel
        '
        LaboratoriumBahasa_baikLabel.AutoSize = True
        LaboratoriumBahasa_baikLabel.Location = New System.Drawing.Point(16, 217)
        LaboratoriumBahasa_baikLabel.Name = "LaboratoriumBahasa_baikLabel"
        LaboratoriumBahasa_baikLabel.Size = New System.Drawing.Size(107, 13)
        LaboratoriumBahasa_baikLabel.TabIndex = 173
        LaboratoriumBahasa_baikLabel.Text = "Laboratorium Bahasa"
        '
        'RuangPerpustakaan_baikLabel
        '
        RuangPerpustakaan_baikLabel.AutoSize = True
        RuangPerpustakaan_baikLabel.Location = New System.Drawing.Point(16, 243)
        RuangPerpustakaan_baikLabel.Name = "RuangPerpustakaan_baikLabel"
        RuangPerpustakaan_baikLabel.Size = New System.Drawing.Size(108, 13)
        RuangPerpustakaan_baikLabel.TabIndex = 175
        RuangPerpustakaan_baikLabel.Text = "Ruang Perpustakaan"
        '
        'RuangUsahaKesehatanSekolah_baikLabel
        '
        RuangUsahaKesehatanSekolah_baikLabel.AutoSize = True
        RuangUsahaKesehatanSekolah_baikLabel.Location = New System.Drawing.Point(16, 269)
        RuangUsahaKesehatanSekolah_baikLabel.Name = "RuangUsahaKesehatanSekolah_baikLabel"
        RuangUsahaKesehatanSekolah_baikLabel.Size = New System.Drawing.Size(169, 13)
        RuangUsahaKesehatanSekolah_baikLabel.TabIndex = 177
        RuangUsahaKesehatanSekolah_baikLabel.Text = "Ruang Usaha Kesehatan Sekolah"
        '
        'RuangKeterampilan_baikLabel
        '
        RuangKeterampilan_baikLabel.AutoSize = True
        RuangKeterampilan_baikLabel.Location = New System.Drawing.Point(16, 295)
        RuangKeterampilan_baikLabel.Name = "RuangKeterampilan_baikLabel"
        RuangKeterampilan_baikLabel.Size = New System.Drawing.Size(103, 13)
        RuangKeterampilan_baikLabel.TabIndex = 179
        RuangKeterampilan_baikLabel.Text = "Ruang Keterampilan"
        '
        'RuangKesenian_baikLabel
        '
        RuangKesenian_baikLabel.AutoSize = True
        RuangKesenian_baikLabel.Location = New System.Drawing.Point(16, 321)
        RuangKesenian_baikLabel.Name = "RuangKesenian_baikLabel"
        RuangKesenian_baikLabel.Size = New System.Drawing.Size(86, 13)
        RuangKesenian_baikLabel.TabIndex = 181
        RuangKesenian_baikLabel.Text = "Ruang Kesenian"
        '
        'RuangToiletGuru_baikLabel
        '
        RuangToiletGuru_baikLabel.AutoSize = True
        RuangToiletGuru_baikLabel.Location = New System.Drawing.Point(392, 9)
        RuangToiletGuru_baikLabel.Name = "RuangToiletGuru_baikLabel"
        RuangToiletGuru_baikLabel.Size = New System.Drawing.Size(94, 13)
        RuangToiletGuru_baikLabel.TabIndex = 183
        RuangToiletGuru_baikLabel.Text = "Ruang Toilet Guru"
        '
        'RuangToiletSiswa_baikLabel
        '
        RuangToiletSiswa_baikLabel.AutoSize = True
        RuangToiletSiswa_baikLabel.Location = New System.Drawing.Point(392, 35)
        RuangToiletSiswa_baikLabel.Name = "RuangToiletSiswa_baikLabel"
        RuangToiletSiswa_baikLabel.Size = New System.Drawing.Size(99, 13)
        RuangToiletSiswa_baikLabel.TabIndex = 185
        RuangToiletSiswa_baikLabel.Text = "Ruang Toilet Siswa"
        '
        'RuangBimbinganKonselingBK_baikLabel
        '
        RuangBimbinganKonselingBK_baikLabel.AutoSize = True
        RuangBimbinganKonselingBK_baikLabel.Location = New System.Drawing.Point(392, 61)
        RuangBimbinganKonselingBK_baikLabel.Name = "RuangBimbinganKonselingBK_baikLabel"
        RuangBimbinganKonselingBK_baikLabel.Size = New System.Drawing.Size(157, 13)
        RuangBimbinganKonselingBK_baikLabel.TabIndex = 187
        RuangBimbinganKonselingBK_baikLabel.Text = "Ruang Bimbingan Konseling BK"
        '
        'GedungSerbaGunaAula_baikLabel
        '
        GedungSerbaGunaAula_baikLabel.AutoSize = True
        GedungSerbaGunaAula_baikLabel.Location = New System.Drawing.Point(392, 87)
        GedungSerbaGunaAula_baikLabel.Name = "GedungSerbaGunaAula_baikLabel"
        GedungSerbaGunaAula_baikLabel.Size = New System.Drawing.Size(129, 13)
        GedungSerbaGunaAula_baikLabel.TabIndex = 189
        GedungSerbaGunaAula_baikLabel.Text = "Gedung Serba Guna Aula"
        '
        'RuangOSIS_baikLabel
        '
        RuangOSIS_baikLabel.AutoSize = True
        RuangOSIS_baikLabel.Location = New System.Drawing.Point(392, 113)
        RuangOSIS_baikLabel.Name = "RuangOSIS_baikLabel"
        RuangOSIS_baikLabel.Size = New System.Drawing.Size(67, 13)
        RuangOSIS_baikLabel.TabIndex = 191
        RuangOSIS_baikLabel.Text = "Ruang OSIS"
        '
        'RuangPramuka_baikLabel
        '
        RuangPramuka_baikLabel.AutoSize = True
        RuangPramuka_baikLabel.Location = New System.Drawing.Point(392, 139)
        RuangPramuka_baikLabel.Name = "RuangPramuka_baikLabel"
        RuangPramuka_baikLabel.Size = New System.Drawing.Size(84, 13)
        RuangPramuka_baikLabel.TabIndex = 193
        RuangPramuka_baikLabel.Text = "Ruang Pramuka"
        '
        'MasjidMusholla_baikLabel
        '
        MasjidMusholla_baikLabel.AutoSize = True
        MasjidMusholla_baikLabel.Location = New System.Drawing.Point(392, 165)
        MasjidMusholla_baikLabel.Name = "MasjidMusholla_baikLabel"
        MasjidMusholla_baikLabel.Size = New System.Drawing.Size(82, 13)
        MasjidMusholla_baikLabel.TabIndex = 195
        MasjidMusholla_baikLabel.Text = "Masjid Musholla"
        '
        'GedungRuangOlahraga_baikLabel
        '
        GedungRuangOlahraga_baikLabel.AutoSize = True
        GedungRuangOlahraga_baikLabel.Location = New System.Drawing.Point(392, 191)
        GedungRuangOlahraga_baikLabel.Name = "GedungRuangOlahraga_baikLabel"
        GedungRuangOlahraga_baikLabel.Size = New System.Drawing.Size(126, 13)
        GedungRuangOlahraga_baikLabel.TabIndex = 197
        GedungRuangOlahraga_baikLabel.Text = "Gedung Ruang Olahraga"
        '
        'RumahDinasGuru_baikLabel
        '
        RumahDinasGuru_baikLabel.AutoSize = True
        RumahDinasGuru_baikLabel.Location = New System.Drawing.Point(392, 217)
        RumahDinasGuru_baikLabel.Name = "RumahDinasGuru_baikLabel"
        RumahDinasGuru_baikLabel.Size = New System.Drawing.Size(97, 13)
        RumahDinasGuru_baikLabel.TabIndex = 199
        RumahDinasGuru_baikLabel.Text = "Rumah Dinas Guru"
        '
        'KamarAsramaSiswaPutra_baikLabel
        '
        KamarAsramaSiswaPutra_baikLabel.AutoSize = True
        KamarAsramaSiswaPutra_baikLabel.Location = New System.Drawing.Point(392, 243)
        KamarAsramaSiswaPutra_baikLabel.Name = "KamarAsramaSiswaPutra_baikLabel"
        KamarAsramaSiswaPutra_baikLabel.Size = New System.Drawing.Size(140, 13)
        KamarAsramaSiswaPutra_baikLabel.TabIndex = 201
        KamarAsramaSiswaPutra_baikLabel.Text = "Kamar Asrama Siswa (Putra)"
        '
        'KamarAsramaSiswiPutri_baikLabel
        '
        KamarAsramaSiswiPutri_baikLabel.AutoSize = True
        KamarAsramaSiswiPutri_baikLabel.Location = New System.Drawing.Point(392, 269)
        KamarAsramaSiswiPutri_baikLabel.Name = "KamarAsramaSiswiPutri_baikLabel"
        KamarAsramaSiswiPutri_baikLabel.Size = New System.Drawing.Size(132, 13)
        KamarAsramaSiswiPutri_baikLabel.TabIndex = 203
        KamarAsramaSiswiPutri_baikLabel.Text = "Kamar Asrama Siswi (Putri)"
        '
        'PosSatpam_baikLabel
        '
        PosSatpam_baikLabel.AutoSize = True
        PosSatpam_baikLabel.Location = New System.Drawing.Point(392, 295)
        PosSatpam_baikLabel.Name = "PosSatpam_baikLabel"
        PosSatpam_baikLabel.Size = New System.Drawing.Size(64, 13)
        PosSatpam_baikLabel.TabIndex = 205
        PosSatpam_baikLabel.Text = "Pos Satpam"
        '
        'Kantin_baikLabel
        '
        Kantin_baikLabel.AutoSize = True
        Kantin_baikLabel.Location = New System.Drawing.Point(392, 321)
        Kantin_baikLabel.Name = "Kantin_baikLabel"
        Kantin_baikLabel.Size = New System.Drawing.Size(37, 13)
        Kantin_baikLabel.TabIndex = 207
        Kantin_baikLabel.Text = "Kantin"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(RuangKelas_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangKelas_baikTextBox)
        Me.Panel1.Controls.Add(RuangKepalaMadrasah_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangKepalaMadrasah_baikTextBox)
        Me.Panel1.Controls.Add(RuangGuru_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangGuru_baikTextBox)
        Me.Panel1.Controls.Add(RuangTataUsaha_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangTataUsaha_baikTextBox)
        Me.Panel1.Controls.Add(LaboratoriumFisika_baikLabel)
        Me.Panel1.Controls.Add(Me.LaboratoriumFisika_baikTextBox)
        Me.Panel1.Controls.Add(LaboratoriumKimia_baikLabel)
        Me.Panel1.Controls.Add(Me.LaboratoriumKimia_baikTextBox)
        Me.Panel1.Controls.Add(LaboratoriumBiologi_baikLabel)
        Me.Panel1.Controls.Add(Me.LaboratoriumBiologi_baikTextBox)
        Me.Panel1.Controls.Add(LaboratoriumKomputer_baikLabel)
        Me.Panel1.Controls.Add(Me.LaboratoriumKomputer_baikTextBox)
        Me.Panel1.Controls.Add(LaboratoriumBahasa_baikLabel)
        Me.Panel1.Controls.Add(Me.LaboratoriumBahasa_baikTextBox)
        Me.Panel1.Controls.Add(RuangPerpustakaan_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangPerpustakaan_baikTextBox)
        Me.Panel1.Controls.Add(RuangUsahaKesehatanSekolah_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangUsahaKesehatanSekolah_baikTextBox)
        Me.Panel1.Controls.Add(RuangKeterampilan_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangKeterampilan_baikTextBox)
        Me.Panel1.Controls.Add(RuangKesenian_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangKesenian_baikTextBox)
        Me.Panel1.Controls.Add(RuangToiletGuru_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangToiletGuru_baikTextBox)
        Me.Panel1.Controls.Add(RuangToiletSiswa_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangToiletSiswa_baikTextBox)
        Me.Panel1.Controls.Add(RuangBimbinganKonselingBK_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangBimbinganKonselingBK_baikTextBox)
        Me.Panel1.Controls.Add(GedungSerbaGunaAula_baikLabel)
        Me.Panel1.Controls.Add(Me.GedungSerbaGunaAula_baikTextBox)
        Me.Panel1.Controls.Add(RuangOSIS_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangOSIS_baikTextBox)
        Me.Panel1.Controls.Add(RuangPramuka_baikLabel)
        Me.Panel1.Controls.Add(Me.RuangPramuka_baikTextBox)
        Me.Panel1.Controls.Add(MasjidMusholla_baikLabel)
        Me.Panel1.Controls.Add(Me.MasjidMusholla_baikTextBox)
        Me.Panel1.Controls.Add(GedungRuangOlahraga_baikLabel)
        Me.Panel1.Controls.Add(Me.GedungRuangOlahraga_baikTextBox)
        Me.Panel1.Controls.Add(RumahDinasGuru_baikLabel)
        Me.Panel1.Controls.Add(Me.RumahDinasGuru_baikTextBox)
        Me.Panel1.Controls.Add(KamarAsramaSiswaPutra_baikLabel)
        Me.Panel1.Controls.Add(Me.KamarAsramaSiswaPutra_baikTextBox)
        Me.Panel1.Controls.Add(KamarAsramaSiswiPutri_baikLabel)
        Me.Panel1.Controls.Add(Me.KamarAsramaSiswiPutri_baikTextBox)
        Me.Panel1.Controls.Add(PosSatpam_baikLabel)
        Me.Panel1.Controls.Add(Me.PosSatpam_baikTextBox)
        Me.Panel1.Controls.Add(Kantin_baikLabel)
        Me.Panel1.Controls.Add(Me.Kantin_baikTextBox)
        Me.Panel1.Controls.Add(Me.RuangKelas_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangKepalaMadrasah_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangGuru_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangTataUsaha_ringanTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumFisika_ringanTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumKimia_ringanTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumBiologi_ringanTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumKomputer_ringanTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumBahasa_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangPerpustakaan_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangUsahaKesehatanSekolah_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangKeterampilan_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangKesenian_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangToiletGuru_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangToiletSiswa_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangBimbinganKonselingBK_ringanTextBox)
        Me.Panel1.Controls.Add(Me.GedungSerbaGunaAula_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangOSIS_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangPramuka_ringanTextBox)
        Me.Panel1.Controls.Add(Me.MasjidMusholla_ringanTextBox)
        Me.Panel1.Controls.Add(Me.GedungRuangOlahraga_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RumahDinasGuru_ringanTextBox)
        Me.Panel1.Controls.Add(Me.KamarAsramaSiswaPutra_ringanTextBox)
        Me.Panel1.Controls.Add(Me.KamarAsramaSiswiPutri_ringanTextBox)
        Me.Panel1.Controls.Add(Me.PosSatpam_ringanTextBox)
        Me.Panel1.Controls.Add(Me.Kantin_ringanTextBox)
        Me.Panel1.Controls.Add(Me.RuangKelas_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangKepalaMadrasah_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangGuru_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangTataUsaha_beratTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumFisika_beratTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumKimia_beratTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumBiologi_beratTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumKomputer_beratTextBox)
        Me.Panel1.Controls.Add(Me.LaboratoriumBahasa_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangPerpustakaan_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangUsahaKesehatanSekolah_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangKeterampilan_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangKesenian_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangToiletGuru_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangToiletSiswa_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangBimbinganKonselingBK_beratTextBox)
        Me.Panel1.Controls.Add(Me.GedungSerbaGunaAula_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangOSIS_beratTextBox)
        Me.Panel1.Controls.Add(Me.RuangPramuka_beratTextBox)
        Me.Panel1.Controls.Add(Me.MasjidMusholla_beratTextBox)
        Me.Panel1.Controls.Add(Me.GedungRuangOlahraga_beratTextBox)
        Me.Panel1.Controls.Add(Me.RumahDinasGuru_beratTextBox)
        Me.Panel1.Controls.Add(Me.KamarAsramaSiswaPutra_beratTextBox)
        Me.Panel1.Controls.Add(Me.KamarAsramaSiswiPutri_beratTextBox)
        Me.Panel1.Controls.Add(Me.PosSatpam_beratTextBox)
        Me.Panel1.Controls.Add(Me.Kantin_beratTextBox)
        Me.Panel1.Location = New System.Drawing.Point(4, 62)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(746, 357)
        Me.Panel1.TabIndex = 0
        '
        'RuangKelas_baikTextBox
        '
        Me.RuangKelas_baikTextBox.Location = New System.Drawing.Point(194, 6)
        Me.RuangKelas_baikTextBox.Name = "RuangKelas_baikTextBox"
        Me.RuangKelas_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKelas_baikTextBox.TabIndex = 158
        '
        'RuangKepalaMadrasah_baikTextBox
        '
        Me.RuangKepalaMadrasah_baikTextBox.Location = New System.Drawing.Point(194, 32)
        Me.RuangKepalaMadrasah_baikTextBox.Name = "RuangKepalaMadrasah_baikTextBox"
        Me.RuangKepalaMadrasah_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKepalaMadrasah_baikTextBox.TabIndex = 160
        '
        'RuangGuru_baikTextBox
        '
        Me.RuangGuru_baikTextBox.Location = New System.Drawing.Point(194, 58)
        Me.RuangGuru_baikTextBox.Name = "RuangGuru_baikTextBox"
        Me.RuangGuru_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangGuru_baikTextBox.TabIndex = 162
        '
        'RuangTataUsaha_baikTextBox
        '
        Me.RuangTataUsaha_baikTextBox.Location = New System.Drawing.Point(194, 84)
        Me.RuangTataUsaha_baikTextBox.Name = "RuangTataUsaha_baikTextBox"
        Me.RuangTataUsaha_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangTataUsaha_baikTextBox.TabIndex = 164
        '
        'LaboratoriumFisika_baikTextBox
        '
        Me.LaboratoriumFisika_baikTextBox.Location = New System.Drawing.Point(194, 110)
        Me.LaboratoriumFisika_baikTextBox.Name = "LaboratoriumFisika_baikTextBox"
        Me.LaboratoriumFisika_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumFisika_baikTextBox.TabIndex = 166
        '
        'LaboratoriumKimia_baikTextBox
        '
        Me.LaboratoriumKimia_baikTextBox.Location = New System.Drawing.Point(194, 136)
        Me.LaboratoriumKimia_baikTextBox.Name = "LaboratoriumKimia_baikTextBox"
        Me.LaboratoriumKimia_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumKimia_baikTextBox.TabIndex = 168
        '
        'LaboratoriumBiologi_baikTextBox
        '
        Me.LaboratoriumBiologi_baikTextBox.Location = New System.Drawing.Point(194, 162)
        Me.LaboratoriumBiologi_baikTextBox.Name = "LaboratoriumBiologi_baikTextBox"
        Me.LaboratoriumBiologi_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumBiologi_baikTextBox.TabIndex = 170
        '
        'LaboratoriumKomputer_baikTextBox
        '
        Me.LaboratoriumKomputer_baikTextBox.Location = New System.Drawing.Point(194, 188)
        Me.LaboratoriumKomputer_baikTextBox.Name = "LaboratoriumKomputer_baikTextBox"
        Me.LaboratoriumKomputer_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumKomputer_baikTextBox.TabIndex = 172
        '
        'LaboratoriumBahasa_baikTextBox
        '
        Me.LaboratoriumBahasa_baikTextBox.Location = New System.Drawing.Point(194, 214)
        Me.LaboratoriumBahasa_baikTextBox.Name = "LaboratoriumBahasa_baikTextBox"
        Me.LaboratoriumBahasa_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumBahasa_baikTextBox.TabIndex = 174
        '
        'RuangPerpustakaan_baikTextBox
        '
        Me.RuangPerpustakaan_baikTextBox.Location = New System.Drawing.Point(194, 240)
        Me.RuangPerpustakaan_baikTextBox.Name = "RuangPerpustakaan_baikTextBox"
        Me.RuangPerpustakaan_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangPerpustakaan_baikTextBox.TabIndex = 176
        '
        'RuangUsahaKesehatanSekolah_baikTextBox
        '
        Me.RuangUsahaKesehatanSekolah_baikTextBox.Location = New System.Drawing.Point(194, 266)
        Me.RuangUsahaKesehatanSekolah_baikTextBox.Name = "RuangUsahaKesehatanSekolah_baikTextBox"
        Me.RuangUsahaKesehatanSekolah_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangUsahaKesehatanSekolah_baikTextBox.TabIndex = 178
        '
        'RuangKeterampilan_baikTextBox
        '
        Me.RuangKeterampilan_baikTextBox.Location = New System.Drawing.Point(194, 292)
        Me.RuangKeterampilan_baikTextBox.Name = "RuangKeterampilan_baikTextBox"
        Me.RuangKeterampilan_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKeterampilan_baikTextBox.TabIndex = 180
        '
        'RuangKesenian_baikTextBox
        '
        Me.RuangKesenian_baikTextBox.Location = New System.Drawing.Point(194, 318)
        Me.RuangKesenian_baikTextBox.Name = "RuangKesenian_baikTextBox"
        Me.RuangKesenian_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKesenian_baikTextBox.TabIndex = 182
        '
        'RuangToiletGuru_baikTextBox
        '
        Me.RuangToiletGuru_baikTextBox.Location = New System.Drawing.Point(569, 6)
        Me.RuangToiletGuru_baikTextBox.Name = "RuangToiletGuru_baikTextBox"
        Me.RuangToiletGuru_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangToiletGuru_baikTextBox.TabIndex = 184
        '
        'RuangToiletSiswa_baikTextBox
        '
        Me.RuangToiletSiswa_baikTextBox.Location = New System.Drawing.Point(569, 32)
        Me.RuangToiletSiswa_baikTextBox.Name = "RuangToiletSiswa_baikTextBox"
        Me.RuangToiletSiswa_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangToiletSiswa_baikTextBox.TabIndex = 186
        '
        'RuangBimbinganKonselingBK_baikTextBox
        '
        Me.RuangBimbinganKonselingBK_baikTextBox.Location = New System.Drawing.Point(569, 58)
        Me.RuangBimbinganKonselingBK_baikTextBox.Name = "RuangBimbinganKonselingBK_baikTextBox"
        Me.RuangBimbinganKonselingBK_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangBimbinganKonselingBK_baikTextBox.TabIndex = 188
        '
        'GedungSerbaGunaAula_baikTextBox
        '
        Me.GedungSerbaGunaAula_baikTextBox.Location = New System.Drawing.Point(569, 84)
        Me.GedungSerbaGunaAula_baikTextBox.Name = "GedungSerbaGunaAula_baikTextBox"
        Me.GedungSerbaGunaAula_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.GedungSerbaGunaAula_baikTextBox.TabIndex = 190
        '
        'RuangOSIS_baikTextBox
        '
        Me.RuangOSIS_baikTextBox.Location = New System.Drawing.Point(569, 110)
        Me.RuangOSIS_baikTextBox.Name = "RuangOSIS_baikTextBox"
        Me.RuangOSIS_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangOSIS_baikTextBox.TabIndex = 192
        '
        'RuangPramuka_baikTextBox
        '
        Me.RuangPramuka_baikTextBox.Location = New System.Drawing.Point(569, 136)
        Me.RuangPramuka_baikTextBox.Name = "RuangPramuka_baikTextBox"
        Me.RuangPramuka_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangPramuka_baikTextBox.TabIndex = 194
        '
        'MasjidMusholla_baikTextBox
        '
        Me.MasjidMusholla_baikTextBox.Location = New System.Drawing.Point(569, 162)
        Me.MasjidMusholla_baikTextBox.Name = "MasjidMusholla_baikTextBox"
        Me.MasjidMusholla_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.MasjidMusholla_baikTextBox.TabIndex = 196
        '
        'GedungRuangOlahraga_baikTextBox
        '
        Me.GedungRuangOlahraga_baikTextBox.Location = New System.Drawing.Point(569, 188)
        Me.GedungRuangOlahraga_baikTextBox.Name = "GedungRuangOlahraga_baikTextBox"
        Me.GedungRuangOlahraga_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.GedungRuangOlahraga_baikTextBox.TabIndex = 198
        '
        'RumahDinasGuru_baikTextBox
        '
        Me.RumahDinasGuru_baikTextBox.Location = New System.Drawing.Point(569, 214)
        Me.RumahDinasGuru_baikTextBox.Name = "RumahDinasGuru_baikTextBox"
        Me.RumahDinasGuru_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RumahDinasGuru_baikTextBox.TabIndex = 200
        '
        'KamarAsramaSiswaPutra_baikTextBox
        '
        Me.KamarAsramaSiswaPutra_baikTextBox.Location = New System.Drawing.Point(569, 240)
        Me.KamarAsramaSiswaPutra_baikTextBox.Name = "KamarAsramaSiswaPutra_baikTextBox"
        Me.KamarAsramaSiswaPutra_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.KamarAsramaSiswaPutra_baikTextBox.TabIndex = 202
        '
        'KamarAsramaSiswiPutri_baikTextBox
        '
        Me.KamarAsramaSiswiPutri_baikTextBox.Location = New System.Drawing.Point(569, 266)
        Me.KamarAsramaSiswiPutri_baikTextBox.Name = "KamarAsramaSiswiPutri_baikTextBox"
        Me.KamarAsramaSiswiPutri_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.KamarAsramaSiswiPutri_baikTextBox.TabIndex = 204
        '
        'PosSatpam_baikTextBox
        '
        Me.PosSatpam_baikTextBox.Location = New System.Drawing.Point(569, 292)
        Me.PosSatpam_baikTextBox.Name = "PosSatpam_baikTextBox"
        Me.PosSatpam_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.PosSatpam_baikTextBox.TabIndex = 206
        '
        'Kantin_baikTextBox
        '
        Me.Kantin_baikTextBox.Location = New System.Drawing.Point(569, 318)
        Me.Kantin_baikTextBox.Name = "Kantin_baikTextBox"
        Me.Kantin_baikTextBox.Size = New System.Drawing.Size(42, 20)
        Me.Kantin_baikTextBox.TabIndex = 208
        '
        'RuangKelas_ringanTextBox
        '
        Me.RuangKelas_ringanTextBox.Location = New System.Drawing.Point(248, 6)
        Me.RuangKelas_ringanTextBox.Name = "RuangKelas_ringanTextBox"
        Me.RuangKelas_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKelas_ringanTextBox.TabIndex = 209
        '
        'RuangKepalaMadrasah_ringanTextBox
        '
        Me.RuangKepalaMadrasah_ringanTextBox.Location = New System.Drawing.Point(248, 32)
        Me.RuangKepalaMadrasah_ringanTextBox.Name = "RuangKepalaMadrasah_ringanTextBox"
        Me.RuangKepalaMadrasah_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKepalaMadrasah_ringanTextBox.TabIndex = 210
        '
        'RuangGuru_ringanTextBox
        '
        Me.RuangGuru_ringanTextBox.Location = New System.Drawing.Point(248, 58)
        Me.RuangGuru_ringanTextBox.Name = "RuangGuru_ringanTextBox"
        Me.RuangGuru_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangGuru_ringanTextBox.TabIndex = 211
        '
        'RuangTataUsaha_ringanTextBox
        '
        Me.RuangTataUsaha_ringanTextBox.Location = New System.Drawing.Point(248, 84)
        Me.RuangTataUsaha_ringanTextBox.Name = "RuangTataUsaha_ringanTextBox"
        Me.RuangTataUsaha_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangTataUsaha_ringanTextBox.TabIndex = 212
        '
        'LaboratoriumFisika_ringanTextBox
        '
        Me.LaboratoriumFisika_ringanTextBox.Location = New System.Drawing.Point(248, 110)
        Me.LaboratoriumFisika_ringanTextBox.Name = "LaboratoriumFisika_ringanTextBox"
        Me.LaboratoriumFisika_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumFisika_ringanTextBox.TabIndex = 213
        '
        'LaboratoriumKimia_ringanTextBox
        '
        Me.LaboratoriumKimia_ringanTextBox.Location = New System.Drawing.Point(248, 136)
        Me.LaboratoriumKimia_ringanTextBox.Name = "LaboratoriumKimia_ringanTextBox"
        Me.LaboratoriumKimia_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumKimia_ringanTextBox.TabIndex = 214
        '
        'LaboratoriumBiologi_ringanTextBox
        '
        Me.LaboratoriumBiologi_ringanTextBox.Location = New System.Drawing.Point(248, 162)
        Me.LaboratoriumBiologi_ringanTextBox.Name = "LaboratoriumBiologi_ringanTextBox"
        Me.LaboratoriumBiologi_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumBiologi_ringanTextBox.TabIndex = 215
        '
        'LaboratoriumKomputer_ringanTextBox
        '
        Me.LaboratoriumKomputer_ringanTextBox.Location = New System.Drawing.Point(248, 188)
        Me.LaboratoriumKomputer_ringanTextBox.Name = "LaboratoriumKomputer_ringanTextBox"
        Me.LaboratoriumKomputer_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumKomputer_ringanTextBox.TabIndex = 216
        '
        'LaboratoriumBahasa_ringanTextBox
        '
        Me.LaboratoriumBahasa_ringanTextBox.Location = New System.Drawing.Point(248, 214)
        Me.LaboratoriumBahasa_ringanTextBox.Name = "LaboratoriumBahasa_ringanTextBox"
        Me.LaboratoriumBahasa_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumBahasa_ringanTextBox.TabIndex = 217
        '
        'RuangPerpustakaan_ringanTextBox
        '
        Me.RuangPerpustakaan_ringanTextBox.Location = New System.Drawing.Point(248, 240)
        Me.RuangPerpustakaan_ringanTextBox.Name = "RuangPerpustakaan_ringanTextBox"
        Me.RuangPerpustakaan_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangPerpustakaan_ringanTextBox.TabIndex = 218
        '
        'RuangUsahaKesehatanSekolah_ringanTextBox
        '
        Me.RuangUsahaKesehatanSekolah_ringanTextBox.Location = New System.Drawing.Point(248, 266)
        Me.RuangUsahaKesehatanSekolah_ringanTextBox.Name = "RuangUsahaKesehatanSekolah_ringanTextBox"
        Me.RuangUsahaKesehatanSekolah_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangUsahaKesehatanSekolah_ringanTextBox.TabIndex = 219
        '
        'RuangKeterampilan_ringanTextBox
        '
        Me.RuangKeterampilan_ringanTextBox.Location = New System.Drawing.Point(248, 292)
        Me.RuangKeterampilan_ringanTextBox.Name = "RuangKeterampilan_ringanTextBox"
        Me.RuangKeterampilan_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKeterampilan_ringanTextBox.TabIndex = 220
        '
        'RuangKesenian_ringanTextBox
        '
        Me.RuangKesenian_ringanTextBox.Location = New System.Drawing.Point(248, 318)
        Me.RuangKesenian_ringanTextBox.Name = "RuangKesenian_ringanTextBox"
        Me.RuangKesenian_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKesenian_ringanTextBox.TabIndex = 221
        '
        'RuangToiletGuru_ringanTextBox
        '
        Me.RuangToiletGuru_ringanTextBox.Location = New System.Drawing.Point(626, 6)
        Me.RuangToiletGuru_ringanTextBox.Name = "RuangToiletGuru_ringanTextBox"
        Me.RuangToiletGuru_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangToiletGuru_ringanTextBox.TabIndex = 222
        '
        'RuangToiletSiswa_ringanTextBox
        '
        Me.RuangToiletSiswa_ringanTextBox.Location = New System.Drawing.Point(626, 32)
        Me.RuangToiletSiswa_ringanTextBox.Name = "RuangToiletSiswa_ringanTextBox"
        Me.RuangToiletSiswa_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangToiletSiswa_ringanTextBox.TabIndex = 223
        '
        'RuangBimbinganKonselingBK_ringanTextBox
        '
        Me.RuangBimbinganKonselingBK_ringanTextBox.Location = New System.Drawing.Point(626, 58)
        Me.RuangBimbinganKonselingBK_ringanTextBox.Name = "RuangBimbinganKonselingBK_ringanTextBox"
        Me.RuangBimbinganKonselingBK_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangBimbinganKonselingBK_ringanTextBox.TabIndex = 224
        '
        'GedungSerbaGunaAula_ringanTextBox
        '
        Me.GedungSerbaGunaAula_ringanTextBox.Location = New System.Drawing.Point(626, 84)
        Me.GedungSerbaGunaAula_ringanTextBox.Name = "GedungSerbaGunaAula_ringanTextBox"
        Me.GedungSerbaGunaAula_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.GedungSerbaGunaAula_ringanTextBox.TabIndex = 225
        '
        'RuangOSIS_ringanTextBox
        '
        Me.RuangOSIS_ringanTextBox.Location = New System.Drawing.Point(626, 110)
        Me.RuangOSIS_ringanTextBox.Name = "RuangOSIS_ringanTextBox"
        Me.RuangOSIS_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangOSIS_ringanTextBox.TabIndex = 226
        '
        'RuangPramuka_ringanTextBox
        '
        Me.RuangPramuka_ringanTextBox.Location = New System.Drawing.Point(626, 136)
        Me.RuangPramuka_ringanTextBox.Name = "RuangPramuka_ringanTextBox"
        Me.RuangPramuka_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangPramuka_ringanTextBox.TabIndex = 227
        '
        'MasjidMusholla_ringanTextBox
        '
        Me.MasjidMusholla_ringanTextBox.Location = New System.Drawing.Point(626, 162)
        Me.MasjidMusholla_ringanTextBox.Name = "MasjidMusholla_ringanTextBox"
        Me.MasjidMusholla_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.MasjidMusholla_ringanTextBox.TabIndex = 228
        '
        'GedungRuangOlahraga_ringanTextBox
        '
        Me.GedungRuangOlahraga_ringanTextBox.Location = New System.Drawing.Point(626, 188)
        Me.GedungRuangOlahraga_ringanTextBox.Name = "GedungRuangOlahraga_ringanTextBox"
        Me.GedungRuangOlahraga_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.GedungRuangOlahraga_ringanTextBox.TabIndex = 229
        '
        'RumahDinasGuru_ringanTextBox
        '
        Me.RumahDinasGuru_ringanTextBox.Location = New System.Drawing.Point(626, 214)
        Me.RumahDinasGuru_ringanTextBox.Name = "RumahDinasGuru_ringanTextBox"
        Me.RumahDinasGuru_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RumahDinasGuru_ringanTextBox.TabIndex = 230
        '
        'KamarAsramaSiswaPutra_ringanTextBox
        '
        Me.KamarAsramaSiswaPutra_ringanTextBox.Location = New System.Drawing.Point(626, 240)
        Me.KamarAsramaSiswaPutra_ringanTextBox.Name = "KamarAsramaSiswaPutra_ringanTextBox"
        Me.KamarAsramaSiswaPutra_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.KamarAsramaSiswaPutra_ringanTextBox.TabIndex = 231
        '
        'KamarAsramaSiswiPutri_ringanTextBox
        '
        Me.KamarAsramaSiswiPutri_ringanTextBox.Location = New System.Drawing.Point(626, 266)
        Me.KamarAsramaSiswiPutri_ringanTextBox.Name = "KamarAsramaSiswiPutri_ringanTextBox"
        Me.KamarAsramaSiswiPutri_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.KamarAsramaSiswiPutri_ringanTextBox.TabIndex = 232
        '
        'PosSatpam_ringanTextBox
        '
        Me.PosSatpam_ringanTextBox.Location = New System.Drawing.Point(626, 292)
        Me.PosSatpam_ringanTextBox.Name = "PosSatpam_ringanTextBox"
        Me.PosSatpam_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.PosSatpam_ringanTextBox.TabIndex = 233
        '
        'Kantin_ringanTextBox
        '
        Me.Kantin_ringanTextBox.Location = New System.Drawing.Point(626, 318)
        Me.Kantin_ringanTextBox.Name = "Kantin_ringanTextBox"
        Me.Kantin_ringanTextBox.Size = New System.Drawing.Size(42, 20)
        Me.Kantin_ringanTextBox.TabIndex = 234
        '
        'RuangKelas_beratTextBox
        '
        Me.RuangKelas_beratTextBox.Location = New System.Drawing.Point(308, 6)
        Me.RuangKelas_beratTextBox.Name = "RuangKelas_beratTextBox"
        Me.RuangKelas_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKelas_beratTextBox.TabIndex = 235
        '
        'RuangKepalaMadrasah_beratTextBox
        '
        Me.RuangKepalaMadrasah_beratTextBox.Location = New System.Drawing.Point(308, 32)
        Me.RuangKepalaMadrasah_beratTextBox.Name = "RuangKepalaMadrasah_beratTextBox"
        Me.RuangKepalaMadrasah_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKepalaMadrasah_beratTextBox.TabIndex = 236
        '
        'RuangGuru_beratTextBox
        '
        Me.RuangGuru_beratTextBox.Location = New System.Drawing.Point(308, 58)
        Me.RuangGuru_beratTextBox.Name = "RuangGuru_beratTextBox"
        Me.RuangGuru_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangGuru_beratTextBox.TabIndex = 237
        '
        'RuangTataUsaha_beratTextBox
        '
        Me.RuangTataUsaha_beratTextBox.Location = New System.Drawing.Point(308, 84)
        Me.RuangTataUsaha_beratTextBox.Name = "RuangTataUsaha_beratTextBox"
        Me.RuangTataUsaha_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangTataUsaha_beratTextBox.TabIndex = 238
        '
        'LaboratoriumFisika_beratTextBox
        '
        Me.LaboratoriumFisika_beratTextBox.Location = New System.Drawing.Point(308, 110)
        Me.LaboratoriumFisika_beratTextBox.Name = "LaboratoriumFisika_beratTextBox"
        Me.LaboratoriumFisika_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumFisika_beratTextBox.TabIndex = 239
        '
        'LaboratoriumKimia_beratTextBox
        '
        Me.LaboratoriumKimia_beratTextBox.Location = New System.Drawing.Point(308, 136)
        Me.LaboratoriumKimia_beratTextBox.Name = "LaboratoriumKimia_beratTextBox"
        Me.LaboratoriumKimia_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumKimia_beratTextBox.TabIndex = 240
        '
        'LaboratoriumBiologi_beratTextBox
        '
        Me.LaboratoriumBiologi_beratTextBox.Location = New System.Drawing.Point(308, 162)
        Me.LaboratoriumBiologi_beratTextBox.Name = "LaboratoriumBiologi_beratTextBox"
        Me.LaboratoriumBiologi_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumBiologi_beratTextBox.TabIndex = 241
        '
        'LaboratoriumKomputer_beratTextBox
        '
        Me.LaboratoriumKomputer_beratTextBox.Location = New System.Drawing.Point(308, 188)
        Me.LaboratoriumKomputer_beratTextBox.Name = "LaboratoriumKomputer_beratTextBox"
        Me.LaboratoriumKomputer_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumKomputer_beratTextBox.TabIndex = 242
        '
        'LaboratoriumBahasa_beratTextBox
        '
        Me.LaboratoriumBahasa_beratTextBox.Location = New System.Drawing.Point(308, 214)
        Me.LaboratoriumBahasa_beratTextBox.Name = "LaboratoriumBahasa_beratTextBox"
        Me.LaboratoriumBahasa_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.LaboratoriumBahasa_beratTextBox.TabIndex = 243
        '
        'RuangPerpustakaan_beratTextBox
        '
        Me.RuangPerpustakaan_beratTextBox.Location = New System.Drawing.Point(308, 240)
        Me.RuangPerpustakaan_beratTextBox.Name = "RuangPerpustakaan_beratTextBox"
        Me.RuangPerpustakaan_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangPerpustakaan_beratTextBox.TabIndex = 244
        '
        'RuangUsahaKesehatanSekolah_beratTextBox
        '
        Me.RuangUsahaKesehatanSekolah_beratTextBox.Location = New System.Drawing.Point(308, 266)
        Me.RuangUsahaKesehatanSekolah_beratTextBox.Name = "RuangUsahaKesehatanSekolah_beratTextBox"
        Me.RuangUsahaKesehatanSekolah_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangUsahaKesehatanSekolah_beratTextBox.TabIndex = 245
        '
        'RuangKeterampilan_beratTextBox
        '
        Me.RuangKeterampilan_beratTextBox.Location = New System.Drawing.Point(308, 292)
        Me.RuangKeterampilan_beratTextBox.Name = "RuangKeterampilan_beratTextBox"
        Me.RuangKeterampilan_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKeterampilan_beratTextBox.TabIndex = 246
        '
        'RuangKesenian_beratTextBox
        '
        Me.RuangKesenian_beratTextBox.Location = New System.Drawing.Point(308, 318)
        Me.RuangKesenian_beratTextBox.Name = "RuangKesenian_beratTextBox"
        Me.RuangKesenian_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangKesenian_beratTextBox.TabIndex = 247
        '
        'RuangToiletGuru_beratTextBox
        '
        Me.RuangToiletGuru_beratTextBox.Location = New System.Drawing.Point(687, 6)
        Me.RuangToiletGuru_beratTextBox.Name = "RuangToiletGuru_beratTextBox"
        Me.RuangToiletGuru_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangToiletGuru_beratTextBox.TabIndex = 248
        '
        'RuangToiletSiswa_beratTextBox
        '
        Me.RuangToiletSiswa_beratTextBox.Location = New System.Drawing.Point(687, 32)
        Me.RuangToiletSiswa_beratTextBox.Name = "RuangToiletSiswa_beratTextBox"
        Me.RuangToiletSiswa_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangToiletSiswa_beratTextBox.TabIndex = 249
        '
        'RuangBimbinganKonselingBK_beratTextBox
        '
        Me.RuangBimbinganKonselingBK_beratTextBox.Location = New System.Drawing.Point(687, 58)
        Me.RuangBimbinganKonselingBK_beratTextBox.Name = "RuangBimbinganKonselingBK_beratTextBox"
        Me.RuangBimbinganKonselingBK_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangBimbinganKonselingBK_beratTextBox.TabIndex = 250
        '
        'GedungSerbaGunaAula_beratTextBox
        '
        Me.GedungSerbaGunaAula_beratTextBox.Location = New System.Drawing.Point(687, 84)
        Me.GedungSerbaGunaAula_beratTextBox.Name = "GedungSerbaGunaAula_beratTextBox"
        Me.GedungSerbaGunaAula_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.GedungSerbaGunaAula_beratTextBox.TabIndex = 251
        '
        'RuangOSIS_beratTextBox
        '
        Me.RuangOSIS_beratTextBox.Location = New System.Drawing.Point(687, 110)
        Me.RuangOSIS_beratTextBox.Name = "RuangOSIS_beratTextBox"
        Me.RuangOSIS_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangOSIS_beratTextBox.TabIndex = 252
        '
        'RuangPramuka_beratTextBox
        '
        Me.RuangPramuka_beratTextBox.Location = New System.Drawing.Point(687, 136)
        Me.RuangPramuka_beratTextBox.Name = "RuangPramuka_beratTextBox"
        Me.RuangPramuka_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RuangPramuka_beratTextBox.TabIndex = 253
        '
        'MasjidMusholla_beratTextBox
        '
        Me.MasjidMusholla_beratTextBox.Location = New System.Drawing.Point(687, 162)
        Me.MasjidMusholla_beratTextBox.Name = "MasjidMusholla_beratTextBox"
        Me.MasjidMusholla_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.MasjidMusholla_beratTextBox.TabIndex = 254
        '
        'GedungRuangOlahraga_beratTextBox
        '
        Me.GedungRuangOlahraga_beratTextBox.Location = New System.Drawing.Point(687, 188)
        Me.GedungRuangOlahraga_beratTextBox.Name = "GedungRuangOlahraga_beratTextBox"
        Me.GedungRuangOlahraga_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.GedungRuangOlahraga_beratTextBox.TabIndex = 255
        '
        'RumahDinasGuru_beratTextBox
        '
        Me.RumahDinasGuru_beratTextBox.Location = New System.Drawing.Point(687, 214)
        Me.RumahDinasGuru_beratTextBox.Name = "RumahDinasGuru_beratTextBox"
        Me.RumahDinasGuru_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RumahDinasGuru_beratTextBox.TabIndex = 256
        '
        'KamarAsramaSiswaPutra_beratTextBox
        '
        Me.KamarAsramaSiswaPutra_beratTextBox.Location = New System.Drawing.Point(687, 240)
        Me.KamarAsramaSiswaPutra_beratTextBox.Name = "KamarAsramaSiswaPutra_beratTextBox"
        Me.KamarAsramaSiswaPutra_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.KamarAsramaSiswaPutra_beratTextBox.TabIndex = 257
        '
        'KamarAsramaSiswiPutri_beratTextBox
        '
        Me.KamarAsramaSiswiPutri_beratTextBox.Location = New System.Drawing.Point(687, 266)
        Me.KamarAsramaSiswiPutri_beratTextBox.Name = "KamarAsramaSiswiPutri_beratTextBox"
        Me.KamarAsramaSiswiPutri_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.KamarAsramaSiswiPutri_beratTextBox.TabIndex = 258
        '
        'PosSatpam_beratTextBox
        '
        Me.PosSatpam_beratTextBox.Location = New System.Drawing.Point(687, 292)
        Me.PosSatpam_beratTextBox.Name = "PosSatpam_beratTextBox"
        Me.PosSatpam_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.PosSatpam_beratTextBox.TabIndex = 259
        '
        'Kantin_beratTextBox
        '
        Me.Kantin_beratTextBox.Location = New System.Drawing.Point(687, 318)
        Me.Kantin_beratTextBox.Name = "Kantin_beratTextBox"
        Me.Kantin_beratTextBox.Size = New System.Drawing.Size(42, 20)
        Me.Kantin_beratTextBox.TabIndex = 260
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(233, 722)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(142, 27)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Halaman Berikutnya"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(4, 722)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 27)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Simpan"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(382, 722)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 27)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Tutup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.ForeColor = System.Drawing.Color.Red
        Me.Panel7.Location = New System.Drawing.Point(4, -1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(371, 63)
        Me.Panel7.TabIndex = 87
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(304, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 71
        Me.Label12.Text = "Rusak"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(246, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "Rusak"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(197, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 13)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "Baik"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(210, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(141, 13)
        Me.Label15.TabIndex = 68
        Me.Label15.Text = "Jumlah Menurut Kondisi"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(97, 13)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Jenis Bangunan"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(85, 722)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(142, 27)
        Me.Button4.TabIndex = 88
        Me.Button4.Text = "Halaman Sebelumnya"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(244, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Ringan"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(306, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Berat"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Red
        Me.Panel2.Location = New System.Drawing.Point(379, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(371, 63)
        Me.Panel2.TabIndex = 89
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(306, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Berat"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(244, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Ringan"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(304, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "Rusak"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(246, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Rusak"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(197, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Baik"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(210, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(141, 13)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Jumlah Menurut Kondisi"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "Jenis Bangunan"
        '
        'FrmSapras1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(1017, 750)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmSapras1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "B. Jumlah dan Kondisi Bangunan"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RuangKelas_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKepalaMadrasah_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangGuru_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangTataUsaha_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumFisika_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumKimia_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumBiologi_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumKomputer_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumBahasa_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangPerpustakaan_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangUsahaKesehatanSekolah_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKeterampilan_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKesenian_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangToiletGuru_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangToiletSiswa_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangBimbinganKonselingBK_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GedungSerbaGunaAula_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangOSIS_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangPramuka_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasjidMusholla_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GedungRuangOlahraga_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RumahDinasGuru_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KamarAsramaSiswaPutra_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KamarAsramaSiswiPutri_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PosSatpam_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kantin_baikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKelas_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKepalaMadrasah_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangGuru_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangTataUsaha_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumFisika_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumKimia_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumBiologi_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumKomputer_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumBahasa_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangPerpustakaan_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangUsahaKesehatanSekolah_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKeterampilan_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKesenian_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangToiletGuru_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangToiletSiswa_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangBimbinganKonselingBK_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GedungSerbaGunaAula_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangOSIS_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangPramuka_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasjidMusholla_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GedungRuangOlahraga_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RumahDinasGuru_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KamarAsramaSiswaPutra_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KamarAsramaSiswiPutri_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PosSatpam_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kantin_ringanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKelas_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKepalaMadrasah_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangGuru_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangTataUsaha_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumFisika_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumKimia_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumBiologi_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumKomputer_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaboratoriumBahasa_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangPerpustakaan_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangUsahaKesehatanSekolah_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKeterampilan_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangKesenian_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangToiletGuru_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangToiletSiswa_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangBimbinganKonselingBK_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GedungSerbaGunaAula_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangOSIS_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RuangPramuka_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasjidMusholla_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GedungRuangOlahraga_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RumahDinasGuru_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KamarAsramaSiswaPutra_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KamarAsramaSiswiPutri_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PosSatpam_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kantin_beratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
