Imports System.Data.OleDb

''' <summary>
''' Masuk aplikasi: NSM dan password dicocokkan dengan baris ma_umum madrasah (field1 = hash MD5
''' password), lalu tahun pelajaran dan semester pendataan dipilih. "Pengguna Baru" membuka
''' DataUmum untuk mendaftarkan madrasah baru.
''' </summary>
Public Class FrmLogin

    Private Sub FrmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = Ico
        ' The school year is taken to start in July: from July the start year is the current year,
        ' before July it is the previous one. For start year Y the list then holds five entries,
        ' Y-3/Y-2 through Y+1/Y+2, with Y/Y+1 preselected.
        Dim tahunAwal As Integer = If(Now.Month >= 7, Now.Year, Now.Year - 1)
        For i As Integer = tahunAwal - 3 To tahunAwal + 1
            cboTahun.Items.Add(i & "/" & (i + 1))
        Next
        cboTahun.Text = tahunAwal & "/" & (tahunAwal + 1)
        ' Uses the same July split as the year, so Ganjil is chosen from July onward and Genap
        ' before it.
        cboSemester.Text = If(Now.Month >= 7, "Ganjil", "Genap")
    End Sub

    Private Sub btnMasuk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasuk.Click
        ' All four fields are checked before any database access, so an empty entry never reaches
        ' BacaLembaga.
        If txtNSM.Text = "" Or txtPassword.Text = "" Or cboTahun.Text = "" Or cboSemester.Text = "" Then
            MessageBox.Show("Isi NSM, password, tahun pelajaran dan semester.", "Kesalahan pengisian data", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim lembaga As DataRow = BacaLembaga(txtNSM.Text)
        If lembaga Is Nothing Then
            MessageBox.Show("NSM belum terdaftar.", "Kesalahan masuk", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not New DataUmum.MD5Class().VerifyMd5Hash(txtPassword.Text, lembaga("field1").ToString) Then
            MessageBox.Show("Password salah.", "Kesalahan masuk", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPassword.Text = ""
        Else
            Masuk(lembaga)
        End If
    End Sub

    Private Sub btnPenggunaBaru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPenggunaBaru.Click
        ' The period globals are set before the modal dialog opens, so they hold the chosen values
        ' while it runs.
        myPendataanTahun = cboTahun.Text : myPendataanSemester = cboSemester.Text
        myID = "Pengguna Baru"
        DataUmum.ShowDialog()
        ' DataUmum mengisi myID dengan NSM baru setelah menyimpan.
        Dim lembaga As DataRow = BacaLembaga(myID)
        ' When no row matches myID after the dialog, myID is reset to empty so the marker value
        ' does not stay behind.
        If lembaga IsNot Nothing Then
            Masuk(lembaga)
        Else
            myID = ""
        End If
    End Sub

    Private Sub btnKeluar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeluar.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Copies the row into the session globals. Setting DialogResult closes the modal form, and OK
    ''' is returned only from here.
    ''' </summary>
    Private Sub Masuk(ByVal lembaga As DataRow)
        myID = lembaga("nss_baru").ToString : myNPSN = lembaga("npsn").ToString : myNama = lembaga("nama_ma").ToString
        myAlamat = lembaga("alamat").ToString : myProvinsi = lembaga("propinsi").ToString
        myKabupaten = lembaga("kabupaten").ToString : myKecamatan = lembaga("kecamatan").ToString
        myPendataanTahun = cboTahun.Text : myPendataanSemester = cboSemester.Text
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Function BacaLembaga(ByVal nsm As String) As DataRow
        Dim tabel As New DataTable
        Using conn As New OleDbConnection(MyconnStr)
            Dim command As New OleDbCommand("SELECT nss_baru, npsn, nama_ma, alamat, propinsi, kabupaten, kecamatan, field1 FROM ma_umum WHERE nss_baru=?", conn)
            ' OleDb matches ? placeholders by position, not by name, so the order of Add calls is
            ' what counts.
            command.Parameters.AddWithValue("@nsm", nsm)
            Dim adapter As New OleDbDataAdapter(command)
            adapter.Fill(tabel)
        End Using
        ' If several rows share the NSM, only the first is used.
        If tabel.Rows.Count = 0 Then Return Nothing
        Return tabel.Rows(0)
    End Function
End Class
