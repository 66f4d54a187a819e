' Shows a yearly student recap and an editable grid of classroom records, both for the school in
' myID and the year and semester in myPendataanTahun and myPendataanSemester. On load, FillData
' fills the recap and LoadRuangKelas fills DataGridView1. Button1 checks the TextBox155–159
' inputs, then calls InsertDetail, writes the grid back with SimpanRuangKelas and refreshes only
' the recap through FillData. The methods share the class-level MySQL, Cmd, Dr and MyconnStr, so
' each query rebuilds MySQL before use.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Excel = Microsoft.Office.Interop.Excel


Partial Public Class FrmRekapSiswa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox155 to TextBox159 are the five inputs Button1_Click checks before anything is saved.
    ''' </summary>
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each grid row is one ma_ruang_kelas record, with its columns in the order of the array built
    ''' in LoadRuangKelas; column 0 holds the record id.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub FrmRekapSiswa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The recap query is filtered by school id, year and semester, so the recap shown belongs
        ' to the current period only.
        MySQL = "Select * from rekap_siswa_ma_tahunan where rekap_nss= '" & myID & "' and rekap_tahun='" & myPendataanTahun & "' and rekap_semester ='" & myPendataanSemester & "'"
        ' TextBox6-11 and 14-19 (12 IPS/Bahasa/Agama) sit on no page: the form's binding context
        ' lets them hold the stored values that Simpan writes back.
        For Each t As TextBox In New TextBox() {TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19}
            t.BindingContext = BindingContext
        Next
        ' The binding contexts are set before FillData so the off-page text boxes already accept
        ' values when the recap is filled.
        FillData(MySQL)

        LoadRuangKelas()

    End Sub
    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only this field rejects "0"; the other four fail only when empty, so "0" passes them
        ' here.
        If (TextBox157.Text = "" Or TextBox157.Text = "0") Then
            MessageBox.Show("Daya Tampung Siswa belum diisi", "Informasi Daya Tampung", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox157.Focus()
        ElseIf (TextBox158.Text = "") Then
            MessageBox.Show("Jumlah Pendaftar belum diisi", "Informasi Pendaftar", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox158.Focus()
        ElseIf (TextBox156.Text = "") Then
            MessageBox.Show("Jumlah Siswa diterima belum diisi", "Informasi Siswa diterima", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox156.Focus()

        ElseIf (TextBox155.Text = "") Then
            MessageBox.Show("Nilai UN Tertinggi belum diisi", "Informasi Nilai UN tertinggi", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox155.Focus()
        ElseIf (TextBox159.Text = "") Then
            MessageBox.Show("Nilai UN Terendah belum diisi", "Informasi Nilai UN terendah", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox159.Focus()


        ElseIf ((TextBox156.Text <> "" And TextBox156.Text <> "0") And (TextBox155.Text = "" Or TextBox155.Text = "0")) Then
            MessageBox.Show("Nilai UN Tertinggi belum diisi", "Informasi Nilai UN tertinggi", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox155.Focus()
        ElseIf ((TextBox156.Text <> "" And TextBox156.Text <> "0") And (TextBox159.Text = "" Or TextBox159.Text = "0")) Then
            MessageBox.Show("Nilai UN Terendah belum diisi", "Informasi Nilai UN terendah", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox159.Focus()
        Else
            ' The recap detail is written first, then the grid rows; afterwards only the recap is
            ' reloaded, so the grid keeps the edited values rather than re-reading the database.
            InsertDetail()
            SimpanRuangKelas()
            MySQL = "Select * from rekap_siswa_ma_tahunan where rekap_nss= '" & myID & "' and rekap_tahun='" & myPendataanTahun & "' and rekap_semester ='" & myPendataanSemester & "'"
            FillData(MySQL)

        End If

    End Sub
    ''' <summary>
    ''' Writes each grid row back to ma_ruang_kelas by id, using the column order set by
    ''' LoadRuangKelas. It only updates rows that already exist and never inserts. A failure on any
    ''' row shows a message and skips the remaining rows.
    ''' </summary>
    Public Sub SimpanRuangKelas()
        Dim i As Integer
        Dim j As Integer
        Dim str As String
     
        Dim kode As String
        Dim nama As String
        Dim tingkat As String
        Dim kurikulum As String
        Dim namaruang As String
        Dim laki As String
        Dim perempuan As String
        Dim wali As String
        Dim CN As OleDbConnection = Nothing
  
        Try
            If DataGridView1.Rows.Count > 0 Then

                str = ""
                kode = ""
                nama = ""


                'simpan
                CN = New OleDbConnection(MyconnStr)
                Dim SqlCmd As New OleDbCommand

                For i = 0 To DataGridView1.Rows.Count - 1

                    ' Empty cells become "" for the text columns and "0" for the two count columns
                    ' (5 and 6), so no parameter below is bound to Nothing.
                    If DataGridView1.Item(2, i).Value Is Nothing Then

                        tingkat = ""
                    Else
                        tingkat = DataGridView1.Item(2, i).Value

                    End If

                    If DataGridView1.Item(3, i).Value Is Nothing Then

                        kurikulum = ""
                    Else
                        kurikulum = DataGridView1.Item(3, i).Value

                    End If

                    If DataGridView1.Item(4, i).Value Is Nothing Then

                        namaruang = ""
                    Else
                        namaruang = DataGridView1.Item(4, i).Value

                    End If

                    If DataGridView1.Item(5, i).Value Is Nothing Then

                        laki = "0"
                    Else
                        laki = DataGridView1.Item(5, i).Value

                    End If

                    If DataGridView1.Item(6, i).Value Is Nothing Then

                        perempuan = "0"
                    Else
                        perempuan = DataGridView1.Item(6, i).Value

                    End If
                    If DataGridView1.Item(7, i).Value Is Nothing Then

                        wali = ""
                    Else
                        wali = DataGridView1.Item(7, i).Value

                    End If
                    str = ""
                    ' OleDb matches "?" placeholders by position, not by name, so the AddWithValue
                    ' calls below must keep this exact order, with the id last.
                    MySQL = " update ma_ruang_kelas set  " & " kelas_tingkat=?, kelas_kurikulum=?, " & " kelas_nama_ruang=?, kelas_laki=?, " & " kelas_perempuan=?, kelas_wali=? " & " where id=?"
                    str = MySQL & str

                    ' Rows are updated only when this test on the id cell passes; a row that fails
                    ' it is left unchanged in the database.
                    If DataGridView1.Item(0, i).Value <> 0 Or DataGridView1.Item(0, i).Value <> Nothing Then
                        'data lama

                        CN = New OleDbConnection(MyconnStr)
                        If (CN.State = ConnectionState.Closed) Then
                            CN.Open()
                        End If
                        Cmd = New OleDbCommand(str, CN)
                        Cmd.Parameters.AddWithValue("@tingkat", tingkat)
                        Cmd.Parameters.AddWithValue("@kurikulum", kurikulum)
                        Cmd.Parameters.AddWithValue("@namaruang", namaruang)
                        Cmd.Parameters.AddWithValue("@laki", laki)
                        Cmd.Parameters.AddWithValue("@perempuan", perempuan)
                        Cmd.Parameters.AddWithValue("@wali", wali)
                        ' The id comes back from the grid as text and is converted to Long to
                        ' match the key column.
                        Cmd.Parameters.AddWithValue("@id", CLng(DataGridView1.Item(0, i).Value))
                        Cmd.ExecuteNonQuery()
                        CN.Close()


                    End If

                Next


            End If


        Catch ex As Exception
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan menyimpan data ruang kelas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If CN IsNot Nothing Then CN.Close()

        End Try
    End Sub
    ''' <summary>
    ''' Reloads the grid from ma_ruang_kelas for the current school, NPSN, year and semester. It
    ''' clears the existing rows first, so calling it again does not duplicate them.
    ''' </summary>
    Public Sub LoadRuangKelas()
        Try
            Dim CN As OleDbConnection
            Dim grid As String

            CN = New OleDbConnection(MyconnStr)
            grid = "0"

            DataGridView1.Rows.Clear()
            DataGridView1.Refresh()

            MySQL = "select * from ma_ruang_kelas where nsm =? and npsn= ?  AND statusdatatahun=? and statusdatasemester=? "

            Cmd = New OleDbCommand(MySQL, CN)
            ' If(x, "") binds an empty string when a global is Nothing, so the query runs and
            ' simply matches no rows instead of binding a null.
            Cmd.Parameters.AddWithValue("@nsm", If(myID, ""))
            Cmd.Parameters.AddWithValue("@npsn", If(myNPSN, ""))
            Cmd.Parameters.AddWithValue("@tahun", If(myPendataanTahun, ""))
            Cmd.Parameters.AddWithValue("@semester", If(myPendataanSemester, ""))
            CN.Open()
            Dr = Cmd.ExecuteReader
            Dim rows As String()

            Do While Dr.Read

                ' ToString turns DBNull columns into empty strings. kelas_nama fills column 1,
                ' which SimpanRuangKelas reads but never writes back.
                rows = New String() {Dr.Item("id").ToString, Dr.Item("kelas_nama").ToString, Dr.Item("kelas_tingkat").ToString, _
                                     Dr.Item("kelas_kurikulum").ToString, Dr.Item("kelas_nama_ruang").ToString, Dr.Item("kelas_laki").ToString, _
                                     Dr.Item("kelas_perempuan").ToString, Dr.Item("kelas_wali").ToString}
                DataGridView1.Rows.Add(rows)

            Loop

            CN.Close()

        Catch ex As Exception
            ' Any failure to open or read shows this message and leaves the grid with whatever
            ' rows were added before the error.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan menampilkan data ruang kelas", MessageBoxButtons.OK, MessageBoxIcon.Error)


        Finally

        End Try

    End Sub

End Class
