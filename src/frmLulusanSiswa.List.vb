' Lists, counts, deletes and inserts the madrasah graduate records in rekap_siswa_ma_lulus for one
' institution (myID) and one data-collection period (myPendataanTahun, myPendataanSemester). Every
' query filters or stamps rows with those three values, so the grid and the count always show the
' same slice of the table. DataGridView1 holds one record per row, and its column order must
' follow the 38 fields the SELECT and INSERT statements list. The shared fields Cmd, Dr and MySQL
' are reused across methods. Each handler that changes or refreshes data reloads the grid first
' and then the count.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class frmLulusanSiswa
    Inherits System.Windows.Forms.Form

#Region "Deklarasi"
    
#End Region


#Region "Custom"
    'Menampilkan jumlah lulusan madrasah pada periode pendataan
    Sub SiswareFresh()
        ' On any failure, such as a missing table or an unreachable database, the label shows 0
        ' instead of an error, so a zero count does not prove there are no rows.
        Try
            Using conn As New OleDbConnection(MyconnStr)
                ' OleDb binds ? placeholders by position, not by name, so the three AddWithValue
                ' calls must stay in the order nsm, year, semester; the @ names are only labels.
                Using command As New OleDbCommand("select count(*) from rekap_siswa_ma_lulus WHERE nsm =? AND statusdata_tahun =? AND statusdata_semester=?", conn)
                    command.Parameters.AddWithValue("@nsm", myID)
                    command.Parameters.AddWithValue("@tahun", myPendataanTahun)
                    command.Parameters.AddWithValue("@semester", myPendataanSemester)
                    conn.Open()
                    Label7.Text = command.ExecuteScalar().ToString
                End Using
            End Using
        Catch ex As Exception
            Label7.Text = "0"
        End Try
    End Sub

    'Menampilkan daftar lulusan madrasah pada periode pendataan
    Sub SiswaLoad()
        Try
            ' The grid is cleared first, so a failed query leaves it empty rather than showing
            ' rows from another period.
            DataGridView1.Rows.Clear()
            Dim tconn As New OleDbConnection(MyconnStr)
            Cmd = New OleDbCommand("select nsm, npsn, lembaga_nama, lembaga_status, lembaga_alamat, lembaga_prov, lembaga_kab, lembaga_kec, lembaga_kel, lembaga_kdpos, nis_lokal, nis_nasional, nama_lengkap, lahir_tempat, lahir_tanggal, jenis_kelamin, jurusan, un_nilai, un_ratarata, pendidikan_lama, pendidikan_lanjut, pt_kode, pt_nama, pt_nama_lain, nik, agama, tgl_masuk, un_nomor, un_kategori, un_blanko, un_noseri, un_lulus, nilai_quran, nilai_akidah, nilai_fiqih, nilai_ski, nilai_bhs, nilai_kalam from rekap_siswa_ma_lulus where nsm=? and statusdata_tahun=? and statusdata_semester=?", tconn)
            Cmd.Parameters.AddWithValue("@nsm", myID)
            Cmd.Parameters.AddWithValue("@tahun", myPendataanTahun)
            Cmd.Parameters.AddWithValue("@semester", myPendataanSemester)
            tconn.Open()
            Dr = Cmd.ExecuteReader
            Do While Dr.Read()
                ' The array is sized by the grid, not by the query, so the grid must have no more
                ' columns than the 38 selected fields. Grid column k receives the k-th selected
                ' field, so the grid's column order has to follow the SELECT list.
                Dim row(DataGridView1.ColumnCount - 1) As Object
                For k As Integer = 0 To row.Length - 1 : row(k) = Dr(k) : Next
                DataGridView1.Rows.Add(row)
            Loop
            tconn.Close()
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan dalam menampilkan data lulusan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Menghapus seluruh lulusan madrasah pada periode pendataan setelah ditanyakan
    Sub SiswaHapus()
        ' Only an OK answer continues; Cancel or closing the box returns before any connection is
        ' opened.
        If MsgBox("Anda yakin akan hapus data lulusan Tahun Pelajaran " & myPendataanTahun & " semester " & myPendataanSemester, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Hapus Data lulusan") <> MsgBoxResult.Ok Then Exit Sub
        Try
            Using conn As New OleDbConnection(MyconnStr)
                ' This removes every graduate row for the current institution and period, not a
                ' single selected record.
                Cmd = New OleDbCommand("delete from rekap_siswa_ma_lulus where nsm=? and statusdata_tahun=? and statusdata_semester=?", conn)
                Cmd.Parameters.AddWithValue("@nsm", myID)
                Cmd.Parameters.AddWithValue("@tahun", myPendataanTahun)
                Cmd.Parameters.AddWithValue("@semester", myPendataanSemester)
                conn.Open()
                Cmd.ExecuteNonQuery()
            End Using
            ' The success message appears whenever the statement ran, even if it matched zero
            ' rows.
            MessageBox.Show("Berhasil menghapus data lulusan", "Informasi penghapusan data", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Informasi penghapusan data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes each grid row as a new record for the current period, with one statement and one
    ''' connection per row and no transaction. Rows inserted before an error stay in the table, and
    ''' the remaining rows are skipped.
    ''' </summary>
    Public Sub InsertDetail()
        Dim dbConn As OleDbConnection = Nothing
        Try
            dbConn = New OleDbConnection(MyconnStr)
            Dim insertSql As String = ""
            Dim Value As String = ""
            Dim Isi As String = ""

            Dim cmdInsert As OleDbCommand = New OleDbCommand
            Dim rand As New Random
            '================================================================================================================
            'Corresponding to each row of data grid view datadt do ... end
            '================================================================================================================
            For dataGridViewRow = 0 To (DataGridView1.Rows.Count - 1)
                ' The column list names 38 grid columns followed by four period and audit columns,
                ' so the grid must have exactly 38 columns in this order for each value to land in
                ' the right field.
                MySQL = " insert into rekap_siswa_ma_lulus " _
                        & "(nsm, npsn, lembaga_nama, lembaga_status, lembaga_alamat, lembaga_prov,  lembaga_kab, lembaga_kec, lembaga_kel, lembaga_kdpos,  nis_lokal, nis_nasional, nama_lengkap, " _
                        & " lahir_tempat, lahir_tanggal, jenis_kelamin, jurusan, un_nilai, un_ratarata, " _
                        & " pendidikan_lama, pendidikan_lanjut, " _
                        & " pt_kode, pt_nama, pt_nama_lain, " _
                        & " nik, agama,tgl_masuk,	un_nomor,un_kategori, un_blanko,un_noseri,un_lulus, " _
                        & " nilai_quran,nilai_akidah,	nilai_fiqih,nilai_ski,nilai_bhs,nilai_kalam, " _
                        & " statusdata_tahun, statusdata_semester, createdate, createby) values "

                insertSql = "("
                Dim paramValues As New List(Of String)
                For dataGridViewColumn = 0 To (DataGridView1.ColumnCount - 1) Step 1
                    ' Empty cells are sent as empty strings rather than database nulls.
                    If DataGridView1(dataGridViewColumn, dataGridViewRow).Value Is Nothing Then
                        Value = ""
                    Else
                        Value = DataGridView1(dataGridViewColumn, dataGridViewRow).Value
                    End If
                    ' Each column adds a leading comma; with two columns the text becomes "(, ? ,
                    ' ? ", and the stray comma after the parenthesis is removed later.
                    insertSql = insertSql & ", ? "
                    paramValues.Add(Value)
                Next dataGridViewColumn
                ' The date comes from the database's date() function, so only three more
                ' parameters follow: year, semester and myID as the creator.
                insertSql = insertSql & ", ?, ?, date(), ?)"
                paramValues.Add(If(myPendataanTahun, ""))
                paramValues.Add(If(myPendataanSemester, ""))
                paramValues.Add(If(myID, ""))



                insertSql = MySQL & insertSql

                dbConn = New OleDbConnection(MyconnStr)
                dbConn.Open()
                ' Trace: "(, ? , ? , ?, ?, date(), ?)" becomes "( ? , ? , ?, ?, date(), ?)". The
                ' column list starts with "(nsm", so it is not affected.
                insertSql = insertSql.Replace("(,", "(")
                Cmd = New OleDbCommand(insertSql, dbConn)
                ' Parameters are added in the same order the placeholders were written, which is
                ' the only thing OleDb uses to match them.
                For Each paramValue As String In paramValues
                    Cmd.Parameters.AddWithValue("?", paramValue)
                Next
                Cmd.ExecuteNonQuery()
                dbConn.Close()
            Next dataGridViewRow
        Catch ex As Exception
            MessageBox.Show("Kesalahan : " + ex.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If dbConn IsNot Nothing Then dbConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Resets the shared Var fields to empty strings and the StatVar fields to "0".
    ''' </summary>
    Public Sub SetNilaiku()
        Var1 = "" : Var2 = "" : Var3 = "" : Var4 = "" : Var5 = "" : Var6 = "" : Var7 = "" : Var8 = "" : Var9 = "" : Var10 = "" : Var11 = "" : Var12 = "" : Var13 = "" : Var14 = "" : Var15 = "" : Var16 = "" : Var17 = "" : Var18 = "" : Var19 = "" : Var20 = ""
        Var21 = "" : Var22 = "" : Var23 = "" : Var24 = "" : Var25 = "" : Var26 = "" : Var27 = "" : Var28 = "" : Var29 = "" : Var20 = "" : Var21 = "" : Var22 = "" : Var23 = "" : Var24 = "" : Var25 = "" : Var26 = "" : Var27 = "" : Var28 = ""
        StatVar1 = "0" : StatVar2 = "0" : StatVar3 = "0" : StatVar4 = "0" : StatVar5 = "0" : StatVar6 = "0" : StatVar7 = "0" : StatVar8 = "0" : StatVar9 = "0" : StatVar10 = "0" : StatVar11 = "0" : StatVar12 = "0" : StatVar13 = "0" : StatVar14 = "0" : StatVar15 = "0" : StatVar16 = "0" : StatVar17 = "0" : StatVar18 = "0" : StatVar19 = "0" : StatVar20 = "0"
        StatVar21 = "0" : StatVar22 = "0" : StatVar23 = "0" : StatVar24 = "0" : StatVar25 = "0" : StatVar26 = "0" : StatVar27 = "0" : StatVar28 = "0" : StatVar29 = "0" : StatVar30 = "0" : StatVar31 = "0" : StatVar32 = "0"
    End Sub

#End Region

#Region "Fungsi2 Form"
    Private Sub frmLulusanSiswa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is loaded before the count; both use the same filter, so they agree unless the
        ' data changes between the two queries.
        SiswaLoad()
        SiswareFresh()
    End Sub

    'Refresh
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' DataGridView2 is cleared here but is not refilled by either call below.
        DataGridView2.Rows.Clear()
        SiswaLoad()
        SiswareFresh()
    End Sub

    'Memilih file Excel yang akan diupload
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The filter lists .xlsx first, so that option is selected when the dialog opens.
        OpenFileDialog1.Filter = "Excel > 2007 (*.xlsx)|*.xlsx| Excel < 2007 Files (*.xls)|*.xls"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = OpenFileDialog1.FileName
            ' Button4 becomes usable only once a file path has been chosen.
            Button4.Enabled = True
        End If
    End Sub

    'Hapus Seluruh Data
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The grid and count are reloaded even when the user cancels the deletion, which simply
        ' redraws the same data.
        SiswaHapus()
        SiswaLoad()
        SiswareFresh()
    End Sub

#End Region

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

    End Sub
End Class
