Imports Microsoft.Office.Interop
Public Class FrmProfilLembaga_2
    ''' <summary>
    ''' Holds the UPDATE text that Simpan builds. Simpan reassigns it in full each time, so no text
    ''' carries over from an earlier save.
    ''' </summary>
    Dim sSql As String = ""
    ''' <summary>
    ''' Set by Simpan and read by Button2_Click right after it. Button2_Click uses it to decide
    ''' whether the form may close.
    ''' </summary>
    Private SimpanBerhasil As Boolean = False
    Private Sub FrmProfilLembaga_2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearField runs first so every control starts blank. If FillData then fails, the form
        ' shows empty fields rather than designer defaults.
        ClearField()
        FillData()
    End Sub

    ''' <summary>
    ''' Blanks every profile control. It also locks the password box, which stays locked until
    ''' CheckBox1 is ticked (see CheckBox1_CheckedChanged).
    ''' </summary>
    Sub ClearField()
        Kepala_namaTextBox.Text = ""
        Kepala_jnskelaminComboBox.Text = ""
        Kepala_statusComboBox.Text = ""
        Kepala_nipTextBox.Text = ""
        Kepala_pendidikanComboBox.Text = ""
        Kepala_setifikasiComboBox.Text = ""
        Kepala_telpTextBox.Text = ""
        Bos_bendaharaTextBox.Text = ""
        Bos_rekeningTextBox.Text = ""
        Bos_rekening_milikTextBox.Text = ""
        Bos_bankTextBox.Text = ""
        Bos_infoTextBox.Text = ""
        Lok_jarak_propComboBox.Text = ""
        Lok_jarak_kabComboBox.Text = ""
        Lok_jarak_mtsComboBox.Text = ""
        Lok_jarak_smpComboBox.Text = ""
        Lok_jarak_maComboBox.Text = ""
        Lok_jarak_smaComboBox.Text = ""
        Lok_jarak_ptaiComboBox.Text = ""
        Lok_jarak_ptuComboBox.Text = ""

        Field1TextBox.Text = ""
        Field1TextBox.Enabled = False
    End Sub

    ''' <summary>
    ''' Loads the single ma_umum row whose nss_baru equals myID and copies each column into the
    ''' control with the matching name.
    ''' </summary>
    Sub FillData()
        Dim MyConnection As OleDb.OleDbConnection
        Dim DtSet As DataTable
        Dim MyCommand As OleDb.OleDbDataAdapter

        MyConnection = New OleDb.OleDbConnection(MyconnStr)
        MyCommand = New OleDb.OleDbDataAdapter("SELECT * FROM ma_umum   where nss_baru=? ", MyConnection)
        ' OleDb binds parameters by position, not by name. The single ? is filled by this one
        ' value, and the "@nss_baru" label is only descriptive.
        MyCommand.SelectCommand.Parameters.AddWithValue("@nss_baru", myID)
        DtSet = New DataTable
        ' Fill opens and closes the connection by itself when it is closed, so no explicit Open is
        ' needed before it.
        MyCommand.Fill(DtSet)

        ' If no row matches myID, Rows(0) throws and the remaining assignments are skipped. Null
        ' columns come through as empty text because DBNull.ToString returns an empty string.
        Kepala_namaTextBox.Text = DtSet.Rows(0)("kepala_nama").ToString()
        Kepala_jnskelaminComboBox.Text = DtSet.Rows(0)("kepala_jnskelamin").ToString()
        Kepala_statusComboBox.Text = DtSet.Rows(0)("kepala_status").ToString()
        Kepala_nipTextBox.Text = DtSet.Rows(0)("kepala_nip").ToString()
        Kepala_pendidikanComboBox.Text = DtSet.Rows(0)("kepala_pendidikan").ToString()
        Kepala_setifikasiComboBox.Text = DtSet.Rows(0)("kepala_setifikasi").ToString()
        Kepala_telpTextBox.Text = DtSet.Rows(0)("kepala_telp").ToString()
        Bos_bendaharaTextBox.Text = DtSet.Rows(0)("bos_bendahara").ToString()
        Bos_rekeningTextBox.Text = DtSet.Rows(0)("bos_rekening").ToString()
        Bos_rekening_milikTextBox.Text = DtSet.Rows(0)("bos_rekening_milik").ToString()
        Bos_bankTextBox.Text = DtSet.Rows(0)("bos_bank").ToString()
        Bos_infoTextBox.Text = DtSet.Rows(0)("bos_info").ToString()
        Lok_jarak_propComboBox.Text = DtSet.Rows(0)("lok_jarak_prop").ToString()
        Lok_jarak_kabComboBox.Text = DtSet.Rows(0)("lok_jarak_kab").ToString()
        Lok_jarak_mtsComboBox.Text = DtSet.Rows(0)("lok_jarak_mts").ToString()
        Lok_jarak_smpComboBox.Text = DtSet.Rows(0)("lok_jarak_smp").ToString()
        Lok_jarak_maComboBox.Text = DtSet.Rows(0)("lok_jarak_ma").ToString()
        Lok_jarak_smaComboBox.Text = DtSet.Rows(0)("lok_jarak_sma").ToString()
        Lok_jarak_ptaiComboBox.Text = DtSet.Rows(0)("lok_jarak_ptai").ToString()
        Lok_jarak_ptuComboBox.Text = DtSet.Rows(0)("lok_jarak_ptu").ToString()

        MyConnection.Close()
        MyConnection.Dispose()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes all twenty profile controls back to the ma_umum row for myID. When CheckBox1 is
    ''' ticked, it also stores the hash of the new password in field1. It reports success or failure
    ''' through a message box and SimpanBerhasil.
    ''' </summary>
    Sub Simpan()
        Dim MyConnection As OleDb.OleDbConnection
        Dim MyCmd As New OleDb.OleDbCommand
        Dim Md5 As MD5Class 'ganti password
        Dim PassHash As String 'ganti Password
        MyConnection = New OleDb.OleDbConnection(MyconnStr)
        If MyConnection.State <> ConnectionState.Open Then MyConnection.Open()

        Md5 = New MD5Class() 'ganti password
        ' The hash is computed even when the password is not being changed. It is only added to
        ' the command when CheckBox1 is ticked.
        PassHash = Md5.GetMd5Hash(Field1TextBox.Text) 'ganti password

        MyCmd.Connection = MyConnection
        Try
            sSql = "UPDATE ma_umum set   kepala_nama = ? " & _
                " , kepala_jnskelamin = ? " & _
                " , kepala_status = ? " & _
                " , kepala_nip = ? " & _
                " , kepala_pendidikan = ? " & _
                " , kepala_setifikasi = ? " & _
                " , kepala_telp = ? " & _
                " , bos_bendahara = ? " & _
                " , bos_rekening = ? " & _
                " , bos_rekening_milik = ? " & _
                " , bos_bank = ? " & _
                " , bos_info = ? " & _
                " , lok_jarak_prop = ? " & _
                " , lok_jarak_kab = ? " & _
                " , lok_jarak_mts = ? " & _
                " , lok_jarak_smp = ? " & _
                " , lok_jarak_ma = ? " & _
                " , lok_jarak_sma = ? " & _
                " , lok_jarak_ptai = ? " & _
                " , lok_jarak_ptu = ? "
            ' The order of these AddWithValue calls must match the order of the ? marks in sSql,
            ' because OleDb ignores the names. Swapping two lines would store each value in the
            ' other column.
            MyCmd.Parameters.AddWithValue("@kepala_nama", Kepala_namaTextBox.Text)
            MyCmd.Parameters.AddWithValue("@kepala_jnskelamin", Kepala_jnskelaminComboBox.Text)
            MyCmd.Parameters.AddWithValue("@kepala_status", Kepala_statusComboBox.Text)
            MyCmd.Parameters.AddWithValue("@kepala_nip", Kepala_nipTextBox.Text)
            MyCmd.Parameters.AddWithValue("@kepala_pendidikan", Kepala_pendidikanComboBox.Text)
            MyCmd.Parameters.AddWithValue("@kepala_setifikasi", Kepala_setifikasiComboBox.Text)
            MyCmd.Parameters.AddWithValue("@kepala_telp", Kepala_telpTextBox.Text)
            MyCmd.Parameters.AddWithValue("@bos_bendahara", Bos_bendaharaTextBox.Text)
            MyCmd.Parameters.AddWithValue("@bos_rekening", Bos_rekeningTextBox.Text)
            MyCmd.Parameters.AddWithValue("@bos_rekening_milik", Bos_rekening_milikTextBox.Text)
            MyCmd.Parameters.AddWithValue("@bos_bank", Bos_bankTextBox.Text)
            MyCmd.Parameters.AddWithValue("@bos_info", Bos_infoTextBox.Text)
            MyCmd.Parameters.AddWithValue("@lok_jarak_prop", Lok_jarak_propComboBox.Text)
            MyCmd.Parameters.AddWithValue("@lok_jarak_kab", Lok_jarak_kabComboBox.Text)
            MyCmd.Parameters.AddWithValue("@lok_jarak_mts", Lok_jarak_mtsComboBox.Text)
            MyCmd.Parameters.AddWithValue("@lok_jarak_smp", Lok_jarak_smpComboBox.Text)
            MyCmd.Parameters.AddWithValue("@lok_jarak_ma", Lok_jarak_maComboBox.Text)
            MyCmd.Parameters.AddWithValue("@lok_jarak_sma", Lok_jarak_smaComboBox.Text)
            MyCmd.Parameters.AddWithValue("@lok_jarak_ptai", Lok_jarak_ptaiComboBox.Text)
            MyCmd.Parameters.AddWithValue("@lok_jarak_ptu", Lok_jarak_ptuComboBox.Text)

            If CheckBox1.Checked Then 'ganti Password
                ' The field1 clause is appended after the twenty SET items and before the WHERE
                ' clause. Its parameter is added at the same point, so positions stay aligned:
                ' with the box ticked, field1 is the 21st ? and nss_baru the 22nd; otherwise
                ' nss_baru is the 21st.
                sSql = sSql & ", field1 = ? " 'ganti Password
                MyCmd.Parameters.AddWithValue("@field1", PassHash)
            End If

            sSql = sSql & " where nss_baru=? "
            MyCmd.Parameters.AddWithValue("@nss_baru", myID)

            MyCmd.CommandText = sSql
            ' Updates every row whose nss_baru equals myID. If none match, it reports success
            ' anyway, since the affected-row count is not checked.
            MyCmd.ExecuteNonQuery()
            MsgBox("Simpan Data Sukses")
            MyConnection.Close()
            SimpanBerhasil = True

        Catch ex As Exception
            ' Any failure while building or running the command lands here. The form then stays
            ' open because Button2_Click sees False.
            SimpanBerhasil = False
            MsgBox(Err.Description)
            Err.Clear()
        Finally
            ' Runs on both the success and the failure path, so the connection is released either
            ' way.
            MyConnection.Close()
            MyConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Saves, and only after a successful save closes this form and shows FrmProfilLembaga_1 inside
    ''' MDIMain. On failure the user stays here with the edits intact.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Simpan()
        If Not SimpanBerhasil Then Exit Sub
        Me.Close()
        FrmProfilLembaga_1.MdiParent = MDIMain
        FrmProfilLembaga_1.Show()
    End Sub

    ''' <summary>
    ''' Saves without closing, so the user can keep editing after the message box.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Simpan()
    End Sub

    ''' <summary>
    ''' Keeps the password box usable only while a password change is requested. This matches the
    ''' CheckBox1 test Simpan uses when deciding whether to write field1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Field1TextBox.Enabled = True
        Else
            Field1TextBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Hashes strings with MD5 and compares them, either as hexadecimal text or as Base64 text.
    ''' Each Verify function rehashes the source with its matching Get function and compares the
    ''' result with the given hash.
    ''' </summary>
    Public Class MD5Class

        ''' <summary>
        ''' One hasher is created for the type and reused by every call on every instance.
        ''' </summary>
        Private Shared ReadOnly _md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()

        ' Hash an input string and return the hash as 
        ' a 32 character hexadecimal string. 
        Public Function GetMd5Hash(ByVal source As String) As String

            ' The string is turned into UTF-8 bytes before hashing, so the same text always yields
            ' the same 16-byte digest.
            Dim data As Byte() = _md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(source))

            Dim sBuilder As New System.Text.StringBuilder()

            ' Each byte becomes two uppercase hex digits, with a leading zero where needed. For
            ' example, byte 10 gives "0A" and byte 255 gives "FF", so 16 bytes give 32 characters.
            Array.ForEach(Of Byte)(data, Sub(x) sBuilder.Append(x.ToString("X2")))

            Return sBuilder.ToString()

        End Function 'GetMd5Hash 


        ' Verify a hash against a string. 
        Public Function VerifyMd5Hash(ByVal source As String, ByVal hash As String) As Boolean

            ' Hash the input. 
            Dim hashOfSource As String = GetMd5Hash(source)

            ' Create a StringComparer an compare the hashes. 
            Dim comparer As StringComparer = StringComparer.OrdinalIgnoreCase

            ' The comparison ignores case, so a stored lowercase hex hash still matches the
            ' uppercase output of GetMd5Hash.
            Return comparer.Compare(hashOfSource, hash) = 0

        End Function 'VerifyMD5Hash 

#Region "Hash_Base64_string"

        ' Hash an input string, convert the byte array to a base64-encoded string and return it. 
        Public Function GetMd5HashBase64(ByVal source As String) As String

            ' Same UTF-8 digest as GetMd5Hash, but with a different text form.
            Dim data As Byte() = _md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(source))

            ' Sixteen bytes encode to 24 Base64 characters, the last two being "=" padding.
            Dim returnValue As String = Convert.ToBase64String(data)

            Return returnValue

        End Function 'GetMd5HashBase64

        ' Verify a base64-string hash against a string. 
        Public Function VerifyMd5HashBase64(ByVal source As String, ByVal hash As String) As Boolean

            ' Hash the input. 
            Dim hashOfSource As String = GetMd5HashBase64(source)

            ' Create a StringComparer an compare the hashes. 
            Dim comparer As StringComparer = StringComparer.OrdinalIgnoreCase

            ' Returns True when the compared strings are equal under ordinal rules with letter
            ' case ignored.
            Return comparer.Compare(hashOfSource, hash) = 0

        End Function 'VerifyMd5HashBase64 

#End Region

    End Class 'MD5Class 
End Class
