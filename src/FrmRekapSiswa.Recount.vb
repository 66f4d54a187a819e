' Filters keystrokes in many text boxes of the FrmRekapSiswa form so they accept only digits and
' Backspace. It also reruns one of three routines, HitungSiswa, HitungSiswa11 or HitungSiswa12,
' whenever certain other boxes change. All KeyPress handlers share one boolean test: a typed
' character is swallowed when it is neither Backspace nor in an allowed-character string, or when
' it is a period and the box already holds one. Only TextBox155 and TextBox159 list the period as
' allowed, so only they can take a typed decimal value. The TextChanged handlers pass no
' arguments, and each change starts a full call of the matching routine.
Imports Microsoft.Office.Interop

Partial Public Class FrmRekapSiswa
    Inherits System.Windows.Forms.Form

#Region "code siswa"

    ''' <summary>
    ''' Rejects every typed character except the digits 0 to 9 and Backspace. VB applies Not first,
    ''' then And, then Or, so the condition reads as (not Backspace And not a listed digit) Or (is a
    ''' period And the text already contains a period).
    ''' </summary>
    Private Sub TextBox423_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox423.KeyPress
        ' Trace: typing "7" makes IndexOf return 7, not -1, so the left half is False; the key is
        ' not a period, so the right half is False and the character is kept. Typing "x" is not
        ' Backspace and is not found, so the left half is True and the key is dropped. Backspace
        ' makes the Not term False and the right half False, so it always gets through.
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox423.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Setting e.Handled to True stops the character from reaching the box, so its Text does not
    ''' change; leaving it False lets the normal input go ahead.
    ''' </summary>
    Private Sub TextBox424_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox424.KeyPress
        ' With an allowed list of digits only, a period is not found and is not Backspace, so the
        ' left half already rejects it. For "12" and a typed ".", the result is (True And True) Or
        ' (True And False), which is True, so the period is dropped whatever the box holds.
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox424.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox425_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox425.KeyPress
        ' A minus sign or a comma fails both tests just like a letter, so negative numbers and
        ' comma-separated decimals cannot be typed into these boxes.
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox425.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' KeyPress sees only characters typed at the keyboard. Text assigned in code, or pasted
    ''' through the box's context menu, does not raise this event and is not checked by this filter.
    ''' </summary>
    Private Sub TextBox426_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox426.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox426.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' VB's And and Or evaluate both operands, so the Count over every character of the current
    ''' text runs on each keystroke. It runs even for a digit whose result is already settled, and
    ''' the work grows with the length of the text.
    ''' </summary>
    Private Sub TextBox427_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox427.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox427.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' The period count looks at the whole current Text, not at the part the keypress would
    ''' replace. In a box that allows a period, selecting the existing "." and typing a new one is
    ''' therefore still refused.
    ''' </summary>
    Private Sub TextBox428_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox428.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox428.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox429_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox429.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox429.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox430_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox430.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox430.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox431_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox431.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox431.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox432_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox432.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox432.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox433_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox433.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox433.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Uses the same digit-and-Backspace filter for TextBox440. The handler reads TextBox440.Text
    ''' by name rather than through sender, so a copy made for another control must name its own
    ''' box.
    ''' </summary>
    Private Sub TextBox440_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox440.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox440.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox441_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox441.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox441.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Each handler is bound by its Handles clause alone. A box that is added to the form gets no
    ''' filtering until a handler like this one names it.
    ''' </summary>
    Private Sub TextBox442_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox442.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox442.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox443_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox443.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox443.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox444_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox444.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox444.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' An empty box is fine here: Count over an empty char array is 0, so the period term is False
    ''' and the digit test alone decides.
    ''' </summary>
    Private Sub TextBox26_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox26.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox26.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox25_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox25.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox24_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox24.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

#End Region

