' Fills this form's lookup combo boxes and switches related inputs on or off as selections change.
' FillDipa and FillWaktuBelajar each query one table, bind the rows to a combo box (names shown,
' codes as values) and then blank the text. FillTahunBerdiri lists years from the current one back
' to 1950. The selection handlers pass region names down the chain, so ComboBox3's handler reads
' ComboBox2's text too. They also clear and disable fields that do not apply to the choice made.
Imports System.Data.OleDb
Partial Public Class DataUmum
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents CBoxPenyelenggara As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox

    Sub FillDipa()
        Dim mda As OleDbDataAdapter
        Dim mdt As DataTable
        Dim MyConnStr As OleDbConnection
        Dim [MyClass] As String = ""
        '----------------------------------------------------
        MyConnStr = New OleDbConnection(Raport.ModGlobal.MyconnStr)
        ' The query goes into MySQL, which is not declared in this method, so the text stays there
        ' after the call.
        MySQL = "Select kddipa, tempatdipa from mst_dipa  order by kddipa"
        '----------------------------------------------------
        mdt = New DataTable

        mda = New OleDbDataAdapter(MySQL, MyConnStr)
        ' Fill opens the connection if it is closed and closes it again afterwards, so no Open or
        ' Close call is needed here. The table gets one row per DIPA, ordered by code.
        mda.Fill(mdt)
        ComboBox1.DataSource = mdt
        ComboBox1.DisplayMember = "tempatdipa"
        ComboBox1.ValueMember = "kddipa"
        ' Setting DataSource selects the first row. Clearing Text afterwards leaves the box
        ' looking empty until the user picks an entry.
        ComboBox1.Text = ""
        '----------------------------------------------------
        mdt = Nothing
        mda = Nothing
    End Sub

    Sub FillWaktuBelajar()
        Dim mda As OleDbDataAdapter
        Dim mdt As DataTable
        Dim MyConnStr As OleDbConnection
        Dim [MyClass] As String = ""
        '----------------------------------------------------
        MyConnStr = New OleDbConnection(Raport.ModGlobal.MyconnStr)
        MySQL = "Select waktu_belajar, waktu_belajardesc from mst_waktu_belajar  order by waktu_belajar"
        '----------------------------------------------------
        mdt = New DataTable

        mda = New OleDbDataAdapter(MySQL, MyConnStr)
        ' This works like FillDipa: the box shows waktu_belajardesc, and SelectedValue returns the
        ' matching waktu_belajar code.
        mda.Fill(mdt)
        ComboBox5.DataSource = mdt
        ComboBox5.DisplayMember = "waktu_belajardesc"
        ComboBox5.ValueMember = "waktu_belajar"
        ComboBox5.Text = ""
        '----------------------------------------------------
        mdt = Nothing
        mda = Nothing
    End Sub

    
    Sub FillTahunBerdiri()

        ' Years run downward from the current year, so the newest appears first. A current year Y
        ' gives Y − 1949 entries. Items are added without clearing first.
        For c As Integer = DateTime.Today.Year To 1950 Step -1
            ComboBox10.Items.Add(c.ToString())
        Next

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        FillKabupaten(ComboBox2.Text)
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

        ' Both the parent selection from ComboBox2 and the new ComboBox3 text are passed, so the
        ' lookup is narrowed by both levels.
        FillKecamatan(ComboBox2.Text, ComboBox3.Text)

    End Sub

    Private Sub ComboBox16_SelectedIndexChanged( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged

        ' Only one group can be filled at a time. "Anggota" enables TextBox26 and TextBox31 and
        ' blanks TextBox25. "Induk" does the reverse. Any other text blanks and disables all
        ' three, so no stale value is left in a disabled field.
        If ComboBox16.Text = "Anggota" Then
            TextBox25.Text = ""
            TextBox26.Enabled = True
            TextBox31.Enabled = True
            TextBox25.Enabled = False
        ElseIf ComboBox16.Text = "Induk" Then
            TextBox25.Enabled = True
            TextBox26.Enabled = False
            TextBox31.Enabled = False
            TextBox26.Text = ""
            TextBox31.Text = ""

        Else
            TextBox25.Text = ""
            TextBox26.Text = ""
            TextBox31.Text = ""
            TextBox26.Enabled = False
            TextBox25.Enabled = False
            TextBox31.Enabled = False
        End If
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles CBoxPenyelenggara.SelectedIndexChanged

        ' For "Perorangan", ComboBox12 is blanked and locked. Any other value unlocks it but keeps
        ' its current text.
        If CBoxPenyelenggara.Text = "Perorangan" Then
            ComboBox12.Text = ""
            ComboBox12.Enabled = False
        Else
            ComboBox12.Enabled = True
        End If
    End Sub

    Private Sub ComboBox12_SelectedIndexChanged( _
     ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        ' TextBox28 accepts input only for "Lainnya". Otherwise it is emptied, so hidden leftover
        ' text cannot remain.
        If ComboBox12.Text = "Lainnya" Then
            TextBox28.Enabled = True
        Else
            TextBox28.Enabled = False
            TextBox28.Text = ""
        End If
    End Sub

End Class
