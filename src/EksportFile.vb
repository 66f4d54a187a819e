''' <summary>
''' Backup screen: copies the database file named by the Data Source of MyconnStr into the chosen
''' folder as myID_yyyyMMdd plus the original extension.
''' </summary>
Public Class EksportFile
    Private Sub btnPilih_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPilih.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFolder.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        Try
            Dim csb As New System.Data.Common.DbConnectionStringBuilder()
            csb.ConnectionString = MyconnStr
            Dim sumber As String = csb("Data Source").ToString.Replace("\"c, IO.Path.DirectorySeparatorChar)
            ' The name is myID, an underscore, today's date as yyyyMMdd and the source's
            ' extension, so a source ending in .mdb gives a .mdb copy. An empty txtFolder leaves
            ' only the file name, which resolves against the current directory.
            Dim tujuan As String = IO.Path.Combine(txtFolder.Text, myID & "_" & Format(Now, "yyyyMMdd") & IO.Path.GetExtension(sumber))
            ' Overwrite is on, so a second backup on the same day replaces the first one.
            IO.File.Copy(sumber, tujuan, True)
            MessageBox.Show("Backup database berhasil disimpan di " & tujuan, "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' This also catches a connection string without Data Source and a locked or missing
            ' source file.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnTutup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutup.Click
        Me.Close()
    End Sub
End Class
