<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIMain))
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.MenuLembaga = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuDataUmum = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuProfilLembaga = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSapras = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSarana = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSiswa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuRekapSiswa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuDataSiswa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuLulusan = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuPTK = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuDataPTK = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuRekapPTK = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Dim ToolStrip2 As System.Windows.Forms.ToolStrip
        ToolStrip2 = New System.Windows.Forms.ToolStrip()
        ToolStrip2.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip2
        '
        ToolStrip2.BackColor = System.Drawing.Color.SlateGray
        ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        ToolStrip2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        ToolStrip2.ImageScalingSize = New System.Drawing.Size(50, 50)
        ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton10, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton1, Me.ToolStripButton9, Me.ToolStripButton11, Me.ToolStripButton7, Me.ToolStripButton4, Me.ToolStripButton8, Me.ToolStripButton5})
        ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        ToolStrip2.Location = New System.Drawing.Point(0, 0)
        ToolStrip2.Name = "ToolStrip2"
        ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        ToolStrip2.Size = New System.Drawing.Size(1027, 75)
        ToolStrip2.TabIndex = 13
        ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.BackColor = System.Drawing.Color.SlateGray
        Me.ToolStripButton2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.BlueViolet
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(77, 72)
        Me.ToolStripButton2.Text = "     Siswa     "
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(54, 72)
        Me.ToolStripButton10.Text = "   PTK   "
        Me.ToolStripButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.BackColor = System.Drawing.Color.SlateGray
        Me.ToolStripButton3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton3.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(95, 72)
        Me.ToolStripButton3.Text = "  Raport K-13  "
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.BackColor = System.Drawing.Color.SlateGray
        Me.ToolStripButton6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton6.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(98, 72)
        Me.ToolStripButton6.Text = "  Raport KTSP  "
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(80, 72)
        Me.ToolStripButton1.Text = "Temp. K-13"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton9.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(83, 72)
        Me.ToolStripButton9.Text = "Temp. KTSP"
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton11.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(70, 72)
        Me.ToolStripButton11.Text = "UN/UAM"
        Me.ToolStripButton11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton11.Visible = False
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton7.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(74, 72)
        Me.ToolStripButton7.Text = "Imp. Guru"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton4.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.BlueViolet
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(65, 72)
        Me.ToolStripButton4.Text = "  Raport  "
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton4.Visible = False
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton8.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(86, 72)
        Me.ToolStripButton8.Text = "     Backup     "
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackColor = System.Drawing.Color.SlateGray
        Me.ToolStripButton5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton5.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.BlueViolet
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(76, 72)
        Me.ToolStripButton5.Text = "    Keluar    "
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuLembaga, Me.MenuSiswa, Me.MenuPTK})
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.TabIndex = 14
        '
        'MenuLembaga
        '
        Me.MenuLembaga.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuDataUmum, Me.MenuProfilLembaga, Me.MenuSapras, Me.MenuSarana})
        Me.MenuLembaga.Name = "MenuLembaga"
        Me.MenuLembaga.Text = "Lembaga"
        '
        'MenuDataUmum
        '
        Me.MenuDataUmum.Name = "MenuDataUmum"
        Me.MenuDataUmum.Text = "Data Umum Madrasah"
        '
        'MenuProfilLembaga
        '
        Me.MenuProfilLembaga.Name = "MenuProfilLembaga"
        Me.MenuProfilLembaga.Text = "Profil Lembaga"
        '
        'MenuSapras
        '
        Me.MenuSapras.Name = "MenuSapras"
        Me.MenuSapras.Text = "Sarana Prasarana"
        '
        'MenuSarana
        '
        Me.MenuSarana.Name = "MenuSarana"
        Me.MenuSarana.Text = "Sarana"
        '
        'MenuSiswa
        '
        Me.MenuSiswa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuRekapSiswa, Me.MenuDataSiswa, Me.MenuLulusan})
        Me.MenuSiswa.Name = "MenuSiswa"
        Me.MenuSiswa.Text = "Siswa"
        '
        'MenuRekapSiswa
        '
        Me.MenuRekapSiswa.Name = "MenuRekapSiswa"
        Me.MenuRekapSiswa.Text = "Rekap Siswa"
        '
        'MenuDataSiswa
        '
        Me.MenuDataSiswa.Name = "MenuDataSiswa"
        Me.MenuDataSiswa.Text = "Data Siswa"
        '
        'MenuLulusan
        '
        Me.MenuLulusan.Name = "MenuLulusan"
        Me.MenuLulusan.Text = "Lulusan"
        '
        'MenuPTK
        '
        Me.MenuPTK.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuDataPTK, Me.MenuRekapPTK})
        Me.MenuPTK.Name = "MenuPTK"
        Me.MenuPTK.Text = "PTK"
        '
        'MenuDataPTK
        '
        Me.MenuDataPTK.Name = "MenuDataPTK"
        Me.MenuDataPTK.Text = "Data PTK"
        '
        'MenuRekapPTK
        '
        Me.MenuRekapPTK.Name = "MenuRekapPTK"
        Me.MenuRekapPTK.Text = "Rekap PTK"
        '
        'StatusStrip
        '
        Me.StatusStrip.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 431)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1027, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(46, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'MDIMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1027, 453)
        Me.Controls.Add(ToolStrip2)
        Me.Controls.Add(Me.MenuStrip)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Controls.Add(Me.StatusStrip)
        Me.IsMdiContainer = True
        Me.Name = "MDIMain"
        Me.Text = "MDIMain"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        ToolStrip2.ResumeLayout(False)
        ToolStrip2.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuLembaga As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDataUmum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuProfilLembaga As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSapras As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSarana As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSiswa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRekapSiswa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDataSiswa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLulusan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPTK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDataPTK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRekapPTK As System.Windows.Forms.ToolStripMenuItem
End Class
