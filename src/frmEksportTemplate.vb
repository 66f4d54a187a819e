Imports System.Data.OleDb
Imports System.Data.Sql
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO
Partial Public Class frmEksportTemplate
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtFileSiswa As System.Windows.Forms.TextBox
    Friend WithEvents cboTemplate As System.Windows.Forms.ComboBox

    Private Sub frmEksportTemplate_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inisialisasi()
        LoadListTemplate()
    End Sub
    Sub Inisialisasi()

    End Sub

    Sub LoadListTemplate()
        Dim ConnExcel As New OleDbConnection(MyconnStr)
        Dim reader As OleDbDataReader
        Dim str_baris As String, i As Integer
        str_baris = ""
        Dim dAdapter As OleDbDataAdapter
        Dim dtable As DataTable
        MySQL = "Select  kelompok_desc, kelompok_kode from mst_r_template where kelompok_kurikulum='Kurtilas'  order by kelompok_kode asc"
        dtable = New DataTable
        dAdapter = New OleDbDataAdapter(MySQL, ConnExcel)
        ' Fill opens the closed connection and closes it again, so no explicit Open or Close is
        ' needed.
        dAdapter.Fill(dtable)
        cboTemplate.DataSource = dtable
        cboTemplate.DisplayMember = "kelompok_desc"
        cboTemplate.ValueMember = "kelompok_kode"
        ' Binding selects the first row; clearing the text leaves the box showing no template
        ' until the user picks one.
        cboTemplate.Text = ""
        dtable = Nothing
        dAdapter = Nothing
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        Dim fDialog As New OpenFileDialog
        Dim file As String
        fDialog.Filter = "Excel > 2007 (*.xlsx)|*.xlsx| Excel < 2007 Files (*.xls)|*.xls"
        ' FilterIndex is 1-based, so 2 preselects the .xls filter, not .xlsx.
        fDialog.FilterIndex = 2
        fDialog.RestoreDirectory = True
        If fDialog.ShowDialog() = DialogResult.OK Then
            file = fDialog.FileName
            txtFileSiswa.Text = file
        End If
    End Sub
End Class
