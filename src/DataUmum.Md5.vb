' Hashes text with MD5 and manages input on the DataUmum form. MD5Class turns UTF-8 text into an
' uppercase hex or a Base64 digest, and verifies a string by hashing it again and comparing the
' two. The key-press handlers limit what can be typed into two numeric text boxes. The two
' selection handlers enable dependent inputs only for one choice and clear them otherwise, so no
' old entry stays behind.
Imports System.Security.Cryptography
Imports System.Text
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO
Imports System.Drawing.Drawing2D

Partial Public Class DataUmum
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents asrama_siswacbo As System.Windows.Forms.ComboBox

   Public Class MD5Class

#Region " Private Objects"

        ''' <summary>
        ''' A single MD5 instance is created once and shared by every MD5Class object and every call
        ''' below.
        ''' </summary>
        Private Shared ReadOnly _md5 As MD5 = MD5.Create()

#End Region

#Region " Methods"

        Public Function GetMd5Hash(ByVal source As String) As String
            Dim data As Byte()
            data = _md5.ComputeHash(Encoding.UTF8.GetBytes(source))
            Dim sBuilder As New StringBuilder
            ' Each byte becomes two uppercase hex digits, so the 16-byte digest gives a
            ' 32-character string; a byte of 10 appends "0A".
            Array.ForEach(Of Byte)(data, (Function(x) sBuilder.Append(x.ToString("X2"))))
            Return sBuilder.ToString()
        End Function

       Public Function VerifyMd5Hash(ByVal source As String, ByVal hash As String) As Boolean
            Dim sourceHash As String = Me.GetMd5Hash(source)
            Dim comparer As StringComparer = StringComparer.OrdinalIgnoreCase
            ' Compare returns zero only for equal strings, and ignoring case lets a lowercase hex
            ' hash match the uppercase output of GetMd5Hash.
            Return (comparer.Compare(sourceHash, hash) = 0)
        End Function

       Public Function GetMd5HashBase64(ByVal source As String) As String
            Dim data As Byte()
            data = _md5.ComputeHash(Encoding.UTF8.GetBytes(source))
            ' The 16 digest bytes encode to 24 Base64 characters, ending in two padding
            ' characters.
            Return Convert.ToBase64String(data)
        End Function

        Public Function VerifyMd5HashBase64(ByVal source As String, ByVal hash As String) As Boolean
            Dim sourceHash As String = Me.GetMd5HashBase64(source)
            Dim comparer As StringComparer = StringComparer.OrdinalIgnoreCase
            Return (comparer.Compare(sourceHash, hash) = 0)
        End Function

#End Region

    End Class
   Private Sub TextBox29_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox29.KeyPress
        ' And binds tighter than Or, so this reads (not Backspace and not a digit) Or (a period
        ' while the text already holds one); typing 7 gives IndexOf 7, both parts are false and
        ' the key is kept.
        If (e.KeyChar <> ChrW(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox29.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0) Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox37_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox37.KeyPress
        ' Same filter as the TextBox29 handler, applied to TextBox37.
        If (e.KeyChar <> ChrW(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox37.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0) Then
            e.Handled = True
        End If
    End Sub
    Private Sub asrama_siswacbo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles asrama_siswacbo.SelectedIndexChanged
        If asrama_siswacbo.Text = "Tersedia" Then
            TextBox37.Enabled = True
        Else
            TextBox37.Enabled = False
            ' Clearing as well as disabling stops an earlier entry from staying in the box once
            ' the choice is no longer Tersedia.
            TextBox37.Text = ""
        End If
    End Sub
    
    Private Sub ComboBox27_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox27.SelectedIndexChanged
        If ComboBox27.Text = "Ya" Then
            TextBox13.Enabled = True
            TextBox14.Enabled = True
            TextBox15.Enabled = True
            TextBox16.Enabled = True
            TextBox17.Enabled = True
            ComboBox15.Enabled = True
        Else
            TextBox13.Enabled = False
            TextBox14.Enabled = False
            TextBox15.Enabled = False
            TextBox16.Enabled = False
            TextBox17.Enabled = False
            ComboBox15.Enabled = False
            ' The five text boxes are emptied, while ComboBox15 is only disabled and keeps its
            ' current text.
            TextBox13.Text = ""
            TextBox14.Text = ""
            TextBox15.Text = ""
            TextBox16.Text = ""
            TextBox17.Text = ""
        End If
    End Sub
End Class
