''' <summary>
''' Form that edits one ma_sarana row, the one whose nss equals myID, through 78 text boxes: 26
''' facility names, each with a _baik, a _ringan and a _berat box. The same 26 names in the same
''' order appear in ClearFields, FillData, the UPDATE text and the parameter list, so adding or
''' renaming a facility means changing all four places together.
''' </summary>
Public Class FrmSapras1
    ''' <summary>
    ''' Holds the UPDATE statement built in Simpan. Simpan assigns it fresh on every call before
    ''' using it, so nothing carries over from one save to the next.
    ''' </summary>
    Dim sSql As String = ""
    ''' <summary>
    ''' Set by Simpan: False when the last save ended in an error.
    ''' </summary>
    Dim simpanOk As Boolean = True
    ''' <summary>
    ''' The order matters: ClearFields puts "-" in every box first, then FillData overwrites the
    ''' boxes only when a row for myID exists. Reversing the two calls would wipe loaded values back
    ''' to "-".
    ''' </summary>
    Private Sub FrmSapras1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearFields()
        FillData()
    End Sub
    ''' <summary>
    ''' Resets all 78 boxes to the "-" placeholder in three blocks of 26 (_baik, then _ringan, then
    ''' _berat). If the user saves without editing, "-" is what Simpan writes to the database,
    ''' because Simpan sends the box text unchanged.
    ''' </summary>
    Sub ClearFields()
        RuangKelas_baikTextBox.Text = "-"
        RuangKepalaMadrasah_baikTextBox.Text = "-"
        RuangGuru_baikTextBox.Text = "-"
        RuangTataUsaha_baikTextBox.Text = "-"
        LaboratoriumFisika_baikTextBox.Text = "-"
        LaboratoriumKimia_baikTextBox.Text = "-"
        LaboratoriumBiologi_baikTextBox.Text = "-"
        LaboratoriumKomputer_baikTextBox.Text = "-"
        LaboratoriumBahasa_baikTextBox.Text = "-"
        RuangPerpustakaan_baikTextBox.Text = "-"
        RuangUsahaKesehatanSekolah_baikTextBox.Text = "-"
        RuangKeterampilan_baikTextBox.Text = "-"
        RuangKesenian_baikTextBox.Text = "-"
        RuangToiletGuru_baikTextBox.Text = "-"
        RuangToiletSiswa_baikTextBox.Text = "-"
        RuangBimbinganKonselingBK_baikTextBox.Text = "-"
        GedungSerbaGunaAula_baikTextBox.Text = "-"
        RuangOSIS_baikTextBox.Text = "-"
        RuangPramuka_baikTextBox.Text = "-"
        MasjidMusholla_baikTextBox.Text = "-"
        GedungRuangOlahraga_baikTextBox.Text = "-"
        RumahDinasGuru_baikTextBox.Text = "-"
        KamarAsramaSiswaPutra_baikTextBox.Text = "-"
        KamarAsramaSiswiPutri_baikTextBox.Text = "-"
        PosSatpam_baikTextBox.Text = "-"
        Kantin_baikTextBox.Text = "-"

        ' Second block: the 26 _ringan boxes, in the same facility order as the _baik block above.
        RuangKelas_ringanTextBox.Text = "-"
        RuangKepalaMadrasah_ringanTextBox.Text = "-"
        RuangGuru_ringanTextBox.Text = "-"
        RuangTataUsaha_ringanTextBox.Text = "-"
        LaboratoriumFisika_ringanTextBox.Text = "-"
        LaboratoriumKimia_ringanTextBox.Text = "-"
        LaboratoriumBiologi_ringanTextBox.Text = "-"
        LaboratoriumKomputer_ringanTextBox.Text = "-"
        LaboratoriumBahasa_ringanTextBox.Text = "-"
        RuangPerpustakaan_ringanTextBox.Text = "-"
        RuangUsahaKesehatanSekolah_ringanTextBox.Text = "-"
        RuangKeterampilan_ringanTextBox.Text = "-"
        RuangKesenian_ringanTextBox.Text = "-"
        RuangToiletGuru_ringanTextBox.Text = "-"
        RuangToiletSiswa_ringanTextBox.Text = "-"
        RuangBimbinganKonselingBK_ringanTextBox.Text = "-"
        GedungSerbaGunaAula_ringanTextBox.Text = "-"
        RuangOSIS_ringanTextBox.Text = "-"
        RuangPramuka_ringanTextBox.Text = "-"
        MasjidMusholla_ringanTextBox.Text = "-"
        GedungRuangOlahraga_ringanTextBox.Text = "-"
        RumahDinasGuru_ringanTextBox.Text = "-"
        KamarAsramaSiswaPutra_ringanTextBox.Text = "-"
        KamarAsramaSiswiPutri_ringanTextBox.Text = "-"
        PosSatpam_ringanTextBox.Text = "-"
        Kantin_ringanTextBox.Text = "-"

        ' Third block: the 26 _berat boxes, again in the same facility order.
        RuangKelas_beratTextBox.Text = "-"
        RuangKepalaMadrasah_beratTextBox.Text = "-"
        RuangGuru_beratTextBox.Text = "-"
        RuangTataUsaha_beratTextBox.Text = "-"
        LaboratoriumFisika_beratTextBox.Text = "-"
        LaboratoriumKimia_beratTextBox.Text = "-"
        LaboratoriumBiologi_beratTextBox.Text = "-"
        LaboratoriumKomputer_beratTextBox.Text = "-"
        LaboratoriumBahasa_beratTextBox.Text = "-"
        RuangPerpustakaan_beratTextBox.Text = "-"
        RuangUsahaKesehatanSekolah_beratTextBox.Text = "-"
        RuangKeterampilan_beratTextBox.Text = "-"
        RuangKesenian_beratTextBox.Text = "-"
        RuangToiletGuru_beratTextBox.Text = "-"
        RuangToiletSiswa_beratTextBox.Text = "-"
        RuangBimbinganKonselingBK_beratTextBox.Text = "-"
        GedungSerbaGunaAula_beratTextBox.Text = "-"
        RuangOSIS_beratTextBox.Text = "-"
        RuangPramuka_beratTextBox.Text = "-"
        MasjidMusholla_beratTextBox.Text = "-"
        GedungRuangOlahraga_beratTextBox.Text = "-"
        RumahDinasGuru_beratTextBox.Text = "-"
        KamarAsramaSiswaPutra_beratTextBox.Text = "-"
        KamarAsramaSiswiPutri_beratTextBox.Text = "-"
        PosSatpam_beratTextBox.Text = "-"
        Kantin_beratTextBox.Text = "-"
    End Sub
    ''' <summary>
    ''' Loads the row for myID into the 78 boxes. The adapter is never opened explicitly:
    ''' DataAdapter.Fill opens a closed connection itself and closes it again when it finishes. An
    ''' exception from Fill, such as a bad connection string or a missing table, is not caught here,
    ''' so it propagates to the Load handler.
    ''' </summary>
    Sub FillData()
        Dim cn As New OleDb.OleDbConnection(MyconnStr)
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM ma_sarana   where nss=? ", cn)
        ' OleDb binds "?" placeholders by position, not by name, so the "?" name here has no
        ' effect. This single value lines up with the single placeholder in the WHERE clause.
        da.SelectCommand.Parameters.AddWithValue("?", myID)
        Dim dt As New DataTable
        da.Fill(dt)
        ' An empty table means no row has this nss. The method disposes the connection and leaves
        ' the "-" defaults from ClearFields in place.
        If dt.Rows.Count = 0 Then
            cn.Dispose()
            Exit Sub
        End If
        ' Expects at least one matching row and only uses the first. With no row for myID, FillData
        ' returns early and every box keeps "-". A DBNull column turns into an empty string through
        ' ToString, so the box shows blank, not "-".
        RuangKelas_baikTextBox.Text = dt.Rows(0).Item("RuangKelas_baik").ToString
        ' Each Item lookup goes by column name. If a name here does not exist in the ma_sarana
        ' result, DataRow.Item throws an ArgumentException partway through, leaving some boxes
        ' filled and the rest still at "-".
        RuangKepalaMadrasah_baikTextBox.Text = dt.Rows(0).Item("RuangKepalaMadrasah_baik").ToString
        RuangGuru_baikTextBox.Text = dt.Rows(0).Item("RuangGuru_baik").ToString
        RuangTataUsaha_baikTextBox.Text = dt.Rows(0).Item("RuangTataUsaha_baik").ToString
        LaboratoriumFisika_baikTextBox.Text = dt.Rows(0).Item("LaboratoriumFisika_baik").ToString
        LaboratoriumKimia_baikTextBox.Text = dt.Rows(0).Item("LaboratoriumKimia_baik").ToString
        LaboratoriumBiologi_baikTextBox.Text = dt.Rows(0).Item("LaboratoriumBiologi_baik").ToString
        LaboratoriumKomputer_baikTextBox.Text = dt.Rows(0).Item("LaboratoriumKomputer_baik").ToString
        LaboratoriumBahasa_baikTextBox.Text = dt.Rows(0).Item("LaboratoriumBahasa_baik").ToString
        RuangPerpustakaan_baikTextBox.Text = dt.Rows(0).Item("RuangPerpustakaan_baik").ToString
        RuangUsahaKesehatanSekolah_baikTextBox.Text = dt.Rows(0).Item("RuangUsahaKesehatanSekolah_baik").ToString
        RuangKeterampilan_baikTextBox.Text = dt.Rows(0).Item("RuangKeterampilan_baik").ToString
        RuangKesenian_baikTextBox.Text = dt.Rows(0).Item("RuangKesenian_baik").ToString
        RuangToiletGuru_baikTextBox.Text = dt.Rows(0).Item("RuangToiletGuru_baik").ToString
        RuangToiletSiswa_baikTextBox.Text = dt.Rows(0).Item("RuangToiletSiswa_baik").ToString
        RuangBimbinganKonselingBK_baikTextBox.Text = dt.Rows(0).Item("RuangBimbinganKonselingBK_baik").ToString
        GedungSerbaGunaAula_baikTextBox.Text = dt.Rows(0).Item("GedungSerbaGunaAula_baik").ToString
        RuangOSIS_baikTextBox.Text = dt.Rows(0).Item("RuangOSIS_baik").ToString
        RuangPramuka_baikTextBox.Text = dt.Rows(0).Item("RuangPramuka_baik").ToString
        MasjidMusholla_baikTextBox.Text = dt.Rows(0).Item("MasjidMusholla_baik").ToString
        GedungRuangOlahraga_baikTextBox.Text = dt.Rows(0).Item("GedungRuangOlahraga_baik").ToString
        RumahDinasGuru_baikTextBox.Text = dt.Rows(0).Item("RumahDinasGuru_baik").ToString
        KamarAsramaSiswaPutra_baikTextBox.Text = dt.Rows(0).Item("KamarAsramaSiswaPutra_baik").ToString
        KamarAsramaSiswiPutri_baikTextBox.Text = dt.Rows(0).Item("KamarAsramaSiswiPutri_baik").ToString
        PosSatpam_baikTextBox.Text = dt.Rows(0).Item("PosSatpam_baik").ToString
        Kantin_baikTextBox.Text = dt.Rows(0).Item("Kantin_baik").ToString

        ' The _ringan columns go into the _ringan boxes, one to one, in the same facility order as
        ' the _baik block.
        RuangKelas_ringanTextBox.Text = dt.Rows(0).Item("RuangKelas_ringan").ToString
        RuangKepalaMadrasah_ringanTextBox.Text = dt.Rows(0).Item("RuangKepalaMadrasah_ringan").ToString
        RuangGuru_ringanTextBox.Text = dt.Rows(0).Item("RuangGuru_ringan").ToString
        RuangTataUsaha_ringanTextBox.Text = dt.Rows(0).Item("RuangTataUsaha_ringan").ToString
        LaboratoriumFisika_ringanTextBox.Text = dt.Rows(0).Item("LaboratoriumFisika_ringan").ToString
        LaboratoriumKimia_ringanTextBox.Text = dt.Rows(0).Item("LaboratoriumKimia_ringan").ToString
        LaboratoriumBiologi_ringanTextBox.Text = dt.Rows(0).Item("LaboratoriumBiologi_ringan").ToString
        LaboratoriumKomputer_ringanTextBox.Text = dt.Rows(0).Item("LaboratoriumKomputer_ringan").ToString
        LaboratoriumBahasa_ringanTextBox.Text = dt.Rows(0).Item("LaboratoriumBahasa_ringan").ToString
        RuangPerpustakaan_ringanTextBox.Text = dt.Rows(0).Item("RuangPerpustakaan_ringan").ToString
        RuangUsahaKesehatanSekolah_ringanTextBox.Text = dt.Rows(0).Item("RuangUsahaKesehatanSekolah_ringan").ToString
        RuangKeterampilan_ringanTextBox.Text = dt.Rows(0).Item("RuangKeterampilan_ringan").ToString
        RuangKesenian_ringanTextBox.Text = dt.Rows(0).Item("RuangKesenian_ringan").ToString
        RuangToiletGuru_ringanTextBox.Text = dt.Rows(0).Item("RuangToiletGuru_ringan").ToString
        RuangToiletSiswa_ringanTextBox.Text = dt.Rows(0).Item("RuangToiletSiswa_ringan").ToString
        RuangBimbinganKonselingBK_ringanTextBox.Text = dt.Rows(0).Item("RuangBimbinganKonselingBK_ringan").ToString
        GedungSerbaGunaAula_ringanTextBox.Text = dt.Rows(0).Item("GedungSerbaGunaAula_ringan").ToString
        RuangOSIS_ringanTextBox.Text = dt.Rows(0).Item("RuangOSIS_ringan").ToString
        RuangPramuka_ringanTextBox.Text = dt.Rows(0).Item("RuangPramuka_ringan").ToString
        MasjidMusholla_ringanTextBox.Text = dt.Rows(0).Item("MasjidMusholla_ringan").ToString
        GedungRuangOlahraga_ringanTextBox.Text = dt.Rows(0).Item("GedungRuangOlahraga_ringan").ToString
        RumahDinasGuru_ringanTextBox.Text = dt.Rows(0).Item("RumahDinasGuru_ringan").ToString
        KamarAsramaSiswaPutra_ringanTextBox.Text = dt.Rows(0).Item("KamarAsramaSiswaPutra_ringan").ToString
        KamarAsramaSiswiPutri_ringanTextBox.Text = dt.Rows(0).Item("KamarAsramaSiswiPutri_ringan").ToString
        PosSatpam_ringanTextBox.Text = dt.Rows(0).Item("PosSatpam_ringan").ToString
        Kantin_ringanTextBox.Text = dt.Rows(0).Item("Kantin_ringan").ToString

        ' The _berat columns go into the _berat boxes. This is the last of the three 26-box
        ' blocks, for 78 assignments in total.
        RuangKelas_beratTextBox.Text = dt.Rows(0).Item("RuangKelas_berat").ToString
        RuangKepalaMadrasah_beratTextBox.Text = dt.Rows(0).Item("RuangKepalaMadrasah_berat").ToString
        RuangGuru_beratTextBox.Text = dt.Rows(0).Item("RuangGuru_berat").ToString
        RuangTataUsaha_beratTextBox.Text = dt.Rows(0).Item("RuangTataUsaha_berat").ToString
        LaboratoriumFisika_beratTextBox.Text = dt.Rows(0).Item("LaboratoriumFisika_berat").ToString
        LaboratoriumKimia_beratTextBox.Text = dt.Rows(0).Item("LaboratoriumKimia_berat").ToString
        LaboratoriumBiologi_beratTextBox.Text = dt.Rows(0).Item("LaboratoriumBiologi_berat").ToString
        LaboratoriumKomputer_beratTextBox.Text = dt.Rows(0).Item("LaboratoriumKomputer_berat").ToString
        LaboratoriumBahasa_beratTextBox.Text = dt.Rows(0).Item("LaboratoriumBahasa_berat").ToString
        RuangPerpustakaan_beratTextBox.Text = dt.Rows(0).Item("RuangPerpustakaan_berat").ToString
        RuangUsahaKesehatanSekolah_beratTextBox.Text = dt.Rows(0).Item("RuangUsahaKesehatanSekolah_berat").ToString
        RuangKeterampilan_beratTextBox.Text = dt.Rows(0).Item("RuangKeterampilan_berat").ToString
        RuangKesenian_beratTextBox.Text = dt.Rows(0).Item("RuangKesenian_berat").ToString
        RuangToiletGuru_beratTextBox.Text = dt.Rows(0).Item("RuangToiletGuru_berat").ToString
        RuangToiletSiswa_beratTextBox.Text = dt.Rows(0).Item("RuangToiletSiswa_berat").ToString
        RuangBimbinganKonselingBK_beratTextBox.Text = dt.Rows(0).Item("RuangBimbinganKonselingBK_berat").ToString
        GedungSerbaGunaAula_beratTextBox.Text = dt.Rows(0).Item("GedungSerbaGunaAula_berat").ToString
        RuangOSIS_beratTextBox.Text = dt.Rows(0).Item("RuangOSIS_berat").ToString
        RuangPramuka_beratTextBox.Text = dt.Rows(0).Item("RuangPramuka_berat").ToString
        MasjidMusholla_beratTextBox.Text = dt.Rows(0).Item("MasjidMusholla_berat").ToString
        GedungRuangOlahraga_beratTextBox.Text = dt.Rows(0).Item("GedungRuangOlahraga_berat").ToString
        RumahDinasGuru_beratTextBox.Text = dt.Rows(0).Item("RumahDinasGuru_berat").ToString
        KamarAsramaSiswaPutra_beratTextBox.Text = dt.Rows(0).Item("KamarAsramaSiswaPutra_berat").ToString
        KamarAsramaSiswiPutri_beratTextBox.Text = dt.Rows(0).Item("KamarAsramaSiswiPutri_berat").ToString
        PosSatpam_beratTextBox.Text = dt.Rows(0).Item("PosSatpam_berat").ToString
        Kantin_beratTextBox.Text = dt.Rows(0).Item("Kantin_berat").ToString

        ' Fill has already returned the connection to the closed state, so Close has no further
        ' effect here. Dispose releases the connection object.
        cn.Close()
        cn.Dispose()
    End Sub
    ''' <summary>
    ''' Writes all 78 box values back to the ma_sarana row for myID. Any error is caught and shown
    ''' in a message box, and simpanOk is then False.
    ''' </summary>
    Sub Simpan()
        ' A new connection and command are created on every call and released in Finally. No
        ' database object outlives a single save.
        Dim cn As New OleDb.OleDbConnection(MyconnStr)
        Dim cmd As New OleDb.OleDbCommand
        ' Reset at the start so an earlier failure does not linger. Button4_Click and
        ' Button2_Click read this flag right after calling Simpan to decide whether to leave the
        ' form.
        simpanOk = True
        Try
            ' The connection was just created, so its state is Closed and Open runs. If Open
            ' throws, control jumps to Catch, simpanOk becomes False and no UPDATE is attempted.
            If cn.State <> ConnectionState.Open Then cn.Open()
            cmd.Connection = cn
            ' When myID is empty, no UPDATE runs and no message appears.
            If myID <> "" Then
                ' The statement has 79 positional placeholders: 78 SET columns (26 _baik, 26
                ' _ringan, 26 _berat) followed by nss in WHERE. Because OleDb matches values to
                ' "?" purely by order, the AddWithValue calls below must follow exactly this
                ' sequence. For example, inserting one column here without a matching parameter
                ' would shift every later value one column over, and nss would receive a box value
                ' instead of myID.
                sSql = "UPDATE ma_sarana set   RuangKelas_baik = ?" + _
                "  , RuangKepalaMadrasah_baik = ?" + _
                "  , RuangGuru_baik = ?" + _
                "  , RuangTataUsaha_baik = ?" + _
                "  , LaboratoriumFisika_baik = ?" + _
                "  , LaboratoriumKimia_baik = ?" + _
                "  , LaboratoriumBiologi_baik = ?" + _
                "  , LaboratoriumKomputer_baik = ?" + _
                "  , LaboratoriumBahasa_baik = ?" + _
                "  , RuangPerpustakaan_baik = ?" + _
                "  , RuangUsahaKesehatanSekolah_baik = ?" + _
                "  , RuangKeterampilan_baik = ?" + _
                "  , RuangKesenian_baik = ?" + _
                "  , RuangToiletGuru_baik = ?" + _
                "  , RuangToiletSiswa_baik = ?" + _
                "  , RuangBimbinganKonselingBK_baik = ?" + _
                "  , GedungSerbaGunaAula_baik = ?" + _
                "  , RuangOSIS_baik = ?" + _
                "  , RuangPramuka_baik = ?" + _
                "  , MasjidMusholla_baik = ?" + _
                "  , GedungRuangOlahraga_baik = ?" + _
                "  , RumahDinasGuru_baik = ?" + _
                "  , KamarAsramaSiswaPutra_baik = ?" + _
                "  , KamarAsramaSiswiPutri_baik = ?" + _
                "  , PosSatpam_baik = ?" + _
                "  , Kantin_baik = ?" + _
                "  , RuangKelas_ringan = ?" + _
                "  , RuangKepalaMadrasah_ringan = ?" + _
                "  , RuangGuru_ringan = ?" + _
                "  , RuangTataUsaha_ringan = ?" + _
                "  , LaboratoriumFisika_ringan = ?" + _
                "  , LaboratoriumKimia_ringan = ?" + _
                "  , LaboratoriumBiologi_ringan = ?" + _
                "  , LaboratoriumKomputer_ringan = ?" + _
                "  , LaboratoriumBahasa_ringan = ?" + _
                "  , RuangPerpustakaan_ringan = ?" + _
                "  , RuangUsahaKesehatanSekolah_ringan = ?" + _
                "  , RuangKeterampilan_ringan = ?" + _
                "  , RuangKesenian_ringan = ?" + _
                "  , RuangToiletGuru_ringan = ?" + _
                "  , RuangToiletSiswa_ringan = ?" + _
                "  , RuangBimbinganKonselingBK_ringan = ?" + _
                "  , GedungSerbaGunaAula_ringan = ?" + _
                "  , RuangOSIS_ringan = ?" + _
                "  , RuangPramuka_ringan = ?" + _
                "  , MasjidMusholla_ringan = ?" + _
                "  , GedungRuangOlahraga_ringan = ?" + _
                "  , RumahDinasGuru_ringan = ?" + _
                "  , KamarAsramaSiswaPutra_ringan = ?" + _
                "  , KamarAsramaSiswiPutri_ringan = ?" + _
                "  , PosSatpam_ringan = ?" + _
                "  , Kantin_ringan = ?" + _
                "  , RuangKelas_berat = ?" + _
                "  , RuangKepalaMadrasah_berat = ?" + _
                "  , RuangGuru_berat = ?" + _
                "  , RuangTataUsaha_berat = ?" + _
                "  , LaboratoriumFisika_berat = ?" + _
                "  , LaboratoriumKimia_berat = ?" + _
                "  , LaboratoriumBiologi_berat = ?" + _
                "  , LaboratoriumKomputer_berat = ?" + _
                "  , LaboratoriumBahasa_berat = ?" + _
                "  , RuangPerpustakaan_berat = ?" + _
                "  , RuangUsahaKesehatanSekolah_berat = ?" + _
                "  , RuangKeterampilan_berat = ?" + _
                "  , RuangKesenian_berat = ?" + _
                "  , RuangToiletGuru_berat = ?" + _
                "  , RuangToiletSiswa_berat = ?" + _
                "  , RuangBimbinganKonselingBK_berat = ?" + _
                "  , GedungSerbaGunaAula_berat = ?" + _
                "  , RuangOSIS_berat = ?" + _
                "  , RuangPramuka_berat = ?" + _
                "  , MasjidMusholla_berat = ?" + _
                "  , GedungRuangOlahraga_berat = ?" + _
                "  , RumahDinasGuru_berat = ?" + _
                "  , KamarAsramaSiswaPutra_berat = ?" + _
                "  , KamarAsramaSiswiPutri_berat = ?" + _
                "  , PosSatpam_berat = ?" + _
                "  , Kantin_berat = ?" + _
                "  where nss=? "

                cmd.CommandText = sSql
                ' Parameter 1 of 79. Every value is the raw Text of its box, passed as a string,
                ' so "-" and blanks are saved as they are. If the database cannot accept a box's
                ' text for its column, ExecuteNonQuery throws and the Catch path reports it.
                cmd.Parameters.AddWithValue("?", RuangKelas_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangKepalaMadrasah_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangGuru_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangTataUsaha_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumFisika_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumKimia_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumBiologi_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumKomputer_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumBahasa_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangPerpustakaan_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangUsahaKesehatanSekolah_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangKeterampilan_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangKesenian_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangToiletGuru_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangToiletSiswa_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangBimbinganKonselingBK_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", GedungSerbaGunaAula_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangOSIS_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangPramuka_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", MasjidMusholla_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", GedungRuangOlahraga_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", RumahDinasGuru_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", KamarAsramaSiswaPutra_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", KamarAsramaSiswiPutri_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", PosSatpam_baikTextBox.Text)
                cmd.Parameters.AddWithValue("?", Kantin_baikTextBox.Text)
                ' Parameter 27: the _ringan block starts here, matching RuangKelas_ringan, the
                ' 27th SET column.
                cmd.Parameters.AddWithValue("?", RuangKelas_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangKepalaMadrasah_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangGuru_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangTataUsaha_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumFisika_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumKimia_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumBiologi_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumKomputer_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumBahasa_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangPerpustakaan_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangUsahaKesehatanSekolah_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangKeterampilan_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangKesenian_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangToiletGuru_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangToiletSiswa_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangBimbinganKonselingBK_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", GedungSerbaGunaAula_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangOSIS_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangPramuka_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", MasjidMusholla_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", GedungRuangOlahraga_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", RumahDinasGuru_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", KamarAsramaSiswaPutra_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", KamarAsramaSiswiPutri_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", PosSatpam_ringanTextBox.Text)
                cmd.Parameters.AddWithValue("?", Kantin_ringanTextBox.Text)
                ' Parameter 53: the _berat block starts here, matching RuangKelas_berat, the 53rd
                ' SET column.
                cmd.Parameters.AddWithValue("?", RuangKelas_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangKepalaMadrasah_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangGuru_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangTataUsaha_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumFisika_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumKimia_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumBiologi_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumKomputer_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", LaboratoriumBahasa_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangPerpustakaan_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangUsahaKesehatanSekolah_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangKeterampilan_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangKesenian_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangToiletGuru_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangToiletSiswa_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangBimbinganKonselingBK_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", GedungSerbaGunaAula_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangOSIS_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RuangPramuka_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", MasjidMusholla_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", GedungRuangOlahraga_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", RumahDinasGuru_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", KamarAsramaSiswaPutra_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", KamarAsramaSiswiPutri_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", PosSatpam_beratTextBox.Text)
                cmd.Parameters.AddWithValue("?", Kantin_beratTextBox.Text)
                ' Parameter 79 binds to "where nss=?", so the update is limited to rows whose nss
                ' equals myID.
                cmd.Parameters.AddWithValue("?", myID)
                ' The affected-row count returned by ExecuteNonQuery is discarded. An nss with no
                ' row therefore updates nothing, yet it still counts as a success, and simpanOk
                ' stays True.
                cmd.ExecuteNonQuery()
                ' This is reached whether or not the UPDATE changed a row.
                MsgBox("Simpan Data Sukses")
            End If
        Catch ex As Exception
            ' The Close in Finally still runs on an exception. The message shown is the exception text
            ' taken from the VB Err object.
            simpanOk = False
            MsgBox(Err.Description)
            ' Err.Clear resets the VB Err object after its description has been shown, so later
            ' code that inspects Err does not see this error again.
            Err.Clear()
        Finally
            ' Runs on every exit path, including after an exception and when myID is empty and no
            ' command text was ever set. The command and connection are both disposed here.
            cn.Close()
            cmd.Dispose()
            cn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Closes the form without calling Simpan, so any edits made since the last save are discarded.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves and keeps the form open, whether the save succeeded or failed. Any error message comes
    ''' from Simpan itself.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Simpan()
    End Sub
    ''' <summary>
    ''' Saves first so the counts are written before the form goes away. After a failed save the
    ''' form stays open.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Call Simpan()
        If Not simpanOk Then Exit Sub
        Me.Close()
        ' FrmSapras here is the form's default instance. It becomes an MDI child of MDIMain and is
        ' shown after this form has been asked to close. The handler keeps running after Me.Close,
        ' which is why these lines still execute.
        FrmSapras.MdiParent = MDIMain
        FrmSapras.Show()
    End Sub

    ''' <summary>
    ''' Same flow as Button4_Click: save, stop if simpanOk is False, otherwise close this form. The
    ''' only difference is that it opens FrmSapras2 instead of FrmSapras.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call Simpan()
        If Not simpanOk Then Exit Sub
        Me.Close()
        ' As in Button4_Click, this uses the default instance of FrmSapras2 and hosts it inside
        ' MDIMain.
        FrmSapras2.MdiParent = MDIMain
        FrmSapras2.Show()
    End Sub

End Class
