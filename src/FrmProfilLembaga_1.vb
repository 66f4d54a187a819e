' Edits one ma_umum row, the one whose nss_baru equals myID, through a form of text boxes and
' combo boxes. On load the fields are blanked and then filled from that row, and the save buttons
' write every field back with one parameterized UPDATE. Simpan records its outcome in bSimpanOk,
' which two of the buttons read right after calling it to decide whether to close this form and
' open another MDI child. Each query opens and disposes its own connection, so no database state
' is kept between calls.
Imports System.data.OleDb

Public Class FrmProfilLembaga_1
    ''' <summary>
    ''' Holds the text of the UPDATE built by Simpan; it is rebuilt on every save.
    ''' </summary>
    Dim sSql As String = ""
    ''' <summary>
    ''' Set only by Simpan: False on entry and True once ExecuteNonQuery returns. Callers must read
    ''' it right after calling Simpan, before another save resets it.
    ''' </summary>
    Private bSimpanOk As Boolean = False
    Private Sub FrmProfilLembaga_1_Load(sender As Object, e As EventArgs) Handles Me.Load
         ' Blanking comes first so that, if FillData throws before assigning them, the fields
         ' still start empty.
         Call ClearFields()
         Call FillData()
    End Sub

    Sub ClearFields()
        WebsiteTextBox.Text = ""
        EmailTextBox.Text = ""
        No_sk_lembagaTextBox.Text = ""
        Berdiri_tglTextBox.Text = ""
        No_skTextBox.Text = ""
        Tanggal_skTextBox.Text = ""
        Status_akreditasiComboBox.Text = ""
        No_sk_akreditasiTextBox.Text = ""
        Tgl_akreditasiTextBox.Text = ""
        Kkm_statusComboBox.Text = ""
        Kkm_indukTextBox.Text = ""
        Kkm_anak_jumlahTextBox.Text = ""
        KomiteComboBox.Text = ""
        Asrama_siswaComboBox.Text = ""
        Madrasah_penyelenggaraComboBox.Text = ""
        Madrasah_organisasiComboBox.Text = ""
        Madrasah_organisasi_namaTextBox.Text = ""
        Madrasah_pontrenComboBox.Text = ""
        Madrasah_pontren_namaTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Expects the query to return at least one row, because every field is read from row 0; with
    ''' no match, Rows(0) throws before any field is set. ToString turns DBNull into an empty
    ''' string, so null columns show as blank fields.
    ''' </summary>
    Sub FillData()
        Dim oConn As OleDb.OleDbConnection = New OleDb.OleDbConnection(MyconnStr)
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM ma_umum   where nss_baru=? ", oConn)
        da.SelectCommand.Parameters.AddWithValue("@nss_baru", myID)
        Dim dt As New DataTable
        ' Fill opens the connection itself when it is closed and closes it again afterwards, so no
        ' explicit Open is needed here.
        da.Fill(dt)
        WebsiteTextBox.Text = dt.Rows(0).Item("website").ToString
        EmailTextBox.Text = dt.Rows(0).Item("email").ToString
        No_sk_lembagaTextBox.Text = dt.Rows(0).Item("no_sk_lembaga").ToString
        Berdiri_tglTextBox.Text = dt.Rows(0).Item("berdiri_tgl").ToString
        No_skTextBox.Text = dt.Rows(0).Item("no_sk").ToString
        Tanggal_skTextBox.Text = dt.Rows(0).Item("tanggal_sk").ToString
        Status_akreditasiComboBox.Text = dt.Rows(0).Item("status_akreditasi").ToString
        No_sk_akreditasiTextBox.Text = dt.Rows(0).Item("no_sk_akreditasi").ToString
        Tgl_akreditasiTextBox.Text = dt.Rows(0).Item("tgl_akreditasi").ToString
        Kkm_statusComboBox.Text = dt.Rows(0).Item("kkm_status").ToString
        Kkm_indukTextBox.Text = dt.Rows(0).Item("kkm_induk").ToString
        Kkm_anak_jumlahTextBox.Text = dt.Rows(0).Item("kkm_anak_jumlah").ToString
        KomiteComboBox.Text = dt.Rows(0).Item("komite").ToString
        Asrama_siswaComboBox.Text = dt.Rows(0).Item("asrama_siswa").ToString
        Madrasah_penyelenggaraComboBox.Text = dt.Rows(0).Item("madrasah_penyelenggara").ToString
        Madrasah_organisasiComboBox.Text = dt.Rows(0).Item("madrasah_organisasi").ToString
        Madrasah_organisasi_namaTextBox.Text = dt.Rows(0).Item("madrasah_organisasi_nama").ToString
        Madrasah_pontrenComboBox.Text = dt.Rows(0).Item("madrasah_pontren").ToString
        Madrasah_pontren_namaTextBox.Text = dt.Rows(0).Item("madrasah_pontren_nama").ToString
        oConn.Close()
        oConn.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without saving, so any edits made since load are dropped.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes all nineteen form fields, as text, into the row keyed by myID.
    ''' </summary>
    Sub Simpan()
        Dim oConn As OleDbConnection = New OleDbConnection(MyconnStr)
        Dim oCmd As OleDbCommand = New OleDbCommand
        ' Reset before anything can fail, so a success from an earlier save never lets a caller
        ' navigate after this one fails.
        bSimpanOk = False
        If oConn.State <> ConnectionState.Open Then
            ' Open sits outside the Try, so a failure to connect propagates to the click handler
            ' instead of being shown by the Catch, and bSimpanOk stays False.
            oConn.Open()
        End If
        oCmd.Connection = oConn

        Try
             sSql = "UPDATE ma_umum set " & _
                "   website = ?" & _
                "  , email = ?" & _
                "  , no_sk_lembaga = ?" & _
                "  , berdiri_tgl = ?" & _
                "  , no_sk = ?" & _
                "  , tanggal_sk = ?" & _
                "  , status_akreditasi = ?" & _
                "  , no_sk_akreditasi = ?" & _
                "  , tgl_akreditasi = ?" & _
                "  , kkm_status = ?" & _
                "  , kkm_induk = ?" & _
                "  , kkm_anak_jumlah = ?" & _
                "  , komite = ?" & _
                "  , asrama_siswa = ?" & _
                "  , madrasah_penyelenggara = ?" & _
                "  , madrasah_organisasi = ?" & _
                "  , madrasah_organisasi_nama = ?" & _
                "  , madrasah_pontren = ?" & _
                "  , madrasah_pontren_nama = ?" & _
                                "  where nss_baru=? "
            ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls below
            ' must follow the column order in sSql, with nss_baru last; the names are only labels.
            ' For example, swapping the website and email calls would store each value in the
            ' other column.
            oCmd.CommandText = sSql
            oCmd.Parameters.AddWithValue("@website", WebsiteTextBox.Text)
            oCmd.Parameters.AddWithValue("@email", EmailTextBox.Text)
            oCmd.Parameters.AddWithValue("@no_sk_lembaga", No_sk_lembagaTextBox.Text)
            oCmd.Parameters.AddWithValue("@berdiri_tgl", Berdiri_tglTextBox.Text)
            oCmd.Parameters.AddWithValue("@no_sk", No_skTextBox.Text)
            oCmd.Parameters.AddWithValue("@tanggal_sk", Tanggal_skTextBox.Text)
            oCmd.Parameters.AddWithValue("@status_akreditasi", Status_akreditasiComboBox.Text)
            oCmd.Parameters.AddWithValue("@no_sk_akreditasi", No_sk_akreditasiTextBox.Text)
            oCmd.Parameters.AddWithValue("@tgl_akreditasi", Tgl_akreditasiTextBox.Text)
            oCmd.Parameters.AddWithValue("@kkm_status", Kkm_statusComboBox.Text)
            oCmd.Parameters.AddWithValue("@kkm_induk", Kkm_indukTextBox.Text)
            oCmd.Parameters.AddWithValue("@kkm_anak_jumlah", Kkm_anak_jumlahTextBox.Text)
            oCmd.Parameters.AddWithValue("@komite", KomiteComboBox.Text)
            oCmd.Parameters.AddWithValue("@asrama_siswa", Asrama_siswaComboBox.Text)
            oCmd.Parameters.AddWithValue("@madrasah_penyelenggara", Madrasah_penyelenggaraComboBox.Text)
            oCmd.Parameters.AddWithValue("@madrasah_organisasi", Madrasah_organisasiComboBox.Text)
            oCmd.Parameters.AddWithValue("@madrasah_organisasi_nama", Madrasah_organisasi_namaTextBox.Text)
            oCmd.Parameters.AddWithValue("@madrasah_pontren", Madrasah_pontrenComboBox.Text)
            oCmd.Parameters.AddWithValue("@madrasah_pontren_nama", Madrasah_pontren_namaTextBox.Text)
            ' myID fills the twentieth placeholder, the WHERE key. If no row has that nss_baru,
            ' the UPDATE changes nothing but still counts as a success below, since the
            ' affected-row count is not checked.
            oCmd.Parameters.AddWithValue("@nss_baru", myID)
            oCmd.ExecuteNonQuery()
            bSimpanOk = True
            MsgBox("Simpan Data Sukses")
            oConn.Close()
        Catch ex As Exception
            ' The error is only shown, never rethrown; callers check bSimpanOk to see whether
            ' the save succeeded.
            MsgBox(Err.Description)
            Err.Clear()
        Finally
            oCmd.Dispose()
            ' Close is repeated here to cover the path where the Catch ran; calling Close on an
            ' already closed connection is allowed.
            oConn.Close()
            oConn.Dispose()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call Simpan()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Navigation happens only when the save succeeded; Simpan shows its own errors.
        Call Simpan()
        If Not bSimpanOk Then Exit Sub
        Me.Close()
        ' This form closes first, then FrmProfilLembaga_2 is shown as an MDI child of MDIMain.
        FrmProfilLembaga_2.MdiParent = MDIMain
        FrmProfilLembaga_2.Show()
    End Sub

    ''' <summary>
    ''' Uses the same save-then-navigate flow as Button2_Click, but opens FrmProfilLembaga instead.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Call Simpan()
        If Not bSimpanOk Then Exit Sub
        Me.Close()
        FrmProfilLembaga.MdiParent = MDIMain
        FrmProfilLembaga.Show()
    End Sub
End Class
