Partial Class FrmRekapSiswa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox185.Size = New System.Drawing.Size(58, 20)
        Me.TextBox185.TabIndex = 43
        Me.TextBox220.Location = New System.Drawing.Point(-96, 243)
        Me.TextBox220.MaxLength = 50
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(122, 20)
        Me.TextBox220.TabIndex = 55
        Me.TextBox186.Location = New System.Drawing.Point(-160, 90)
        Me.TextBox186.MaxLength = 50
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(58, 20)
        Me.TextBox186.TabIndex = 57
        Me.TextBox187.Location = New System.Drawing.Point(-32, 90)
        Me.TextBox187.MaxLength = 50
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(58, 20)
        Me.TextBox187.TabIndex = 57
        Me.TextBox219.Location = New System.Drawing.Point(-288, 221)
        Me.TextBox219.MaxLength = 50
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(58, 20)
        Me.TextBox219.TabIndex = 44
        Me.TextBox188.Location = New System.Drawing.Point(-288, 112)
        Me.TextBox188.MaxLength = 50
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(58, 20)
        Me.TextBox188.TabIndex = 44
        Me.TextBox189.Location = New System.Drawing.Point(-224, 112)
        Me.TextBox189.MaxLength = 50
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(58, 20)
        Me.TextBox189.TabIndex = 56
        Me.TextBox218.Location = New System.Drawing.Point(-160, 199)
        Me.TextBox218.MaxLength = 50
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(58, 20)
        Me.TextBox218.TabIndex = 57
        Me.TextBox190.Location = New System.Drawing.Point(-96, 112)
        Me.TextBox190.MaxLength = 50
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(58, 20)
        Me.TextBox190.TabIndex = 56
        Me.TextBox191.Location = New System.Drawing.Point(-32, 112)
        Me.TextBox191.MaxLength = 50
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(58, 20)
        Me.TextBox191.TabIndex = 57
        Me.TextBox217.Location = New System.Drawing.Point(-352, 221)
        Me.TextBox217.MaxLength = 50
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(58, 20)
        Me.TextBox217.TabIndex = 43
        Me.TextBox192.Location = New System.Drawing.Point(-160, 112)
        Me.TextBox192.MaxLength = 50
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(58, 20)
        Me.TextBox192.TabIndex = 57
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(-486, 115)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(89, 13)
        Me.Label103.TabIndex = 76
        Me.Label103.Text = "Siswa Pengulang"
        Me.TextBox216.Location = New System.Drawing.Point(-224, 243)
        Me.TextBox216.MaxLength = 50
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(122, 20)
        Me.TextBox216.TabIndex = 52
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(-486, 137)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(106, 13)
        Me.Label104.TabIndex = 77
        Me.Label104.Text = "Siswa Pindah Masuk"
        Me.TextBox193.Location = New System.Drawing.Point(-352, 134)
        Me.TextBox193.MaxLength = 4
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(58, 20)
        Me.TextBox193.TabIndex = 15
        Me.TextBox215.Location = New System.Drawing.Point(-96, 199)
        Me.TextBox215.MaxLength = 50
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(58, 20)
        Me.TextBox215.TabIndex = 56
        Me.TextBox194.Location = New System.Drawing.Point(-224, 134)
        Me.TextBox194.MaxLength = 4
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(58, 20)
        Me.TextBox194.TabIndex = 17
        Me.TextBox195.Location = New System.Drawing.Point(-288, 134)
        Me.TextBox195.MaxLength = 4
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(58, 20)
        Me.TextBox195.TabIndex = 16
        Me.TextBox214.Location = New System.Drawing.Point(-352, 243)
        Me.TextBox214.MaxLength = 50
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(122, 20)
        Me.TextBox214.TabIndex = 51
        Me.TextBox196.Location = New System.Drawing.Point(-96, 134)
        Me.TextBox196.MaxLength = 4
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(58, 20)
        Me.TextBox196.TabIndex = 19
        Me.TextBox197.Location = New System.Drawing.Point(-160, 134)
        Me.TextBox197.MaxLength = 4
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(58, 20)
        Me.TextBox197.TabIndex = 18
        Me.TextBox213.Location = New System.Drawing.Point(-288, 199)
        Me.TextBox213.MaxLength = 50
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(58, 20)
        Me.TextBox213.TabIndex = 57
        Me.TextBox198.Location = New System.Drawing.Point(-32, 134)
        Me.TextBox198.MaxLength = 4
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(58, 20)
        Me.TextBox198.TabIndex = 20
        Me.TextBox199.Location = New System.Drawing.Point(-352, 156)
        Me.TextBox199.MaxLength = 4
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(58, 20)
        Me.TextBox199.TabIndex = 15
        Me.TextBox212.Location = New System.Drawing.Point(-224, 199)
        Me.TextBox212.MaxLength = 50
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(58, 20)
        Me.TextBox212.TabIndex = 56
        Me.TextBox200.Location = New System.Drawing.Point(-224, 156)
        Me.TextBox200.MaxLength = 4
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(58, 20)
        Me.TextBox200.TabIndex = 17
        Me.TextBox201.Location = New System.Drawing.Point(-288, 156)
        Me.TextBox201.MaxLength = 4
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(58, 20)
        Me.TextBox201.TabIndex = 16
        Me.TextBox211.Location = New System.Drawing.Point(-352, 199)
        Me.TextBox211.MaxLength = 50
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(58, 20)
        Me.TextBox211.TabIndex = 56
        Me.TextBox202.Location = New System.Drawing.Point(-96, 156)
        Me.TextBox202.MaxLength = 4
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(58, 20)
        Me.TextBox202.TabIndex = 19
        Me.TextBox203.Location = New System.Drawing.Point(-160, 156)
        Me.TextBox203.MaxLength = 4
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(58, 20)
        Me.TextBox203.TabIndex = 18
        Me.TextBox210.Location = New System.Drawing.Point(-32, 177)
        Me.TextBox210.MaxLength = 50
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(58, 20)
        Me.TextBox210.TabIndex = 57
        Me.TextBox204.Location = New System.Drawing.Point(-32, 156)
        Me.TextBox204.MaxLength = 4
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(58, 20)
        Me.TextBox204.TabIndex = 20
        Me.TextBox205.Location = New System.Drawing.Point(-352, 177)
        Me.TextBox205.MaxLength = 50
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(58, 20)
        Me.TextBox205.TabIndex = 56
        Me.TextBox209.Location = New System.Drawing.Point(-160, 177)
        Me.TextBox209.MaxLength = 50
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(58, 20)
        Me.TextBox209.TabIndex = 57
        Me.TextBox206.Location = New System.Drawing.Point(-224, 177)
        Me.TextBox206.MaxLength = 50
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(58, 20)
        Me.TextBox206.TabIndex = 56
        Me.TextBox207.Location = New System.Drawing.Point(-288, 178)
        Me.TextBox207.MaxLength = 50
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(58, 20)
        Me.TextBox207.TabIndex = 57
        Me.TextBox208.Location = New System.Drawing.Point(-96, 177)
        Me.TextBox208.MaxLength = 50
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(58, 20)
        Me.TextBox208.TabIndex = 56
        Me.GroupBox8.Controls.Add(Me.Panel36)
        Me.GroupBox8.Location = New System.Drawing.Point(518, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(435, 68)
        Me.GroupBox8.TabIndex = 66
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Jumlah  Rombel Tahun Lalu"
        Me.GroupBox8.Visible = False
        Me.Panel36.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel36.Controls.Add(Me.Label106)
        Me.Panel36.Controls.Add(Me.Label107)
        Me.Panel36.Controls.Add(Me.TextBox144)
        Me.Panel36.Controls.Add(Me.TextBox145)
        Me.Panel36.Controls.Add(Me.Label108)
        Me.Panel36.Controls.Add(Me.TextBox146)
        Me.Panel36.Location = New System.Drawing.Point(6, 19)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(423, 38)
        Me.Panel36.TabIndex = 61
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(16, 12)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(48, 13)
        Me.Label106.TabIndex = 49
        Me.Label106.Text = "Kelas 10"
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(169, 11)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(48, 13)
        Me.Label107.TabIndex = 50
        Me.Label107.Text = "Kelas 11"
        Me.TextBox144.Location = New System.Drawing.Point(84, 8)
        Me.TextBox144.MaxLength = 4
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(56, 20)
        Me.TextBox144.TabIndex = 59
        Me.TextBox145.Location = New System.Drawing.Point(227, 8)
        Me.TextBox145.MaxLength = 4
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(56, 20)
        Me.TextBox145.TabIndex = 60
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(296, 13)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(48, 13)
        Me.Label108.TabIndex = 53
        Me.Label108.Text = "Kelas 12"
        Me.TextBox146.Location = New System.Drawing.Point(355, 9)
        Me.TextBox146.MaxLength = 4
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(56, 20)
        Me.TextBox146.TabIndex = 61
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(140, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 28)
        Me.Button2.TabIndex = 201
        Me.Button2.Text = "&Tutup"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(33, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 13)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Siswa Pindah Keluar"
        Me.TextBox6.Location = New System.Drawing.Point(359, 225)
        Me.TextBox6.MaxLength = 50
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(58, 20)
        Me.TextBox6.TabIndex = 57
        Me.TextBox7.Location = New System.Drawing.Point(487, 225)
        Me.TextBox7.MaxLength = 50
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(58, 20)
        Me.TextBox7.TabIndex = 57
        Me.TextBox8.Location = New System.Drawing.Point(487, 203)
        Me.TextBox8.MaxLength = 50
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(58, 20)
        Me.TextBox8.TabIndex = 57
        Me.TextBox9.Location = New System.Drawing.Point(423, 225)
        Me.TextBox9.MaxLength = 50
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(58, 20)
        Me.TextBox9.TabIndex = 56
        Me.TextBox10.Location = New System.Drawing.Point(295, 225)
        Me.TextBox10.MaxLength = 50
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(58, 20)
        Me.TextBox10.TabIndex = 56
        Me.TextBox11.Location = New System.Drawing.Point(423, 247)
        Me.TextBox11.MaxLength = 50
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(122, 20)
        Me.TextBox11.TabIndex = 55
        Me.TextBox14.Location = New System.Drawing.Point(231, 225)
        Me.TextBox14.MaxLength = 50
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(58, 20)
        Me.TextBox14.TabIndex = 44
        Me.TextBox15.Location = New System.Drawing.Point(359, 203)
        Me.TextBox15.MaxLength = 50
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(58, 20)
        Me.TextBox15.TabIndex = 57
        Me.TextBox16.Location = New System.Drawing.Point(167, 225)
        Me.TextBox16.MaxLength = 50
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(58, 20)
        Me.TextBox16.TabIndex = 43
        Me.TextBox17.Location = New System.Drawing.Point(295, 247)
        Me.TextBox17.MaxLength = 50
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(122, 20)
        Me.TextBox17.TabIndex = 52
        Me.TextBox18.Location = New System.Drawing.Point(423, 203)
        Me.TextBox18.MaxLength = 50
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(58, 20)
        Me.TextBox18.TabIndex = 56
        Me.TextBox19.Location = New System.Drawing.Point(167, 247)
        Me.TextBox19.MaxLength = 50
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(122, 20)
        Me.TextBox19.TabIndex = 51
        Me.TextBox37.Location = New System.Drawing.Point(231, 203)
        Me.TextBox37.MaxLength = 50
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(58, 20)
        Me.TextBox37.TabIndex = 57
        Me.TextBox38.Location = New System.Drawing.Point(295, 203)
        Me.TextBox38.MaxLength = 50
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(58, 20)
        Me.TextBox38.TabIndex = 56
        Me.TextBox39.Location = New System.Drawing.Point(167, 203)
        Me.TextBox39.MaxLength = 50
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(58, 20)
        Me.TextBox39.TabIndex = 56
        Me.TextBox40.Location = New System.Drawing.Point(487, 181)
        Me.TextBox40.MaxLength = 50
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(58, 20)
        Me.TextBox40.TabIndex = 57
        Me.TextBox41.Location = New System.Drawing.Point(359, 181)
        Me.TextBox41.MaxLength = 50
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(58, 20)
        Me.TextBox41.TabIndex = 57
        Me.TextBox42.Location = New System.Drawing.Point(423, 181)
        Me.TextBox42.MaxLength = 50
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(58, 20)
        Me.TextBox42.TabIndex = 56
        Me.TextBox61.Location = New System.Drawing.Point(231, 182)
        Me.TextBox61.MaxLength = 50
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(58, 20)
        Me.TextBox61.TabIndex = 57
        Me.TextBox62.Location = New System.Drawing.Point(295, 181)
        Me.TextBox62.MaxLength = 50
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(58, 20)
        Me.TextBox62.TabIndex = 56
        Me.TextBox63.Location = New System.Drawing.Point(167, 181)
        Me.TextBox63.MaxLength = 50
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(58, 20)
        Me.TextBox63.TabIndex = 56
        Me.TextBox64.Location = New System.Drawing.Point(487, 160)
        Me.TextBox64.MaxLength = 4
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(58, 20)
        Me.TextBox64.TabIndex = 20
        Me.TextBox65.Location = New System.Drawing.Point(359, 160)
        Me.TextBox65.MaxLength = 4
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(58, 20)
        Me.TextBox65.TabIndex = 18
        Me.TextBox66.Location = New System.Drawing.Point(423, 160)
        Me.TextBox66.MaxLength = 4
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(58, 20)
        Me.TextBox66.TabIndex = 19
        Me.TextBox67.Location = New System.Drawing.Point(231, 160)
        Me.TextBox67.MaxLength = 4
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(58, 20)
        Me.TextBox67.TabIndex = 16
        Me.TextBox68.Location = New System.Drawing.Point(295, 160)
        Me.TextBox68.MaxLength = 4
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(58, 20)
        Me.TextBox68.TabIndex = 17
        Me.TextBox69.Location = New System.Drawing.Point(167, 160)
        Me.TextBox69.MaxLength = 4
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(58, 20)
        Me.TextBox69.TabIndex = 15
        Me.TextBox70.Location = New System.Drawing.Point(487, 138)
        Me.TextBox70.MaxLength = 4
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(58, 20)
        Me.TextBox70.TabIndex = 20
        Me.TextBox71.Location = New System.Drawing.Point(359, 138)
        Me.TextBox71.MaxLength = 4
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(58, 20)
        Me.TextBox71.TabIndex = 18
        Me.TextBox72.Location = New System.Drawing.Point(423, 138)
        Me.TextBox72.MaxLength = 4
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(58, 20)
        Me.TextBox72.TabIndex = 19
        Me.TextBox73.Location = New System.Drawing.Point(231, 138)
        Me.TextBox73.MaxLength = 4
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(58, 20)
        Me.TextBox73.TabIndex = 16
        Me.TextBox74.Location = New System.Drawing.Point(295, 138)
        Me.TextBox74.MaxLength = 4
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(58, 20)
        Me.TextBox74.TabIndex = 17
        Me.TextBox75.Location = New System.Drawing.Point(167, 138)
        Me.TextBox75.MaxLength = 4
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(58, 20)
        Me.TextBox75.TabIndex = 15
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(33, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 13)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Siswa Pindah Masuk"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(33, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Siswa Pengulang"
        Me.TextBox76.Location = New System.Drawing.Point(359, 116)
        Me.TextBox76.MaxLength = 50
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(58, 20)
        Me.TextBox76.TabIndex = 57
        Me.TextBox77.Location = New System.Drawing.Point(487, 116)
        Me.TextBox77.MaxLength = 50
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(58, 20)
        Me.TextBox77.TabIndex = 57
        Me.TextBox78.Location = New System.Drawing.Point(423, 116)
        Me.TextBox78.MaxLength = 50
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(58, 20)
        Me.TextBox78.TabIndex = 56
        Me.TextBox79.Location = New System.Drawing.Point(295, 116)
        Me.TextBox79.MaxLength = 50
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(58, 20)
        Me.TextBox79.TabIndex = 56
        Me.TextBox80.Location = New System.Drawing.Point(231, 116)
        Me.TextBox80.MaxLength = 50
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(58, 20)
        Me.TextBox80.TabIndex = 44
        Me.TextBox81.Location = New System.Drawing.Point(487, 94)
        Me.TextBox81.MaxLength = 50
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(58, 20)
        Me.TextBox81.TabIndex = 57
        Me.TextBox82.Location = New System.Drawing.Point(359, 94)
        Me.TextBox82.MaxLength = 50
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(58, 20)
        Me.TextBox82.TabIndex = 57
        Me.TextBox83.Location = New System.Drawing.Point(167, 116)
        Me.TextBox83.MaxLength = 50
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(58, 20)
        Me.TextBox83.TabIndex = 43
        Me.TextBox84.Location = New System.Drawing.Point(423, 94)
        Me.TextBox84.MaxLength = 50
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(58, 20)
        Me.TextBox84.TabIndex = 56
        Me.TextBox85.Location = New System.Drawing.Point(231, 94)
        Me.TextBox85.MaxLength = 50
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(58, 20)
        Me.TextBox85.TabIndex = 57
        Me.TextBox86.Location = New System.Drawing.Point(295, 94)
        Me.TextBox86.MaxLength = 50
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(58, 20)
        Me.TextBox86.TabIndex = 56
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(33, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "Siswa Naik"
        Me.TextBox87.Location = New System.Drawing.Point(167, 94)
        Me.TextBox87.MaxLength = 50
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(58, 20)
        Me.TextBox87.TabIndex = 56
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(33, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 13)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Siswa baru Kelas 10"
        Me.TextBox88.Location = New System.Drawing.Point(167, 72)
        Me.TextBox88.MaxLength = 4
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(58, 20)
        Me.TextBox88.TabIndex = 1
        Me.TextBox89.Location = New System.Drawing.Point(231, 72)
        Me.TextBox89.MaxLength = 4
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(58, 20)
        Me.TextBox89.TabIndex = 2
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Location = New System.Drawing.Point(20, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(531, 49)
        Me.Panel1.TabIndex = 72
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(483, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 13)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "Pr"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(362, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 13)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Pr"
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(439, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "Kelas 11"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(423, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 74
        Me.Label12.Text = "Lk"
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(318, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "Kelas 11"
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(302, 29)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Lk"
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(190, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 13)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "Kelas 10"
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(17, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "Uraian"
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(233, 29)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 13)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Pr"
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(173, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 13)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Lk"
        Me.GroupBox1.Controls.Add(Me.TextBox90)
        Me.GroupBox1.Controls.Add(Me.TextBox91)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBox92)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Location = New System.Drawing.Point(510, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(435, 63)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Jumlah  Rombel Saat Ini"
        Me.TextBox90.Location = New System.Drawing.Point(314, 51)
        Me.TextBox90.MaxLength = 50
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(87, 20)
        Me.TextBox90.TabIndex = 60
        Me.TextBox90.Visible = False
        Me.TextBox91.Location = New System.Drawing.Point(60, 48)
        Me.TextBox91.MaxLength = 50
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(87, 20)
        Me.TextBox91.TabIndex = 59
        Me.TextBox91.Visible = False
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(223, 54)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 13)
        Me.Label19.TabIndex = 58
        Me.Label19.Text = "Kelas 12 Agama"
        Me.Label19.Visible = False
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 51)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(87, 13)
        Me.Label20.TabIndex = 57
        Me.Label20.Text = "Kelas 12 Bahasa"
        Me.Label20.Visible = False
        Me.TextBox92.Location = New System.Drawing.Point(189, 54)
        Me.TextBox92.MaxLength = 50
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(87, 20)
        Me.TextBox92.TabIndex = 56
        Me.TextBox92.Visible = False
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(98, 57)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 13)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "Kelas 12 IPS"
        Me.Label21.Visible = False
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(286, 31)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 53
        Me.Label22.Text = "Kelas 12"
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(159, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 13)
        Me.Label23.TabIndex = 50
        Me.Label23.Text = "Kelas 11"
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 35)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 13)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Kelas 10"
        Me.Panel6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel6.Controls.Add(Me.GroupBox8)
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 353)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(929, 56)
        Me.Panel6.TabIndex = 203
        Me.Column4.HeaderText = "Rec#"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.HeaderText = "Nama Rombel"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.Width = 200
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tingkat Kelas"
        Me.DataGridViewTextBoxColumn2.Items.AddRange(New Object() {"Kelas 10", "Kelas 11", "Kelas 12"})
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn2.Width = 200
        Me.Column7.FillWeight = 150.0!
        Me.Column7.HeaderText = "Kurikulum"
        Me.Column7.Items.AddRange(New Object() {"Kurikulum 2013", "KTSP 2006", "Mandiri"})
        Me.Column7.Name = "Column7"
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column7.Width = 200
        Me.Column8.HeaderText = "Nama Ruang Kelas"
        Me.Column8.MaxInputLength = 50
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 200
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = "0"
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column1.HeaderText = "Jumlah Siswa (L)"
        Me.Column1.MaxInputLength = 4
        Me.Column1.Name = "Column1"
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = "0"
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column2.HeaderText = "Jumlah Siswa (P)"
        Me.Column2.MaxInputLength = 4
        Me.Column2.Name = "Column2"
        Me.Column3.HeaderText = "Nama Wali Kelas"
        Me.Column3.MaxInputLength = 50
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 200
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(929, 409)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.BNav)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmRekapSiswa"
        Me.Text = "IV. Rekap Data Siswa"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BNav.ResumeLayout(False)
        Me.BNav.PerformLayout()
        CType(Me.BSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
