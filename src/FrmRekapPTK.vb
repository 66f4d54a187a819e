' Shows and saves a per-semester staff tally, four counts in rekap_personel_ma_tahunan, for the
' row keyed by myID, myPendataanTahun and myPendataanSemester. On load, FillData queries the
' matching row and binds its four count columns to TextBox1 through TextBox4 via BSource. Button1
' runs InsertDetail, which reads the boxes, checks whether a row for the key exists, then inserts
' or updates it, and finally reloads through FillData. Each step passes its SQL through the shared
' MySQL variable, and the key values always go in the order NSS, year, semester.
Imports System.Data.OleDb


Public Class FrmRekapPTK
    Private myStr As String

   
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MySQL = "Select * from rekap_personel_ma_tahunan where rekaptptk_nss= ? and rekaptptk_tahun=? and rekaptptk_semester =?"
        FillData(MySQL)
    End Sub

    ''' <summary>
    ''' Runs the given query with the three key values and rebinds the four text boxes to the
    ''' result; when no row matches, the table is empty and the boxes stay blank because ClearText
    ''' emptied them first.
    ''' </summary>
    Sub FillData(ByVal sql As String)

        Try
            Dim MyConn As New OleDbConnection(MyconnStr)
            Dim vrowTenaga As DataRowView
            Dim strNomor, strSelect As String
            strNomor = ""
            strSelect = ""

            ' Old bindings are removed first, since adding a second Text binding to the same box
            ' raises an error and would land in the Catch below.
            ClearBinding()
            ClearText()
            Adapt = New OleDbDataAdapter
            Table = New DataTable
            ' The command is built from the sql argument. Its three ?
            ' placeholders are filled by position in the order NSS, year, semester.
            Cmd = New OleDbCommand(sql)
            Cmd.Parameters.AddWithValue("?", myID)
            Cmd.Parameters.AddWithValue("?", myPendataanTahun)
            Cmd.Parameters.AddWithValue("?", myPendataanSemester)
            Adapt.SelectCommand = Cmd
            Adapt.SelectCommand.Connection = MyConn
            ' Fill opens the closed connection itself and returns it to the closed state when
            ' done.
            Adapt.Fill(Table)

            BSource.DataSource = Table
            BNav.BindingSource = BSource
            vrowTenaga = BSource.Current

            ' The column names here must match the table's columns; a wrong name throws and is
            ' reported by the Catch below.
            TextBox1.DataBindings.Add(New Binding("Text", BSource, "rekaptp_lk", True))
            TextBox2.DataBindings.Add(New Binding("Text", BSource, "rekaptp_pr", True))
            TextBox3.DataBindings.Add(New Binding("Text", BSource, "rekaptk_lk", True))
            TextBox4.DataBindings.Add(New Binding("Text", BSource, "rekaptk_pr", True))
            MyConn.Close()
            MyConn.Dispose()
        Catch ex As Exception
            Dim pesan As String
            pesan = ex.Message
            ' Any failure in loading or binding only shows this message; the boxes are left blank.
            MessageBox.Show("Kesalahan : " & pesan, "Kesalahan saat menampilkan data rekap Personal ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Called by FillData before it adds fresh bindings.
    ''' </summary>
    Public Sub ClearBinding()
        TextBox1.DataBindings.Clear()
        TextBox3.DataBindings.Clear()
        TextBox2.DataBindings.Clear()
        TextBox4.DataBindings.Clear()
        
    End Sub

    Public Sub ClearText()
        TextBox1.Text = ""
        TextBox3.Text = ""
        TextBox2.Text = ""
        TextBox4.Text = ""

    End Sub

    ''' <summary>
    ''' Saves first, then reloads so the boxes show what the table now holds; the reload also runs
    ''' after a failed save.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        InsertDetail()
        MySQL = "Select * from rekap_personel_ma_tahunan where rekaptptk_nss= ? and rekaptptk_tahun=? and rekaptptk_semester =?"
        FillData(MySQL)
    End Sub

    Sub InsertDetail()
        Try
            Dim MyConn As OleDbConnection
            Dim MyCommand As OleDbCommand
            Dim strStatus As String
            Dim nilai1, nilai2, nilai3, nilai4 As Integer
            Dim isInsert As Boolean

            MyConn = New OleDbConnection(MyconnStr)
            MyCommand = New OleDbCommand
            strStatus = ""

            ' An empty box counts as 0, and any other text is converted implicitly to Integer, so
            ' "12" becomes 12 while "abc" throws, skipping the save and showing the error message.
            If TextBox1.Text = vbNullString Then
                nilai1 = 0
            Else
                nilai1 = TextBox1.Text
            End If
            If TextBox2.Text = vbNullString Then
                nilai2 = 0
            Else
                nilai2 = TextBox2.Text
            End If
            If TextBox3.Text = vbNullString Then
                nilai3 = 0
            Else
                nilai3 = TextBox3.Text
            End If
            If TextBox4.Text = vbNullString Then
                nilai4 = 0
            Else
                nilai4 = TextBox4.Text
            End If

            ' ExecuteScalar returns the first column of the first row, or Nothing when no row
            ' matches, so the status becomes "1" only when a row for this key exists.
            MySQL = "Select rekaptptk_nss from rekap_personel_ma_tahunan where rekaptptk_nss= ? and rekaptptk_tahun=? and rekaptptk_semester =?"

            Using cekConn As New OleDbConnection(MyconnStr)
                Using cekCmd As New OleDbCommand(MySQL, cekConn)
                    cekCmd.Parameters.AddWithValue("?", myID)
                    cekCmd.Parameters.AddWithValue("?", myPendataanTahun)
                    cekCmd.Parameters.AddWithValue("?", myPendataanSemester)
                    cekConn.Open()
                    Dim found As Object = cekCmd.ExecuteScalar()
                    strStatus = If(found IsNot Nothing AndAlso Not IsDBNull(found), "1", "0")
                End Using
            End Using

            ' With no row found the counts are inserted together with the key; otherwise the
            ' existing row is updated.
            isInsert = (strStatus <> "1")
            If isInsert Then ' jika status = 0 (data tidak ditemukan) maka insert
                MySQL = " insert into rekap_personel_ma_tahunan (  rekaptptk_nss, rekaptptk_tahun, rekaptptk_semester,  rekaptp_lk, rekaptp_pr, rekaptk_lk, rekaptk_pr) " & _
                "values (?, ?, ?, ?, ?, ?, ? )"
            Else ' jika status = 1 (data ditemukan) maka update
                ' OleDb fills each ? by position, so the update's parameters list the four counts
                ' first and the key last, the reverse of the insert.
                MySQL = " update rekap_personel_ma_tahunan set  rekaptp_lk=?, rekaptp_pr=?, rekaptk_lk=?,   rekaptk_pr=?   where rekaptptk_nss= ? and rekaptptk_tahun=? and rekaptptk_semester =?"
            End If
            MyConn = New OleDbConnection(MyconnStr)
            MyConn.Open()
            Try
            'Buat Perintah SQL untuk menyimpan data
            Cmd = New OleDbCommand(MySQL, MyConn)
            If isInsert Then
                Cmd.Parameters.AddWithValue("?", myID)
                Cmd.Parameters.AddWithValue("?", myPendataanTahun)
                Cmd.Parameters.AddWithValue("?", myPendataanSemester)
                ' Counts are sent as strings, e.g. nilai1 of 0 goes as "0".
                Cmd.Parameters.AddWithValue("?", CStr(nilai1))
                Cmd.Parameters.AddWithValue("?", CStr(nilai2))
                Cmd.Parameters.AddWithValue("?", CStr(nilai3))
                Cmd.Parameters.AddWithValue("?", CStr(nilai4))
            Else
                Cmd.Parameters.AddWithValue("?", CStr(nilai1))
                Cmd.Parameters.AddWithValue("?", CStr(nilai2))
                Cmd.Parameters.AddWithValue("?", CStr(nilai3))
                Cmd.Parameters.AddWithValue("?", CStr(nilai4))
                Cmd.Parameters.AddWithValue("?", myID)
                Cmd.Parameters.AddWithValue("?", myPendataanTahun)
                Cmd.Parameters.AddWithValue("?", myPendataanSemester)
            End If
            ' The inner Finally closes the connection even when this throws; the exception then
            ' reaches the outer Catch, so the success message appears only after the statement
            ' completes.
            Cmd.ExecuteNonQuery()
            Finally
                MyConn.Close()
            End Try

            MessageBox.Show("Data berhasil disimpan.", "Informasi data rekap Personal ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            Dim pesan As String
            pesan = ex.Message
            MessageBox.Show("Kesalahan : " & pesan, "Kesalahan saat menyimpan data rekap Personal ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try
    End Sub

   
    ''' <summary>
    ''' Shows the tally for the current key as soon as the form opens.
    ''' </summary>
    Private Sub FrmRekapPTK_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MySQL = "Select * from rekap_personel_ma_tahunan where rekaptptk_nss= ? and rekaptptk_tahun=? and rekaptptk_semester =?"
        FillData(MySQL)

    End Sub

    
End Class
