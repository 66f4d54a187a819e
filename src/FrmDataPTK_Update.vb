''' <summary>
''' Edits one staff record in the rekap_guru_ma table through a form of text boxes and combo boxes.
''' Isi copies chosen cells of a grid row into the controls, and Button1 writes the same 48
''' controls, in the same order, back as positional parameters of one UPDATE aimed at the row whose
''' recid is MyRecId. Loading the form fills the province list; choosing a province refills the
''' regency list, and choosing a regency refills the district list, each looked up by the display
''' text of the combo above it. KeyPress handlers restrict several boxes to digits or narrower digit
''' ranges.
''' </summary>
Public Class FrmDataPTK_Update

    ''' <summary>
    ''' Replaced by a new connection at the start of each Button1 click, so the instance built with
    ''' the form is never opened.
    ''' </summary>
    Dim myConn As New System.Data.OleDb.OleDbConnection(MyconnStr)

    Private Sub FrmDataPTK_Update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the province list is loaded here; the regency and district lists fill later through
        ' the SelectedIndexChanged cascade.
        FillProvinsi()
    End Sub

    ' Puts one listed personal (a FrmDataPTK grid row) into the boxes, in the order Simpan writes them.
    Public Sub Isi(ByVal sel As DataGridViewCellCollection)
        ' Paired by index with kolom: box kotak(i) takes the grid cell at column kolom(i), so both
        ' arrays must stay the same length and order.
        Dim kotak() As Control = {TextBox1, TextBox2, ComboBox1, TextBox3, ComboBox2, ComboBox3, ComboBox4, TextBox4, TextBox5, _
            TextBox6, TextBox7, TextBox8, TextBox9, ComboBox5, TextBox10, PendidikanTextBox, Pendidikan_jurTextBox, _
            StatusguruTextBox, Inpassing_statusTextBox, Inspassing_tmtTextBox, StatusgolonganTextBox, TgupdTextBox, _
            StatustmtTextBox, StatusinstansiTextBox, Gaji_pokokTextBox, StatustugaspersonalTextBox, TugasutamaTextBox, _
            PendidikmapelutamaTextBox, PendidikjammapelutamaTextBox, TugaskependidikanTextBox, Satminkal_jenisTextBox, _
            Satminkal_jamTextBox, Satminkal_lain_jenisTextBox, Satminkal_lain_nsmTextBox, Satminkal_lain_mapelTextBox, _
            Satminkal_lain_jamTextBox, SertifikasipesertaTextBox, SertifikasistatusTextBox, SertifikasilulustahunTextBox, _
            SertifikasimapelTextBox, SertifikasinrgTextBox, Sertifikasinrg_tahunTextBox, Tpg_statusTextBox, Tpg_mulaiTextBox, _
            Tpg_nilaiTextBox, Tfg_statusTextBox, Tfg_mulaiTextBox, Tfg_nilaiTextBox}
        ' Grid column numbers for each box in kotak, with gaps where grid columns are not shown.
        ' For example, kotak(7) is TextBox4 and reads cell 10, so grid columns 8 and 9 are
        ' skipped.
        Dim kolom() As Integer = {0, 2, 3, 4, 5, 6, 7, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 25, 26, 27, _
            29, 30, 33, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 50, 51, 52, 53, 54, 55, 56}
        For i As Integer = 0 To kotak.Length - 1
            ' Cell.Value is an Object and is turned into text by Visual Basic's implicit
            ' conversion when assigned to Text.
            kotak(i).Text = sel(kolom(i)).Value
        Next
    End Sub

    'untuk combo box provinsi
    Sub FillProvinsi()
        Dim oConn As New System.Data.OleDb.OleDbConnection(MyconnStr)
        Dim strSQL As String = ""
        Dim Adapter As System.Data.OleDb.OleDbDataAdapter
        Dim ds2 As System.Data.DataTable
        ' Writes the query into the shared MySQL variable, so any earlier text there is
        ' overwritten.
        MySQL = "Select cprov, propinsi from mst_propinsi order by cprov"

        ds2 = New System.Data.DataTable
        Adapter = New System.Data.OleDb.OleDbDataAdapter(MySQL, oConn)
        ' The adapter opens and closes oConn itself, so no explicit Open or Close is needed.
        Adapter.Fill(ds2)
        ' Binding shows propinsi names while cprov codes are the values. Text is then cleared so
        ' no province appears chosen until the user picks one.
        ComboBox2.DataSource = ds2
        ComboBox2.DisplayMember = "propinsi"
        ComboBox2.ValueMember = "cprov"
        ComboBox2.Text = ""
        ds2 = Nothing
        Adapter = Nothing

    End Sub
    'untuk combo box kabupaten
    Sub FillKabupaten(ByVal strProv As String)
        Dim oConn As New System.Data.OleDb.OleDbConnection(MyconnStr)
        Dim strSQL As String = ""
        Dim Adapter As System.Data.OleDb.OleDbDataAdapter
        Dim ds2 As System.Data.DataTable
        ' The single ? is positional. It is filled by the one parameter added below, and the
        ' parameter's name is ignored by OleDb.
        MySQL = "Select cdist, kabupaten from mst_kabupaten where propinsi=? order by cdist"

        ds2 = New System.Data.DataTable
        Adapter = New System.Data.OleDb.OleDbDataAdapter(MySQL, oConn)
        ' Binds the province's display text from ComboBox2, not its cprov code, so
        ' mst_kabupaten.propinsi is matched against the name text.
        Adapter.SelectCommand.Parameters.AddWithValue("@propinsi", ComboBox2.Text)
        Adapter.Fill(ds2)
        ComboBox3.DataSource = ds2
        ComboBox3.DisplayMember = "kabupaten"
        ComboBox3.ValueMember = "cdist"
        ComboBox3.Text = ""
        ds2 = Nothing
        Adapter = Nothing
    End Sub
    'Untuk combobox Kecamatan berdasarkan propinsi dan kabupaten
    Sub FillKecamatan(ByVal strProv As String, ByVal strKab As String)
        Dim oConn As New System.Data.OleDb.OleDbConnection(MyconnStr)
        Dim strSQL As String = ""
        Dim Adapter As System.Data.OleDb.OleDbDataAdapter
        Dim ds2 As System.Data.DataTable
        ' The two ? marks take the province text first, then the regency text. The parameters
        ' below are added in that order.
        MySQL = "Select ckec, kecamatan from mst_kecamatan where propinsi=? and  kabupaten=? order by cdist"

        ds2 = New System.Data.DataTable
        Adapter = New System.Data.OleDb.OleDbDataAdapter(MySQL, oConn)
        Adapter.SelectCommand.Parameters.AddWithValue("@propinsi", ComboBox2.Text)
        ' Uses ComboBox3's display text rather than its cdist value, in step with how the regency
        ' list was loaded.
        Adapter.SelectCommand.Parameters.AddWithValue("@kabupaten", ComboBox3.Text)
        Adapter.Fill(ds2)
        ComboBox4.DataSource = ds2
        ComboBox4.DisplayMember = "kecamatan"
        ComboBox4.ValueMember = "ckec"
        ComboBox4.Text = ""
        ds2 = Nothing
        Adapter = Nothing
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Each province change rebinds ComboBox3, which raises its own SelectedIndexChanged and so
        ' reloads the district list too.
        FillKabupaten(ComboBox2.Text)
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Both arguments come from the displayed combo texts, the same values FillKecamatan binds.
        FillKecamatan(ComboBox2.Text, ComboBox3.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' A freshly created connection is closed, so the check below always takes the Else
            ' branch and opens it.
            myConn = New System.Data.OleDb.OleDbConnection(MyconnStr)
            If myConn.State = ConnectionState.Open Then
                myConn.Close()
            Else
                myConn.Open()
            End If
            ' TextBox1 accepts only digits and Backspace, so this passes only for exactly 12
            ' digits. Exit Sub still runs the Finally block, which closes the connection opened
            ' above.
            If TextBox1.TextLength <> 12 Then
                MsgBox("Salah memasukkan nomor MSM", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' Cmd is a shared command object, so its connection and parameters are reset on every
            ' save.
            Cmd.Connection = myConn
            ' Only the row whose recid equals MyRecId (set by FrmDataPTK's double-click) is updated.
            Cmd.CommandText = "update rekap_guru_ma set nss=?" & _
            ", lembaga_nama=?" & _
            "  ,lembaga_status  =  ?" & _
            "   ,lembaga_alamat   =  ?" & _
            "   ,lembaga_prov   =  ?" & _
            "   ,lembaga_kab   =  ?" & _
            "   ,lembaga_kec   =  ?" & _
            "   ,nip   =  ?" & _
            "   ,nuptk   =  ?" & _
            "   ,nmpeg   =  ?" & _
            "   ,noktp   =  ?" & _
            "   ,lolhr   =  ?" & _
            "   ,tglhr   =  ?" & _
            "   ,kdseks   =  ?" & _
            "   ,ibu_kandung   =  ?" & _
            "   ,pendidikan   =  ?" & _
            "   ,pendidikan_jur   =  ?" & _
            "   ,statusguru   =  ?" & _
            "   ,inpassing_status   =  ?" & _
            "   ,inspassing_tmt   =  ?" & _
            "   ,statusgolongan   =  ?" & _
            "   ,tgupd   =  ?" & _
            "   ,statustmt   =  ?" & _
            "   ,statusinstansi   =  ?" & _
            "   ,gaji_pokok   =  ?" & _
            "   ,statustugaspersonal   =  ?" & _
            "   ,tugasutama   =  ?" & _
            "   ,pendidikmapelutama   =  ?" & _
            "   ,pendidikjammapelutama   =  ?" & _
            "   ,tugaskependidikan   =  ?" & _
            "   ,satminkal_jenis   =  ?" & _
            "   ,satminkal_jam   =  ?" & _
            "   ,satminkal_lain_jenis   =  ?" & _
            "   ,satminkal_lain_nsm   =  ?" & _
            "   ,satminkal_lain_mapel   =  ?" & _
            "   ,satminkal_lain_jam   =  ?" & _
            "   ,sertifikasipeserta   =  ?" & _
            "   ,sertifikasistatus   =  ?" & _
            "   ,sertifikasilulustahun   =  ?" & _
            "   ,sertifikasimapel   =  ?" & _
            "   ,sertifikasinrg   =  ?" & _
            "   ,sertifikasinrg_tahun   =  ?" & _
            "   ,tpg_status   =  ?" & _
            "   ,tpg_mulai   =  ?" & _
            "   ,tpg_nilai   =  ?" & _
            "   ,tfg_status   =  ?" & _
            "   ,tfg_mulai   =  ?" & _
            "   ,tfg_nilai   =  ?" & _
            "   where (recid = " & MyRecId & ")"

            ' Same 48 controls in the same order as kotak in Isi and as the ? marks in the UPDATE.
            ' OleDb binds parameters by position, so reordering any one of the three lists shifts
            ' values into the wrong columns.
            Dim nilai() As String = {TextBox1.Text, TextBox2.Text, ComboBox1.Text, TextBox3.Text, _
                ComboBox2.Text, ComboBox3.Text, ComboBox4.Text, TextBox4.Text, TextBox5.Text, _
                TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox9.Text, ComboBox5.Text, _
                TextBox10.Text, PendidikanTextBox.Text, Pendidikan_jurTextBox.Text, _
                StatusguruTextBox.Text, Inpassing_statusTextBox.Text, Inspassing_tmtTextBox.Text, _
                StatusgolonganTextBox.Text, TgupdTextBox.Text, StatustmtTextBox.Text, _
                StatusinstansiTextBox.Text, Gaji_pokokTextBox.Text, StatustugaspersonalTextBox.Text, _
                TugasutamaTextBox.Text, PendidikmapelutamaTextBox.Text, PendidikjammapelutamaTextBox.Text, _
                TugaskependidikanTextBox.Text, Satminkal_jenisTextBox.Text, Satminkal_jamTextBox.Text, _
                Satminkal_lain_jenisTextBox.Text, Satminkal_lain_nsmTextBox.Text, _
                Satminkal_lain_mapelTextBox.Text, Satminkal_lain_jamTextBox.Text, _
                SertifikasipesertaTextBox.Text, SertifikasistatusTextBox.Text, _
                SertifikasilulustahunTextBox.Text, SertifikasimapelTextBox.Text, _
                SertifikasinrgTextBox.Text, Sertifikasinrg_tahunTextBox.Text, _
                Tpg_statusTextBox.Text, Tpg_mulaiTextBox.Text, Tpg_nilaiTextBox.Text, _
                Tfg_statusTextBox.Text, Tfg_mulaiTextBox.Text, Tfg_nilaiTextBox.Text}
            ' Clears parameters left from any earlier use of the shared Cmd; without this the new
            ' values would be appended after the old ones.
            Cmd.Parameters.Clear()
            For i As Integer = 0 To nilai.Length - 1
                ' Names @p0 to @p47 are labels only; position decides which ? each value fills.
                ' Every value goes in as a string.
                Cmd.Parameters.AddWithValue("@p" & i, nilai(i))
            Next

            ' The row count is not checked, so "Update Sukses" is shown even when no row matches
            ' MyRecId.
            Cmd.ExecuteNonQuery()
            Cmd.Parameters.Clear()

            myConn.Close()
            MsgBox("Update Sukses")
        Catch ex As Exception
            ' Any failure, whether in opening, parameters or the UPDATE, is shown as a message box
            ' and the method ends without rethrowing.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Runs on success, on error and after the length check's Exit Sub, so the connection
            ' is closed on every path.
            myConn.Close()
        End Try


    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()


    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' And binds tighter than Or, so this reads as (0..9) Or Backspace. Any other key, such as
        ' "a", is marked handled and never reaches the box.
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub PendidikanTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PendidikanTextBox.KeyPress
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.Handled = True
        End If
    End Sub
    Private Sub PendidikanTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendidikanTextBox.TextChanged

    End Sub
    Private Sub Pendidikan_jurTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Pendidikan_jurTextBox.KeyPress
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.Handled = True
        End If
    End Sub
    Private Sub Pendidikan_jurTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pendidikan_jurTextBox.TextChanged

    End Sub
    '1,2
    Private Sub StatusguruTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StatusguruTextBox.KeyPress
        ' Accepts only the digits 1 and 2 plus Backspace. Typing "3" is swallowed.
        If Not (e.KeyChar >= "1" And e.KeyChar <= "2" Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.Handled = True
        End If
    End Sub
    Private Sub StatusguruTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusguruTextBox.TextChanged

    End Sub
    '0,1
    Private Sub Inpassing_statusTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Inpassing_statusTextBox.KeyPress
        ' Accepts only 0 and 1 plus Backspace, limiting the box to those two digits per keystroke.
        If Not (e.KeyChar >= "0" And e.KeyChar <= "1" Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.Handled = True
        End If
    End Sub
    Private Sub Inpassing_statusTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Inpassing_statusTextBox.TextChanged

    End Sub

    Private Sub StatusgolonganTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StatusgolonganTextBox.KeyPress
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.Handled = True
        End If
    End Sub
    Private Sub StatusgolonganTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusgolonganTextBox.TextChanged

    End Sub

    Private Sub StatusinstansiTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StatusinstansiTextBox.KeyPress
        ' Accepts digits 1 through 6 plus Backspace. Zero, 7, 8 and 9 are rejected as the user
        ' types.
        If Not (e.KeyChar >= "1" And e.KeyChar <= "6" Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.Handled = True
        End If
    End Sub
    Private Sub StatusinstansiTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusinstansiTextBox.TextChanged

    End Sub
End Class
