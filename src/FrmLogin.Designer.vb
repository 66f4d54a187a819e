<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNSM = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.cboTahun = New System.Windows.Forms.ComboBox
        Me.cboSemester = New System.Windows.Forms.ComboBox
        Me.btnMasuk = New System.Windows.Forms.Button
        Me.btnPenggunaBaru = New System.Windows.Forms.Button
        Me.btnKeluar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.AutoSize = True
        Me.Label1.Text = "NSM"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Password"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Tahun Pelajaran"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Semester"
        '
        'txtNSM
        '
        Me.txtNSM.Location = New System.Drawing.Point(140, 17)
        Me.txtNSM.Name = "txtNSM"
        Me.txtNSM.TabIndex = 4
        Me.txtNSM.Size = New System.Drawing.Size(190, 21)
        Me.txtNSM.MaxLength = 12
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(140, 52)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.TabIndex = 5
        Me.txtPassword.Size = New System.Drawing.Size(190, 21)
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'cboTahun
        '
        Me.cboTahun.Location = New System.Drawing.Point(140, 87)
        Me.cboTahun.Name = "cboTahun"
        Me.cboTahun.TabIndex = 6
        Me.cboTahun.Size = New System.Drawing.Size(190, 21)
        Me.cboTahun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'cboSemester
        '
        Me.cboSemester.Location = New System.Drawing.Point(140, 122)
        Me.cboSemester.Name = "cboSemester"
        Me.cboSemester.TabIndex = 7
        Me.cboSemester.Size = New System.Drawing.Size(190, 21)
        Me.cboSemester.Items.AddRange(New Object() {"Ganjil", "Genap"})
        Me.cboSemester.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btnMasuk
        '
        Me.btnMasuk.Location = New System.Drawing.Point(20, 165)
        Me.btnMasuk.Name = "btnMasuk"
        Me.btnMasuk.TabIndex = 8
        Me.btnMasuk.Size = New System.Drawing.Size(90, 30)
        Me.btnMasuk.Text = "Masuk"
        '
        'btnPenggunaBaru
        '
        Me.btnPenggunaBaru.Location = New System.Drawing.Point(120, 165)
        Me.btnPenggunaBaru.Name = "btnPenggunaBaru"
        Me.btnPenggunaBaru.TabIndex = 9
        Me.btnPenggunaBaru.Size = New System.Drawing.Size(110, 30)
        Me.btnPenggunaBaru.Text = "Pengguna Baru"
        '
        'btnKeluar
        '
        Me.btnKeluar.Location = New System.Drawing.Point(240, 165)
        Me.btnKeluar.Name = "btnKeluar"
        Me.btnKeluar.TabIndex = 10
        Me.btnKeluar.Size = New System.Drawing.Size(90, 30)
        Me.btnKeluar.Text = "Keluar"
        '
        'FrmLogin
        '
        Me.AcceptButton = Me.btnMasuk
        Me.CancelButton = Me.btnKeluar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SlateGray
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtNSM)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.cboTahun)
        Me.Controls.Add(Me.cboSemester)
        Me.Controls.Add(Me.btnMasuk)
        Me.Controls.Add(Me.btnPenggunaBaru)
        Me.Controls.Add(Me.btnKeluar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Masuk Aplikasi Raport"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNSM As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents cboTahun As System.Windows.Forms.ComboBox
    Friend WithEvents cboSemester As System.Windows.Forms.ComboBox
    Friend WithEvents btnMasuk As System.Windows.Forms.Button
    Friend WithEvents btnPenggunaBaru As System.Windows.Forms.Button
    Friend WithEvents btnKeluar As System.Windows.Forms.Button
End Class
