Partial Class FrmRekapSiswa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label123.TabIndex = 188
        Me.Label123.Text = "Siswa Pindah Keluar"
        '
        'TextBox439
        '
        Me.TextBox439.BackColor = System.Drawing.Color.Black
        Me.TextBox439.Location = New System.Drawing.Point(354, 226)
        Me.TextBox439.MaxLength = 4
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.ReadOnly = True
        Me.TextBox439.Size = New System.Drawing.Size(58, 20)
        Me.TextBox439.TabIndex = 145
        '
        'TextBox441
        '
        Me.TextBox441.Location = New System.Drawing.Point(482, 226)
        Me.TextBox441.MaxLength = 4
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New System.Drawing.Size(58, 20)
        Me.TextBox441.TabIndex = 147
        '
        'TextBox435
        '
        Me.TextBox435.BackColor = System.Drawing.Color.Black
        Me.TextBox435.ForeColor = System.Drawing.Color.Black
        Me.TextBox435.Location = New System.Drawing.Point(482, 204)
        Me.TextBox435.MaxLength = 4
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.ReadOnly = True
        Me.TextBox435.Size = New System.Drawing.Size(58, 20)
        Me.TextBox435.TabIndex = 141
        '
        'TextBox440
        '
        Me.TextBox440.Location = New System.Drawing.Point(418, 226)
        Me.TextBox440.MaxLength = 4
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New System.Drawing.Size(58, 20)
        Me.TextBox440.TabIndex = 146
        '
        'TextBox438
        '
        Me.TextBox438.BackColor = System.Drawing.Color.Black
        Me.TextBox438.Location = New System.Drawing.Point(290, 226)
        Me.TextBox438.MaxLength = 4
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.ReadOnly = True
        Me.TextBox438.Size = New System.Drawing.Size(58, 20)
        Me.TextBox438.TabIndex = 144
        '
        'TextBox444
        '
        Me.TextBox444.Location = New System.Drawing.Point(418, 248)
        Me.TextBox444.MaxLength = 4
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New System.Drawing.Size(122, 20)
        Me.TextBox444.TabIndex = 150
        '
        'TextBox437
        '
        Me.TextBox437.BackColor = System.Drawing.Color.Black
        Me.TextBox437.Location = New System.Drawing.Point(226, 226)
        Me.TextBox437.MaxLength = 4
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.ReadOnly = True
        Me.TextBox437.Size = New System.Drawing.Size(58, 20)
        Me.TextBox437.TabIndex = 143
        '
        'TextBox433
        '
        Me.TextBox433.Location = New System.Drawing.Point(354, 204)
        Me.TextBox433.MaxLength = 4
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New System.Drawing.Size(58, 20)
        Me.TextBox433.TabIndex = 139
        '
        'TextBox436
        '
        Me.TextBox436.BackColor = System.Drawing.Color.Black
        Me.TextBox436.Location = New System.Drawing.Point(162, 226)
        Me.TextBox436.MaxLength = 4
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.ReadOnly = True
        Me.TextBox436.Size = New System.Drawing.Size(58, 20)
        Me.TextBox436.TabIndex = 142
        '
        'TextBox443
        '
        Me.TextBox443.Location = New System.Drawing.Point(290, 248)
        Me.TextBox443.MaxLength = 4
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New System.Drawing.Size(122, 20)
        Me.TextBox443.TabIndex = 149
        '
        'TextBox434
        '
        Me.TextBox434.BackColor = System.Drawing.Color.Black
        Me.TextBox434.ForeColor = System.Drawing.Color.Black
        Me.TextBox434.Location = New System.Drawing.Point(418, 204)
        Me.TextBox434.MaxLength = 4
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.ReadOnly = True
        Me.TextBox434.Size = New System.Drawing.Size(58, 20)
        Me.TextBox434.TabIndex = 140
        '
        'TextBox442
        '
        Me.TextBox442.Location = New System.Drawing.Point(162, 248)
        Me.TextBox442.MaxLength = 4
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New System.Drawing.Size(122, 20)
        Me.TextBox442.TabIndex = 148
        '
        'TextBox431
        '
        Me.TextBox431.Location = New System.Drawing.Point(226, 204)
        Me.TextBox431.MaxLength = 4
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New System.Drawing.Size(58, 20)
        Me.TextBox431.TabIndex = 137
        '
        'TextBox432
        '
        Me.TextBox432.Location = New System.Drawing.Point(290, 204)
        Me.TextBox432.MaxLength = 4
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New System.Drawing.Size(58, 20)
        Me.TextBox432.TabIndex = 138
        '
        'TextBox430
        '
        Me.TextBox430.Location = New System.Drawing.Point(162, 204)
        Me.TextBox430.MaxLength = 4
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New System.Drawing.Size(58, 20)
        Me.TextBox430.TabIndex = 136
        '
        'TextBox429
        '
        Me.TextBox429.Location = New System.Drawing.Point(482, 160)
        Me.TextBox429.MaxLength = 4
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New System.Drawing.Size(58, 20)
        Me.TextBox429.TabIndex = 129
        '
        'TextBox427
        '
        Me.TextBox427.Location = New System.Drawing.Point(354, 160)
        Me.TextBox427.MaxLength = 4
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New System.Drawing.Size(58, 20)
        Me.TextBox427.TabIndex = 127
        '
        'TextBox428
        '
        Me.TextBox428.Location = New System.Drawing.Point(418, 160)
        Me.TextBox428.MaxLength = 4
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New System.Drawing.Size(58, 20)
        Me.TextBox428.TabIndex = 128
        '
        'TextBox425
        '
        Me.TextBox425.Location = New System.Drawing.Point(226, 160)
        Me.TextBox425.MaxLength = 4
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New System.Drawing.Size(58, 20)
        Me.TextBox425.TabIndex = 125
        '
        'TextBox426
        '
        Me.TextBox426.Location = New System.Drawing.Point(290, 160)
        Me.TextBox426.MaxLength = 4
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New System.Drawing.Size(58, 20)
        Me.TextBox426.TabIndex = 126
        '
        'TextBox424
        '
        Me.TextBox424.Location = New System.Drawing.Point(162, 160)
        Me.TextBox424.MaxLength = 4
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New System.Drawing.Size(58, 20)
        Me.TextBox424.TabIndex = 124
        '
        'TextBox423
        '
        Me.TextBox423.Location = New System.Drawing.Point(482, 138)
        Me.TextBox423.MaxLength = 4
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New System.Drawing.Size(58, 20)
        Me.TextBox423.TabIndex = 123
        '
        'TextBox421
        '
        Me.TextBox421.Location = New System.Drawing.Point(354, 138)
        Me.TextBox421.MaxLength = 4
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New System.Drawing.Size(58, 20)
        Me.TextBox421.TabIndex = 121
        '
        'TextBox422
        '
        Me.TextBox422.Location = New System.Drawing.Point(418, 138)
        Me.TextBox422.MaxLength = 4
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New System.Drawing.Size(58, 20)
        Me.TextBox422.TabIndex = 122
        '
        'TextBox419
        '
        Me.TextBox419.Location = New System.Drawing.Point(226, 138)
        Me.TextBox419.MaxLength = 4
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New System.Drawing.Size(58, 20)
        Me.TextBox419.TabIndex = 119
        '
        'TextBox420
        '
        Me.TextBox420.Location = New System.Drawing.Point(290, 138)
        Me.TextBox420.MaxLength = 4
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New System.Drawing.Size(58, 20)
        Me.TextBox420.TabIndex = 120
        '
        'TextBox418
        '
        Me.TextBox418.Location = New System.Drawing.Point(162, 138)
        Me.TextBox418.MaxLength = 4
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New System.Drawing.Size(58, 20)
        Me.TextBox418.TabIndex = 118
        '
        'TextBox417
        '
        Me.TextBox417.Location = New System.Drawing.Point(482, 116)
        Me.TextBox417.MaxLength = 4
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New System.Drawing.Size(58, 20)
        Me.TextBox417.TabIndex = 117
        '
        'TextBox415
        '
        Me.TextBox415.Location = New System.Drawing.Point(354, 116)
        Me.TextBox415.MaxLength = 4
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New System.Drawing.Size(58, 20)
        Me.TextBox415.TabIndex = 115
        '
        'TextBox416
        '
        Me.TextBox416.Location = New System.Drawing.Point(418, 116)
        Me.TextBox416.MaxLength = 4
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New System.Drawing.Size(58, 20)
        Me.TextBox416.TabIndex = 116
        '
        'TextBox413
        '
        Me.TextBox413.Location = New System.Drawing.Point(226, 116)
        Me.TextBox413.MaxLength = 4
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New System.Drawing.Size(58, 20)
        Me.TextBox413.TabIndex = 113
        '
        'TextBox414
        '
        Me.TextBox414.Location = New System.Drawing.Point(290, 116)
        Me.TextBox414.MaxLength = 4
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New System.Drawing.Size(58, 20)
        Me.TextBox414.TabIndex = 114
        '
        'TextBox412
        '
        Me.TextBox412.Location = New System.Drawing.Point(162, 116)
        Me.TextBox412.MaxLength = 4
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New System.Drawing.Size(58, 20)
        Me.TextBox412.TabIndex = 112
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(22, 97)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(106, 13)
        Me.Label125.TabIndex = 186
        Me.Label125.Text = "Siswa Pindah Masuk"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(22, 208)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(99, 13)
        Me.Label127.TabIndex = 184
        Me.Label127.Text = "Siswa Naik Tingkat"
        '
        'TextBox409
        '
        Me.TextBox409.Location = New System.Drawing.Point(354, 94)
        Me.TextBox409.MaxLength = 4
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New System.Drawing.Size(58, 20)
        Me.TextBox409.TabIndex = 109
        '
        'TextBox411
        '
        Me.TextBox411.Location = New System.Drawing.Point(482, 94)
        Me.TextBox411.MaxLength = 4
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New System.Drawing.Size(58, 20)
        Me.TextBox411.TabIndex = 111
        '
        'TextBox410
        '
        Me.TextBox410.Location = New System.Drawing.Point(418, 94)
        Me.TextBox410.MaxLength = 4
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New System.Drawing.Size(58, 20)
        Me.TextBox410.TabIndex = 110
        '
        'TextBox408
        '
        Me.TextBox408.Location = New System.Drawing.Point(290, 94)
        Me.TextBox408.MaxLength = 4
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New System.Drawing.Size(58, 20)
        Me.TextBox408.TabIndex = 108
        '
        'TextBox407
        '
        Me.TextBox407.Location = New System.Drawing.Point(226, 94)
        Me.TextBox407.MaxLength = 4
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New System.Drawing.Size(58, 20)
        Me.TextBox407.TabIndex = 107
        '
        'TextBox405
        '
        Me.TextBox405.Location = New System.Drawing.Point(482, 72)
        Me.TextBox405.MaxLength = 4
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New System.Drawing.Size(58, 20)
        Me.TextBox405.TabIndex = 105
        '
        'TextBox403
        '
        Me.TextBox403.Location = New System.Drawing.Point(354, 72)
        Me.TextBox403.MaxLength = 4
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New System.Drawing.Size(58, 20)
        Me.TextBox403.TabIndex = 103
        '
        'TextBox406
        '
        Me.TextBox406.Location = New System.Drawing.Point(162, 94)
        Me.TextBox406.MaxLength = 4
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New System.Drawing.Size(58, 20)
        Me.TextBox406.TabIndex = 106
        '
        'TextBox404
        '
        Me.TextBox404.Location = New System.Drawing.Point(418, 72)
        Me.TextBox404.MaxLength = 4
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New System.Drawing.Size(58, 20)
        Me.TextBox404.TabIndex = 104
        '
        'TextBox401
        '
        Me.TextBox401.Location = New System.Drawing.Point(226, 72)
        Me.TextBox401.MaxLength = 4
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New System.Drawing.Size(58, 20)
        Me.TextBox401.TabIndex = 101
        '
        'TextBox402
        '
        Me.TextBox402.Location = New System.Drawing.Point(290, 72)
        Me.TextBox402.MaxLength = 4
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New System.Drawing.Size(58, 20)
        Me.TextBox402.TabIndex = 102
        '
        'TextBox400
        '
        Me.TextBox400.Location = New System.Drawing.Point(162, 72)
        Me.TextBox400.MaxLength = 4
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New System.Drawing.Size(58, 20)
        Me.TextBox400.TabIndex = 100
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(22, 75)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(134, 13)
        Me.Label131.TabIndex = 179
        Me.Label131.Text = "Siswa Awal TP 2015/2016"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel4.Controls.Add(Me.Label133)
        Me.Panel4.Controls.Add(Me.Label134)
        Me.Panel4.Controls.Add(Me.Label135)
        Me.Panel4.Controls.Add(Me.Label136)
        Me.Panel4.Controls.Add(Me.Label137)
        Me.Panel4.Controls.Add(Me.Label138)
        Me.Panel4.Controls.Add(Me.Label139)
        Me.Panel4.Controls.Add(Me.Label140)
        Me.Panel4.Controls.Add(Me.Label141)
        Me.Panel4.Controls.Add(Me.Label142)
        Me.Panel4.Location = New System.Drawing.Point(11, 18)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(531, 49)
        Me.Panel4.TabIndex = 177
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(483, 29)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(17, 13)
        Me.Label133.TabIndex = 75
        Me.Label133.Text = "Pr"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(362, 29)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(17, 13)
        Me.Label134.TabIndex = 55
        Me.Label134.Text = "Pr"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(439, 12)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(58, 13)
        Me.Label135.TabIndex = 76
        Me.Label135.Text = "Tingkat 12"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(423, 29)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(19, 13)
        Me.Label136.TabIndex = 74
        Me.Label136.Text = "Lk"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(318, 12)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(58, 13)
        Me.Label137.TabIndex = 55
        Me.Label137.Text = "Tingkat 11"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(302, 29)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(19, 13)
        Me.Label138.TabIndex = 54
        Me.Label138.Text = "Lk"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(190, 12)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(58, 13)
        Me.Label139.TabIndex = 54
        Me.Label139.Text = "Tingkat 10"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(17, 22)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(38, 13)
        Me.Label140.TabIndex = 53
        Me.Label140.Text = "Uraian"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(233, 29)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(17, 13)
        Me.Label141.TabIndex = 42
        Me.Label141.Text = "Pr"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(173, 29)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(19, 13)
        Me.Label142.TabIndex = 41
        Me.Label142.Text = "Lk"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel5.Controls.Add(Me.Label143)
        Me.Panel5.Controls.Add(Me.Label144)
        Me.Panel5.Controls.Add(Me.Label145)
        Me.Panel5.Controls.Add(Me.Label146)
        Me.Panel5.Controls.Add(Me.Label147)
        Me.Panel5.Controls.Add(Me.Label148)
        Me.Panel5.Controls.Add(Me.Label149)
        Me.Panel5.Controls.Add(Me.Label150)
        Me.Panel5.Controls.Add(Me.Label151)
        Me.Panel5.Controls.Add(Me.Label152)
        Me.Panel5.Location = New System.Drawing.Point(11, 18)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(531, 49)
        Me.Panel5.TabIndex = 178
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(483, 29)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(17, 13)
        Me.Label143.TabIndex = 75
        Me.Label143.Text = "Pr"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(362, 29)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(17, 13)
        Me.Label144.TabIndex = 55
        Me.Label144.Text = "Pr"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(439, 12)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(48, 13)
        Me.Label145.TabIndex = 76
        Me.Label145.Text = "Kelas 11"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(423, 29)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(19, 13)
        Me.Label146.TabIndex = 74
        Me.Label146.Text = "Lk"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(318, 12)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(48, 13)
        Me.Label147.TabIndex = 55
        Me.Label147.Text = "Kelas 11"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(302, 29)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(19, 13)
        Me.Label148.TabIndex = 54
        Me.Label148.Text = "Lk"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(190, 12)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(48, 13)
        Me.Label149.TabIndex = 54
        Me.Label149.Text = "Kelas 10"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(17, 22)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(38, 13)
        Me.Label150.TabIndex = 53
        Me.Label150.Text = "Uraian"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(233, 29)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(17, 13)
        Me.Label151.TabIndex = 42
        Me.Label151.Text = "Pr"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(173, 29)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(19, 13)
        Me.Label152.TabIndex = 41
        Me.Label152.Text = "Lk"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Panel38)
        Me.GroupBox9.Location = New System.Drawing.Point(573, 119)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(435, 64)
        Me.GroupBox9.TabIndex = 68
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Jumlah  Lulusan"
        Me.GroupBox9.Visible = False
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel38.Controls.Add(Me.Label110)
        Me.Panel38.Controls.Add(Me.Label111)
        Me.Panel38.Controls.Add(Me.TextBox147)
        Me.Panel38.Controls.Add(Me.TextBox148)
        Me.Panel38.Location = New System.Drawing.Point(6, 19)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(423, 38)
        Me.Panel38.TabIndex = 61
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(219, 14)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(61, 13)
        Me.Label110.TabIndex = 44
        Me.Label110.Text = "Perempuan"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(76, 14)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(50, 13)
        Me.Label111.TabIndex = 43
        Me.Label111.Text = "Laki-Laki"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(132, 11)
        Me.TextBox147.MaxLength = 4
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(56, 20)
        Me.TextBox147.TabIndex = 66
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(286, 11)
        Me.TextBox148.MaxLength = 4
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(56, 20)
        Me.TextBox148.TabIndex = 67
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox93)
        Me.GroupBox3.Controls.Add(Me.TextBox94)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.TextBox95)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Location = New System.Drawing.Point(573, 189)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(435, 63)
        Me.GroupBox3.TabIndex = 70
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Jumlah  Rombel Saat Ini"
        Me.GroupBox3.Visible = False
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(314, 51)
        Me.TextBox93.MaxLength = 50
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(87, 20)
        Me.TextBox93.TabIndex = 60
        Me.TextBox93.Visible = False
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(60, 48)
        Me.TextBox94.MaxLength = 50
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(87, 20)
        Me.TextBox94.TabIndex = 59
        Me.TextBox94.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(223, 54)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(84, 13)
        Me.Label35.TabIndex = 58
        Me.Label35.Text = "Kelas 12 Agama"
        Me.Label35.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 51)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(87, 13)
        Me.Label36.TabIndex = 57
        Me.Label36.Text = "Kelas 12 Bahasa"
        Me.Label36.Visible = False
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(189, 54)
        Me.TextBox95.MaxLength = 50
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(87, 20)
        Me.TextBox95.TabIndex = 56
        Me.TextBox95.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(98, 57)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(68, 13)
        Me.Label37.TabIndex = 54
        Me.Label37.Text = "Kelas 12 IPS"
        Me.Label37.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(286, 31)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 13)
        Me.Label38.TabIndex = 53
        Me.Label38.Text = "Kelas 12"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(159, 31)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 13)
        Me.Label39.TabIndex = 50
        Me.Label39.Text = "Kelas 11"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 35)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 13)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "Kelas 10"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox176)
        Me.GroupBox4.Controls.Add(Me.TextBox177)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.TextBox178)
        Me.GroupBox4.Controls.Add(Me.Label87)
        Me.GroupBox4.Controls.Add(Me.Label88)
        Me.GroupBox4.Controls.Add(Me.Label89)
        Me.GroupBox4.Controls.Add(Me.Label90)
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Location = New System.Drawing.Point(574, 269)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(435, 63)
        Me.GroupBox4.TabIndex = 70
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Jumlah  Rombel Saat Ini"
        Me.GroupBox4.Visible = False
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(314, 51)
        Me.TextBox176.MaxLength = 50
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(87, 20)
        Me.TextBox176.TabIndex = 60
        Me.TextBox176.Visible = False
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(60, 48)
        Me.TextBox177.MaxLength = 50
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(87, 20)
        Me.TextBox177.TabIndex = 59
        Me.TextBox177.Visible = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(223, 54)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(84, 13)
        Me.Label85.TabIndex = 58
        Me.Label85.Text = "Kelas 12 Agama"
        Me.Label85.Visible = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 51)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(87, 13)
        Me.Label86.TabIndex = 57
        Me.Label86.Text = "Kelas 12 Bahasa"
        Me.Label86.Visible = False
        '
        'TextBox178
        '
        Me.TextBox178.Location = New System.Drawing.Point(189, 54)
        Me.TextBox178.MaxLength = 50
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(87, 20)
        Me.TextBox178.TabIndex = 56
        Me.TextBox178.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(98, 57)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(68, 13)
        Me.Label87.TabIndex = 54
        Me.Label87.Text = "Kelas 12 IPS"
        Me.Label87.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(286, 31)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 13)
        Me.Label88.TabIndex = 53
        Me.Label88.Text = "Kelas 12"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(159, 31)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(48, 13)
        Me.Label89.TabIndex = 50
        Me.Label89.Text = "Kelas 11"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 35)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(48, 13)
        Me.Label90.TabIndex = 49
        Me.Label90.Text = "Kelas 10"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label114)
        Me.GroupBox2.Controls.Add(Me.TextBox20)
        Me.GroupBox2.Controls.Add(Me.TextBox21)
        Me.GroupBox2.Controls.Add(Me.Label113)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label112)
        Me.GroupBox2.Controls.Add(Me.TextBox22)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label109)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label105)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.TextBox225)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.TextBox179)
        Me.GroupBox2.Controls.Add(Me.TextBox224)
        Me.GroupBox2.Controls.Add(Me.TextBox180)
        Me.GroupBox2.Controls.Add(Me.Label101)
        Me.GroupBox2.Controls.Add(Me.TextBox223)
        Me.GroupBox2.Controls.Add(Me.TextBox181)
        Me.GroupBox2.Controls.Add(Me.Label102)
        Me.GroupBox2.Controls.Add(Me.TextBox222)
        Me.GroupBox2.Controls.Add(Me.TextBox182)
        Me.GroupBox2.Controls.Add(Me.TextBox183)
        Me.GroupBox2.Controls.Add(Me.TextBox221)
        Me.GroupBox2.Controls.Add(Me.TextBox184)
        Me.GroupBox2.Controls.Add(Me.TextBox185)
        Me.GroupBox2.Controls.Add(Me.TextBox220)
        Me.GroupBox2.Controls.Add(Me.TextBox186)
        Me.GroupBox2.Controls.Add(Me.TextBox187)
        Me.GroupBox2.Controls.Add(Me.TextBox219)
        Me.GroupBox2.Controls.Add(Me.TextBox188)
        Me.GroupBox2.Controls.Add(Me.TextBox189)
        Me.GroupBox2.Controls.Add(Me.TextBox218)
        Me.GroupBox2.Controls.Add(Me.TextBox190)
        Me.GroupBox2.Controls.Add(Me.TextBox191)
        Me.GroupBox2.Controls.Add(Me.TextBox217)
        Me.GroupBox2.Controls.Add(Me.TextBox192)
        Me.GroupBox2.Controls.Add(Me.Label103)
        Me.GroupBox2.Controls.Add(Me.TextBox216)
        Me.GroupBox2.Controls.Add(Me.Label104)
        Me.GroupBox2.Controls.Add(Me.TextBox193)
        Me.GroupBox2.Controls.Add(Me.TextBox215)
        Me.GroupBox2.Controls.Add(Me.TextBox194)
        Me.GroupBox2.Controls.Add(Me.TextBox195)
        Me.GroupBox2.Controls.Add(Me.TextBox214)
        Me.GroupBox2.Controls.Add(Me.TextBox196)
        Me.GroupBox2.Controls.Add(Me.TextBox197)
        Me.GroupBox2.Controls.Add(Me.TextBox213)
        Me.GroupBox2.Controls.Add(Me.TextBox198)
        Me.GroupBox2.Controls.Add(Me.TextBox199)
        Me.GroupBox2.Controls.Add(Me.TextBox212)
        Me.GroupBox2.Controls.Add(Me.TextBox200)
        Me.GroupBox2.Controls.Add(Me.TextBox201)
        Me.GroupBox2.Controls.Add(Me.TextBox211)
        Me.GroupBox2.Controls.Add(Me.TextBox202)
        Me.GroupBox2.Controls.Add(Me.TextBox203)
        Me.GroupBox2.Controls.Add(Me.TextBox210)
        Me.GroupBox2.Controls.Add(Me.TextBox204)
        Me.GroupBox2.Controls.Add(Me.TextBox205)
        Me.GroupBox2.Controls.Add(Me.TextBox209)
        Me.GroupBox2.Controls.Add(Me.TextBox206)
        Me.GroupBox2.Controls.Add(Me.TextBox207)
        Me.GroupBox2.Controls.Add(Me.TextBox208)
        Me.GroupBox2.Location = New System.Drawing.Point(1, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(435, 63)
        Me.GroupBox2.TabIndex = 70
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Jumlah  Rombel Saat Ini"
        Me.GroupBox2.Visible = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(-486, 246)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(82, 13)
        Me.Label114.TabIndex = 82
        Me.Label114.Text = "Jumlah Saat Ini "
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(314, 51)
        Me.TextBox20.MaxLength = 50
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(87, 20)
        Me.TextBox20.TabIndex = 60
        Me.TextBox20.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(60, 48)
        Me.TextBox21.MaxLength = 50
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(87, 20)
        Me.TextBox21.TabIndex = 59
        Me.TextBox21.Visible = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(-486, 224)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(104, 13)
        Me.Label113.TabIndex = 81
        Me.Label113.Text = "Siswa Total Saat Ini "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(223, 54)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 13)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Kelas 12 Agama"
        Me.Label25.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 51)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(87, 13)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "Kelas 12 Bahasa"
        Me.Label26.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(-486, 202)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(118, 13)
        Me.Label112.TabIndex = 80
        Me.Label112.Text = "Siswa DropOut Kembali"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(189, 54)
        Me.TextBox22.MaxLength = 50
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(87, 20)
        Me.TextBox22.TabIndex = 56
        Me.TextBox22.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(98, 57)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 13)
        Me.Label27.TabIndex = 54
        Me.Label27.Text = "Kelas 12 IPS"
        Me.Label27.Visible = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(-486, 180)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(111, 13)
        Me.Label109.TabIndex = 79
        Me.Label109.Text = "Siswa DropOut Keluar"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(286, 31)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 13)
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "Kelas 12"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(159, 31)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 13)
        Me.Label29.TabIndex = 50
        Me.Label29.Text = "Kelas 11"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(-486, 159)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(104, 13)
        Me.Label105.TabIndex = 78
        Me.Label105.Text = "Siswa Pindah Keluar"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 35)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 13)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "Kelas 10"
        '
        'TextBox225
        '
        Me.TextBox225.Location = New System.Drawing.Point(-160, 221)
        Me.TextBox225.MaxLength = 50
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(58, 20)
        Me.TextBox225.TabIndex = 57
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel3.Controls.Add(Me.Label91)
        Me.Panel3.Controls.Add(Me.Label92)
        Me.Panel3.Controls.Add(Me.Label93)
        Me.Panel3.Controls.Add(Me.Label94)
        Me.Panel3.Controls.Add(Me.Label95)
        Me.Panel3.Controls.Add(Me.Label96)
        Me.Panel3.Controls.Add(Me.Label97)
        Me.Panel3.Controls.Add(Me.Label98)
        Me.Panel3.Controls.Add(Me.Label99)
        Me.Panel3.Controls.Add(Me.Label100)
        Me.Panel3.Location = New System.Drawing.Point(-499, 14)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(531, 49)
        Me.Panel3.TabIndex = 72
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(483, 29)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(17, 13)
        Me.Label91.TabIndex = 75
        Me.Label91.Text = "Pr"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(362, 29)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(17, 13)
        Me.Label92.TabIndex = 55
        Me.Label92.Text = "Pr"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(439, 12)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(48, 13)
        Me.Label93.TabIndex = 76
        Me.Label93.Text = "Kelas 11"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(423, 29)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(19, 13)
        Me.Label94.TabIndex = 74
        Me.Label94.Text = "Lk"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(318, 12)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(48, 13)
        Me.Label95.TabIndex = 55
        Me.Label95.Text = "Kelas 11"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(302, 29)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(19, 13)
        Me.Label96.TabIndex = 54
        Me.Label96.Text = "Lk"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(190, 12)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(48, 13)
        Me.Label97.TabIndex = 54
        Me.Label97.Text = "Kelas 10"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(17, 22)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 13)
        Me.Label98.TabIndex = 53
        Me.Label98.Text = "Uraian"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(233, 29)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(17, 13)
        Me.Label99.TabIndex = 42
        Me.Label99.Text = "Pr"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(173, 29)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(19, 13)
        Me.Label100.TabIndex = 41
        Me.Label100.Text = "Lk"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(-288, 68)
        Me.TextBox179.MaxLength = 4
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(58, 20)
        Me.TextBox179.TabIndex = 2
        '
        'TextBox224
        '
        Me.TextBox224.Location = New System.Drawing.Point(-32, 221)
        Me.TextBox224.MaxLength = 50
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(58, 20)
        Me.TextBox224.TabIndex = 57
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(-352, 68)
        Me.TextBox180.MaxLength = 4
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(58, 20)
        Me.TextBox180.TabIndex = 1
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(-486, 76)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(103, 13)
        Me.Label101.TabIndex = 73
        Me.Label101.Text = "Siswa baru Kelas 10"
        '
        'TextBox223
        '
        Me.TextBox223.Location = New System.Drawing.Point(-32, 199)
        Me.TextBox223.MaxLength = 50
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(58, 20)
        Me.TextBox223.TabIndex = 57
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(-352, 90)
        Me.TextBox181.MaxLength = 50
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(58, 20)
        Me.TextBox181.TabIndex = 56
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(-486, 93)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(60, 13)
        Me.Label102.TabIndex = 75
        Me.Label102.Text = "Siswa Naik"
        '
        'TextBox222
        '
        Me.TextBox222.Location = New System.Drawing.Point(-96, 221)
        Me.TextBox222.MaxLength = 50
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(58, 20)
        Me.TextBox222.TabIndex = 56
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(-224, 90)
        Me.TextBox182.MaxLength = 50
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(58, 20)
        Me.TextBox182.TabIndex = 56
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(-288, 90)
        Me.TextBox183.MaxLength = 50
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(58, 20)
        Me.TextBox183.TabIndex = 57
        '
        'TextBox221
        '
        Me.TextBox221.Location = New System.Drawing.Point(-224, 221)
        Me.TextBox221.MaxLength = 50
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(58, 20)
        Me.TextBox221.TabIndex = 56
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(-96, 90)
        Me.TextBox184.MaxLength = 50
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(58, 20)
        Me.TextBox184.TabIndex = 56
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(-352, 112)
        Me.TextBox185.MaxLength = 50
        Me.TextBox185.Name = "TextBox185"
    End Sub
End Class