#Region "code uts siswa"

    ''' <summary>
    ''' Every change to TextBox36's Text, whether typed, deleted or set in code, calls HitungSiswa
    ''' at once. The routine can therefore be called while the box holds an intermediate value, such
    ''' as an empty string after the last digit is removed.
    ''' </summary>
    Private Sub TextBox36_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        HitungSiswa()
    End Sub

    ''' <summary>
    ''' TextBox35 shares HitungSiswa with TextBox36. The boxes are wired in pairs, and each of the
    ''' three routines is attached to twelve boxes in this region.
    ''' </summary>
    Private Sub TextBox35_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        HitungSiswa()
    End Sub

    ''' <summary>
    ''' TextBox30 and TextBox29 start HitungSiswa11 instead. That routine's full set here is
    ''' TextBox30, 29, 140, 141, 58, 57, 52, 51, 3, 2, 46 and 45.
    ''' </summary>
    Private Sub TextBox30_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox29_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        HitungSiswa11()
    End Sub

    ''' <summary>
    ''' HitungSiswa12 is started by TextBox28, 27, 142, 143, 56, 55, 50, 49, 5, 4, 44 and 43. To
    ''' move a box to a different routine, only its call here needs to change.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        HitungSiswa12()
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        HitungSiswa12()
    End Sub

    ''' <summary>
    ''' HitungSiswa's full set of triggers here is TextBox36, 35, 34, 33, 60, 59, 54, 53, 13, 12, 48
    ''' and 47.
    ''' </summary>
    Private Sub TextBox34_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        HitungSiswa()
    End Sub

    Private Sub TextBox33_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged
        HitungSiswa()
    End Sub

    ''' <summary>
    ''' TextBox140 and TextBox141 break the numbering run but still belong to the HitungSiswa11
    ''' group.
    ''' </summary>
    Private Sub TextBox140_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox140.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox141_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox141.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox142_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox142.TextChanged
        HitungSiswa12()
    End Sub

    Private Sub TextBox143_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox143.TextChanged
        HitungSiswa12()
    End Sub

    ''' <summary>
    ''' These handlers react to any change of Text, so a value written into one of these boxes by
    ''' code also starts the matching routine.
    ''' </summary>
    Private Sub TextBox60_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox60.TextChanged
        HitungSiswa()
    End Sub

    Private Sub TextBox59_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        HitungSiswa()
    End Sub

    Private Sub TextBox58_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox57_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox56_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        HitungSiswa12()
    End Sub

    Private Sub TextBox55_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        HitungSiswa12()
    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        HitungSiswa()
    End Sub

    Private Sub TextBox53_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        HitungSiswa()
    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox50_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        HitungSiswa12()
    End Sub

    Private Sub TextBox49_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        HitungSiswa12()
    End Sub

    ''' <summary>
    ''' The call passes no argument naming the box that changed, so the routine is not told which
    ''' field was edited.
    ''' </summary>
    Private Sub TextBox13_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        HitungSiswa()
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        HitungSiswa()
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        HitungSiswa12()
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        HitungSiswa12()
    End Sub

    ''' <summary>
    ''' Typing a two-digit value such as "85" raises TextChanged twice, first with "8" and then with
    ''' "85", and HitungSiswa runs both times.
    ''' </summary>
    Private Sub TextBox48_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        HitungSiswa()
    End Sub

    Private Sub TextBox47_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        HitungSiswa()
    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        HitungSiswa11()
    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        HitungSiswa12()
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        HitungSiswa12()
    End Sub

#End Region

#Region "code Naik Kelas siswa"

    ''' <summary>
    ''' The Naik Kelas boxes use the same digit-and-Backspace filter. These handlers differ only in
    ''' the box whose Text they count.
    ''' </summary>
    Private Sub TextBox109_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox109.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox109.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox131_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox131.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox131.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' As in the other digit-only boxes, a period is refused by the left half of the test, so
    ''' values here can only be typed as whole numbers.
    ''' </summary>
    Private Sub TextBox106_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox106.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox106.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox105_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox105.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox105.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox108_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox108.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox108.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox130_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox130.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox130.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox107_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox107.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox107.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox104_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox104.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox104.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox134_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox134.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox134.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox135_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox135.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox135.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox133_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox133.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox133.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox132_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox132.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox132.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox138_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox138.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox138.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox139_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox139.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox139.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox137_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox137.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox137.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox136_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox136.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox136.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' For TextBox154, Enter (character 13) is neither a digit nor Backspace, so it is swallowed as
    ''' well.
    ''' </summary>
    Private Sub TextBox154_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox154.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox154.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox152_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox152.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox152.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox153_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox153.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox153.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox150_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox150.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox150.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox151_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox151.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox151.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' The dot-count term is computed for TextBox149 too, but its list holds no period, so a period
    ''' is rejected before that term can matter.
    ''' </summary>
    Private Sub TextBox149_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox149.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox149.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox157_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox157.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox157.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox158_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox158.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox158.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    Private Sub TextBox156_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox156.KeyPress
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox156.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' TextBox155 lists the period among the allowed characters, so the right-hand term decides for
    ''' periods. A period is accepted only while the box has none, which allows at most one typed
    ''' decimal point.
    ''' </summary>
    Private Sub TextBox155_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox155.KeyPress
        ' Trace: with "7" in the box, typing "." gives (True And False) Or (True And False), which
        ' is False, so the period is kept. With "7.5", the same key gives False Or (True And
        ' True), which is True, so it is dropped. A period typed into an empty box is accepted,
        ' leaving ".".
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789.".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox155.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' TextBox159 follows the same one-period rule as TextBox155. Text that already contains a
    ''' period, whether it was set in code or pasted, still blocks a further typed period, because
    ''' the count reads the current Text.
    ''' </summary>
    Private Sub TextBox159_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox159.KeyPress
        ' Deleting the period with Backspace brings the count back to 0, after which a new period
        ' can be typed again.
        If Not (e.KeyChar = Chr(Keys.Back)) And ("0123456789.".IndexOf(e.KeyChar) = -1) _
Or ((e.KeyChar = ".") And (TextBox159.Text.ToCharArray.Count(Function(c As Char) c = ".") > 0)) Then e.Handled = True
    End Sub

#End Region

End Class
