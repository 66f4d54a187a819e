<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRaport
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.lbljeniskelamin = New System.Windows.Forms.Label()
        Me.lbltgllahir = New System.Windows.Forms.Label()
        Me.lblNama = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.btnSmtr6 = New System.Windows.Forms.Button()
        Me.btnSmtr5 = New System.Windows.Forms.Button()
        Me.btnSmtr4 = New System.Windows.Forms.Button()
        Me.btnSmtr3 = New System.Windows.Forms.Button()
        Me.btnSmtr2 = New System.Windows.Forms.Button()
        Me.btnSmtr1 = New System.Windows.Forms.Button()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.btnTemplate = New System.Windows.Forms.Button()
        Me.lblTemplate = New System.Windows.Forms.Label()
        Me.cboTemplate = New System.Windows.Forms.ComboBox()
        Me.ComboKurikulum = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SplitContainer2.Panel1.Controls.Add(Me.lbljeniskelamin)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lbltgllahir)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblNama)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer2.Size = New System.Drawing.Size(940, 521)
        Me.SplitContainer2.SplitterDistance = 94
        Me.SplitContainer2.TabIndex = 0
        '
        'lbljeniskelamin
        '
        Me.lbljeniskelamin.AutoSize = True
        Me.lbljeniskelamin.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbljeniskelamin.Location = New System.Drawing.Point(120, 59)
        Me.lbljeniskelamin.Name = "lbljeniskelamin"
        Me.lbljeniskelamin.Size = New System.Drawing.Size(0, 13)
        Me.lbljeniskelamin.TabIndex = 5
        '
        'lbltgllahir
        '
        Me.lbltgllahir.AutoSize = True
        Me.lbltgllahir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbltgllahir.Location = New System.Drawing.Point(120, 33)
        Me.lbltgllahir.Name = "lbltgllahir"
        Me.lbltgllahir.Size = New System.Drawing.Size(0, 13)
        Me.lbltgllahir.TabIndex = 4
        '
        'lblNama
        '
        Me.lblNama.AutoSize = True
        Me.lblNama.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblNama.Location = New System.Drawing.Point(120, 9)
        Me.lblNama.Name = "lblNama"
        Me.lblNama.Size = New System.Drawing.Size(0, 13)
        Me.lblNama.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(20, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Jenis Kelamin"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(20, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nama Siswa"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(20, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Tmp/Tgl. Lahir"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.BackColor = System.Drawing.Color.LightGreen
        Me.SplitContainer4.Panel1.Controls.Add(Me.btnSmtr6)
        Me.SplitContainer4.Panel1.Controls.Add(Me.btnSmtr5)
        Me.SplitContainer4.Panel1.Controls.Add(Me.btnSmtr4)
        Me.SplitContainer4.Panel1.Controls.Add(Me.btnSmtr3)
        Me.SplitContainer4.Panel1.Controls.Add(Me.btnSmtr2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.btnSmtr1)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer4.Size = New System.Drawing.Size(940, 423)
        Me.SplitContainer4.SplitterDistance = 170
        Me.SplitContainer4.TabIndex = 1
        '
        'btnSmtr6
        '
        Me.btnSmtr6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSmtr6.Location = New System.Drawing.Point(3, 189)
        Me.btnSmtr6.Name = "btnSmtr6"
        Me.btnSmtr6.Size = New System.Drawing.Size(105, 23)
        Me.btnSmtr6.TabIndex = 12
        Me.btnSmtr6.Text = "Semester 6"
        Me.btnSmtr6.UseVisualStyleBackColor = True
        '
        'btnSmtr5
        '
        Me.btnSmtr5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSmtr5.Location = New System.Drawing.Point(3, 160)
        Me.btnSmtr5.Name = "btnSmtr5"
        Me.btnSmtr5.Size = New System.Drawing.Size(105, 23)
        Me.btnSmtr5.TabIndex = 11
        Me.btnSmtr5.Text = "Semester 5"
        Me.btnSmtr5.UseVisualStyleBackColor = True
        '
        'btnSmtr4
        '
        Me.btnSmtr4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSmtr4.Location = New System.Drawing.Point(3, 131)
        Me.btnSmtr4.Name = "btnSmtr4"
        Me.btnSmtr4.Size = New System.Drawing.Size(105, 23)
        Me.btnSmtr4.TabIndex = 10
        Me.btnSmtr4.Text = "Semester 4"
        Me.btnSmtr4.UseVisualStyleBackColor = True
        '
        'btnSmtr3
        '
        Me.btnSmtr3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSmtr3.Location = New System.Drawing.Point(2, 102)
        Me.btnSmtr3.Name = "btnSmtr3"
        Me.btnSmtr3.Size = New System.Drawing.Size(105, 23)
        Me.btnSmtr3.TabIndex = 9
        Me.btnSmtr3.Text = "Semester 3"
        Me.btnSmtr3.UseVisualStyleBackColor = True
        '
        'btnSmtr2
        '
        Me.btnSmtr2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSmtr2.Location = New System.Drawing.Point(3, 73)
        Me.btnSmtr2.Name = "btnSmtr2"
        Me.btnSmtr2.Size = New System.Drawing.Size(105, 23)
        Me.btnSmtr2.TabIndex = 8
        Me.btnSmtr2.Text = "Semester 2"
        Me.btnSmtr2.UseVisualStyleBackColor = True
        '
        'btnSmtr1
        '
        Me.btnSmtr1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSmtr1.Location = New System.Drawing.Point(3, 44)
        Me.btnSmtr1.Name = "btnSmtr1"
        Me.btnSmtr1.Size = New System.Drawing.Size(105, 23)
        Me.btnSmtr1.TabIndex = 7
        Me.btnSmtr1.Text = "Semester 1"
        Me.btnSmtr1.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.btnTemplate)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lblTemplate)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cboTemplate)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ComboKurikulum)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Button6)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer3.Size = New System.Drawing.Size(766, 423)
        Me.SplitContainer3.SplitterDistance = 37
        Me.SplitContainer3.TabIndex = 0
        '
        'btnTemplate
        '
        Me.btnTemplate.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnTemplate.Location = New System.Drawing.Point(296, 6)
        Me.btnTemplate.Name = "btnTemplate"
        Me.btnTemplate.Size = New System.Drawing.Size(75, 23)
        Me.btnTemplate.TabIndex = 4
        Me.btnTemplate.Text = "Tampilkan"
        Me.btnTemplate.UseVisualStyleBackColor = False
        '
        'lblTemplate
        '
        Me.lblTemplate.AutoSize = True
        Me.lblTemplate.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTemplate.Location = New System.Drawing.Point(19, 8)
        Me.lblTemplate.Name = "lblTemplate"
        Me.lblTemplate.Size = New System.Drawing.Size(73, 13)
        Me.lblTemplate.TabIndex = 3
        Me.lblTemplate.Text = "Pilih Template"
        Me.lblTemplate.Visible = False
        '
        'cboTemplate
        '
        Me.cboTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTemplate.FormattingEnabled = True
        Me.cboTemplate.Items.AddRange(New Object() {"Kurikulum 2013 (K-13)", "Kurikulum Tingkat Satuan Pendidikan (KTSP)"})
        Me.cboTemplate.Location = New System.Drawing.Point(128, 6)
        Me.cboTemplate.Name = "cboTemplate"
        Me.cboTemplate.Size = New System.Drawing.Size(162, 21)
        Me.cboTemplate.TabIndex = 2
        Me.cboTemplate.Visible = False
        '
        'ComboKurikulum
        '
        Me.ComboKurikulum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKurikulum.FormattingEnabled = True
        Me.ComboKurikulum.Items.AddRange(New Object() {"Kurikulum 2013 (K-13)", "Kurikulum Tingkat Satuan Pendidikan (KTSP)"})
        Me.ComboKurikulum.Location = New System.Drawing.Point(500, 8)
        Me.ComboKurikulum.Name = "ComboKurikulum"
        Me.ComboKurikulum.Size = New System.Drawing.Size(162, 21)
        Me.ComboKurikulum.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button6.Location = New System.Drawing.Point(683, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Simpan"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(766, 382)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mata Pelajaran"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(760, 363)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(752, 337)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column6, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.Size = New System.Drawing.Size(746, 331)
        Me.DataGridView1.TabIndex = 0
        '
        'Column6
        '
        Me.Column6.Frozen = True
        Me.Column6.HeaderText = "recid"
        Me.Column6.Name = "Column6"
        Me.Column6.Visible = False
        '
        'Column1
        '
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "Mata Pelajaran"
        Me.Column1.MinimumWidth = 100
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 200
        '
        'Column2
        '
        Me.Column2.Frozen = True
        Me.Column2.HeaderText = "KKM"
        Me.Column2.MinimumWidth = 70
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Width = 70
        '
        'Column3
        '
        Me.Column3.HeaderText = "Pengetahuan KL-3"
        Me.Column3.MinimumWidth = 70
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 80
        '
        'Column4
        '
        Me.Column4.HeaderText = "Keterampilan KL-4"
        Me.Column4.MinimumWidth = 70
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.HeaderText = "Sikap Pritual & Sosial dalam Mapel"
        Me.Column5.MinimumWidth = 70
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 80
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1093, 521)
        Me.SplitContainer1.SplitterDistance = 149
        Me.SplitContainer1.TabIndex = 0
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(149, 521)
        Me.TreeView1.TabIndex = 4
        '
        'frmRaport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1093, 521)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "frmRaport"
        Me.Text = "frmRaport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboKurikulum As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnSmtr6 As System.Windows.Forms.Button
    Friend WithEvents btnSmtr5 As System.Windows.Forms.Button
    Friend WithEvents btnSmtr4 As System.Windows.Forms.Button
    Friend WithEvents btnSmtr3 As System.Windows.Forms.Button
    Friend WithEvents btnSmtr2 As System.Windows.Forms.Button
    Friend WithEvents btnSmtr1 As System.Windows.Forms.Button
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cboTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents lblTemplate As System.Windows.Forms.Label
    Friend WithEvents btnTemplate As System.Windows.Forms.Button
    Friend WithEvents lbljeniskelamin As System.Windows.Forms.Label
    Friend WithEvents lbltgllahir As System.Windows.Forms.Label
    Friend WithEvents lblNama As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
End Class
