Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class FrmRekapSiswa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler names its own box twice: once in the Handles clause and once in the Text it
    ''' reads. A copy made for a new box must change both names, or it will filter keys for one box
    ''' while reading another box's text.
    ''' </summary>
    Private Sub TextBox60_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox60.KeyPress
        ' VB gives And precedence over Or, so this reads as (not backspace And not a digit) Or (a
        ' period And the box already holds one). Setting e.Handled to True drops the character
        ' before the box inserts it. Any key that leaves the whole condition False is inserted as
        ' usual.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox60.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' The Handles clause is the only link between this box and its filter. It needs TextBox59 to
    ''' be declared WithEvents, and deleting the clause leaves the box accepting every key with no
    ''' error raised.
    ''' </summary>
    Private Sub TextBox59_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox59.KeyPress
        ' Neither And nor Or short-circuits, so both sides are always evaluated. The period count
        ' over this box's text therefore runs on every key press, digits included.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox59.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox58_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox58.KeyPress
        ' Tracing the digit 4: IndexOf finds it at position 4, so the left side is False. The key
        ' is not a period, so the right side is False too, and 4 is inserted.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox58.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox57_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox57.KeyPress
        ' Tracing the letter k: it is not backspace and IndexOf returns -1, so the left side is
        ' True. The whole Or is then True, and k never reaches the box.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox57.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox56_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox56.KeyPress
        ' Tracing backspace: the first test is False, which makes the left side False. Backspace
        ' is not a period, so the right side is also False, and the box deletes a character as
        ' usual.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox56.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox55_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox55.KeyPress
        ' The minus sign is outside the digit literal and is dropped, so no negative number can be
        ' typed here. A leading minus could only come from pasted or assigned text.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox55.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox54_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox54.KeyPress
        ' A space counts as a non-digit as well, so spaces used to group thousands cannot be
        ' typed. Entering 1 000 key by key ends up as 1000.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox54.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox53_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox53.KeyPress
        ' A comma is dropped just like a period, so a decimal comma from a keyboard layout that
        ' uses one gives no separator either. Typing 7,5 becomes 75.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox53.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox52.KeyPress
        ' Delete, the arrow keys, Home and End are not character keys and raise no KeyPress. They
        ' never reach this test and keep working for editing the box.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox52.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox51_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox51.KeyPress
        ' The test judges the character alone, never where it lands. With 80 selected, typing 5
        ' replaces the selection and leaves 5, because the box applies its own selection handling
        ' once the filter lets the key pass.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox51.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox50_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox50.KeyPress
        ' No length or range check is made here. Both 999999 and 007 pass key by key, because each
        ' of their characters is a digit on its own.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox50.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox49_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox49.KeyPress
        ' ToCharArray builds a new array of the box's characters on every key press, and Count
        ' then walks all of it. The work therefore grows with the length of the text.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox49.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Only the ten ASCII characters in the literal pass the IndexOf test. Digits from other
    ''' scripts and full-width digits, which Char.IsDigit would accept, get Handled set like any
    ''' letter.
    ''' </summary>
    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        ' A period is not among the ten digits, so the left side of the Or is already True for it
        ' and it is dropped. Typing 8, 7, period, 5 leaves 875 in the box, so a score here is
        ' always a whole number.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox13.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Like every handler here, this one reads only e and its own box and writes only e. The
    ''' handlers share no state, so the order in which boxes receive keys does not matter.
    ''' </summary>
    Private Sub TextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        ' IndexOf returns -1 only when the key is absent. A return of 0 is a real hit, for the
        ' digit 0, so 0 is accepted like any other digit.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox12.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        ' A plus sign is dropped for the same reason as a minus, so a value cannot be typed with
        ' an explicit sign.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox3.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Text already in the box does not affect digits. If code has put 3.5 here, typing 7 still
        ' passes, because the period count only matters when the key itself is a period.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox2.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        ' Letters in either case are dropped, including e and E, so a value in exponent form such
        ' as 1E3 cannot be typed.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox5.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        ' Handled is only ever set to True here. A key that passes the test is left to the box's
        ' normal handling.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox4.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox48_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox48.KeyPress
        ' A dropped key leaves Text unchanged, so anything that watches this box's TextChanged
        ' sees only accepted digits and backspaces.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox48.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox47_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox47.KeyPress
        ' With Num Lock on, the numeric keypad sends the same digit characters as the main row, so
        ' those keys pass this test as well.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox47.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox46_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox46.KeyPress
        ' The keypad's decimal key sends a period or a comma depending on the keyboard layout, and
        ' the digit test drops either one.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox46.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox45_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox45.KeyPress
        ' Count does not stop at the first period. It tests every character, and only then is the
        ' total compared with 0.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox45.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox44_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox44.KeyPress
        ' Holding a key down repeats KeyPress for each repeat. A held letter is dropped each time,
        ' while a held digit fills the box with that digit.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox44.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox43_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox43.KeyPress
        ' e.KeyChar holds one character per event, so the test never sees a string. Two digits
        ' typed quickly arrive as two separate events, and each is judged alone.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox43.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Backspace is the only control character let through. Every other one counts as a non-digit
    ''' and is dropped, for example the carriage return from Enter or the tab character.
    ''' </summary>
    Private Sub TextBox23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox23.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox23.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' TextBox1 gets exactly the same rule as every other box in this file. The number in a box's
    ''' name says nothing about how its keys are filtered.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Tracing an empty box and the key 0: the left side is False because 0 is found, and the
        ' right side is False because the key is not a period. A lone 0 can therefore be typed as
        ' the first character.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox1.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox100_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox100.KeyPress
        ' The test looks at the character produced, not the key pressed. On a layout where the top
        ' row needs Shift for digits, those shifted digits pass and the unshifted symbols are
        ' dropped.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox100.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox101_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox101.KeyPress
        ' Every handler applies the same condition to its own box. A change to the rule has to be
        ' copied into each of them for all the boxes to keep behaving alike.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox101.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox102_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox102.KeyPress
        ' The result of the condition only sets Handled. Nothing is returned and no message is
        ' shown, so the only sign of a rejected key is that it does not appear.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox102.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox103_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox103.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox103.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' The filter only sees characters that arrive through KeyPress. Text assigned in code, or
    ''' pasted through the box's context menu, does not raise this event. The box's Text can
    ''' therefore hold other characters, and it can be empty because backspace always passes.
    ''' </summary>
    Private Sub TextBox400_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox400.KeyPress
        ' An empty box gives a period count of 0, so the right side of the Or is False for any key
        ' when nothing has been typed yet.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox400.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' No handler in this file lists more than one control after Handles. A new box added to this
    ''' run needs its own handler to be filtered at all.
    ''' </summary>
    Private Sub TextBox401_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox401.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox401.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox402_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox402.KeyPress
        ' Ctrl+Backspace arrives as character 127, not as the backspace character 8. It fails the
        ' first test and is dropped like a letter.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox402.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox403_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox403.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox403.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox404_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox404.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox404.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' The filter keeps nothing between key presses, so each key is judged afresh from e and the
    ''' box's Text at that moment.
    ''' </summary>
    Private Sub TextBox405_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox405.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox405.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' ControlChars.Back is the character with code 8, which is what the backspace key sends in
    ''' KeyPress.
    ''' </summary>
    Private Sub TextBox406_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox406.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox406.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' IndexOf searches the literal from its start for each key. The order of the digits in it
    ''' plays no part in the result, only whether the key occurs there.
    ''' </summary>
    Private Sub TextBox407_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox407.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox407.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox408_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox408.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox408.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox409_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox409.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox409.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' If a box is removed from the form, its handler here must go too. A Handles clause naming a
    ''' control that is no longer declared stops the form from compiling.
    ''' </summary>
    Private Sub TextBox410_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox410.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox410.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox411_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox411.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox411.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox412_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox412.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox412.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox413_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox413.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox413.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' An accepted digit goes in at the caret, wherever it is. With 15 in the box and the caret
    ''' after the 1, typing 0 gives 105.
    ''' </summary>
    Private Sub TextBox414_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox414.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox414.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox415_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox415.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox415.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' The lambda receives each Char in turn through cbitem. That name is scoped to its own lambda,
    ''' so the same name in every handler never clashes.
    ''' </summary>
    Private Sub TextBox416_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox416.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox416.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox417_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox417.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox417.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox418_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox418.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox418.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox419_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox419.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox419.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Dropping a key moves neither the caret nor the selection, so typing can continue from the
    ''' same spot.
    ''' </summary>
    Private Sub TextBox420_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox420.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox420.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox421_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox421.KeyPress
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox421.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub
    Private Sub TextBox422_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox422.KeyPress
        ' Taken together, these handlers let typing alone put only the ASCII digits 0 to 9 into a
        ' box, in any order and any number, including none.
        If (e.KeyChar <> ControlChars.Back) And ("0123456789".IndexOf(e.KeyChar) = -1) Or (e.KeyChar = ".") And (TextBox422.Text.ToCharArray.Count(Function(cbitem As Char) cbitem = ".") > 0) Then e.Handled = True
    End Sub


End Class
