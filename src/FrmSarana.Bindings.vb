' Loads the rows returned by a SQL query into a DataTable, puts that table behind a BindingSource
' and its navigator, and binds 47 text boxes and one combo box to its columns so that the controls
' show whichever row is current. FillData clears old bindings and text before it fills and
' rebinds, so it can be called again with a new query. Adapt, Table, Cmd, BSource and BNav are not
' declared here, so they keep the latest result after the call ends. Load errors are caught and
' shown to the user instead of being passed to the caller.
Imports System.Data.OleDb

Partial Public Class FrmSarana
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sql text runs as given against MyconnStr. Each call replaces the adapter, table and
    ''' command, so every control ends up following the newest result.
    ''' </summary>
    Public Sub FillData(ByVal sql As String)
        Try
            Dim MConnect As New OleDbConnection(MyconnStr)
            Dim Drow As DataRowView
            Dim FindData As String = ""
            Dim MySQLemp As String = ""
            txtBox1.Focus()
            ' A control that already has a binding on Text throws if a second one is added, so the
            ' earlier bindings must be gone before the Add calls below run.
            ClearBinding()
            ' This blanks the controls so that values from the previous result do not linger if
            ' binding fails partway.
            ClearText()
            Adapt = New OleDbDataAdapter
            Table = New DataTable
            Cmd = New OleDbCommand(sql)
            Adapt.SelectCommand = Cmd
            Adapt.SelectCommand.Connection = MConnect
            ' Fill opens the closed connection and closes it again when done. A query with no
            ' matching rows still yields the columns, with zero rows.
            Adapt.Fill(Table)

            BSource.DataSource = Table
            ' The navigator moves BSource.Current, and every binding below follows that position.
            BNav.BindingSource = BSource

            ' When the table has zero rows, Current is Nothing and the bound controls stay empty.
            Drow = BSource.Current
            ' Each column name must appear in the query result, or Add throws and the catch takes
            ' over. For example, if the query lacks luas_bangunan, txtBox1 stays bound but txtBox2
            ' through ComboBox7 stay unbound and empty. Passing True enables formatting, so null
            ' values show as empty text.
            txtBox1.DataBindings.Add(New Binding("Text", BSource, "luas", True))
            txtBox2.DataBindings.Add(New Binding("Text", BSource, "luas_bangunan", True))
            txtBox3.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kelas_baik", True))
            txtBox4.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kelas_rusak", True))
            txtBox5.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kelas_rsk_berat", True))
            txtBox6.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kepala_baik", True))
            txtBox7.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kepala_rusak", True))
            txtBox8.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kepala_rusak_berat", True))
            txtBox9.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_guru_baik", True))
            txtBox10.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_guru_rusak", True))
            txtBox11.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_guru_rusak_berat", True))
            txtBox12.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_tu_baik", True))
            txtBox13.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_tu_rusak", True))
            txtBox14.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_tu_rusak_berat", True))
            txtBox15.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_fisika_baik", True))
            txtBox16.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_fisika_rusak", True))
            txtBox17.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_fisika_rusak_berat", True))
            txtBox18.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kimia_baik", True))
            txtBox19.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kimia_rusak", True))
            txtBox20.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kimia_rusak_berat", True))
            txtBox21.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_biologi_baik", True))
            txtBox22.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_biologi_rusak", True))
            txtBox23.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_biologi_rusak_berat", True))
            txtBox24.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_labkom_baik", True))
            txtBox25.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_labkom_rusak", True))
            txtBox26.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_labkom_rusak_berat", True))
            txtBox27.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_bahasa_baik", True))
            txtBox28.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_bahasa_rusak", True))
            txtBox29.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_bahasa_rusak_berat", True))
            txtBox30.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_perpus_baik", True))
            txtBox31.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_perpus_rusak", True))
            txtBox32.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_perpus_rusak_berat", True))
            txtBox33.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_uks_baik", True))
            txtBox34.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_uks_rusak", True))
            txtBox35.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_uks_rusak_berat", True))
            txtBox36.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kete_baik", True))
            txtBox37.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kete_rusak", True))
            txtBox38.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kete_rusak_berat", True))
            txtBox39.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kesenian_baik", True))
            txtBox40.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kesenian_rusak", True))
            txtBox41.DataBindings.Add(New Binding("Text", BSource, "kond_ruang_kesenian_rusak_berat", True))
            txtBox42.DataBindings.Add(New Binding("Text", BSource, "kond_wc_guru_baik", True))
            txtBox43.DataBindings.Add(New Binding("Text", BSource, "kond_wc_guru_rusak", True))
            txtBox44.DataBindings.Add(New Binding("Text", BSource, "kond_wc_guru_rusak_berat", True))
            txtBox45.DataBindings.Add(New Binding("Text", BSource, "kond_wc_siswa_baik", True))
            txtBox46.DataBindings.Add(New Binding("Text", BSource, "kond_wc_siswa_rusak", True))
            txtBox47.DataBindings.Add(New Binding("Text", BSource, "kond_wc_siswa_rusak_berat", True))
            ' The combo box is bound on Text, not on SelectedValue, so it shows the stored value
            ' even when that value is not one of its list items.
            ComboBox7.DataBindings.Add(New Binding("Text", BSource, "penerangan_pln_baik", True))
            ' This is reached only when every binding succeeded.
            MConnect.Close()
            MConnect.Dispose()
        Catch ex As Exception
            ' The sub still returns normally after showing the message, so a caller cannot tell
            ' that loading failed.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan saat menampilkan data Sarana dan Prasarana", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' This blanks the same 48 controls that FillData binds. Any control added to FillData's
    ''' bindings must also be added here, or it keeps stale text between loads.
    ''' </summary>
    Public Sub ClearText()
        txtBox1.Text = ""
        txtBox2.Text = ""
        txtBox3.Text = ""
        txtBox4.Text = ""
        txtBox5.Text = ""
        txtBox6.Text = ""
        txtBox7.Text = ""
        txtBox8.Text = ""
        txtBox9.Text = ""
        txtBox10.Text = ""
        txtBox11.Text = ""
        txtBox12.Text = ""
        txtBox13.Text = ""
        txtBox14.Text = ""
        txtBox15.Text = ""
        txtBox16.Text = ""
        txtBox17.Text = ""
        txtBox18.Text = ""
        txtBox19.Text = ""
        txtBox20.Text = ""
        txtBox21.Text = ""
        txtBox22.Text = ""
        txtBox23.Text = ""
        txtBox24.Text = ""
        txtBox25.Text = ""
        txtBox26.Text = ""
        txtBox27.Text = ""
        txtBox28.Text = ""
        txtBox29.Text = ""
        txtBox30.Text = ""
        txtBox31.Text = ""
        txtBox32.Text = ""
        txtBox33.Text = ""
        txtBox34.Text = ""
        txtBox35.Text = ""
        txtBox36.Text = ""
        txtBox37.Text = ""
        txtBox38.Text = ""
        txtBox39.Text = ""
        txtBox40.Text = ""
        txtBox41.Text = ""
        txtBox42.Text = ""
        txtBox43.Text = ""
        txtBox44.Text = ""
        txtBox45.Text = ""
        txtBox46.Text = ""
        txtBox47.Text = ""
        ComboBox7.Text = ""
    End Sub

    ''' <summary>
    ''' The button only hands off to InsertDetail and does not reload the data itself.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        InsertDetail()

    End Sub

End Class
