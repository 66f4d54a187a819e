''' <summary>
''' Shows and edits one school's row in the ma_sarana table, the one whose nss equals the shared
''' myID, through 21 text boxes. On load every box is set to "-", then FillData reads the row,
''' creating an empty one first if needed, and copies its columns into the boxes. Simpan writes the
''' boxes back with a single parameterized UPDATE and records in simpanOk whether any row changed.
''' Button1 saves and stays, Button2 saves and on success moves on to FrmSapras1, and Button3 closes
''' without saving.
''' </summary>
Public Class FrmSapras
    ''' <summary>
    ''' Holds the text of the last UPDATE built by Simpan, which is the only code that assigns it.
    ''' </summary>
    Dim sSql As String = ""
    ''' <summary>
    ''' Set to True only when an UPDATE changed at least one row, and read by Button2 to decide
    ''' whether to leave the form.
    ''' </summary>
    Dim simpanOk As Boolean = False
    Private Sub FrmSapras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearFields runs before FillData, so each box shows "-" until FillData replaces it with
        ' the stored value.
        ClearFields()
        FillData()
    End Sub
    Public Sub FillData()
        Dim conn As New OleDb.OleDbConnection(MyconnStr)
        Dim oleDa As OleDb.OleDbDataAdapter
        Dim DT As DataTable
        oleDa = New OleDb.OleDbDataAdapter("SELECT * FROM ma_sarana   where nss=? ", conn)
        ' OleDb binds parameters by the position of each ?, not by name, so "@nss" is only a label
        ' here.
        oleDa.SelectCommand.Parameters.AddWithValue("@nss", myID)
        DT = New DataTable
        ' Fill opens the closed connection itself and closes it again afterwards.
        oleDa.Fill(DT)
        ' A school without facilities data gets its empty ma_sarana row here, so that this page
        ' and the next ones open and their UPDATEs have a row to write.
        If DT.Rows.Count = 0 Then
            ' ExecuteNonQuery needs an open connection, unlike Fill; it is closed again before the
            ' refill.
            conn.Open()
            Dim oleDc As New OleDb.OleDbCommand("INSERT INTO ma_sarana (nss) VALUES (?)", conn)
            oleDc.Parameters.AddWithValue("@nss", myID)
            oleDc.ExecuteNonQuery()
            conn.Close()
            ' DT is still empty, so after this Fill it holds the new row. That row has only nss
            ' set, so its other columns are null and every box ends up empty rather than "-".
            oleDa.Fill(DT)
        End If
        ' Only the first row returned for myID is read. A null column shows as an empty box.
        Milik_sendiri_sudah_sertifikatTextBox.Text = DT.Rows(0)("milik_sendiri_sudah_sertifikat").ToString()
        Milik_sendiri_belum_sertifikatTextBox.Text = DT.Rows(0)("milik_sendiri_belum_sertifikat").ToString()
        Milik_sendiri_totalTextBox.Text = DT.Rows(0)("milik_sendiri_total").ToString()
        Sewa_sudah_sertifikatTextBox.Text = DT.Rows(0)("sewa_sudah_sertifikat").ToString()
        Sewa_belum_sertifikatTextBox.Text = DT.Rows(0)("sewa_belum_sertifikat").ToString()
        Sewa_totalTextBox.Text = DT.Rows(0)("sewa_total").ToString()

        Bangunan_sudahTextBox.Text = DT.Rows(0)("Bangunan_sudah").ToString()
        LapanganOlahraga_sudahTextBox.Text = DT.Rows(0)("LapanganOlahraga_sudah").ToString()
        Halaman_sudahTextBox.Text = DT.Rows(0)("Halaman_sudah").ToString()
        KebunTaman_sudahTextBox.Text = DT.Rows(0)("KebunTaman_sudah").ToString()
        Belumdigunakan_sudahTextBox.Text = DT.Rows(0)("Belumdigunakan_sudah").ToString()

        Bangunan_belumTextBox.Text = DT.Rows(0)("Bangunan_belum").ToString()
        LapanganOlahraga_belumTextBox.Text = DT.Rows(0)("LapanganOlahraga_belum").ToString()
        Halaman_belumTextBox.Text = DT.Rows(0)("Halaman_belum").ToString()
        KebunTaman_belumTextBox.Text = DT.Rows(0)("KebunTaman_belum").ToString()
        Belumdigunakan_belumTextBox.Text = DT.Rows(0)("Belumdigunakan_belum").ToString()


        Bangunan_totalTextBox.Text = DT.Rows(0)("Bangunan_total").ToString()
        LapanganOlahraga_totalTextBox.Text = DT.Rows(0)("LapanganOlahraga_total").ToString()
        Halaman_totalTextBox.Text = DT.Rows(0)("Halaman_total").ToString()
        KebunTaman_totalTextBox.Text = DT.Rows(0)("KebunTaman_total").ToString()
        Belumdigunakan_totalTextBox.Text = DT.Rows(0)("Belumdigunakan_total").ToString()
        ' Fill has already closed the connection; Dispose releases it.
        conn.Close()
        conn.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Closing discards any edits that were not saved.
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Saves and keeps the form open; the result is shown by Simpan's message box.
        Simpan()
    End Sub
    Sub Simpan()
        ' Reset first, so a True left over from an earlier save cannot let Button2 move on after a
        ' failed one.
        simpanOk = False
        Dim conn As New OleDb.OleDbConnection(MyconnStr)
        Dim oleDc As OleDb.OleDbCommand

        oleDc = New OleDb.OleDbCommand

        ' A newly created connection is closed, so it is opened here, outside the Try; an error
        ' while opening is not caught by the Catch below.
        If Not conn.State = ConnectionState.Open Then
            conn.Open()
        End If
        With oleDc
            .Connection = conn
        End With
        Try ' memulai mengecek error
            ' With an empty myID no UPDATE runs, and the success message below is not shown.
            Dim jumlah As Integer = 0
            If myID = "" Then
            Else
                ' 22 placeholders, the 21 columns in this order and then nss for the WHERE clause;
                ' the AddWithValue calls below must follow the same order.
                sSql = "UPDATE ma_sarana set   milik_sendiri_sudah_sertifikat = ? " & _
                ", milik_sendiri_belum_sertifikat = ? " & _
                ", milik_sendiri_total = ? " & _
                ", sewa_sudah_sertifikat = ? " & _
                ", sewa_belum_sertifikat = ? " & _
                ", sewa_total = ? " & _
                ", Bangunan_sudah = ? " & _
                ", LapanganOlahraga_sudah = ? " & _
                ", Halaman_sudah = ? " & _
                ", KebunTaman_sudah = ? " & _
                ", Belumdigunakan_sudah = ? " & _
                ", Bangunan_belum = ? " & _
                ", LapanganOlahraga_belum = ? " & _
                ", Halaman_belum = ? " & _
                ", KebunTaman_belum = ? " & _
                ", Belumdigunakan_belum = ? " & _
                ", Bangunan_total = ? " & _
                ", LapanganOlahraga_total = ? " & _
                ", Halaman_total = ? " & _
                ", KebunTaman_total = ? " & _
                ", Belumdigunakan_total = ? " & _
                " where nss=? "
                oleDc.CommandText = sSql
                ' Every value is passed as the box's text, so a box left as "-" or other
                ' non-numeric text depends on the column accepting text; if the UPDATE throws, the
                ' Catch shows the error.
                oleDc.Parameters.AddWithValue("@milik_sendiri_sudah_sertifikat", Milik_sendiri_sudah_sertifikatTextBox.Text)
                oleDc.Parameters.AddWithValue("@milik_sendiri_belum_sertifikat", Milik_sendiri_belum_sertifikatTextBox.Text)
                oleDc.Parameters.AddWithValue("@milik_sendiri_total", Milik_sendiri_totalTextBox.Text)
                oleDc.Parameters.AddWithValue("@sewa_sudah_sertifikat", Sewa_sudah_sertifikatTextBox.Text)
                oleDc.Parameters.AddWithValue("@sewa_belum_sertifikat", Sewa_belum_sertifikatTextBox.Text)
                oleDc.Parameters.AddWithValue("@sewa_total", Sewa_totalTextBox.Text)
                oleDc.Parameters.AddWithValue("@Bangunan_sudah", Bangunan_sudahTextBox.Text)
                oleDc.Parameters.AddWithValue("@LapanganOlahraga_sudah", LapanganOlahraga_sudahTextBox.Text)
                oleDc.Parameters.AddWithValue("@Halaman_sudah", Halaman_sudahTextBox.Text)
                oleDc.Parameters.AddWithValue("@KebunTaman_sudah", KebunTaman_sudahTextBox.Text)
                oleDc.Parameters.AddWithValue("@Belumdigunakan_sudah", Belumdigunakan_sudahTextBox.Text)
                oleDc.Parameters.AddWithValue("@Bangunan_belum", Bangunan_belumTextBox.Text)
                oleDc.Parameters.AddWithValue("@LapanganOlahraga_belum", LapanganOlahraga_belumTextBox.Text)
                oleDc.Parameters.AddWithValue("@Halaman_belum", Halaman_belumTextBox.Text)
                oleDc.Parameters.AddWithValue("@KebunTaman_belum", KebunTaman_belumTextBox.Text)
                oleDc.Parameters.AddWithValue("@Belumdigunakan_belum", Belumdigunakan_belumTextBox.Text)
                oleDc.Parameters.AddWithValue("@Bangunan_total", Bangunan_totalTextBox.Text)
                oleDc.Parameters.AddWithValue("@LapanganOlahraga_total", LapanganOlahraga_totalTextBox.Text)
                oleDc.Parameters.AddWithValue("@Halaman_total", Halaman_totalTextBox.Text)
                oleDc.Parameters.AddWithValue("@KebunTaman_total", KebunTaman_totalTextBox.Text)
                oleDc.Parameters.AddWithValue("@Belumdigunakan_total", Belumdigunakan_totalTextBox.Text)
                ' Added last, so it binds to the final ?, the one in the WHERE clause.
                oleDc.Parameters.AddWithValue("@nss", myID)
                ' Every row with this nss is updated. If no row matches, nothing changes and
                ' success is not reported.
                jumlah = oleDc.ExecuteNonQuery()
            End If
            ' jumlah stays 0 when myID is empty or no row matches, and both cases show "Data tidak
            ' tersimpan".
            If jumlah > 0 Then
                simpanOk = True
                MsgBox("Simpan Data Sukses")
            Else
                MsgBox("Data tidak tersimpan")
            End If
            ' Closes on the normal path; the Catch closes it on the error path.
            conn.Close()

        Catch ex As Exception ' akhir pengecekan error, jika error tampilkan pesan
            ' The caught exception is shown through the Err object. Simpan does not rethrow; it
            ' records the outcome in simpanOk.
            MsgBox(Err.Description)
            ' Resets the Err object so later code does not see this error as still pending.
            Err.Clear()
            conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Puts "-" in all 21 boxes, the same set that FillData fills and Simpan saves.
    ''' </summary>
    Public Sub ClearFields()
        Milik_sendiri_sudah_sertifikatTextBox.Text = "-"
        Milik_sendiri_belum_sertifikatTextBox.Text = "-"
        Milik_sendiri_totalTextBox.Text = "-"
        Sewa_sudah_sertifikatTextBox.Text = "-"
        Sewa_belum_sertifikatTextBox.Text = "-"
        Sewa_totalTextBox.Text = "-"
        Bangunan_sudahTextBox.Text = "-"
        LapanganOlahraga_sudahTextBox.Text = "-"
        Halaman_sudahTextBox.Text = "-"
        KebunTaman_sudahTextBox.Text = "-"
        Belumdigunakan_sudahTextBox.Text = "-"
        Bangunan_belumTextBox.Text = "-"
        LapanganOlahraga_belumTextBox.Text = "-"
        Halaman_belumTextBox.Text = "-"
        KebunTaman_belumTextBox.Text = "-"
        Belumdigunakan_belumTextBox.Text = "-"
        Bangunan_totalTextBox.Text = "-"
        LapanganOlahraga_totalTextBox.Text = "-"
        Halaman_totalTextBox.Text = "-"
        KebunTaman_totalTextBox.Text = "-"
        Belumdigunakan_totalTextBox.Text = "-"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The form stays open when the save failed, so the typed values are kept.
        Simpan()
        ' For example, with no matching row jumlah is 0, simpanOk stays False, and the handler
        ' stops here after Simpan's message.
        If Not simpanOk Then Exit Sub
        Me.Close()
        ' After this form closes, FrmSapras1 is shown as a child window of MDIMain.
        FrmSapras1.MdiParent = MDIMain
        FrmSapras1.Show()
    End Sub
End Class
