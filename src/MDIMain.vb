''' <summary>
''' The main window hosts the program's other forms as child windows. Each toolbar and menu handler
''' calls Closeall and then sets one form's default instance as a child of this window and shows it,
''' so switching screens replaces whatever was open. Load sets the status text, a stretched
''' background image, the icon and a title built from configuration values. It disables three
''' toolbar buttons when myID is empty. Closing the window, or choosing the toolbar exit, asks for
''' confirmation before the application ends.
''' </summary>
Public Class MDIMain
    Dim myConn As OleDb.OleDbConnection = New OleDb.OleDbConnection(MyconnStr)
    Dim sSiswa As String = ""
    Dim sGuru As String = ""
    Dim sLulusan As String = ""
    ''' <summary>
    ''' The counter only ever goes up, so titles keep rising after windows close: the third call to
    ''' ShowNewForm gives "Window 3" even if the first two are already gone.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)
        ' Create a new instance of the form and make it a child of this MDI form.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ' Incrementing before building the title makes the first window "Window 1" rather than
        ' "Window 0".
        m_ChildFormNumber += 1
        ChildForm.Text = "Window " & m_ChildFormNumber

        ChildForm.Show()
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub MDIMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' A No answer sets e.Cancel so the window stays open. Any other answer disposes the form
        ' and calls Application.Exit, which closes the remaining forms and ends the message loop.
        If MsgBox("Anda yakin akan keluar dari sistem aplikasi ?", MsgBoxStyle.YesNo, "Keluar Aplikasi") = MsgBoxResult.No Then
            e.Cancel = True
        Else
            Me.Dispose()
            Me.Close()
            Application.Exit()
        End If
    End Sub

    Private Sub TutUp()
        ' This is the same question as FormClosing, but with OK/Cancel buttons and a question
        ' icon. OK runs the exit steps, and Cancel matches an empty case, so nothing happens.
        Dim responds As DialogResult = MsgBox("Anda yakin akan keluar dari sistem aplikasi ?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Keluar Aplikasi")
        Select Case responds
            Case Windows.Forms.DialogResult.OK
                Me.Dispose()
                Me.Close()
                Application.Exit()
            Case Windows.Forms.DialogResult.Cancel
        End Select
    End Sub

    Private Sub MDIMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The status bar shows myID as it is when the form loads; it is not refreshed later.
        ToolStripStatusLabel.Text = "Aplikasi Pendataan Raport Dengan NSM : " & myID
        Dim myImage1 As String = IO.Path.Combine(Application.StartupPath, "background-app.jpg")
        Dim newImage1 As Image
        ' The image is looked up beside the program. Image.FromFile throws if the file is missing,
        ' and Load stops here before the title and the button checks run.
        newImage1 = Image.FromFile(myImage1)
        Me.BackgroundImageLayout = ImageLayout.Stretch
        Me.BackgroundImage = newImage1
        Me.Icon = Ico
        ' The title joins three configuration values with " - ", for example "A - B - C".
        Me.Text = AppConfigReader.setCompanyName1 & " - " & AppConfigReader.setAppVer & " - " & AppConfigReader.setCompanyName2
        ' In VB, comparing a string to Nothing treats Nothing as "", so both tests match the same
        ' values. With no ID, the import, report and export-file buttons (2, 4 and 8) stay
        ' disabled.
        If myID = "" Or myID = Nothing Then
            ToolStripButton2.Enabled = False
            ToolStripButton4.Enabled = False
            ToolStripButton8.Enabled = False
        End If

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Closing the children first means a form opened earlier is not left behind. Because the
        ' default instance is used, a form that was closed is created again fresh the next time it
        ' is accessed.
        Closeall()
        frmSettingKTSP.MdiParent = Me
        frmSettingKTSP.Show()
    End Sub

    ''' <summary>
    ''' Every navigation handler calls this before showing its form.
    ''' </summary>
    Sub Closeall()
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Closeall()
        FrmImportSiswa.MdiParent = Me
        FrmImportSiswa.Show()
    End Sub

    ''' <summary>
    ''' Several handlers named after ToolStripButtons are bound by their Handles clause to menu
    ''' items, such as MenuRekapSiswa here. Use the Handles clause, not the method name, to find
    ''' which control triggers a handler.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRekapSiswa.Click
        Closeall()
        FrmRekapSiswa.MdiParent = Me
        FrmRekapSiswa.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDataSiswa.Click

        Closeall()
        FrmDataSiswa.MdiParent = Me
        FrmDataSiswa.Show()


    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' This is the only toolbar button that routes to the confirmation in TutUp instead of
        ' opening a form.
        TutUp()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Closeall()
        frmRaport.MdiParent = Me
        frmRaport.Show()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRekapPTK.Click
        Closeall()
        FrmRekapPTK.MdiParent = Me
        FrmRekapPTK.Show()
    End Sub


    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Closeall()
        EksportFile.MdiParent = Me
        EksportFile.Show()

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLulusan.Click
        Closeall()
        frmLulusanSiswa.MdiParent = Me
        frmLulusanSiswa.Show()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        Closeall()
        FrmEksportPTK.MdiParent = Me
        FrmEksportPTK.Show()

    End Sub

    ''' <summary>
    ''' These are the same steps as ToolStripButton3_Click_1, which is bound by Handles to
    ''' ToolStripButton3 and opens FrmSetting.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Closeall()
        FrmSetting.MdiParent = Me
        FrmSetting.Show()

    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Closeall()
        frmEksportTemplate.MdiParent = Me
        frmEksportTemplate.Show()
    End Sub

    Private Sub ToolStripButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Closeall()
        FrmSetting.MdiParent = Me
        FrmSetting.Show()
    End Sub

    Private Sub ToolStripButton7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Closeall()
        frmEksportTemplateGuru.MdiParent = Me
        frmEksportTemplateGuru.Show()
    End Sub

    Private Sub ToolStripButton9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Closeall()
        frmEksportTemplateKTSP.MdiParent = Me
        frmEksportTemplateKTSP.Show()
    End Sub

    ''' <summary>
    ''' The name ends in _1 because ToolStripButton11_Click above already exists. This handler is
    ''' the one bound to ToolStripButton11.
    ''' </summary>
    Private Sub ToolStripButton11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Closeall()
        frmUSUAM.MdiParent = Me
        frmUSUAM.Show()


    End Sub

    ''' <summary>
    ''' The remaining menu handlers, down to MenuDataPTK, repeat the close-then-show steps, each for
    ''' its own form.
    ''' </summary>
    Private Sub MenuDataUmum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDataUmum.Click
        Closeall()
        DataUmum.MdiParent = Me
        DataUmum.Show()
    End Sub

    Private Sub MenuProfilLembaga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuProfilLembaga.Click
        Closeall()
        FrmProfilLembaga.MdiParent = Me
        FrmProfilLembaga.Show()
    End Sub

    Private Sub MenuSapras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSapras.Click
        Closeall()
        FrmSapras.MdiParent = Me
        FrmSapras.Show()
    End Sub

    Private Sub MenuSarana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSarana.Click
        Closeall()
        FrmSarana.MdiParent = Me
        FrmSarana.Show()
    End Sub

    ''' <summary>
    ''' The PTK data form opens the same way. The PTK export and summary forms are reached through
    ''' ToolStripButton10 and MenuRekapPTK.
    ''' </summary>
    Private Sub MenuDataPTK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDataPTK.Click
        Closeall()
        FrmDataPTK.MdiParent = Me
        FrmDataPTK.Show()
    End Sub

End Class
