Partial Class FrmRekapSiswa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(27, 209)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(141, 13)
        Me.Label72.TabIndex = 53
        Me.Label72.Text = "Pesantren Salafiyah Wustha"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(453, 183)
        Me.TextBox127.MaxLength = 4
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(58, 20)
        Me.TextBox127.TabIndex = 25
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(283, 162)
        Me.TextBox119.MaxLength = 5
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(58, 20)
        Me.TextBox119.TabIndex = 19
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(389, 206)
        Me.TextBox124.MaxLength = 5
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(58, 20)
        Me.TextBox124.TabIndex = 28
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(283, 184)
        Me.TextBox117.MaxLength = 4
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(58, 20)
        Me.TextBox117.TabIndex = 23
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(453, 161)
        Me.TextBox129.MaxLength = 5
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(58, 20)
        Me.TextBox129.TabIndex = 21
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(219, 206)
        Me.TextBox114.MaxLength = 5
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(58, 20)
        Me.TextBox114.TabIndex = 26
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(389, 184)
        Me.TextBox126.MaxLength = 4
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(58, 20)
        Me.TextBox126.TabIndex = 24
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(219, 95)
        Me.TextBox112.MaxLength = 5
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(58, 20)
        Me.TextBox112.TabIndex = 6
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(389, 162)
        Me.TextBox128.MaxLength = 5
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(58, 20)
        Me.TextBox128.TabIndex = 20
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(219, 73)
        Me.TextBox110.MaxLength = 4
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(58, 20)
        Me.TextBox110.TabIndex = 2
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(27, 76)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(28, 13)
        Me.Label79.TabIndex = 50
        Me.Label79.Text = "MTs"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(283, 206)
        Me.TextBox115.MaxLength = 5
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(58, 20)
        Me.TextBox115.TabIndex = 27
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(283, 95)
        Me.TextBox113.MaxLength = 5
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(58, 20)
        Me.TextBox113.TabIndex = 7
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(27, 188)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(99, 13)
        Me.Label75.TabIndex = 53
        Me.Label75.Text = "SMP di Luar Negeri"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(283, 73)
        Me.TextBox111.MaxLength = 4
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(58, 20)
        Me.TextBox111.TabIndex = 3
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(27, 98)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(30, 13)
        Me.Label78.TabIndex = 53
        Me.Label78.Text = "SMP"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.Controls.Add(Me.TextBox98)
        Me.TabPage2.Controls.Add(Me.TextBox99)
        Me.TabPage2.Controls.Add(Me.TextBox96)
        Me.TabPage2.Controls.Add(Me.TextBox97)
        Me.TabPage2.Controls.Add(Me.Label84)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.TextBox101)
        Me.TabPage2.Controls.Add(Me.TextBox103)
        Me.TabPage2.Controls.Add(Me.TextBox43)
        Me.TabPage2.Controls.Add(Me.TextBox102)
        Me.TabPage2.Controls.Add(Me.TextBox100)
        Me.TabPage2.Controls.Add(Me.TextBox24)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.TextBox45)
        Me.TabPage2.Controls.Add(Me.TextBox23)
        Me.TabPage2.Controls.Add(Me.TextBox25)
        Me.TabPage2.Controls.Add(Me.TextBox44)
        Me.TabPage2.Controls.Add(Me.TextBox26)
        Me.TabPage2.Controls.Add(Me.TextBox47)
        Me.TabPage2.Controls.Add(Me.TextBox46)
        Me.TabPage2.Controls.Add(Me.TextBox48)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.TextBox49)
        Me.TabPage2.Controls.Add(Me.TextBox51)
        Me.TabPage2.Controls.Add(Me.TextBox50)
        Me.TabPage2.Controls.Add(Me.TextBox53)
        Me.TabPage2.Controls.Add(Me.TextBox52)
        Me.TabPage2.Controls.Add(Me.TextBox54)
        Me.TabPage2.Controls.Add(Me.TextBox55)
        Me.TabPage2.Controls.Add(Me.TextBox57)
        Me.TabPage2.Controls.Add(Me.TextBox56)
        Me.TabPage2.Controls.Add(Me.TextBox59)
        Me.TabPage2.Controls.Add(Me.TextBox58)
        Me.TabPage2.Controls.Add(Me.TextBox60)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.TextBox141)
        Me.TabPage2.Controls.Add(Me.TextBox143)
        Me.TabPage2.Controls.Add(Me.TextBox142)
        Me.TabPage2.Controls.Add(Me.TextBox140)
        Me.TabPage2.Controls.Add(Me.TextBox33)
        Me.TabPage2.Controls.Add(Me.TextBox27)
        Me.TabPage2.Controls.Add(Me.TextBox29)
        Me.TabPage2.Controls.Add(Me.TextBox34)
        Me.TabPage2.Controls.Add(Me.TextBox28)
        Me.TabPage2.Controls.Add(Me.TextBox31)
        Me.TabPage2.Controls.Add(Me.TextBox30)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.TextBox32)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.TextBox36)
        Me.TabPage2.Controls.Add(Me.TextBox35)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.Panel17)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(921, 348)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Siswa dan Rombel TP 2016/2017"
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.Black
        Me.TextBox98.ForeColor = System.Drawing.Color.Black
        Me.TextBox98.Location = New System.Drawing.Point(478, 72)
        Me.TextBox98.MaxLength = 4
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(58, 20)
        Me.TextBox98.TabIndex = 86
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.Black
        Me.TextBox99.ForeColor = System.Drawing.Color.Black
        Me.TextBox99.Location = New System.Drawing.Point(414, 72)
        Me.TextBox99.MaxLength = 4
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(58, 20)
        Me.TextBox99.TabIndex = 85
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.Black
        Me.TextBox96.ForeColor = System.Drawing.Color.Black
        Me.TextBox96.Location = New System.Drawing.Point(350, 72)
        Me.TextBox96.MaxLength = 4
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(58, 20)
        Me.TextBox96.TabIndex = 84
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.Black
        Me.TextBox97.ForeColor = System.Drawing.Color.Black
        Me.TextBox97.Location = New System.Drawing.Point(286, 72)
        Me.TextBox97.MaxLength = 4
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(58, 20)
        Me.TextBox97.TabIndex = 83
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(23, 250)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(121, 13)
        Me.Label84.TabIndex = 82
        Me.Label84.Text = "Jumlah Rombel Saat Ini "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(23, 250)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(82, 13)
        Me.Label34.TabIndex = 82
        Me.Label34.Text = "Jumlah Saat Ini "
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(23, 228)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(104, 13)
        Me.Label65.TabIndex = 81
        Me.Label65.Text = "Siswa Total Saat Ini "
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(23, 228)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 13)
        Me.Label33.TabIndex = 81
        Me.Label33.Text = "Siswa Total Saat Ini "
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(23, 206)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(118, 13)
        Me.Label64.TabIndex = 80
        Me.Label64.Text = "Siswa DropOut Kembali"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(23, 206)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(118, 13)
        Me.Label32.TabIndex = 80
        Me.Label32.Text = "Siswa DropOut Kembali"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(23, 184)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(111, 13)
        Me.Label63.TabIndex = 79
        Me.Label63.Text = "Siswa DropOut Keluar"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(23, 184)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(111, 13)
        Me.Label31.TabIndex = 79
        Me.Label31.Text = "Siswa DropOut Keluar"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(23, 163)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(104, 13)
        Me.Label62.TabIndex = 78
        Me.Label62.Text = "Siswa Pindah Keluar"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(23, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Siswa Pindah Keluar"
        '
        'TextBox101
        '
        Me.TextBox101.Enabled = False
        Me.TextBox101.Location = New System.Drawing.Point(350, 225)
        Me.TextBox101.MaxLength = 4
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(58, 20)
        Me.TextBox101.TabIndex = 62
        '
        'TextBox103
        '
        Me.TextBox103.Enabled = False
        Me.TextBox103.Location = New System.Drawing.Point(478, 225)
        Me.TextBox103.MaxLength = 4
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(58, 20)
        Me.TextBox103.TabIndex = 64
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(478, 203)
        Me.TextBox43.MaxLength = 4
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(58, 20)
        Me.TextBox43.TabIndex = 58
        '
        'TextBox102
        '
        Me.TextBox102.Enabled = False
        Me.TextBox102.Location = New System.Drawing.Point(414, 225)
        Me.TextBox102.MaxLength = 4
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(58, 20)
        Me.TextBox102.TabIndex = 63
        '
        'TextBox100
        '
        Me.TextBox100.Enabled = False
        Me.TextBox100.Location = New System.Drawing.Point(286, 225)
        Me.TextBox100.MaxLength = 4
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(58, 20)
        Me.TextBox100.TabIndex = 61
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(414, 247)
        Me.TextBox24.MaxLength = 4
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(122, 20)
        Me.TextBox24.TabIndex = 67
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(222, 225)
        Me.TextBox1.MaxLength = 4
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(58, 20)
        Me.TextBox1.TabIndex = 60
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(350, 203)
        Me.TextBox45.MaxLength = 4
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(58, 20)
        Me.TextBox45.TabIndex = 56
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(158, 225)
        Me.TextBox23.MaxLength = 4
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(58, 20)
        Me.TextBox23.TabIndex = 59
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(286, 247)
        Me.TextBox25.MaxLength = 4
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(122, 20)
        Me.TextBox25.TabIndex = 66
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(414, 203)
        Me.TextBox44.MaxLength = 4
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(58, 20)
        Me.TextBox44.TabIndex = 57
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(158, 247)
        Me.TextBox26.MaxLength = 4
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(122, 20)
        Me.TextBox26.TabIndex = 65
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(222, 203)
        Me.TextBox47.MaxLength = 4
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(58, 20)
        Me.TextBox47.TabIndex = 54
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(286, 203)
        Me.TextBox46.MaxLength = 4
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(58, 20)
        Me.TextBox46.TabIndex = 55
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(158, 203)
        Me.TextBox48.MaxLength = 4
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(58, 20)
        Me.TextBox48.TabIndex = 53
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(478, 181)
        Me.TextBox4.MaxLength = 4
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(58, 20)
        Me.TextBox4.TabIndex = 52
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(350, 181)
        Me.TextBox2.MaxLength = 4
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(58, 20)
        Me.TextBox2.TabIndex = 50
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(414, 181)
        Me.TextBox5.MaxLength = 4
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(58, 20)
        Me.TextBox5.TabIndex = 51
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(222, 182)
        Me.TextBox12.MaxLength = 4
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(58, 20)
        Me.TextBox12.TabIndex = 48
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(286, 181)
        Me.TextBox3.MaxLength = 4
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(58, 20)
        Me.TextBox3.TabIndex = 49
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(158, 181)
        Me.TextBox13.MaxLength = 4
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(58, 20)
        Me.TextBox13.TabIndex = 47
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(478, 160)
        Me.TextBox49.MaxLength = 4
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(58, 20)
        Me.TextBox49.TabIndex = 46
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(350, 160)
        Me.TextBox51.MaxLength = 4
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(58, 20)
        Me.TextBox51.TabIndex = 44
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(414, 160)
        Me.TextBox50.MaxLength = 4
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(58, 20)
        Me.TextBox50.TabIndex = 45
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(222, 160)
        Me.TextBox53.MaxLength = 4
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(58, 20)
        Me.TextBox53.TabIndex = 42
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(286, 160)
        Me.TextBox52.MaxLength = 4
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(58, 20)
        Me.TextBox52.TabIndex = 43
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(158, 160)
        Me.TextBox54.MaxLength = 4
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(58, 20)
        Me.TextBox54.TabIndex = 41
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(478, 138)
        Me.TextBox55.MaxLength = 4
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(58, 20)
        Me.TextBox55.TabIndex = 40
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(350, 138)
        Me.TextBox57.MaxLength = 4
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(58, 20)
        Me.TextBox57.TabIndex = 38
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(414, 138)
        Me.TextBox56.MaxLength = 4
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(58, 20)
        Me.TextBox56.TabIndex = 39
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(222, 138)
        Me.TextBox59.MaxLength = 4
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(58, 20)
        Me.TextBox59.TabIndex = 36
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(286, 138)
        Me.TextBox58.MaxLength = 4
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(58, 20)
        Me.TextBox58.TabIndex = 37
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(158, 138)
        Me.TextBox60.MaxLength = 4
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(58, 20)
        Me.TextBox60.TabIndex = 35
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(23, 141)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(106, 13)
        Me.Label61.TabIndex = 77
        Me.Label61.Text = "Siswa Pindah Masuk"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(23, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 77
        Me.Label6.Text = "Siswa Pindah Masuk"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(23, 119)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(89, 13)
        Me.Label54.TabIndex = 76
        Me.Label54.Text = "Siswa Pengulang"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(23, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Siswa Pengulang"
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(350, 116)
        Me.TextBox141.MaxLength = 4
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(58, 20)
        Me.TextBox141.TabIndex = 32
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(478, 116)
        Me.TextBox143.MaxLength = 4
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(58, 20)
        Me.TextBox143.TabIndex = 34
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(414, 116)
        Me.TextBox142.MaxLength = 4
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(58, 20)
        Me.TextBox142.TabIndex = 33
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(286, 116)
        Me.TextBox140.MaxLength = 4
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(58, 20)
        Me.TextBox140.TabIndex = 31
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(222, 116)
        Me.TextBox33.MaxLength = 4
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(58, 20)
        Me.TextBox33.TabIndex = 30
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(478, 94)
        Me.TextBox27.MaxLength = 4
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(58, 20)
        Me.TextBox27.TabIndex = 28
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(350, 94)
        Me.TextBox29.MaxLength = 4
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(58, 20)
        Me.TextBox29.TabIndex = 26
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(158, 116)
        Me.TextBox34.MaxLength = 4
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(58, 20)
        Me.TextBox34.TabIndex = 29
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(414, 94)
        Me.TextBox28.MaxLength = 4
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(58, 20)
        Me.TextBox28.TabIndex = 27
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.Black
        Me.TextBox31.ForeColor = System.Drawing.Color.Black
        Me.TextBox31.Location = New System.Drawing.Point(222, 94)
        Me.TextBox31.MaxLength = 4
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(58, 20)
        Me.TextBox31.TabIndex = 24
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(286, 94)
        Me.TextBox30.MaxLength = 4
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(58, 20)
        Me.TextBox30.TabIndex = 25
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(23, 97)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(63, 13)
        Me.Label53.TabIndex = 75
        Me.Label53.Text = "Siswa Naik "
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(23, 97)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(60, 13)
        Me.Label55.TabIndex = 75
        Me.Label55.Text = "Siswa Naik"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.Black
        Me.TextBox32.ForeColor = System.Drawing.Color.Black
        Me.TextBox32.Location = New System.Drawing.Point(158, 94)
        Me.TextBox32.MaxLength = 4
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(58, 20)
        Me.TextBox32.TabIndex = 23
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(23, 75)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(114, 13)
        Me.Label52.TabIndex = 73
        Me.Label52.Text = "Siswa Baru Tingkat 10"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(158, 72)
        Me.TextBox36.MaxLength = 4
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(58, 20)
        Me.TextBox36.TabIndex = 21
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(222, 72)
        Me.TextBox35.MaxLength = 4
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(58, 20)
        Me.TextBox35.TabIndex = 22
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.Label51)
        Me.Panel2.Location = New System.Drawing.Point(11, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(531, 49)
        Me.Panel2.TabIndex = 72
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(483, 29)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(17, 13)
        Me.Label41.TabIndex = 75
        Me.Label41.Text = "Pr"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(362, 29)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(17, 13)
        Me.Label42.TabIndex = 55
        Me.Label42.Text = "Pr"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(439, 12)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(58, 13)
        Me.Label43.TabIndex = 76
        Me.Label43.Text = "Tingkat 12"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(423, 29)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(19, 13)
        Me.Label44.TabIndex = 74
        Me.Label44.Text = "Lk"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(318, 12)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(58, 13)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "Tingkat 11"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(302, 29)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(19, 13)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "Lk"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(190, 12)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(58, 13)
        Me.Label48.TabIndex = 54
        Me.Label48.Text = "Tingkat 10"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(17, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(38, 13)
        Me.Label49.TabIndex = 53
        Me.Label49.Text = "Uraian"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(233, 29)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 13)
        Me.Label50.TabIndex = 42
        Me.Label50.Text = "Pr"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(173, 29)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(19, 13)
        Me.Label51.TabIndex = 41
        Me.Label51.Text = "Lk"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel17.Controls.Add(Me.Label76)
        Me.Panel17.Controls.Add(Me.Label58)
        Me.Panel17.Controls.Add(Me.Label77)
        Me.Panel17.Controls.Add(Me.Label80)
        Me.Panel17.Controls.Add(Me.Label59)
        Me.Panel17.Controls.Add(Me.Label60)
        Me.Panel17.Controls.Add(Me.Label67)
        Me.Panel17.Controls.Add(Me.Label68)
        Me.Panel17.Controls.Add(Me.Label69)
        Me.Panel17.Controls.Add(Me.Label70)
        Me.Panel17.Location = New System.Drawing.Point(11, 18)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(531, 49)
        Me.Panel17.TabIndex = 72
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(483, 29)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(17, 13)
        Me.Label76.TabIndex = 75
        Me.Label76.Text = "Pr"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(362, 29)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 13)
        Me.Label58.TabIndex = 55
        Me.Label58.Text = "Pr"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(439, 12)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(48, 13)
        Me.Label77.TabIndex = 76
        Me.Label77.Text = "Kelas 11"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(423, 29)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(19, 13)
        Me.Label80.TabIndex = 74
        Me.Label80.Text = "Lk"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(318, 12)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(48, 13)
        Me.Label59.TabIndex = 55
        Me.Label59.Text = "Kelas 11"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(302, 29)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(19, 13)
        Me.Label60.TabIndex = 54
        Me.Label60.Text = "Lk"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(190, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(48, 13)
        Me.Label67.TabIndex = 54
        Me.Label67.Text = "Kelas 10"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(17, 22)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(38, 13)
        Me.Label68.TabIndex = 53
        Me.Label68.Text = "Uraian"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(233, 29)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(17, 13)
        Me.Label69.TabIndex = 42
        Me.Label69.Text = "Pr"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(173, 29)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(19, 13)
        Me.Label70.TabIndex = 41
        Me.Label70.Text = "Lk"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage4.Controls.Add(Me.DataGridView1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(921, 348)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "Rombel  Ganjil TP 2016/2017 "
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column7, Me.Column8, Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(915, 342)
        Me.DataGridView1.TabIndex = 72
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage6.Controls.Add(Me.Label124)
        Me.TabPage6.Controls.Add(Me.TextBox149)
        Me.TabPage6.Controls.Add(Me.TextBox150)
        Me.TabPage6.Controls.Add(Me.TextBox151)
        Me.TabPage6.Controls.Add(Me.TextBox152)
        Me.TabPage6.Controls.Add(Me.TextBox153)
        Me.TabPage6.Controls.Add(Me.TextBox154)
        Me.TabPage6.Controls.Add(Me.Label71)
        Me.TabPage6.Controls.Add(Me.Label115)
        Me.TabPage6.Controls.Add(Me.Label116)
        Me.TabPage6.Controls.Add(Me.Label119)
        Me.TabPage6.Controls.Add(Me.Label121)
        Me.TabPage6.Controls.Add(Me.Label123)
        Me.TabPage6.Controls.Add(Me.TextBox439)
        Me.TabPage6.Controls.Add(Me.TextBox441)
        Me.TabPage6.Controls.Add(Me.TextBox435)
        Me.TabPage6.Controls.Add(Me.TextBox440)
        Me.TabPage6.Controls.Add(Me.TextBox438)
        Me.TabPage6.Controls.Add(Me.TextBox444)
        Me.TabPage6.Controls.Add(Me.TextBox437)
        Me.TabPage6.Controls.Add(Me.TextBox433)
        Me.TabPage6.Controls.Add(Me.TextBox436)
        Me.TabPage6.Controls.Add(Me.TextBox443)
        Me.TabPage6.Controls.Add(Me.TextBox434)
        Me.TabPage6.Controls.Add(Me.TextBox442)
        Me.TabPage6.Controls.Add(Me.TextBox431)
        Me.TabPage6.Controls.Add(Me.TextBox432)
        Me.TabPage6.Controls.Add(Me.TextBox430)
        Me.TabPage6.Controls.Add(Me.TextBox429)
        Me.TabPage6.Controls.Add(Me.TextBox427)
        Me.TabPage6.Controls.Add(Me.TextBox428)
        Me.TabPage6.Controls.Add(Me.TextBox425)
        Me.TabPage6.Controls.Add(Me.TextBox426)
        Me.TabPage6.Controls.Add(Me.TextBox424)
        Me.TabPage6.Controls.Add(Me.TextBox423)
        Me.TabPage6.Controls.Add(Me.TextBox421)
        Me.TabPage6.Controls.Add(Me.TextBox422)
        Me.TabPage6.Controls.Add(Me.TextBox419)
        Me.TabPage6.Controls.Add(Me.TextBox420)
        Me.TabPage6.Controls.Add(Me.TextBox418)
        Me.TabPage6.Controls.Add(Me.TextBox417)
        Me.TabPage6.Controls.Add(Me.TextBox415)
        Me.TabPage6.Controls.Add(Me.TextBox416)
        Me.TabPage6.Controls.Add(Me.TextBox413)
        Me.TabPage6.Controls.Add(Me.TextBox414)
        Me.TabPage6.Controls.Add(Me.TextBox412)
        Me.TabPage6.Controls.Add(Me.Label125)
        Me.TabPage6.Controls.Add(Me.Label127)
        Me.TabPage6.Controls.Add(Me.TextBox409)
        Me.TabPage6.Controls.Add(Me.TextBox411)
        Me.TabPage6.Controls.Add(Me.TextBox410)
        Me.TabPage6.Controls.Add(Me.TextBox408)
        Me.TabPage6.Controls.Add(Me.TextBox407)
        Me.TabPage6.Controls.Add(Me.TextBox405)
        Me.TabPage6.Controls.Add(Me.TextBox403)
        Me.TabPage6.Controls.Add(Me.TextBox406)
        Me.TabPage6.Controls.Add(Me.TextBox404)
        Me.TabPage6.Controls.Add(Me.TextBox401)
        Me.TabPage6.Controls.Add(Me.TextBox402)
        Me.TabPage6.Controls.Add(Me.TextBox400)
        Me.TabPage6.Controls.Add(Me.Label131)
        Me.TabPage6.Controls.Add(Me.Panel4)
        Me.TabPage6.Controls.Add(Me.Panel5)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(921, 348)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Siswa dan Rombel TP 2015/16"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(22, 186)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(118, 13)
        Me.Label124.TabIndex = 204
        Me.Label124.Text = "Siswa Akhir 2015/2016"
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(482, 182)
        Me.TextBox149.MaxLength = 4
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(58, 20)
        Me.TextBox149.TabIndex = 135
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(354, 182)
        Me.TextBox150.MaxLength = 4
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(58, 20)
        Me.TextBox150.TabIndex = 133
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(418, 182)
        Me.TextBox151.MaxLength = 4
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(58, 20)
        Me.TextBox151.TabIndex = 134
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(226, 182)
        Me.TextBox152.MaxLength = 4
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(58, 20)
        Me.TextBox152.TabIndex = 131
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(290, 182)
        Me.TextBox153.MaxLength = 4
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(58, 20)
        Me.TextBox153.TabIndex = 132
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(162, 182)
        Me.TextBox154.MaxLength = 4
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(58, 20)
        Me.TextBox154.TabIndex = 130
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(22, 229)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(63, 13)
        Me.Label71.TabIndex = 197
        Me.Label71.Text = "Siswa Lulus"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(22, 251)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(79, 13)
        Me.Label115.TabIndex = 195
        Me.Label115.Text = "Jumlah Rombel"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(22, 251)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(82, 13)
        Me.Label116.TabIndex = 196
        Me.Label116.Text = "Jumlah Saat Ini "
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(22, 164)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(118, 13)
        Me.Label119.TabIndex = 191
        Me.Label119.Text = "Siswa DropOut Kembali"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(22, 141)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(111, 13)
        Me.Label121.TabIndex = 190
        Me.Label121.Text = "Siswa DropOut Keluar"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(22, 119)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(104, 13)
    End Sub

End Class
