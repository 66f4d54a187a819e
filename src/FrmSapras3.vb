' Edits one ma_sarana row, picked by nss, through 38 text boxes: 19 item columns, each with a
' matching _r column. On load the boxes are cleared and then filled from the row whose nss equals
' myID. Simpan writes every box back in one parameterized UPDATE and records in simpanOk whether
' it reached its success step. The navigation buttons call Simpan and open FrmSapras2 or
' FrmSapras4 only when simpanOk is True, while Button3 closes without saving. myID and MyconnStr
' are read but never assigned in this class.
Imports System.Data.OleDb

Public Class FrmSapras3
    ''' <summary>
    ''' Holds the UPDATE text built by Simpan; only Simpan assigns it.
    ''' </summary>
    Dim sSql As String = ""
    ''' <summary>
    ''' Outcome of the latest Simpan call, which the navigation buttons read right after calling it
    ''' to decide whether to leave the form.
    ''' </summary>
    Dim simpanOk As Boolean = False

    ''' <summary>
    ''' Closes without calling Simpan, so edits not yet saved are dropped.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves first, then returns to FrmSapras2 as a child of MDIMain. Simpan catches its own
    ''' errors; after a failed save the form stays open.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Call Simpan()
        If Not simpanOk Then Exit Sub
        Me.Close()
        FrmSapras2.MdiParent = MDIMain
        FrmSapras2.Show()
    End Sub

    Private Sub FrmSapras3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearFields runs first, and FillData then sets the same 38 boxes, so after a complete
        ' load every box shows the database row.
        ClearFields()
        FillData()
    End Sub

    ''' <summary>
    ''' Empties all 38 boxes, in the same item-then-_r order that FillData and Simpan use.
    ''' </summary>
    Sub ClearFields()
        LaptopTextBox.Text = ""
        KomputerPersonalComputerTextBox.Text = ""
        PrinterTextBox.Text = ""
        TelevisiTextBox.Text = ""
        MesinFotocopyTextBox.Text = ""
        MesinFaxTextBox.Text = ""
        MesinScannerTextBox.Text = ""
        LCDProyektorTextBox.Text = ""
        LayarScreenTextBox.Text = ""
        MejaPegawaiPendidikTendikTextBox.Text = ""
        KursiPegawaiPendidikTendikTextBox.Text = ""
        LemariArsipTextBox.Text = ""
        KotakObatP3KTextBox.Text = ""
        BrankasTextBox.Text = ""
        PengerasSuaraTextBox.Text = ""
        WashtafelTempatCuciTanganTextBox.Text = ""
        KendaraanOperasionalMotorTextBox.Text = ""
        KendaraanOperasionalMobilTextBox.Text = ""
        MobilAmbulanceTextBox.Text = ""
        Laptop_rTextBox.Text = ""
        KomputerPersonalComputer_rTextBox.Text = ""
        Printer_rTextBox.Text = ""
        Televisi_rTextBox.Text = ""
        MesinFotocopy_rTextBox.Text = ""
        MesinFax_rTextBox.Text = ""
        MesinScanner_rTextBox.Text = ""
        LCDProyektor_rTextBox.Text = ""
        LayarScreen_rTextBox.Text = ""
        MejaPegawaiPendidikTendik_rTextBox.Text = ""
        KursiPegawaiPendidikTendik_rTextBox.Text = ""
        LemariArsip_rTextBox.Text = ""
        KotakObatP3K_rTextBox.Text = ""
        Brankas_rTextBox.Text = ""
        PengerasSuara_rTextBox.Text = ""
        WashtafelTempatCuciTangan_rTextBox.Text = ""
        KendaraanOperasionalMotor_rTextBox.Text = ""
        KendaraanOperasionalMobil_rTextBox.Text = ""
        MobilAmbulance_rTextBox.Text = ""
    End Sub

    Sub FillData()
        Dim MyCon As New OleDbConnection(MyconnStr)
        ' OleDb binds ? placeholders by position, not by name, so @nss is only a label; this
        ' single parameter fills the one placeholder.
        Dim MyCmd As New OleDbDataAdapter("SELECT * FROM ma_sarana   where nss=? ", MyCon)
        MyCmd.SelectCommand.Parameters.AddWithValue("@nss", myID)
        Dim mydt As New DataTable()
        ' Fill opens the connection itself when it is closed and closes it again afterwards, so no
        ' explicit Open is needed here.
        MyCmd.Fill(mydt)
        ' Only the first returned row is read, and it must exist: if no row matches myID, Rows(0)
        ' raises an exception before any box is set. DBNull columns become empty strings through
        ' ToString.
        LaptopTextBox.Text = mydt.Rows(0)("Laptop").ToString
        KomputerPersonalComputerTextBox.Text = mydt.Rows(0)("KomputerPersonalComputer").ToString
        PrinterTextBox.Text = mydt.Rows(0)("Printer").ToString
        TelevisiTextBox.Text = mydt.Rows(0)("Televisi").ToString
        MesinFotocopyTextBox.Text = mydt.Rows(0)("MesinFotocopy").ToString
        MesinFaxTextBox.Text = mydt.Rows(0)("MesinFax").ToString
        MesinScannerTextBox.Text = mydt.Rows(0)("MesinScanner").ToString
        LCDProyektorTextBox.Text = mydt.Rows(0)("LCDProyektor").ToString
        LayarScreenTextBox.Text = mydt.Rows(0)("LayarScreen").ToString
        MejaPegawaiPendidikTendikTextBox.Text = mydt.Rows(0)("MejaPegawaiPendidikTendik").ToString
        KursiPegawaiPendidikTendikTextBox.Text = mydt.Rows(0)("KursiPegawaiPendidikTendik").ToString
        LemariArsipTextBox.Text = mydt.Rows(0)("LemariArsip").ToString
        KotakObatP3KTextBox.Text = mydt.Rows(0)("KotakObatP3K").ToString
        BrankasTextBox.Text = mydt.Rows(0)("Brankas").ToString
        PengerasSuaraTextBox.Text = mydt.Rows(0)("PengerasSuara").ToString
        WashtafelTempatCuciTanganTextBox.Text = mydt.Rows(0)("WashtafelTempatCuciTangan").ToString
        KendaraanOperasionalMotorTextBox.Text = mydt.Rows(0)("KendaraanOperasionalMotor").ToString
        KendaraanOperasionalMobilTextBox.Text = mydt.Rows(0)("KendaraanOperasionalMobil").ToString
        MobilAmbulanceTextBox.Text = mydt.Rows(0)("MobilAmbulance").ToString
        ' The _r columns follow the same pattern, each going into its own _r box.
        Laptop_rTextBox.Text = mydt.Rows(0)("Laptop_r").ToString
        KomputerPersonalComputer_rTextBox.Text = mydt.Rows(0)("KomputerPersonalComputer_r").ToString
        Printer_rTextBox.Text = mydt.Rows(0)("Printer_r").ToString
        Televisi_rTextBox.Text = mydt.Rows(0)("Televisi_r").ToString
        MesinFotocopy_rTextBox.Text = mydt.Rows(0)("MesinFotocopy_r").ToString
        MesinFax_rTextBox.Text = mydt.Rows(0)("MesinFax_r").ToString
        MesinScanner_rTextBox.Text = mydt.Rows(0)("MesinScanner_r").ToString
        LCDProyektor_rTextBox.Text = mydt.Rows(0)("LCDProyektor_r").ToString
        LayarScreen_rTextBox.Text = mydt.Rows(0)("LayarScreen_r").ToString
        MejaPegawaiPendidikTendik_rTextBox.Text = mydt.Rows(0)("MejaPegawaiPendidikTendik_r").ToString
        KursiPegawaiPendidikTendik_rTextBox.Text = mydt.Rows(0)("KursiPegawaiPendidikTendik_r").ToString
        LemariArsip_rTextBox.Text = mydt.Rows(0)("LemariArsip_r").ToString
        KotakObatP3K_rTextBox.Text = mydt.Rows(0)("KotakObatP3K_r").ToString
        Brankas_rTextBox.Text = mydt.Rows(0)("Brankas_r").ToString
        PengerasSuara_rTextBox.Text = mydt.Rows(0)("PengerasSuara_r").ToString
        WashtafelTempatCuciTangan_rTextBox.Text = mydt.Rows(0)("WashtafelTempatCuciTangan_r").ToString
        KendaraanOperasionalMotor_rTextBox.Text = mydt.Rows(0)("KendaraanOperasionalMotor_r").ToString
        KendaraanOperasionalMobil_rTextBox.Text = mydt.Rows(0)("KendaraanOperasionalMobil_r").ToString
        MobilAmbulance_rTextBox.Text = mydt.Rows(0)("MobilAmbulance_r").ToString
        ' Fill has already closed the connection, so Close has no further effect; Dispose releases
        ' it.
        MyCon.Close()
        MyCon.Dispose()
    End Sub

    Sub Simpan()
        ' Reset before any work so that an earlier successful save cannot let a later failed one
        ' navigate away.
        simpanOk = False
        Dim MyCon As New OleDbConnection(MyconnStr)
        Dim MyCmd As New OleDbCommand()
        ' A newly created connection starts closed, so Open always runs here.
        If MyCon.State <> ConnectionState.Open Then
            MyCon.Open()
        End If
        MyCmd.Connection = MyCon
        Try
            If myID = "" Then
            Else
                ' The 39 placeholders are filled strictly by position: the 19 item columns, then
                ' their 19 _r columns in the same order, then nss. Any column added, removed or
                ' reordered here must be mirrored in the AddWithValue calls below, or values land
                ' in the wrong columns.
                sSql = "UPDATE ma_sarana set  Laptop = ? , KomputerPersonalComputer = ? , Printer = ? , Televisi = ? , MesinFotocopy = ? , MesinFax = ? , MesinScanner = ? , LCDProyektor = ? , LayarScreen = ? , MejaPegawaiPendidikTendik = ? , KursiPegawaiPendidikTendik = ? , LemariArsip = ? , KotakObatP3K = ? , Brankas = ? , PengerasSuara = ? , WashtafelTempatCuciTangan = ? , KendaraanOperasionalMotor = ? , KendaraanOperasionalMobil = ? , MobilAmbulance = ? , Laptop_r = ? , KomputerPersonalComputer_r = ? , Printer_r = ? , Televisi_r = ? , MesinFotocopy_r = ? , MesinFax_r = ? , MesinScanner_r = ? , LCDProyektor_r = ? , LayarScreen_r = ? , MejaPegawaiPendidikTendik_r = ? , KursiPegawaiPendidikTendik_r = ? , LemariArsip_r = ? , KotakObatP3K_r = ? , Brankas_r = ? , PengerasSuara_r = ? , WashtafelTempatCuciTangan_r = ? , KendaraanOperasionalMotor_r = ? , KendaraanOperasionalMobil_r = ? , MobilAmbulance_r = ?  where nss=? "
                MyCmd.CommandText = sSql
                ' Values go in as the Text strings exactly as typed, empty strings included.
                MyCmd.Parameters.AddWithValue("@Laptop", LaptopTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KomputerPersonalComputer", KomputerPersonalComputerTextBox.Text)
                MyCmd.Parameters.AddWithValue("@Printer", PrinterTextBox.Text)
                MyCmd.Parameters.AddWithValue("@Televisi", TelevisiTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MesinFotocopy", MesinFotocopyTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MesinFax", MesinFaxTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MesinScanner", MesinScannerTextBox.Text)
                MyCmd.Parameters.AddWithValue("@LCDProyektor", LCDProyektorTextBox.Text)
                MyCmd.Parameters.AddWithValue("@LayarScreen", LayarScreenTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MejaPegawaiPendidikTendik", MejaPegawaiPendidikTendikTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KursiPegawaiPendidikTendik", KursiPegawaiPendidikTendikTextBox.Text)
                MyCmd.Parameters.AddWithValue("@LemariArsip", LemariArsipTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KotakObatP3K", KotakObatP3KTextBox.Text)
                MyCmd.Parameters.AddWithValue("@Brankas", BrankasTextBox.Text)
                MyCmd.Parameters.AddWithValue("@PengerasSuara", PengerasSuaraTextBox.Text)
                MyCmd.Parameters.AddWithValue("@WashtafelTempatCuciTangan", WashtafelTempatCuciTanganTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KendaraanOperasionalMotor", KendaraanOperasionalMotorTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KendaraanOperasionalMobil", KendaraanOperasionalMobilTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MobilAmbulance", MobilAmbulanceTextBox.Text)
                MyCmd.Parameters.AddWithValue("@Laptop_r", Laptop_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KomputerPersonalComputer_r", KomputerPersonalComputer_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@Printer_r", Printer_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@Televisi_r", Televisi_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MesinFotocopy_r", MesinFotocopy_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MesinFax_r", MesinFax_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MesinScanner_r", MesinScanner_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@LCDProyektor_r", LCDProyektor_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@LayarScreen_r", LayarScreen_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MejaPegawaiPendidikTendik_r", MejaPegawaiPendidikTendik_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KursiPegawaiPendidikTendik_r", KursiPegawaiPendidikTendik_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@LemariArsip_r", LemariArsip_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KotakObatP3K_r", KotakObatP3K_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@Brankas_r", Brankas_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@PengerasSuara_r", PengerasSuara_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@WashtafelTempatCuciTangan_r", WashtafelTempatCuciTangan_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KendaraanOperasionalMotor_r", KendaraanOperasionalMotor_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@KendaraanOperasionalMobil_r", KendaraanOperasionalMobil_rTextBox.Text)
                MyCmd.Parameters.AddWithValue("@MobilAmbulance_r", MobilAmbulance_rTextBox.Text)
                ' The key is added last to match the trailing where nss=? placeholder.
                MyCmd.Parameters.AddWithValue("@nss", myID)
                ' The affected-row count is not read, so an update that matches zero rows still
                ' reaches the success step.
                MyCmd.ExecuteNonQuery()
            End If
            ' Reached only when the update returns without an exception, so any error in the
            ' statement leaves simpanOk False.
            simpanOk = True
            MsgBox("Simpan Data Sukses")
            MyCon.Close()
        Catch ex As Exception
            ' Inside a Catch block, VB fills the Err object from the caught exception, so
            ' Err.Description shows its message. The user sees it, and simpanOk stays False.
            MsgBox(Err.Description)
            Err.Clear()
        Finally
            ' Runs on both the success and error paths. Close on an already closed connection does
            ' nothing, and Dispose releases it.
            MyCon.Close()
            MyCon.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Saves, then moves forward to FrmSapras4 as a child of MDIMain. A failed save keeps this form
    ''' open.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call Simpan()
        If Not simpanOk Then Exit Sub
        Me.Close()
        FrmSapras4.MdiParent = MDIMain
        FrmSapras4.Show()
    End Sub

    ''' <summary>
    ''' Saves without leaving the form; the success or error message box is the only feedback.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Simpan()
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub
End Class
