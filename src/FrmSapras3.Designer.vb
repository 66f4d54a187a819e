<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSapras3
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
        Dim LaptopLabel As System.Windows.Forms.Label
        Dim KomputerPersonalComputerLabel As System.Windows.Forms.Label
        Dim PrinterLabel As System.Windows.Forms.Label
        Dim TelevisiLabel As System.Windows.Forms.Label
        Dim MesinFotocopyLabel As System.Windows.Forms.Label
        Dim MesinFaxLabel As System.Windows.Forms.Label
        Dim MesinScannerLabel As System.Windows.Forms.Label
        Dim LCDProyektorLabel As System.Windows.Forms.Label
        Dim LayarScreenLabel As System.Windows.Forms.Label
        Dim MejaPegawaiPendidikTendikLabel As System.Windows.Forms.Label
        Dim KursiPegawaiPendidikTendikLabel As System.Windows.Forms.Label
        Dim LemariArsipLabel As System.Windows.Forms.Label
        Dim KotakObatP3KLabel As System.Windows.Forms.Label
        Dim BrankasLabel As System.Windows.Forms.Label
        Dim PengerasSuaraLabel As System.Windows.Forms.Label
        Dim WashtafelTempatCuciTanganLabel As System.Windows.Forms.Label
        Dim KendaraanOperasionalMotorLabel As System.Windows.Forms.Label
        Dim KendaraanOperasionalMobilLabel As System.Windows.Forms.Label
        Dim MobilAmbulanceLabel As System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LaptopTextBox = New System.Windows.Forms.TextBox
        Me.KomputerPersonalComputerTextBox = New System.Windows.Forms.TextBox
        Me.PrinterTextBox = New System.Windows.Forms.TextBox
        Me.TelevisiTextBox = New System.Windows.Forms.TextBox
        Me.MesinFotocopyTextBox = New System.Windows.Forms.TextBox
        Me.MesinFaxTextBox = New System.Windows.Forms.TextBox
        Me.MesinScannerTextBox = New System.Windows.Forms.TextBox
        Me.LCDProyektorTextBox = New System.Windows.Forms.TextBox
        Me.LayarScreenTextBox = New System.Windows.Forms.TextBox
        Me.MejaPegawaiPendidikTendikTextBox = New System.Windows.Forms.TextBox
        Me.KursiPegawaiPendidikTendikTextBox = New System.Windows.Forms.TextBox
        Me.LemariArsipTextBox = New System.Windows.Forms.TextBox
        Me.KotakObatP3KTextBox = New System.Windows.Forms.TextBox
        Me.BrankasTextBox = New System.Windows.Forms.TextBox
        Me.PengerasSuaraTextBox = New System.Windows.Forms.TextBox
        Me.WashtafelTempatCuciTanganTextBox = New System.Windows.Forms.TextBox
        Me.KendaraanOperasionalMotorTextBox = New System.Windows.Forms.TextBox
        Me.KendaraanOperasionalMobilTextBox = New System.Windows.Forms.TextBox
        Me.MobilAmbulanceTextBox = New System.Windows.Forms.TextBox
        Me.Laptop_rTextBox = New System.Windows.Forms.TextBox
        Me.KomputerPersonalComputer_rTextBox = New System.Windows.Forms.TextBox
        Me.Printer_rTextBox = New System.Windows.Forms.TextBox
        Me.Televisi_rTextBox = New System.Windows.Forms.TextBox
        Me.MesinFotocopy_rTextBox = New System.Windows.Forms.TextBox
        Me.MesinFax_rTextBox = New System.Windows.Forms.TextBox
        Me.MesinScanner_rTextBox = New System.Windows.Forms.TextBox
        Me.LCDProyektor_rTextBox = New System.Windows.Forms.TextBox
        Me.LayarScreen_rTextBox = New System.Windows.Forms.TextBox
        Me.MejaPegawaiPendidikTendik_rTextBox = New System.Windows.Forms.TextBox
        Me.KursiPegawaiPendidikTendik_rTextBox = New System.Windows.Forms.TextBox
        Me.LemariArsip_rTextBox = New System.Windows.Forms.TextBox
        Me.KotakObatP3K_rTextBox = New System.Windows.Forms.TextBox
        Me.Brankas_rTextBox = New System.Windows.Forms.TextBox
        Me.PengerasSuara_rTextBox = New System.Windows.Forms.TextBox
        Me.WashtafelTempatCuciTangan_rTextBox = New System.Windows.Forms.TextBox
        Me.KendaraanOperasionalMotor_rTextBox = New System.Windows.Forms.TextBox
        Me.KendaraanOperasionalMobil_rTextBox = New System.Windows.Forms.TextBox
        Me.MobilAmbulance_rTextBox = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        LaptopLabel = New System.Windows.Forms.Label
        KomputerPersonalComputerLabel = New System.Windows.Forms.Label
        PrinterLabel = New System.Windows.Forms.Label
        TelevisiLabel = New System.Windows.Forms.Label
        MesinFotocopyLabel = New System.Windows.Forms.Label
        MesinFaxLabel = New System.Windows.Forms.Label
        MesinScannerLabel = New System.Windows.Forms.Label
        LCDProyektorLabel = New System.Windows.Forms.Label
        LayarScreenLabel = New System.Windows.Forms.Label
        MejaPegawaiPendidikTendikLabel = New System.Windows.Forms.Label
        KursiPegawaiPendidikTendikLabel = New System.Windows.Forms.Label
        LemariArsipLabel = New System.Windows.Forms.Label
        KotakObatP3KLabel = New System.Windows.Forms.Label
        BrankasLabel = New System.Windows.Forms.Label
        PengerasSuaraLabel = New System.Windows.Forms.Label
        WashtafelTempatCuciTanganLabel = New System.Windows.Forms.Label
        KendaraanOperasionalMotorLabel = New System.Windows.Forms.Label
        KendaraanOperasionalMobilLabel = New System.Windows.Forms.Label
        MobilAmbulanceLabel = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LaptopLabel
        '
        LaptopLabel.AutoSize = True
        LaptopLabel.Location = New System.Drawing.Point(32, 69)
        LaptopLabel.Name = "LaptopLabel"
        LaptopLabel.Size = New System.Drawing.Size(43, 13)
        LaptopLabel.TabIndex = 77
        LaptopLabel.Text = "Laptop:"
        '
        'KomputerPersonalComputerLabel
        '
        KomputerPersonalComputerLabel.AutoSize = True
        KomputerPersonalComputerLabel.Location = New System.Drawing.Point(32, 95)
        KomputerPersonalComputerLabel.Name = "KomputerPersonalComputerLabel"
        KomputerPersonalComputerLabel.Size = New System.Drawing.Size(153, 13)
        KomputerPersonalComputerLabel.TabIndex = 79
        KomputerPersonalComputerLabel.Text = "Komputer (Personal Computer):"
        '
        'PrinterLabel
        '
        PrinterLabel.AutoSize = True
        PrinterLabel.Location = New System.Drawing.Point(32, 121)
        PrinterLabel.Name = "PrinterLabel"
        PrinterLabel.Size = New System.Drawing.Size(40, 13)
        PrinterLabel.TabIndex = 81
        PrinterLabel.Text = "Printer:"
        '
        'TelevisiLabel
        '
        TelevisiLabel.AutoSize = True
        TelevisiLabel.Location = New System.Drawing.Point(32, 147)
        TelevisiLabel.Name = "TelevisiLabel"
        TelevisiLabel.Size = New System.Drawing.Size(46, 13)
        TelevisiLabel.TabIndex = 83
        TelevisiLabel.Text = "Televisi:"
        '
        'MesinFotocopyLabel
        '
        MesinFotocopyLabel.AutoSize = True
        MesinFotocopyLabel.Location = New System.Drawing.Point(32, 173)
        MesinFotocopyLabel.Name = "MesinFotocopyLabel"
        MesinFotocopyLabel.Size = New System.Drawing.Size(85, 13)
        MesinFotocopyLabel.TabIndex = 85
        MesinFotocopyLabel.Text = "Mesin Fotocopy:"
        '
        'MesinFaxLabel
        '
        MesinFaxLabel.AutoSize = True
        MesinFaxLabel.Location = New System.Drawing.Point(32, 199)
        MesinFaxLabel.Name = "MesinFaxLabel"
        MesinFaxLabel.Size = New System.Drawing.Size(58, 13)
        MesinFaxLabel.TabIndex = 87
        MesinFaxLabel.Text = "Mesin Fax:"
        '
        'MesinScannerLabel
        '
        MesinScannerLabel.AutoSize = True
        MesinScannerLabel.Location = New System.Drawing.Point(32, 225)
        MesinScannerLabel.Name = "MesinScannerLabel"
        MesinScannerLabel.Size = New System.Drawing.Size(81, 13)
        MesinScannerLabel.TabIndex = 89
        MesinScannerLabel.Text = "Mesin Scanner:"
        '
        'LCDProyektorLabel
        '
        LCDProyektorLabel.AutoSize = True
        LCDProyektorLabel.Location = New System.Drawing.Point(32, 251)
        LCDProyektorLabel.Name = "LCDProyektorLabel"
        LCDProyektorLabel.Size = New System.Drawing.Size(76, 13)
        LCDProyektorLabel.TabIndex = 91
        LCDProyektorLabel.Text = "LCDProyektor:"
        '
        'LayarScreenLabel
        '
        LayarScreenLabel.AutoSize = True
        LayarScreenLabel.Location = New System.Drawing.Point(32, 277)
        LayarScreenLabel.Name = "LayarScreenLabel"
        LayarScreenLabel.Size = New System.Drawing.Size(79, 13)
        LayarScreenLabel.TabIndex = 93
        LayarScreenLabel.Text = "Layar (Screen):"
        '
        'MejaPegawaiPendidikTendikLabel
        '
        MejaPegawaiPendidikTendikLabel.AutoSize = True
        MejaPegawaiPendidikTendikLabel.Location = New System.Drawing.Point(32, 303)
        MejaPegawaiPendidikTendikLabel.Name = "MejaPegawaiPendidikTendikLabel"
        MejaPegawaiPendidikTendikLabel.Size = New System.Drawing.Size(172, 13)
        MejaPegawaiPendidikTendikLabel.TabIndex = 95
        MejaPegawaiPendidikTendikLabel.Text = "Meja Pegawai (Pendidik && Tendik):"
        '
        'KursiPegawaiPendidikTendikLabel
        '
        KursiPegawaiPendidikTendikLabel.AutoSize = True
        KursiPegawaiPendidikTendikLabel.Location = New System.Drawing.Point(472, 70)
        KursiPegawaiPendidikTendikLabel.Name = "KursiPegawaiPendidikTendikLabel"
        KursiPegawaiPendidikTendikLabel.Size = New System.Drawing.Size(172, 13)
        KursiPegawaiPendidikTendikLabel.TabIndex = 97
        KursiPegawaiPendidikTendikLabel.Text = "Kursi Pegawai (Pendidik && Tendik):"
        '
        'LemariArsipLabel
        '
        LemariArsipLabel.AutoSize = True
        LemariArsipLabel.Location = New System.Drawing.Point(472, 96)
        LemariArsipLabel.Name = "LemariArsipLabel"
        LemariArsipLabel.Size = New System.Drawing.Size(67, 13)
        LemariArsipLabel.TabIndex = 99
        LemariArsipLabel.Text = "Lemari Arsip:"
        '
        'KotakObatP3KLabel
        '
        KotakObatP3KLabel.AutoSize = True
        KotakObatP3KLabel.Location = New System.Drawing.Point(472, 122)
        KotakObatP3KLabel.Name = "KotakObatP3KLabel"
        KotakObatP3KLabel.Size = New System.Drawing.Size(93, 13)
        KotakObatP3KLabel.TabIndex = 101
        KotakObatP3KLabel.Text = "Kotak Obat (P3K):"
        '
        'BrankasLabel
        '
        BrankasLabel.AutoSize = True
        BrankasLabel.Location = New System.Drawing.Point(472, 148)
        BrankasLabel.Name = "BrankasLabel"
        BrankasLabel.Size = New System.Drawing.Size(49, 13)
        BrankasLabel.TabIndex = 103
        BrankasLabel.Text = "Brankas:"
        '
        'PengerasSuaraLabel
        '
        PengerasSuaraLabel.AutoSize = True
        PengerasSuaraLabel.Location = New System.Drawing.Point(472, 174)
        PengerasSuaraLabel.Name = "PengerasSuaraLabel"
        PengerasSuaraLabel.Size = New System.Drawing.Size(86, 13)
        PengerasSuaraLabel.TabIndex = 105
        PengerasSuaraLabel.Text = "Pengeras Suara:"
        '
        'WashtafelTempatCuciTanganLabel
        '
        WashtafelTempatCuciTanganLabel.AutoSize = True
        WashtafelTempatCuciTanganLabel.Location = New System.Drawing.Point(472, 200)
        WashtafelTempatCuciTanganLabel.Name = "WashtafelTempatCuciTanganLabel"
        WashtafelTempatCuciTanganLabel.Size = New System.Drawing.Size(167, 13)
        WashtafelTempatCuciTanganLabel.TabIndex = 107
        WashtafelTempatCuciTanganLabel.Text = "Washtafel (Tempat Cuci Tangan):"
        '
        'KendaraanOperasionalMotorLabel
        '
        KendaraanOperasionalMotorLabel.AutoSize = True
        KendaraanOperasionalMotorLabel.Location = New System.Drawing.Point(472, 226)
        KendaraanOperasionalMotorLabel.Name = "KendaraanOperasionalMotorLabel"
        KendaraanOperasionalMotorLabel.Size = New System.Drawing.Size(157, 13)
        KendaraanOperasionalMotorLabel.TabIndex = 109
        KendaraanOperasionalMotorLabel.Text = "Kendaraan Operasional (Motor):"
        '
        'KendaraanOperasionalMobilLabel
        '
        KendaraanOperasionalMobilLabel.AutoSize = True
        KendaraanOperasionalMobilLabel.Location = New System.Drawing.Point(472, 252)
        KendaraanOperasionalMobilLabel.Name = "KendaraanOperasionalMobilLabel"
        KendaraanOperasionalMobilLabel.Size = New System.Drawing.Size(155, 13)
        KendaraanOperasionalMobilLabel.TabIndex = 111
        KendaraanOperasionalMobilLabel.Text = "Kendaraan Operasional (Mobil):"
        '
        'MobilAmbulanceLabel
        '
        MobilAmbulanceLabel.AutoSize = True
        MobilAmbulanceLabel.Location = New System.Drawing.Point(472, 278)
        MobilAmbulanceLabel.Name = "MobilAmbulanceLabel"
        MobilAmbulanceLabel.Size = New System.Drawing.Size(91, 13)
        MobilAmbulanceLabel.TabIndex = 113
        MobilAmbulanceLabel.Text = "Mobil Ambulance:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(10, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(309, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "D. Sarana Prasarana Pendukung Lainnya"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(387, 578)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 43)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "Tutup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(318, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "Rusak"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(206, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "Baik"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 13)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Jenis Sarana Prasarana"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 578)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Simpan"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(238, 578)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(142, 43)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Halaman Berikutnya"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(LaptopLabel)
        Me.Panel3.Controls.Add(Me.LaptopTextBox)
        Me.Panel3.Controls.Add(KomputerPersonalComputerLabel)
        Me.Panel3.Controls.Add(Me.KomputerPersonalComputerTextBox)
        Me.Panel3.Controls.Add(PrinterLabel)
        Me.Panel3.Controls.Add(Me.PrinterTextBox)
        Me.Panel3.Controls.Add(TelevisiLabel)
        Me.Panel3.Controls.Add(Me.TelevisiTextBox)
        Me.Panel3.Controls.Add(MesinFotocopyLabel)
        Me.Panel3.Controls.Add(Me.MesinFotocopyTextBox)
        Me.Panel3.Controls.Add(MesinFaxLabel)
        Me.Panel3.Controls.Add(Me.MesinFaxTextBox)
        Me.Panel3.Controls.Add(MesinScannerLabel)
        Me.Panel3.Controls.Add(Me.MesinScannerTextBox)
        Me.Panel3.Controls.Add(LCDProyektorLabel)
        Me.Panel3.Controls.Add(Me.LCDProyektorTextBox)
        Me.Panel3.Controls.Add(LayarScreenLabel)
        Me.Panel3.Controls.Add(Me.LayarScreenTextBox)
        Me.Panel3.Controls.Add(MejaPegawaiPendidikTendikLabel)
        Me.Panel3.Controls.Add(Me.MejaPegawaiPendidikTendikTextBox)
        Me.Panel3.Controls.Add(KursiPegawaiPendidikTendikLabel)
        Me.Panel3.Controls.Add(Me.KursiPegawaiPendidikTendikTextBox)
        Me.Panel3.Controls.Add(LemariArsipLabel)
        Me.Panel3.Controls.Add(Me.LemariArsipTextBox)
        Me.Panel3.Controls.Add(KotakObatP3KLabel)
        Me.Panel3.Controls.Add(Me.KotakObatP3KTextBox)
        Me.Panel3.Controls.Add(BrankasLabel)
        Me.Panel3.Controls.Add(Me.BrankasTextBox)
        Me.Panel3.Controls.Add(PengerasSuaraLabel)
        Me.Panel3.Controls.Add(Me.PengerasSuaraTextBox)
        Me.Panel3.Controls.Add(WashtafelTempatCuciTanganLabel)
        Me.Panel3.Controls.Add(Me.WashtafelTempatCuciTanganTextBox)
        Me.Panel3.Controls.Add(KendaraanOperasionalMotorLabel)
        Me.Panel3.Controls.Add(Me.KendaraanOperasionalMotorTextBox)
        Me.Panel3.Controls.Add(KendaraanOperasionalMobilLabel)
        Me.Panel3.Controls.Add(Me.KendaraanOperasionalMobilTextBox)
        Me.Panel3.Controls.Add(MobilAmbulanceLabel)
        Me.Panel3.Controls.Add(Me.MobilAmbulanceTextBox)
        Me.Panel3.Controls.Add(Me.Laptop_rTextBox)
        Me.Panel3.Controls.Add(Me.KomputerPersonalComputer_rTextBox)
        Me.Panel3.Controls.Add(Me.Printer_rTextBox)
        Me.Panel3.Controls.Add(Me.Televisi_rTextBox)
        Me.Panel3.Controls.Add(Me.MesinFotocopy_rTextBox)
        Me.Panel3.Controls.Add(Me.MesinFax_rTextBox)
        Me.Panel3.Controls.Add(Me.MesinScanner_rTextBox)
        Me.Panel3.Controls.Add(Me.LCDProyektor_rTextBox)
        Me.Panel3.Controls.Add(Me.LayarScreen_rTextBox)
        Me.Panel3.Controls.Add(Me.MejaPegawaiPendidikTendik_rTextBox)
        Me.Panel3.Controls.Add(Me.KursiPegawaiPendidikTendik_rTextBox)
        Me.Panel3.Controls.Add(Me.LemariArsip_rTextBox)
        Me.Panel3.Controls.Add(Me.KotakObatP3K_rTextBox)
        Me.Panel3.Controls.Add(Me.Brankas_rTextBox)
        Me.Panel3.Controls.Add(Me.PengerasSuara_rTextBox)
        Me.Panel3.Controls.Add(Me.WashtafelTempatCuciTangan_rTextBox)
        Me.Panel3.Controls.Add(Me.KendaraanOperasionalMotor_rTextBox)
        Me.Panel3.Controls.Add(Me.KendaraanOperasionalMobil_rTextBox)
        Me.Panel3.Controls.Add(Me.MobilAmbulance_rTextBox)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(7, -5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(884, 352)
        Me.Panel3.TabIndex = 19
        '
        'LaptopTextBox
        '
        Me.LaptopTextBox.Location = New System.Drawing.Point(213, 66)
        Me.LaptopTextBox.Name = "LaptopTextBox"
        Me.LaptopTextBox.Size = New System.Drawing.Size(77, 20)
        Me.LaptopTextBox.TabIndex = 78
        '
        'KomputerPersonalComputerTextBox
        '
        Me.KomputerPersonalComputerTextBox.Location = New System.Drawing.Point(213, 92)
        Me.KomputerPersonalComputerTextBox.Name = "KomputerPersonalComputerTextBox"
        Me.KomputerPersonalComputerTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KomputerPersonalComputerTextBox.TabIndex = 80
        '
        'PrinterTextBox
        '
        Me.PrinterTextBox.Location = New System.Drawing.Point(213, 118)
        Me.PrinterTextBox.Name = "PrinterTextBox"
        Me.PrinterTextBox.Size = New System.Drawing.Size(77, 20)
        Me.PrinterTextBox.TabIndex = 82
        '
        'TelevisiTextBox
        '
        Me.TelevisiTextBox.Location = New System.Drawing.Point(213, 144)
        Me.TelevisiTextBox.Name = "TelevisiTextBox"
        Me.TelevisiTextBox.Size = New System.Drawing.Size(77, 20)
        Me.TelevisiTextBox.TabIndex = 84
        '
        'MesinFotocopyTextBox
        '
        Me.MesinFotocopyTextBox.Location = New System.Drawing.Point(213, 170)
        Me.MesinFotocopyTextBox.Name = "MesinFotocopyTextBox"
        Me.MesinFotocopyTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MesinFotocopyTextBox.TabIndex = 86
        '
        'MesinFaxTextBox
        '
        Me.MesinFaxTextBox.Location = New System.Drawing.Point(213, 196)
        Me.MesinFaxTextBox.Name = "MesinFaxTextBox"
        Me.MesinFaxTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MesinFaxTextBox.TabIndex = 88
        '
        'MesinScannerTextBox
        '
        Me.MesinScannerTextBox.Location = New System.Drawing.Point(213, 222)
        Me.MesinScannerTextBox.Name = "MesinScannerTextBox"
        Me.MesinScannerTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MesinScannerTextBox.TabIndex = 90
        '
        'LCDProyektorTextBox
        '
        Me.LCDProyektorTextBox.Location = New System.Drawing.Point(213, 248)
        Me.LCDProyektorTextBox.Name = "LCDProyektorTextBox"
        Me.LCDProyektorTextBox.Size = New System.Drawing.Size(77, 20)
        Me.LCDProyektorTextBox.TabIndex = 92
        '
        'LayarScreenTextBox
        '
        Me.LayarScreenTextBox.Location = New System.Drawing.Point(213, 274)
        Me.LayarScreenTextBox.Name = "LayarScreenTextBox"
        Me.LayarScreenTextBox.Size = New System.Drawing.Size(77, 20)
        Me.LayarScreenTextBox.TabIndex = 94
        '
        'MejaPegawaiPendidikTendikTextBox
        '
        Me.MejaPegawaiPendidikTendikTextBox.Location = New System.Drawing.Point(213, 300)
        Me.MejaPegawaiPendidikTendikTextBox.Name = "MejaPegawaiPendidikTendikTextBox"
        Me.MejaPegawaiPendidikTendikTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MejaPegawaiPendidikTendikTextBox.TabIndex = 96
        '
        'KursiPegawaiPendidikTendikTextBox
        '
        Me.KursiPegawaiPendidikTendikTextBox.Location = New System.Drawing.Point(653, 67)
        Me.KursiPegawaiPendidikTendikTextBox.Name = "KursiPegawaiPendidikTendikTextBox"
        Me.KursiPegawaiPendidikTendikTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KursiPegawaiPendidikTendikTextBox.TabIndex = 98
        '
        'LemariArsipTextBox
        '
        Me.LemariArsipTextBox.Location = New System.Drawing.Point(653, 93)
        Me.LemariArsipTextBox.Name = "LemariArsipTextBox"
        Me.LemariArsipTextBox.Size = New System.Drawing.Size(77, 20)
        Me.LemariArsipTextBox.TabIndex = 100
        '
        'KotakObatP3KTextBox
        '
        Me.KotakObatP3KTextBox.Location = New System.Drawing.Point(653, 119)
        Me.KotakObatP3KTextBox.Name = "KotakObatP3KTextBox"
        Me.KotakObatP3KTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KotakObatP3KTextBox.TabIndex = 102
        '
        'BrankasTextBox
        '
        Me.BrankasTextBox.Location = New System.Drawing.Point(653, 145)
        Me.BrankasTextBox.Name = "BrankasTextBox"
        Me.BrankasTextBox.Size = New System.Drawing.Size(77, 20)
        Me.BrankasTextBox.TabIndex = 104
        '
        'PengerasSuaraTextBox
        '
        Me.PengerasSuaraTextBox.Location = New System.Drawing.Point(653, 171)
        Me.PengerasSuaraTextBox.Name = "PengerasSuaraTextBox"
        Me.PengerasSuaraTextBox.Size = New System.Drawing.Size(77, 20)
        Me.PengerasSuaraTextBox.TabIndex = 106
        '
        'WashtafelTempatCuciTanganTextBox
        '
        Me.WashtafelTempatCuciTanganTextBox.Location = New System.Drawing.Point(653, 197)
        Me.WashtafelTempatCuciTanganTextBox.Name = "WashtafelTempatCuciTanganTextBox"
        Me.WashtafelTempatCuciTanganTextBox.Size = New System.Drawing.Size(77, 20)
        Me.WashtafelTempatCuciTanganTextBox.TabIndex = 108
        '
        'KendaraanOperasionalMotorTextBox
        '
        Me.KendaraanOperasionalMotorTextBox.Location = New System.Drawing.Point(653, 223)
        Me.KendaraanOperasionalMotorTextBox.Name = "KendaraanOperasionalMotorTextBox"
        Me.KendaraanOperasionalMotorTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KendaraanOperasionalMotorTextBox.TabIndex = 110
        '
        'KendaraanOperasionalMobilTextBox
        '
        Me.KendaraanOperasionalMobilTextBox.Location = New System.Drawing.Point(653, 249)
        Me.KendaraanOperasionalMobilTextBox.Name = "KendaraanOperasionalMobilTextBox"
        Me.KendaraanOperasionalMobilTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KendaraanOperasionalMobilTextBox.TabIndex = 112
        '
        'MobilAmbulanceTextBox
        '
        Me.MobilAmbulanceTextBox.Location = New System.Drawing.Point(653, 275)
        Me.MobilAmbulanceTextBox.Name = "MobilAmbulanceTextBox"
        Me.MobilAmbulanceTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MobilAmbulanceTextBox.TabIndex = 114
        '
        'Laptop_rTextBox
        '
        Me.Laptop_rTextBox.Location = New System.Drawing.Point(329, 66)
        Me.Laptop_rTextBox.Name = "Laptop_rTextBox"
        Me.Laptop_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Laptop_rTextBox.TabIndex = 115
        '
        'KomputerPersonalComputer_rTextBox
        '
        Me.KomputerPersonalComputer_rTextBox.Location = New System.Drawing.Point(329, 92)
        Me.KomputerPersonalComputer_rTextBox.Name = "KomputerPersonalComputer_rTextBox"
        Me.KomputerPersonalComputer_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KomputerPersonalComputer_rTextBox.TabIndex = 116
        '
        'Printer_rTextBox
        '
        Me.Printer_rTextBox.Location = New System.Drawing.Point(329, 118)
        Me.Printer_rTextBox.Name = "Printer_rTextBox"
        Me.Printer_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Printer_rTextBox.TabIndex = 117
        '
        'Televisi_rTextBox
        '
        Me.Televisi_rTextBox.Location = New System.Drawing.Point(329, 144)
        Me.Televisi_rTextBox.Name = "Televisi_rTextBox"
        Me.Televisi_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Televisi_rTextBox.TabIndex = 118
        '
        'MesinFotocopy_rTextBox
        '
        Me.MesinFotocopy_rTextBox.Location = New System.Drawing.Point(329, 170)
        Me.MesinFotocopy_rTextBox.Name = "MesinFotocopy_rTextBox"
        Me.MesinFotocopy_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MesinFotocopy_rTextBox.TabIndex = 119
        '
        'MesinFax_rTextBox
        '
        Me.MesinFax_rTextBox.Location = New System.Drawing.Point(329, 196)
        Me.MesinFax_rTextBox.Name = "MesinFax_rTextBox"
        Me.MesinFax_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MesinFax_rTextBox.TabIndex = 120
        '
        'MesinScanner_rTextBox
        '
        Me.MesinScanner_rTextBox.Location = New System.Drawing.Point(329, 222)
        Me.MesinScanner_rTextBox.Name = "MesinScanner_rTextBox"
        Me.MesinScanner_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MesinScanner_rTextBox.TabIndex = 121
        '
        'LCDProyektor_rTextBox
        '
        Me.LCDProyektor_rTextBox.Location = New System.Drawing.Point(329, 248)
        Me.LCDProyektor_rTextBox.Name = "LCDProyektor_rTextBox"
        Me.LCDProyektor_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.LCDProyektor_rTextBox.TabIndex = 122
        '
        'LayarScreen_rTextBox
        '
        Me.LayarScreen_rTextBox.Location = New System.Drawing.Point(329, 274)
        Me.LayarScreen_rTextBox.Name = "LayarScreen_rTextBox"
        Me.LayarScreen_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.LayarScreen_rTextBox.TabIndex = 123
        '
        'MejaPegawaiPendidikTendik_rTextBox
        '
        Me.MejaPegawaiPendidikTendik_rTextBox.Location = New System.Drawing.Point(329, 300)
        Me.MejaPegawaiPendidikTendik_rTextBox.Name = "MejaPegawaiPendidikTendik_rTextBox"
        Me.MejaPegawaiPendidikTendik_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MejaPegawaiPendidikTendik_rTextBox.TabIndex = 124
        '
        'KursiPegawaiPendidikTendik_rTextBox
        '
        Me.KursiPegawaiPendidikTendik_rTextBox.Location = New System.Drawing.Point(769, 67)
        Me.KursiPegawaiPendidikTendik_rTextBox.Name = "KursiPegawaiPendidikTendik_rTextBox"
        Me.KursiPegawaiPendidikTendik_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KursiPegawaiPendidikTendik_rTextBox.TabIndex = 125
        '
        'LemariArsip_rTextBox
        '
        Me.LemariArsip_rTextBox.Location = New System.Drawing.Point(769, 93)
        Me.LemariArsip_rTextBox.Name = "LemariArsip_rTextBox"
        Me.LemariArsip_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.LemariArsip_rTextBox.TabIndex = 126
        '
        'KotakObatP3K_rTextBox
        '
        Me.KotakObatP3K_rTextBox.Location = New System.Drawing.Point(769, 119)
        Me.KotakObatP3K_rTextBox.Name = "KotakObatP3K_rTextBox"
        Me.KotakObatP3K_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KotakObatP3K_rTextBox.TabIndex = 127
        '
        'Brankas_rTextBox
        '
        Me.Brankas_rTextBox.Location = New System.Drawing.Point(769, 145)
        Me.Brankas_rTextBox.Name = "Brankas_rTextBox"
        Me.Brankas_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Brankas_rTextBox.TabIndex = 128
        '
        'PengerasSuara_rTextBox
        '
        Me.PengerasSuara_rTextBox.Location = New System.Drawing.Point(769, 171)
        Me.PengerasSuara_rTextBox.Name = "PengerasSuara_rTextBox"
        Me.PengerasSuara_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.PengerasSuara_rTextBox.TabIndex = 129
        '
        'WashtafelTempatCuciTangan_rTextBox
        '
        Me.WashtafelTempatCuciTangan_rTextBox.Location = New System.Drawing.Point(769, 197)
        Me.WashtafelTempatCuciTangan_rTextBox.Name = "WashtafelTempatCuciTangan_rTextBox"
        Me.WashtafelTempatCuciTangan_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.WashtafelTempatCuciTangan_rTextBox.TabIndex = 130
        '
        'KendaraanOperasionalMotor_rTextBox
        '
        Me.KendaraanOperasionalMotor_rTextBox.Location = New System.Drawing.Point(769, 223)
        Me.KendaraanOperasionalMotor_rTextBox.Name = "KendaraanOperasionalMotor_rTextBox"
        Me.KendaraanOperasionalMotor_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KendaraanOperasionalMotor_rTextBox.TabIndex = 131
        '
        'KendaraanOperasionalMobil_rTextBox
        '
        Me.KendaraanOperasionalMobil_rTextBox.Location = New System.Drawing.Point(769, 249)
        Me.KendaraanOperasionalMobil_rTextBox.Name = "KendaraanOperasionalMobil_rTextBox"
        Me.KendaraanOperasionalMobil_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.KendaraanOperasionalMobil_rTextBox.TabIndex = 132
        '
        'MobilAmbulance_rTextBox
        '
        Me.MobilAmbulance_rTextBox.Location = New System.Drawing.Point(769, 275)
        Me.MobilAmbulance_rTextBox.Name = "MobilAmbulance_rTextBox"
        Me.MobilAmbulance_rTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MobilAmbulance_rTextBox.TabIndex = 133
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.ForeColor = System.Drawing.Color.Red
        Me.Panel6.Location = New System.Drawing.Point(30, 24)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(422, 37)
        Me.Panel6.TabIndex = 74
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(2, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(419, 427)
        Me.Panel1.TabIndex = 72
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(180, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(223, 13)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Jumlah Sarpras Menurut Kondisi (Unit)"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(89, 578)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(142, 43)
        Me.Button4.TabIndex = 23
        Me.Button4.Text = "Halaman Sebelumnya"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Red
        Me.Panel2.Location = New System.Drawing.Point(458, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(422, 37)
        Me.Panel2.TabIndex = 134
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(2, 36)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(419, 427)
        Me.Panel4.TabIndex = 72
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(318, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Rusak"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(206, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Baik"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(180, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(223, 13)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Jumlah Sarpras Menurut Kondisi (Unit)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(141, 13)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Jenis Sarana Prasarana"
        '
        'FrmSapras3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(892, 639)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button4)
        Me.Name = "FrmSapras3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents LaptopTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KomputerPersonalComputerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrinterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelevisiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MesinFotocopyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MesinFaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MesinScannerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LCDProyektorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LayarScreenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MejaPegawaiPendidikTendikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KursiPegawaiPendidikTendikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LemariArsipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KotakObatP3KTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrankasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PengerasSuaraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WashtafelTempatCuciTanganTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KendaraanOperasionalMotorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KendaraanOperasionalMobilTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobilAmbulanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Laptop_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KomputerPersonalComputer_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Printer_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Televisi_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MesinFotocopy_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MesinFax_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MesinScanner_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LCDProyektor_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LayarScreen_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MejaPegawaiPendidikTendik_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KursiPegawaiPendidikTendik_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LemariArsip_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KotakObatP3K_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Brankas_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PengerasSuara_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WashtafelTempatCuciTangan_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KendaraanOperasionalMotor_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KendaraanOperasionalMobil_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobilAmbulance_rTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
