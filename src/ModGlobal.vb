' Shared helpers for a WinForms program that talks to an OLE DB database: connection strings built
' from the app's startup folder, grade-code lookups, one-value queries, text cleanup, Rijndael-256
' string encryption and SHA-256 hashing. CariData and CekStatus both open their own connection
' from MyconnStr. Both reuse the module-wide Cmd and Dr fields, so each call replaces the command
' and reader left by the previous one.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Module ModGlobal
    Public MySQL As String
    Public Ds As New DataSet
    Public Cmd As OleDbCommand
    Public Dr As OleDbDataReader
    Public Adapt As OleDbDataAdapter
    Public Table As DataTable


    ''' <summary>
    ''' The "pathku" token becomes the program's own database folder. Module initializers run top to
    ''' bottom, so connStr is set before MyconnStr reads it on the next line.
    ''' </summary>
    Public connStr As String = (AppConfigReader.strConnection.Replace("pathku", (Application.StartupPath & "\database")))
    Public MyconnStr As String = (connStr.Replace("mypass", "YOUR_DB_PASSWORD"))
    ''' <summary>
    ''' The icon path resolves against StartupPath, not the current directory.
    ''' </summary>
    Public Ico As New Icon(Application.StartupPath & "\favicon.Ico")

    Public myID As String = ""
    Public myPendataanTahun As String = ""
    Public myPendataanSemester As String = ""
    Public myProvinsi As String = ""
    Public myKabupaten As String = ""
    Public myKecamatan As String = ""
    Public myAlamat As String = ""
    Public myNama As String = ""
    Public myNPSN As String = ""
    Public MyRecId As Long = 0


#Region "GlobalFunction"
    ''' <summary>
    ''' Uppercases the input and returns it only if it exactly matches a list entry. A string not in
    ''' the list gives Nothing from Array.Find, and Nothing or "" gives "". The two sibling
    ''' functions below follow the same rule with their own lists.
    ''' </summary>
    Public Function NilaiDeskripsi(ByVal stR As String)
        Dim Deskripsi() As String = New String() {"1", "2", "3", "4"}
        Dim stRet As String = ""
        If Not stR = Nothing Then
            stR = stR.ToUpper()
            stRet = Array.Find(Deskripsi, Function(x) x.Equals(stR))
        Else
            stRet = ""
        End If
        Return stRet
    End Function

    ''' <summary>
    ''' For example, "b+" becomes "B+" and matches, while "E" returns Nothing.
    ''' </summary>
    Public Function NilaiAngka(ByVal stR As String)
        Dim Angka() As String = New String() {"A+", "A", "A-", "B+", "B", "B-", "C+", "C", "C-", "D+", "D", "D-"}
        Dim stRet As String = ""
        If Not stR = Nothing Then
            stR = stR.ToUpper()
            stRet = Array.Find(Angka, Function(x) x.Equals(stR))
        Else
            stRet = ""
        End If
        Return stRet
    End Function

    Public Function StatusNaik(ByVal stR As String)
        Dim Naik() As String = New String() {"NK", "TNK", "LLS", "TLLS"}
        Dim stRet As String = ""
        If Not stR = Nothing Then
            stR = stR.ToUpper()
            stRet = Array.Find(Naik, Function(x) x.Equals(stR))
        Else
            stRet = ""
        End If
        Return stRet
    End Function

    ''' <summary>
    ''' Releases one COM reference and then forces a garbage collection, including when the release
    ''' throws.
    ''' </summary>
    Public Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Each row read overwrites Field with that row's column value, so the last row's value is
    ''' returned. With no rows, the column name passed in comes back unchanged, for example "Nama"
    ''' returns "Nama". The connection closes in Finally even if the query fails.
    ''' </summary>
    Public Function CariData(ByVal MySQL As String, ByVal Field As String)
        Dim MyConnect As New OleDbConnection(MyconnStr)
        Cmd = New OleDbCommand(MySQL, MyConnect)
        Try
            MyConnect.Open()
            Dr = Cmd.ExecuteReader
            While Dr.Read
                Field = Dr(Field).ToString
            End While
        Finally
            MyConnect.Close()
        End Try
        Return Field
    End Function

    ''' <summary>
    ''' Returns "1" if the query yields at least one row and "0" otherwise. The column values read
    ''' are not returned.
    ''' </summary>
    Public Function CekStatus(ByVal MySQL As String, ByVal Field As String, ByVal ParamArray Nilai() As String)
        Dim MyConnect As New OleDbConnection(MyconnStr)
        Cmd = New OleDbCommand(MySQL, MyConnect)
        ' Nilai fills the ? marks of MySQL in order.
        For Each v As String In Nilai : Cmd.Parameters.AddWithValue("?", v) : Next
        MyConnect.Open()
        Dr = Cmd.ExecuteReader
        Dim Bacad As String = "0"
        While Dr.Read
            Field = Dr(Field).ToString
            Bacad = "1"
        End While
        MyConnect.Close()
        Return Bacad
    End Function

    ''' <summary>
    ''' Strips backticks and double quotes. VB treats "" as equal to Nothing, so both return "".
    ''' </summary>
    Public Function CleanMe(ByVal Str As String)
        If Str = Nothing Then
            Str = ""
        Else
            Str = Str.Replace("`", "")
            Str = Str.Replace(Chr(34), "")
        End If
        Return Str
    End Function

    ''' <summary>
    ''' Turns a comma decimal into a dot and trims, so " 3,5 " becomes "3.5". It needs a non-Nothing
    ''' input.
    ''' </summary>
    Public Function CleanDesimal(ByVal Str As String)
        Str = Str.Replace(",", ".")
        Str = Str.Trim
        Return Str
    End Function
#End Region

#Region "FunctionRJ256"
    ''' <summary>
    ''' Base64 input is decrypted with Rijndael using a 256-bit block, CBC and zero padding. Key and
    ''' IV are the ASCII bytes of the given strings, so the IV must encode to 32 bytes. The settings
    ''' must match EncryptRJ256 for a round trip.
    ''' </summary>
    Public Function DecryptRJ256(ByVal prm_key As String, ByVal prm_iv As String, ByVal prm_text_to_decrypt As String)

        Dim sEncryptedString As String = prm_text_to_decrypt

        Dim myRijndael As RijndaelManaged = New RijndaelManaged()

        myRijndael.Padding = PaddingMode.Zeros

        myRijndael.Mode = CipherMode.CBC

        myRijndael.KeySize = 256

        myRijndael.BlockSize = 256

        Dim key() As Byte

        Dim IV() As Byte


        key = System.Text.Encoding.ASCII.GetBytes(prm_key)

        IV = System.Text.Encoding.ASCII.GetBytes(prm_iv)


        Dim decryptor As ICryptoTransform = myRijndael.CreateDecryptor(key, IV)


        Dim sEncrypted As Byte() = System.Convert.FromBase64String(sEncryptedString)

        ' VB array bounds are upper indexes, so this buffer is one byte longer than the
        ' ciphertext. Bytes that are not filled stay zero, and trailing zero characters are
        ' trimmed from the returned string.
        Dim fromEncrypt() As Byte = New Byte(sEncrypted.Length) {}


        Dim msDecrypt As New System.IO.MemoryStream(sEncrypted)

        Dim csDecrypt As New CryptoStream(msDecrypt, decryptor, CryptoStreamMode.Read)


        ' A single Read fills the buffer, and the zero padding is removed by the TrimEnd below.
        csDecrypt.Read(fromEncrypt, 0, fromEncrypt.Length)


        Return (System.Text.Encoding.ASCII.GetString(fromEncrypt).TrimEnd(Chr(0)))

    End Function

    ''' <summary>
    ''' Zero padding rounds the ASCII text up to whole 32-byte blocks. For example, 5 characters
    ''' give 32 cipher bytes and 44 Base64 characters.
    ''' </summary>
    Public Function EncryptRJ256(ByVal prm_key As String, ByVal prm_iv As String, ByVal prm_text_to_encrypt As String)

        Dim sToEncrypt As String = prm_text_to_encrypt

        Dim myRijndael As RijndaelManaged = New RijndaelManaged()

        myRijndael.Padding = PaddingMode.Zeros

        myRijndael.Mode = CipherMode.CBC

        myRijndael.KeySize = 256

        myRijndael.BlockSize = 256

        Dim encrypted() As Byte

        Dim toEncrypt() As Byte

        Dim key() As Byte

        Dim IV() As Byte


        key = System.Text.Encoding.ASCII.GetBytes(prm_key)

        IV = System.Text.Encoding.ASCII.GetBytes(prm_iv)


        Dim encryptor As ICryptoTransform = myRijndael.CreateEncryptor(key, IV)


        Dim msEncrypt As New System.IO.MemoryStream()

        Dim csEncrypt As New CryptoStream(msEncrypt, encryptor, CryptoStreamMode.Write)


        toEncrypt = System.Text.Encoding.ASCII.GetBytes(sToEncrypt)


        csEncrypt.Write(toEncrypt, 0, toEncrypt.Length)

        ' Writes the padded final block. Without it, ToArray would miss the last block.
        csEncrypt.FlushFinalBlock()

        encrypted = msEncrypt.ToArray()

        Return (System.Convert.ToBase64String(encrypted))

    End Function

#End Region

#Region "EncryptSHA256Managed"
    ''' <summary>
    ''' Produces a one-way Base64 SHA-256 digest, always 44 characters. The text is hashed as
    ''' UTF-16LE bytes, so the result differs from a UTF-8 hash of the same string.
    ''' </summary>
    Public Function EncryptSHA256Managed(ByVal ClearString As String) As String

        Dim uEncode As New System.Text.UnicodeEncoding()

        Dim bytClearString() As Byte = uEncode.GetBytes(ClearString)

        Dim sha As New System.Security.Cryptography.SHA256Managed()

        Dim hash() As Byte = sha.ComputeHash(bytClearString)

        Return Convert.ToBase64String(hash)


    End Function

#End Region

End Module
