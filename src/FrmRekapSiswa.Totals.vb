Partial Public Class FrmRekapSiswa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes the two totals from TextBox36, 35, 34, 33, 60, 59, 54, 53, 13, 12, 48 and 47 into
    ''' TextBox23 and TextBox1. An empty input counts as 0. Any other text must convert to Integer
    ''' or the method throws before either output is written.
    ''' </summary>
    Private Sub HitungSiswa()
        Dim rombel10SL, rombel11SL, rombel10SP, rombel11SP, rombel10TL, rombel11TL, rombel10TP, rombel11TP, rombel10pind, rombel11pind, rombel10pind2, rombel11pind2 As Integer

        ' In Visual Basic, comparing a String to Nothing with = also matches the empty string. A
        ' cleared field therefore counts as 0 instead of failing the conversion below.
        If (TextBox36.Text = Nothing) Then
            rombel10SL = 0
        Else
            ' The Integer variable takes the text by implicit conversion. Non-numeric text such as
            ' "." throws InvalidCastException. Digit strings above 2,147,483,647, for example
            ' "9999999999", throw OverflowException.
            rombel10SL = TextBox36.Text
        End If

        If (TextBox35.Text = Nothing) Then
            rombel11SL = 0
        Else
            rombel11SL = TextBox35.Text
        End If

        If (TextBox34.Text = Nothing) Then
            rombel10TP = 0
        Else
            rombel10TP = TextBox34.Text
        End If

        If (TextBox33.Text = Nothing) Then
            rombel11TP = 0
        Else
            rombel11TP = TextBox33.Text
        End If

        If (TextBox60.Text = Nothing) Then
            rombel10TL = 0
        Else
            rombel10TL = TextBox60.Text
        End If

        If (TextBox59.Text = Nothing) Then
            rombel11TL = 0
        Else
            rombel11TL = TextBox59.Text
        End If

        If (TextBox54.Text = Nothing) Then
            rombel10SP = 0
        Else
            rombel10SP = TextBox54.Text
        End If

        If (TextBox53.Text = Nothing) Then
            rombel11SP = 0
        Else
            rombel11SP = TextBox53.Text
        End If

        If (TextBox13.Text = Nothing) Then
            rombel10pind = 0
        Else
            rombel10pind = TextBox13.Text
        End If

        If (TextBox12.Text = Nothing) Then
            rombel11pind = 0
        Else
            rombel11pind = TextBox12.Text
        End If

        If (TextBox48.Text = Nothing) Then
            rombel10pind2 = 0
        Else
            rombel10pind2 = TextBox48.Text
        End If

        If (TextBox47.Text = Nothing) Then
            rombel11pind2 = 0
        Else
            rombel11pind2 = TextBox47.Text
        End If

        ' Adds SL, TP and TL, subtracts SP and pind, then adds pind2. For example 30 + 2 + 1 - (3
        ' + 1) + 2 = 30. The result can be negative, so 0 + 0 + 0 - (2 + 0) + 0 shows "-2". The
        ' Integer result becomes the box text by implicit conversion.
        TextBox23.Text = (rombel10SL + rombel10TP + rombel10TL - (rombel10SP + rombel10pind) + rombel10pind2)
        ' Same formula for the rombel11 set of inputs. Each output box depends on only one of the
        ' two input sets.
        TextBox1.Text = (rombel11SL + rombel11TP + rombel11TL - (rombel11SP + rombel11pind) + rombel11pind2)


    End Sub

    ''' <summary>
    ''' Same rules as HitungSiswa, reading TextBox30, 29, 140, 141, 58, 57, 52, 51, 3, 2, 46 and 45.
    ''' The variable names repeat from HitungSiswa, but here they hold this method's boxes and write
    ''' to TextBox100 and TextBox101.
    ''' </summary>
    Private Sub HitungSiswa11()
        Dim rombel10SL, rombel11SL, rombel10SP, rombel11SP, rombel10TL, rombel11TL, rombel10TP, rombel11TP, rombel10pind, rombel11pind, rombel10pind2, rombel11pind2 As Integer

        If (TextBox30.Text = Nothing) Then
            rombel10SL = 0
        Else
            rombel10SL = TextBox30.Text
        End If

        If (TextBox29.Text = Nothing) Then
            rombel11SL = 0
        Else
            rombel11SL = TextBox29.Text
        End If

        If (TextBox140.Text = Nothing) Then
            rombel10TP = 0
        Else
            rombel10TP = TextBox140.Text
        End If

        If (TextBox141.Text = Nothing) Then
            rombel11TP = 0
        Else
            rombel11TP = TextBox141.Text
        End If

        If (TextBox58.Text = Nothing) Then
            rombel10TL = 0
        Else
            rombel10TL = TextBox58.Text
        End If

        If (TextBox57.Text = Nothing) Then
            rombel11TL = 0
        Else
            rombel11TL = TextBox57.Text
        End If

        If (TextBox52.Text = Nothing) Then
            rombel10SP = 0
        Else
            rombel10SP = TextBox52.Text
        End If

        If (TextBox51.Text = Nothing) Then
            rombel11SP = 0
        Else
            rombel11SP = TextBox51.Text
        End If

        If (TextBox3.Text = Nothing) Then
            rombel10pind = 0
        Else
            rombel10pind = TextBox3.Text
        End If

        If (TextBox2.Text = Nothing) Then
            rombel11pind = 0
        Else
            rombel11pind = TextBox2.Text
        End If

        If (TextBox46.Text = Nothing) Then
            rombel10pind2 = 0
        Else
            rombel10pind2 = TextBox46.Text
        End If

        If (TextBox45.Text = Nothing) Then
            rombel11pind2 = 0
        Else
            rombel11pind2 = TextBox45.Text
        End If

        ' A conversion failure on any of the twelve inputs above stops the method before this
        ' line, so both outputs keep their old text.
        TextBox100.Text = (rombel10SL + rombel10TP + rombel10TL - (rombel10SP + rombel10pind) + rombel10pind2)
        TextBox101.Text = (rombel11SL + rombel11TP + rombel11TL - (rombel11SP + rombel11pind) + rombel11pind2)

    End Sub

    ''' <summary>
    ''' Same rules as HitungSiswa, reading TextBox28, 27, 142, 143, 56, 55, 50, 49, 5, 4, 44 and 43,
    ''' and writing to TextBox102 and TextBox103.
    ''' </summary>
    Private Sub HitungSiswa12()
        Dim rombel10SL, rombel11SL, rombel10SP, rombel11SP, rombel10TL, rombel11TL, rombel10TP, rombel11TP, rombel10pind, rombel11pind, rombel10pind2, rombel11pind2 As Integer

        If (TextBox28.Text = Nothing) Then
            rombel10SL = 0
        Else
            rombel10SL = TextBox28.Text
        End If

        If (TextBox27.Text = Nothing) Then
            rombel11SL = 0
        Else
            rombel11SL = TextBox27.Text
        End If

        If (TextBox142.Text = Nothing) Then
            rombel10TP = 0
        Else
            rombel10TP = TextBox142.Text
        End If

        If (TextBox143.Text = Nothing) Then
            rombel11TP = 0
        Else
            rombel11TP = TextBox143.Text
        End If

        If (TextBox56.Text = Nothing) Then
            rombel10TL = 0
        Else
            rombel10TL = TextBox56.Text
        End If

        If (TextBox55.Text = Nothing) Then
            rombel11TL = 0
        Else
            rombel11TL = TextBox55.Text
        End If

        If (TextBox50.Text = Nothing) Then
            rombel10SP = 0
        Else
            rombel10SP = TextBox50.Text
        End If

        If (TextBox49.Text = Nothing) Then
            rombel11SP = 0
        Else
            rombel11SP = TextBox49.Text
        End If

        If (TextBox5.Text = Nothing) Then
            rombel10pind = 0
        Else
            rombel10pind = TextBox5.Text
        End If

        If (TextBox4.Text = Nothing) Then
            rombel11pind = 0
        Else
            rombel11pind = TextBox4.Text
        End If

        If (TextBox44.Text = Nothing) Then
            rombel10pind2 = 0
        Else
            rombel10pind2 = TextBox44.Text
        End If

        If (TextBox43.Text = Nothing) Then
            rombel11pind2 = 0
        Else
            rombel11pind2 = TextBox43.Text
        End If

        ' Adding large inputs past the Integer range throws OverflowException instead of wrapping.
        TextBox102.Text = (rombel10SL + rombel10TP + rombel10TL - (rombel10SP + rombel10pind) + rombel10pind2)
        TextBox103.Text = (rombel11SL + rombel11TP + rombel11TL - (rombel11SP + rombel11pind) + rombel11pind2)


    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so Button2's click event does not reach it from this
    ''' declaration.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The = "" comparison also matches Nothing, so an unset year or semester gets the message
        ' too. The query is only built when both have text.
        If myPendataanTahun = "" Or myPendataanSemester = "" Then
            MessageBox.Show("Silakan Periksa kembali tahun dan semester status pendataan.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            ' Each value has single quotes doubled, so a quote inside a value stays part of the
            ' SQL string literal instead of closing it. The row is selected by myID together with
            ' the active year and semester.
            MySQL = "Select * from rekap_siswa_ma_tahunan where rekap_nss= '" & Replace(myID, "'", "''") & "' and rekap_tahun='" & Replace(myPendataanTahun, "'", "''") & "' and rekap_semester ='" & Replace(myPendataanSemester, "'", "''") & "'"

            ' Receives the finished query text.
            FillData(MySQL)

        End If
    End Sub

    ''' <summary>
    ''' Handles Button2.Click and closes the form.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rejects every character that is neither backspace nor a digit. "." is already rejected by
    ''' the first clause, so the dot-count clause never changes the result and the box keeps digits
    ''' only. And/Or evaluate both sides, so the count runs on every key press. This filter acts on
    ''' typed characters reaching KeyPress; text assigned from code does not pass through it.
    ''' </summary>
    Private Sub TextBox110_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox110.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox110.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox111_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox111.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox111.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox112_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox112.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox112.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox113_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox113.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox113.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox114_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox114.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox114.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox115_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox115.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox115.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox116_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox116.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox116.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If

    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox117_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox117.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox117.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox118_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox118.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox118.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox119_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox119.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox119.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox120_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox120.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox120.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox121_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox121.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox121.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox122_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox122.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox122.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox123_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox123.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox123.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox124_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox124.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox124.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox125_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox125.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox125.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox126_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox126.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox126.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox127_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox127.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox127.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox128_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox128.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox128.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress.
    ''' </summary>
    Private Sub TextBox129_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox129.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox129.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as TextBox110_KeyPress. This box feeds rombel10SL in HitungSiswa, where
    ''' non-digit text would fail the Integer conversion.
    ''' </summary>
    Private Sub TextBox36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox36.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub


    ''' <summary>
    ''' Same digit filter; this box feeds rombel11SL in HitungSiswa.
    ''' </summary>
    Private Sub TextBox35_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox35.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox35.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel10SL in HitungSiswa11.
    ''' </summary>
    Private Sub TextBox30_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox30.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox30.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel11SL in HitungSiswa11.
    ''' </summary>
    Private Sub TextBox29_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox29.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox29.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel10SL in HitungSiswa12.
    ''' </summary>
    Private Sub TextBox28_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox28.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel11SL in HitungSiswa12.
    ''' </summary>
    Private Sub TextBox27_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox27.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox27.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel10TP in HitungSiswa.
    ''' </summary>
    Private Sub TextBox34_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox34.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox34.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel11TP in HitungSiswa.
    ''' </summary>
    Private Sub TextBox33_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox33.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox33.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel10TP in HitungSiswa11.
    ''' </summary>
    Private Sub TextBox140_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox140.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox140.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel11TP in HitungSiswa11.
    ''' </summary>
    Private Sub TextBox141_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox141.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox141.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel10TP in HitungSiswa12.
    ''' </summary>
    Private Sub TextBox142_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox142.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox142.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter; this box feeds rombel11TP in HitungSiswa12.
    ''' </summary>
    Private Sub TextBox143_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox143.KeyPress
        ' Check that if pressed key is not backspace and not in 0-9. 
        If (((Not e.KeyChar = ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1)) Or ((e.KeyChar = ".") And (Me.TextBox143.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0))) Then
            e.Handled = True ' Do not send character to the TextBox. 
        End If
    End Sub

End Class
