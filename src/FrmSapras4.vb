Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Public Class FrmSapras4
    Dim sSql As String = ""
    Dim simpanOk As Boolean = False
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'simpan secara otomatis
        Simpan()
        If Not simpanOk Then Exit Sub
        Me.Close()
        FrmSapras3.MdiParent = MDIMain
        FrmSapras3.Show()
    End Sub
    Private Sub FrmSapras4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ClearFields()

        Call FillData()
    End Sub
    Public Sub ClearFields()
        SumberListrikComboBox.Text = ""
        SumberAirBersihComboBox.Text = ""
        JaringanInternetComboBox.Text = ""
    End Sub
    Public Sub FillData()
        Dim MyConnection2 As System.Data.OleDb.OleDbConnection
        Dim MyDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
        Dim MyDataTable2 As System.Data.DataTable
        MyConnection2 = New System.Data.OleDb.OleDbConnection(MyconnStr)
        ' OleDb binds the ? placeholders by position, so parameter names are ignored and their
        ' order must follow the SQL text.
        MyDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM ma_sarana   where nss=? ", MyConnection2)
        MyDataAdapter2.SelectCommand.Parameters.AddWithValue("nss", If(myID, ""))

        MyDataTable2 = New DataTable
        MyDataAdapter2.Fill(MyDataTable2)

        ' The boxes are filled only when a ma_sarana row matches nss. SelectedText replaces only the selected
        ' part of the text, so it relies on ClearFields having emptied the box first.
        If MyDataTable2.Rows.Count > 0 Then
            SumberListrikComboBox.SelectedText = MyDataTable2.Rows(0).Item("SumberListrik").ToString
            SumberAirBersihComboBox.SelectedText = MyDataTable2.Rows(0).Item("SumberAirBersih").ToString
            JaringanInternetComboBox.SelectedText = MyDataTable2.Rows(0).Item("JaringanInternet").ToString
        End If


        MyConnection2.Close()
        MyConnection2.Dispose()


    End Sub
    Public Sub Simpan()
        simpanOk = False
        Dim conn = New OleDbConnection(MyconnStr)

        Dim command As New OleDbCommand()
        If conn.State <> ConnectionState.Open Then conn.Open()
        command.Connection = conn

        Try

            ' An empty myID skips the update and shows no success message.
            If myID = "" Then

            Else
                sSql = "UPDATE ma_sarana set  SumberListrik = ? , SumberAirBersih = ? , JaringanInternet = ?  where nss=? "

                command.CommandText = sSql
                ' Keep this order: the three values, then nss, matching the UPDATE placeholders.
                command.Parameters.AddWithValue("SumberListrik", SumberListrikComboBox.Text)
                command.Parameters.AddWithValue("SumberAirBersih", SumberAirBersihComboBox.Text)
                command.Parameters.AddWithValue("JaringanInternet", JaringanInternetComboBox.Text)
                command.Parameters.AddWithValue("nss", If(myID, ""))
                command.ExecuteNonQuery()
                MsgBox("Simpan Data Sukses")
            End If
            simpanOk = True


        Catch ex As Exception
            ' Errors are shown here and not rethrown; simpanOk stays False, so Button4 keeps the
            ' form open after a failed save.
            MsgBox(Err.Description)
            Err.Clear()
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '=============== simpan semua data ===========================
        Simpan()
        '============ end of simpan semua data =======================
    End Sub

End Class
