<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSapras4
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
        Dim SumberListrikLabel As System.Windows.Forms.Label
        Dim SumberAirBersihLabel As System.Windows.Forms.Label
        Dim JaringanInternetLabel As System.Windows.Forms.Label
        Me.SumberListrikComboBox = New System.Windows.Forms.ComboBox
        Me.SumberAirBersihComboBox = New System.Windows.Forms.ComboBox
        Me.JaringanInternetComboBox = New System.Windows.Forms.ComboBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        SumberListrikLabel = New System.Windows.Forms.Label
        SumberAirBersihLabel = New System.Windows.Forms.Label
        JaringanInternetLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SumberListrikLabel
        '
        SumberListrikLabel.AutoSize = True
        SumberListrikLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SumberListrikLabel.ForeColor = System.Drawing.Color.Red
        SumberListrikLabel.Location = New System.Drawing.Point(30, 18)
        SumberListrikLabel.Name = "SumberListrikLabel"
        SumberListrikLabel.Size = New System.Drawing.Size(107, 13)
        SumberListrikLabel.TabIndex = 7
        SumberListrikLabel.Text = "E. Sumber Listrik:"
        '
        'SumberListrikComboBox
        '
        Me.SumberListrikComboBox.FormattingEnabled = True
        Me.SumberListrikComboBox.Items.AddRange(New Object() {"PLN", "Diesel/Generator", "Belum Tersedia"})
        Me.SumberListrikComboBox.Location = New System.Drawing.Point(162, 15)
        Me.SumberListrikComboBox.Name = "SumberListrikComboBox"
        Me.SumberListrikComboBox.Size = New System.Drawing.Size(121, 21)
        Me.SumberListrikComboBox.TabIndex = 8
        '
        'SumberAirBersihLabel
        '
        SumberAirBersihLabel.AutoSize = True
        SumberAirBersihLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SumberAirBersihLabel.ForeColor = System.Drawing.Color.Red
        SumberAirBersihLabel.Location = New System.Drawing.Point(30, 45)
        SumberAirBersihLabel.Name = "SumberAirBersihLabel"
        SumberAirBersihLabel.Size = New System.Drawing.Size(126, 13)
        SumberAirBersihLabel.TabIndex = 9
        SumberAirBersihLabel.Text = "F. Sumber Air Bersih:"
        '
        'SumberAirBersihComboBox
        '
        Me.SumberAirBersihComboBox.FormattingEnabled = True
        Me.SumberAirBersihComboBox.Items.AddRange(New Object() {"PAM", "Air Tanah (Sumur)", "Belum Tersedia"})
        Me.SumberAirBersihComboBox.Location = New System.Drawing.Point(162, 42)
        Me.SumberAirBersihComboBox.Name = "SumberAirBersihComboBox"
        Me.SumberAirBersihComboBox.Size = New System.Drawing.Size(121, 21)
        Me.SumberAirBersihComboBox.TabIndex = 10
        '
        'JaringanInternetLabel
        '
        JaringanInternetLabel.AutoSize = True
        JaringanInternetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JaringanInternetLabel.ForeColor = System.Drawing.Color.Red
        JaringanInternetLabel.Location = New System.Drawing.Point(30, 72)
        JaringanInternetLabel.Name = "JaringanInternetLabel"
        JaringanInternetLabel.Size = New System.Drawing.Size(124, 13)
        JaringanInternetLabel.TabIndex = 11
        JaringanInternetLabel.Text = "G. Jaringan Internet:"
        '
        'JaringanInternetComboBox
        '
        Me.JaringanInternetComboBox.FormattingEnabled = True
        Me.JaringanInternetComboBox.Items.AddRange(New Object() {"Baik", "Kurang Baik", "Belum Tersedia"})
        Me.JaringanInternetComboBox.Location = New System.Drawing.Point(162, 69)
        Me.JaringanInternetComboBox.Name = "JaringanInternetComboBox"
        Me.JaringanInternetComboBox.Size = New System.Drawing.Size(121, 21)
        Me.JaringanInternetComboBox.TabIndex = 12
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(128, 198)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(142, 43)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "Halaman Sebelumnya"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(279, 198)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 43)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Tutup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(47, 198)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 43)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Simpan"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel1.Controls.Add(SumberListrikLabel)
        Me.Panel1.Controls.Add(Me.SumberListrikComboBox)
        Me.Panel1.Controls.Add(SumberAirBersihLabel)
        Me.Panel1.Controls.Add(Me.SumberAirBersihComboBox)
        Me.Panel1.Controls.Add(JaringanInternetLabel)
        Me.Panel1.Controls.Add(Me.JaringanInternetComboBox)
        Me.Panel1.Location = New System.Drawing.Point(52, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(318, 142)
        Me.Panel1.TabIndex = 22
        '
        'FrmSapras4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 262)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Name = "FrmSapras4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SumberListrikComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SumberAirBersihComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JaringanInternetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
