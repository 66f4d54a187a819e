Namespace My
    ' Aplikasi dimulai dari FrmLogin; MDIMain baru dibuka setelah madrasah berhasil masuk.
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            ' Closing MDIMain ends the application even if other forms remain open.
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        ''' <summary>
        ''' OnCreateMainForm runs only if Startup was not cancelled, so MDIMain is never created
        ''' after a failed login.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Raport.MDIMain
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim jawaban As DialogResult = FrmLogin.ShowDialog()
            ' FrmLogin is disposed as soon as its result is read.
            FrmLogin.Dispose()
            ' Any result other than OK cancels startup, including closing the dialog.
            If jawaban <> DialogResult.OK Then e.Cancel = True
        End Sub
    End Class
End Namespace
