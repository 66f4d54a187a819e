Partial Public Class FrmSetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim Label11 As System.Windows.Forms.Label
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSetting))
    Me.TabControl1 = New System.Windows.Forms.TabControl()
    Me.TabPage1 = New System.Windows.Forms.TabPage()
    Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.DataGridView2 = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.TabPage4 = New System.Windows.Forms.TabPage()
    Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
    Me.btnARefresh = New System.Windows.Forms.Button()
    Me.GridViewMapelAHapus = New System.Windows.Forms.Button()
    Me.GridViewMapelA = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.TabPage5 = New System.Windows.Forms.TabPage()
    Me.SplitContainer10 = New System.Windows.Forms.SplitContainer()
    Me.Button3 = New System.Windows.Forms.Button()
    Me.GridViewMapelBHapus = New System.Windows.Forms.Button()
    Me.GridViewMapelB = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.TabPage6 = New System.Windows.Forms.TabPage()
    Me.SplitContainer11 = New System.Windows.Forms.SplitContainer()
    Me.Button4 = New System.Windows.Forms.Button()
    Me.GridViewMapelCHapus = New System.Windows.Forms.Button()
    Me.GridViewMapelC = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.TabPage3 = New System.Windows.Forms.TabPage()
    Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
    Me.lvTemplate = New System.Windows.Forms.ListView()
    Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
    Me.btnDownloadGuru = New System.Windows.Forms.Button()
    Me.btnTempC = New System.Windows.Forms.Button()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.cboRombel = New System.Windows.Forms.ComboBox()
    Me.cboKelas = New System.Windows.Forms.ComboBox()
    Me.Label15 = New System.Windows.Forms.Label()
    Me.btnTempCopy = New System.Windows.Forms.Button()
    Me.btnTempEx = New System.Windows.Forms.Button()
    Me.RadioKurtilas = New System.Windows.Forms.RadioButton()
    Me.RadioKtsp = New System.Windows.Forms.RadioButton()
    Me.cboSemester = New System.Windows.Forms.ComboBox()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.btnTempT = New System.Windows.Forms.Button()
    Me.btnTempE = New System.Windows.Forms.Button()
    Me.btnTempH = New System.Windows.Forms.Button()
    Me.btnTempS = New System.Windows.Forms.Button()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.txtTempThn2 = New System.Windows.Forms.TextBox()
    Me.txtTempThn1 = New System.Windows.Forms.TextBox()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.txtTempDesc = New System.Windows.Forms.TextBox()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.txtTempKode = New System.Windows.Forms.TextBox()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.GrpKurtilas = New System.Windows.Forms.GroupBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.CheckListMulok = New System.Windows.Forms.CheckedListBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.CheckListA = New System.Windows.Forms.CheckedListBox()
    Me.CheckListD = New System.Windows.Forms.CheckedListBox()
    Me.CheckListC = New System.Windows.Forms.CheckedListBox()
    Me.CheckListB = New System.Windows.Forms.CheckedListBox()
    Me.TextBox2 = New System.Windows.Forms.TextBox()
    Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.Button5 = New System.Windows.Forms.Button()
    Label11 = New System.Windows.Forms.Label()
    Me.TabControl1.SuspendLayout()
    Me.TabPage1.SuspendLayout()
    Me.SplitContainer5.Panel1.SuspendLayout()
    Me.SplitContainer5.Panel2.SuspendLayout()
    Me.SplitContainer5.SuspendLayout()
    CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage4.SuspendLayout()
    Me.SplitContainer9.Panel1.SuspendLayout()
    Me.SplitContainer9.Panel2.SuspendLayout()
    Me.SplitContainer9.SuspendLayout()
    CType(Me.GridViewMapelA, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage5.SuspendLayout()
    Me.SplitContainer10.Panel1.SuspendLayout()
    Me.SplitContainer10.Panel2.SuspendLayout()
    Me.SplitContainer10.SuspendLayout()
    CType(Me.GridViewMapelB, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage6.SuspendLayout()
    Me.SplitContainer11.Panel1.SuspendLayout()
    Me.SplitContainer11.Panel2.SuspendLayout()
    Me.SplitContainer11.SuspendLayout()
    CType(Me.GridViewMapelC, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage3.SuspendLayout()
    Me.SplitContainer4.Panel1.SuspendLayout()
    Me.SplitContainer4.Panel2.SuspendLayout()
    Me.SplitContainer4.SuspendLayout()
    Me.SplitContainer6.Panel1.SuspendLayout()
    Me.SplitContainer6.Panel2.SuspendLayout()
    Me.SplitContainer6.SuspendLayout()
    Me.GrpKurtilas.SuspendLayout()
    Me.SplitContainer1.Panel1.SuspendLayout()
    Me.SplitContainer1.Panel2.SuspendLayout()
    Me.SplitContainer1.SuspendLayout()
    Me.SuspendLayout()
    '
    'Label11
    '
    Label11.AutoSize = True
    Label11.Location = New System.Drawing.Point(1, 9)
    Label11.Name = "Label11"
    Label11.Size = New System.Drawing.Size(40, 13)
    Label11.TabIndex = 43
    Label11.Text = "Jumlah"
    '
    'TabControl1
    '
    Me.TabControl1.Controls.Add(Me.TabPage1)
    Me.TabControl1.Controls.Add(Me.TabPage4)
    Me.TabControl1.Controls.Add(Me.TabPage5)
    Me.TabControl1.Controls.Add(Me.TabPage6)
    Me.TabControl1.Controls.Add(Me.TabPage3)
    Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TabControl1.Location = New System.Drawing.Point(0, 0)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(967, 500)
    Me.TabControl1.TabIndex = 4
    '
    'TabPage1
    '
    Me.TabPage1.Controls.Add(Me.SplitContainer5)
    Me.TabPage1.Location = New System.Drawing.Point(4, 22)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage1.Size = New System.Drawing.Size(959, 474)
    Me.TabPage1.TabIndex = 2
    Me.TabPage1.Text = "Keterampilan"
    Me.TabPage1.UseVisualStyleBackColor = True
    '
    'SplitContainer5
    '
    Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer5.Location = New System.Drawing.Point(3, 3)
    Me.SplitContainer5.Name = "SplitContainer5"
    Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer5.Panel1
    '
    Me.SplitContainer5.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
    Me.SplitContainer5.Panel1.Controls.Add(Me.Button5)
    Me.SplitContainer5.Panel1.Controls.Add(Me.Button1)
    Me.SplitContainer5.Panel1.Controls.Add(Me.Button2)
    '
    'SplitContainer5.Panel2
    '
    Me.SplitContainer5.Panel2.Controls.Add(Me.DataGridView2)
    Me.SplitContainer5.Size = New System.Drawing.Size(953, 468)
    Me.SplitContainer5.SplitterDistance = 35
    Me.SplitContainer5.TabIndex = 1
    '
    'Button1
    '
    Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
    Me.Button1.Location = New System.Drawing.Point(78, 3)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(43, 26)
    Me.Button1.TabIndex = 31
    Me.Button1.UseVisualStyleBackColor = False
    '
    'Button2
    '
    Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button2.Location = New System.Drawing.Point(127, 3)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(55, 26)
    Me.Button2.TabIndex = 30
    Me.Button2.Text = "Hapus"
    Me.Button2.UseVisualStyleBackColor = False
    '
    'DataGridView2
    '
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
    Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle2
    Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
    Me.DataGridView2.Name = "DataGridView2"
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
    Me.DataGridView2.Size = New System.Drawing.Size(953, 429)
    Me.DataGridView2.TabIndex = 0
    '
    'DataGridViewTextBoxColumn1
    '
    Me.DataGridViewTextBoxColumn1.HeaderText = "Kode Ekskul"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    Me.DataGridViewTextBoxColumn1.Visible = False
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.FillWeight = 300.0!
    Me.DataGridViewTextBoxColumn2.HeaderText = "Nama Ekskul"
    Me.DataGridViewTextBoxColumn2.MaxInputLength = 100
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    Me.DataGridViewTextBoxColumn2.Width = 300
    '
    'TabPage4
    '
    Me.TabPage4.Controls.Add(Me.SplitContainer9)
    Me.TabPage4.Location = New System.Drawing.Point(4, 22)
    Me.TabPage4.Name = "TabPage4"
    Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage4.Size = New System.Drawing.Size(959, 474)
    Me.TabPage4.TabIndex = 4
    Me.TabPage4.Text = "Kelompok A (Umum & Wajib)"
    Me.TabPage4.UseVisualStyleBackColor = True
    '
    'SplitContainer9
    '
    Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer9.Location = New System.Drawing.Point(3, 3)
    Me.SplitContainer9.Name = "SplitContainer9"
    Me.SplitContainer9.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer9.Panel1
    '
    Me.SplitContainer9.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
    Me.SplitContainer9.Panel1.Controls.Add(Me.btnARefresh)
    Me.SplitContainer9.Panel1.Controls.Add(Me.GridViewMapelAHapus)
    '
    'SplitContainer9.Panel2
    '
    Me.SplitContainer9.Panel2.Controls.Add(Me.GridViewMapelA)
    Me.SplitContainer9.Size = New System.Drawing.Size(953, 468)
    Me.SplitContainer9.SplitterDistance = 35
    Me.SplitContainer9.TabIndex = 2
    '
    'btnARefresh
    '
    Me.btnARefresh.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.btnARefresh.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnARefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnARefresh.Image = CType(resources.GetObject("btnARefresh.Image"), System.Drawing.Image)
    Me.btnARefresh.Location = New System.Drawing.Point(8, 3)
    Me.btnARefresh.Name = "btnARefresh"
    Me.btnARefresh.Size = New System.Drawing.Size(43, 26)
    Me.btnARefresh.TabIndex = 27
    Me.btnARefresh.UseVisualStyleBackColor = False
    '
    'GridViewMapelAHapus
    '
    Me.GridViewMapelAHapus.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.GridViewMapelAHapus.Cursor = System.Windows.Forms.Cursors.Hand
    Me.GridViewMapelAHapus.Location = New System.Drawing.Point(57, 3)
    Me.GridViewMapelAHapus.Name = "GridViewMapelAHapus"
    Me.GridViewMapelAHapus.Size = New System.Drawing.Size(55, 26)
    Me.GridViewMapelAHapus.TabIndex = 12
    Me.GridViewMapelAHapus.Text = "Hapus"
    Me.GridViewMapelAHapus.UseVisualStyleBackColor = False
    '
    'GridViewMapelA
    '
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.GridViewMapelA.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
    Me.GridViewMapelA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.GridViewMapelA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.GridViewMapelA.DefaultCellStyle = DataGridViewCellStyle5
    Me.GridViewMapelA.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GridViewMapelA.Location = New System.Drawing.Point(0, 0)
    Me.GridViewMapelA.Name = "GridViewMapelA"
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.GridViewMapelA.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
    Me.GridViewMapelA.Size = New System.Drawing.Size(953, 429)
    Me.GridViewMapelA.TabIndex = 0
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.HeaderText = "Kode Mapel"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    Me.DataGridViewTextBoxColumn3.Visible = False
    '
    'DataGridViewTextBoxColumn4
    '
    Me.DataGridViewTextBoxColumn4.FillWeight = 300.0!
    Me.DataGridViewTextBoxColumn4.HeaderText = "Nama Mapel"
    Me.DataGridViewTextBoxColumn4.MaxInputLength = 100
    Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
    Me.DataGridViewTextBoxColumn4.Width = 300
    '
    'TabPage5
    '
    Me.TabPage5.Controls.Add(Me.SplitContainer10)
    Me.TabPage5.Location = New System.Drawing.Point(4, 22)
    Me.TabPage5.Name = "TabPage5"
    Me.TabPage5.Size = New System.Drawing.Size(959, 474)
    Me.TabPage5.TabIndex = 5
    Me.TabPage5.Text = "Kelompok B (Mulok & Pengembangan Diri)"
    Me.TabPage5.UseVisualStyleBackColor = True
    '
    'SplitContainer10
    '
    Me.SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer10.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer10.Name = "SplitContainer10"
    Me.SplitContainer10.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer10.Panel1
    '
    Me.SplitContainer10.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
    Me.SplitContainer10.Panel1.Controls.Add(Me.Button3)
    Me.SplitContainer10.Panel1.Controls.Add(Me.GridViewMapelBHapus)
    '
    'SplitContainer10.Panel2
    '
    Me.SplitContainer10.Panel2.Controls.Add(Me.GridViewMapelB)
    Me.SplitContainer10.Size = New System.Drawing.Size(959, 474)
    Me.SplitContainer10.SplitterDistance = 36
    Me.SplitContainer10.TabIndex = 3
    '
    'Button3
    '
    Me.Button3.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
    Me.Button3.Location = New System.Drawing.Point(11, 4)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(43, 26)
    Me.Button3.TabIndex = 28
    Me.Button3.UseVisualStyleBackColor = False
    '
    'GridViewMapelBHapus
    '
    Me.GridViewMapelBHapus.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.GridViewMapelBHapus.Cursor = System.Windows.Forms.Cursors.Hand
    Me.GridViewMapelBHapus.Location = New System.Drawing.Point(60, 4)
    Me.GridViewMapelBHapus.Name = "GridViewMapelBHapus"
    Me.GridViewMapelBHapus.Size = New System.Drawing.Size(55, 26)
    Me.GridViewMapelBHapus.TabIndex = 12
    Me.GridViewMapelBHapus.Text = "Hapus"
    Me.GridViewMapelBHapus.UseVisualStyleBackColor = False
    '
    'GridViewMapelB
    '
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.GridViewMapelB.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
    Me.GridViewMapelB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.GridViewMapelB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.GridViewMapelB.DefaultCellStyle = DataGridViewCellStyle4
    Me.GridViewMapelB.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GridViewMapelB.Location = New System.Drawing.Point(0, 0)
    Me.GridViewMapelB.Name = "GridViewMapelB"
    DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.GridViewMapelB.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
    Me.GridViewMapelB.Size = New System.Drawing.Size(959, 434)
    Me.GridViewMapelB.TabIndex = 0
    '
    'DataGridViewTextBoxColumn5
    '
    Me.DataGridViewTextBoxColumn5.HeaderText = "Kode Mapel"
    Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
    Me.DataGridViewTextBoxColumn5.Visible = False
    '
    'DataGridViewTextBoxColumn6
    '
    Me.DataGridViewTextBoxColumn6.FillWeight = 300.0!
    Me.DataGridViewTextBoxColumn6.HeaderText = "Nama Mapel"
    Me.DataGridViewTextBoxColumn6.MaxInputLength = 100
    Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
    Me.DataGridViewTextBoxColumn6.Width = 300
    '
    'TabPage6
    '
    Me.TabPage6.Controls.Add(Me.SplitContainer11)
    Me.TabPage6.Location = New System.Drawing.Point(4, 22)
    Me.TabPage6.Name = "TabPage6"
    Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage6.Size = New System.Drawing.Size(959, 474)
    Me.TabPage6.TabIndex = 6
    Me.TabPage6.Text = "Kelompok C "
    Me.TabPage6.UseVisualStyleBackColor = True
    '
    'SplitContainer11
    '
    Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer11.Location = New System.Drawing.Point(3, 3)
    Me.SplitContainer11.Name = "SplitContainer11"
    Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer11.Panel1
    '
    Me.SplitContainer11.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
    Me.SplitContainer11.Panel1.Controls.Add(Me.Button4)
    Me.SplitContainer11.Panel1.Controls.Add(Me.GridViewMapelCHapus)
    '
    'SplitContainer11.Panel2
    '
    Me.SplitContainer11.Panel2.Controls.Add(Me.GridViewMapelC)
    Me.SplitContainer11.Size = New System.Drawing.Size(953, 468)
    Me.SplitContainer11.SplitterDistance = 37
    Me.SplitContainer11.TabIndex = 4
    '
    'Button4
    '
    Me.Button4.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button4.Enabled = False
    Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
    Me.Button4.Location = New System.Drawing.Point(8, 3)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(43, 26)
    Me.Button4.TabIndex = 28
    Me.Button4.UseVisualStyleBackColor = False
    '
    'GridViewMapelCHapus
    '
    Me.GridViewMapelCHapus.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.GridViewMapelCHapus.Cursor = System.Windows.Forms.Cursors.Hand
    Me.GridViewMapelCHapus.Enabled = False
    Me.GridViewMapelCHapus.Location = New System.Drawing.Point(57, 3)
    Me.GridViewMapelCHapus.Name = "GridViewMapelCHapus"
    Me.GridViewMapelCHapus.Size = New System.Drawing.Size(55, 26)
    Me.GridViewMapelCHapus.TabIndex = 12
    Me.GridViewMapelCHapus.Text = "Hapus"
    Me.GridViewMapelCHapus.UseVisualStyleBackColor = False
    '
    'GridViewMapelC
    '
    DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.GridViewMapelC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
    Me.GridViewMapelC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.GridViewMapelC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
    DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.GridViewMapelC.DefaultCellStyle = DataGridViewCellStyle13
    Me.GridViewMapelC.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GridViewMapelC.Enabled = False
    Me.GridViewMapelC.Location = New System.Drawing.Point(0, 0)
    Me.GridViewMapelC.Name = "GridViewMapelC"
    DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.GridViewMapelC.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
    Me.GridViewMapelC.Size = New System.Drawing.Size(953, 427)
    Me.GridViewMapelC.TabIndex = 0
    '
    'DataGridViewTextBoxColumn7
    '
    Me.DataGridViewTextBoxColumn7.HeaderText = "Kode Mapel"
    Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
    Me.DataGridViewTextBoxColumn7.Visible = False
    '
    'DataGridViewTextBoxColumn8
    '
    Me.DataGridViewTextBoxColumn8.FillWeight = 300.0!
    Me.DataGridViewTextBoxColumn8.HeaderText = "Nama Mapel"
    Me.DataGridViewTextBoxColumn8.MaxInputLength = 100
    Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
    Me.DataGridViewTextBoxColumn8.Width = 300
    '
    'TabPage3
    '
    Me.TabPage3.Controls.Add(Me.SplitContainer4)
    Me.TabPage3.Location = New System.Drawing.Point(4, 22)
    Me.TabPage3.Name = "TabPage3"
    Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage3.Size = New System.Drawing.Size(959, 474)
    Me.TabPage3.TabIndex = 8
    Me.TabPage3.Text = "Template K-13"
    Me.TabPage3.UseVisualStyleBackColor = True
    '
    'SplitContainer4
    '
    Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer4.Location = New System.Drawing.Point(3, 3)
    Me.SplitContainer4.Name = "SplitContainer4"
    '
    'SplitContainer4.Panel1
    '
    Me.SplitContainer4.Panel1.Controls.Add(Me.lvTemplate)
    '
    'SplitContainer4.Panel2
    '
    Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer6)
    Me.SplitContainer4.Size = New System.Drawing.Size(953, 468)
    Me.SplitContainer4.SplitterDistance = 210
    Me.SplitContainer4.TabIndex = 1
    '
    'lvTemplate
    '
    Me.lvTemplate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lvTemplate.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
    Me.lvTemplate.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lvTemplate.FullRowSelect = True
    Me.lvTemplate.GridLines = True
    Me.lvTemplate.Location = New System.Drawing.Point(0, 0)
    Me.lvTemplate.MultiSelect = False
    Me.lvTemplate.Name = "lvTemplate"
    Me.lvTemplate.Size = New System.Drawing.Size(210, 468)
    Me.lvTemplate.Sorting = System.Windows.Forms.SortOrder.Ascending
    Me.lvTemplate.TabIndex = 1
    Me.lvTemplate.UseCompatibleStateImageBehavior = False
    Me.lvTemplate.View = System.Windows.Forms.View.Details
    '
    'ColumnHeader4
    '
    Me.ColumnHeader4.Text = "Kode"
    Me.ColumnHeader4.Width = 41
    '
    'ColumnHeader5
    '
    Me.ColumnHeader5.Text = "Nama Template"
    Me.ColumnHeader5.Width = 113
    '
    'ColumnHeader6
    '
    Me.ColumnHeader6.Text = "Kurikulum"
    Me.ColumnHeader6.Width = 126
    '
    'SplitContainer6
    '
    Me.SplitContainer6.BackColor = System.Drawing.Color.LightSteelBlue
    Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer6.Name = "SplitContainer6"
    Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer6.Panel1
    '
    Me.SplitContainer6.Panel1.Controls.Add(Me.btnDownloadGuru)
    Me.SplitContainer6.Panel1.Controls.Add(Me.btnTempC)
    Me.SplitContainer6.Panel1.Controls.Add(Me.Label16)
    Me.SplitContainer6.Panel1.Controls.Add(Me.cboRombel)
    Me.SplitContainer6.Panel1.Controls.Add(Me.cboKelas)
    Me.SplitContainer6.Panel1.Controls.Add(Me.Label15)
    Me.SplitContainer6.Panel1.Controls.Add(Me.btnTempCopy)
    Me.SplitContainer6.Panel1.Controls.Add(Me.btnTempEx)
    Me.SplitContainer6.Panel1.Controls.Add(Me.RadioKurtilas)
    Me.SplitContainer6.Panel1.Controls.Add(Me.RadioKtsp)
    Me.SplitContainer6.Panel1.Controls.Add(Me.cboSemester)
    Me.SplitContainer6.Panel1.Controls.Add(Me.Label13)
    Me.SplitContainer6.Panel1.Controls.Add(Me.btnTempT)
    Me.SplitContainer6.Panel1.Controls.Add(Me.btnTempE)
    Me.SplitContainer6.Panel1.Controls.Add(Me.btnTempH)
    Me.SplitContainer6.Panel1.Controls.Add(Me.btnTempS)
    Me.SplitContainer6.Panel1.Controls.Add(Me.Label6)
    Me.SplitContainer6.Panel1.Controls.Add(Me.txtTempThn2)
    Me.SplitContainer6.Panel1.Controls.Add(Me.txtTempThn1)
    Me.SplitContainer6.Panel1.Controls.Add(Me.Label7)
    Me.SplitContainer6.Panel1.Controls.Add(Me.Label8)
    Me.SplitContainer6.Panel1.Controls.Add(Me.txtTempDesc)
    Me.SplitContainer6.Panel1.Controls.Add(Me.Label9)
    Me.SplitContainer6.Panel1.Controls.Add(Me.txtTempKode)
    Me.SplitContainer6.Panel1.Controls.Add(Me.Label12)
    '
    'SplitContainer6.Panel2
    '
    Me.SplitContainer6.Panel2.Controls.Add(Me.GrpKurtilas)
    Me.SplitContainer6.Size = New System.Drawing.Size(739, 468)
    Me.SplitContainer6.SplitterDistance = 134
    Me.SplitContainer6.TabIndex = 0
    '
    'btnDownloadGuru
    '
    Me.btnDownloadGuru.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.btnDownloadGuru.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnDownloadGuru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnDownloadGuru.Image = CType(resources.GetObject("btnDownloadGuru.Image"), System.Drawing.Image)
    Me.btnDownloadGuru.Location = New System.Drawing.Point(412, 102)
    Me.btnDownloadGuru.Name = "btnDownloadGuru"
    Me.btnDownloadGuru.Size = New System.Drawing.Size(43, 26)
    Me.btnDownloadGuru.TabIndex = 28
    Me.btnDownloadGuru.UseVisualStyleBackColor = False
    '
    'btnTempC
    '
    Me.btnTempC.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.btnTempC.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnTempC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnTempC.Image = CType(resources.GetObject("btnTempC.Image"), System.Drawing.Image)
    Me.btnTempC.Location = New System.Drawing.Point(172, 102)
    Me.btnTempC.Name = "btnTempC"
    Me.btnTempC.Size = New System.Drawing.Size(43, 26)
    Me.btnTempC.TabIndex = 26
    Me.btnTempC.UseVisualStyleBackColor = False
    '
    'Label16
    '
    Me.Label16.AutoSize = True
    Me.Label16.Location = New System.Drawing.Point(437, 75)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(12, 13)
    Me.Label16.TabIndex = 25
    Me.Label16.Text = "/"
    '
    'cboRombel
    '
    Me.cboRombel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboRombel.FormattingEnabled = True
    Me.cboRombel.Location = New System.Drawing.Point(455, 69)
    Me.cboRombel.Name = "cboRombel"
    Me.cboRombel.Size = New System.Drawing.Size(39, 21)
    Me.cboRombel.TabIndex = 24
    '
    'cboKelas
    '
    Me.cboKelas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboKelas.FormattingEnabled = True
    Me.cboKelas.Location = New System.Drawing.Point(392, 69)
    Me.cboKelas.Name = "cboKelas"
    Me.cboKelas.Size = New System.Drawing.Size(39, 21)
    Me.cboKelas.TabIndex = 23
    '
    'Label15
    '
    Me.Label15.AutoSize = True
    Me.Label15.Location = New System.Drawing.Point(312, 77)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(74, 13)
    Me.Label15.TabIndex = 22
    Me.Label15.Text = "Kelas/Rombel"
    '
    'btnTempCopy
    '
    Me.btnTempCopy.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.btnTempCopy.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnTempCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnTempCopy.Image = CType(resources.GetObject("btnTempCopy.Image"), System.Drawing.Image)
    Me.btnTempCopy.Location = New System.Drawing.Point(510, 102)
    Me.btnTempCopy.Name = "btnTempCopy"
    Me.btnTempCopy.Size = New System.Drawing.Size(43, 26)
    Me.btnTempCopy.TabIndex = 21
    Me.btnTempCopy.UseVisualStyleBackColor = False
    '
    'btnTempEx
    '
    Me.btnTempEx.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.btnTempEx.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnTempEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnTempEx.Image = CType(resources.GetObject("btnTempEx.Image"), System.Drawing.Image)
    Me.btnTempEx.Location = New System.Drawing.Point(461, 102)
    Me.btnTempEx.Name = "btnTempEx"
    Me.btnTempEx.Size = New System.Drawing.Size(43, 26)
    Me.btnTempEx.TabIndex = 18
    Me.btnTempEx.UseVisualStyleBackColor = False
    '
    'RadioKurtilas
    '
    Me.RadioKurtilas.AutoSize = True
    Me.RadioKurtilas.Checked = True
    Me.RadioKurtilas.Location = New System.Drawing.Point(192, 73)
    Me.RadioKurtilas.Name = "RadioKurtilas"
    Me.RadioKurtilas.Size = New System.Drawing.Size(59, 17)
    Me.RadioKurtilas.TabIndex = 17
    Me.RadioKurtilas.TabStop = True
    Me.RadioKurtilas.Text = "Kurtilas"
    Me.RadioKurtilas.UseVisualStyleBackColor = True
    '
    'RadioKtsp
    '
    Me.RadioKtsp.AutoSize = True
    Me.RadioKtsp.Location = New System.Drawing.Point(110, 73)
    Me.RadioKtsp.Name = "RadioKtsp"
    Me.RadioKtsp.Size = New System.Drawing.Size(53, 17)
    Me.RadioKtsp.TabIndex = 16
    Me.RadioKtsp.TabStop = True
    Me.RadioKtsp.Text = "KTSP"
    Me.RadioKtsp.UseVisualStyleBackColor = True
    '
    'cboSemester
    '
    Me.cboSemester.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboSemester.FormattingEnabled = True
    Me.cboSemester.Items.AddRange(New Object() {"Ganjil", "Genap"})
    Me.cboSemester.Location = New System.Drawing.Point(388, 41)
    Me.cboSemester.Name = "cboSemester"
    Me.cboSemester.Size = New System.Drawing.Size(106, 21)
    Me.cboSemester.TabIndex = 15
    '
    'Label13
    '
    Me.Label13.AutoSize = True
    Me.Label13.Location = New System.Drawing.Point(312, 44)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(51, 13)
    Me.Label13.TabIndex = 14
    Me.Label13.Text = "Semester"
    '
    'btnTempT
    '
    Me.btnTempT.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.btnTempT.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnTempT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnTempT.Image = CType(resources.GetObject("btnTempT.Image"), System.Drawing.Image)
    Me.btnTempT.Location = New System.Drawing.Point(25, 102)
    Me.btnTempT.Name = "btnTempT"
    Me.btnTempT.Size = New System.Drawing.Size(43, 26)
    Me.btnTempT.TabIndex = 13
    Me.btnTempT.UseVisualStyleBackColor = False
    '
    'btnTempE
    '
    Me.btnTempE.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.btnTempE.BackgroundImage = CType(resources.GetObject("btnTempE.BackgroundImage"), System.Drawing.Image)
    Me.btnTempE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.btnTempE.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnTempE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnTempE.Location = New System.Drawing.Point(74, 102)
    Me.btnTempE.Name = "btnTempE"
    Me.btnTempE.Size = New System.Drawing.Size(43, 26)
    Me.btnTempE.TabIndex = 12
    Me.btnTempE.UseVisualStyleBackColor = False
    '
    'btnTempH
    '
    Me.btnTempH.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.btnTempH.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnTempH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnTempH.Image = CType(resources.GetObject("btnTempH.Image"), System.Drawing.Image)
    Me.btnTempH.Location = New System.Drawing.Point(221, 102)
    Me.btnTempH.Name = "btnTempH"
    Me.btnTempH.Size = New System.Drawing.Size(43, 26)
    Me.btnTempH.TabIndex = 11
    Me.btnTempH.UseVisualStyleBackColor = False
    '
    'btnTempS
    '
    Me.btnTempS.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.btnTempS.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnTempS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnTempS.Image = CType(resources.GetObject("btnTempS.Image"), System.Drawing.Image)
    Me.btnTempS.Location = New System.Drawing.Point(123, 102)
    Me.btnTempS.Name = "btnTempS"
    Me.btnTempS.Size = New System.Drawing.Size(43, 26)
    Me.btnTempS.TabIndex = 10
    Me.btnTempS.UseVisualStyleBackColor = False
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Location = New System.Drawing.Point(437, 18)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(12, 13)
    Me.Label6.TabIndex = 9
    Me.Label6.Text = "/"
    '
    'txtTempThn2
    '
    Me.txtTempThn2.Location = New System.Drawing.Point(455, 15)
    Me.txtTempThn2.MaxLength = 4
    Me.txtTempThn2.Name = "txtTempThn2"
    Me.txtTempThn2.Size = New System.Drawing.Size(40, 20)
    Me.txtTempThn2.TabIndex = 8
    '
    'txtTempThn1
    '
    Me.txtTempThn1.Location = New System.Drawing.Point(391, 15)
    Me.txtTempThn1.MaxLength = 4
    Me.txtTempThn1.Name = "txtTempThn1"
    Me.txtTempThn1.Size = New System.Drawing.Size(40, 20)
    Me.txtTempThn1.TabIndex = 7
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(312, 18)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(38, 13)
    Me.Label7.TabIndex = 5
    Me.Label7.Text = "Tahun"
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Location = New System.Drawing.Point(22, 75)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(53, 13)
    Me.Label8.TabIndex = 4
    Me.Label8.Text = "Kurikulum"
    '
    'txtTempDesc
    '
    Me.txtTempDesc.Location = New System.Drawing.Point(110, 41)
    Me.txtTempDesc.MaxLength = 20
    Me.txtTempDesc.Name = "txtTempDesc"
    Me.txtTempDesc.Size = New System.Drawing.Size(154, 20)
    Me.txtTempDesc.TabIndex = 3
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Location = New System.Drawing.Point(22, 44)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(82, 13)
    Me.Label9.TabIndex = 2
    Me.Label9.Text = "Nama Template"
    '
    'txtTempKode
    '
    Me.txtTempKode.Location = New System.Drawing.Point(110, 15)
    Me.txtTempKode.MaxLength = 2
    Me.txtTempKode.Name = "txtTempKode"
    Me.txtTempKode.Size = New System.Drawing.Size(53, 20)
    Me.txtTempKode.TabIndex = 1
    '
    'Label12
    '
    Me.Label12.AutoSize = True
    Me.Label12.Location = New System.Drawing.Point(22, 18)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(32, 13)
    Me.Label12.TabIndex = 0
    Me.Label12.Text = "Kode"
    '
    'GrpKurtilas
    '
    Me.GrpKurtilas.Controls.Add(Me.Label5)
    Me.GrpKurtilas.Controls.Add(Me.CheckListMulok)
    Me.GrpKurtilas.Controls.Add(Me.Label4)
    Me.GrpKurtilas.Controls.Add(Me.Label3)
    Me.GrpKurtilas.Controls.Add(Me.Label2)
    Me.GrpKurtilas.Controls.Add(Me.Label1)
    Me.GrpKurtilas.Controls.Add(Me.CheckListA)
    Me.GrpKurtilas.Controls.Add(Me.CheckListD)
    Me.GrpKurtilas.Controls.Add(Me.CheckListC)
    Me.GrpKurtilas.Controls.Add(Me.CheckListB)
    Me.GrpKurtilas.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GrpKurtilas.Location = New System.Drawing.Point(0, 0)
    Me.GrpKurtilas.Name = "GrpKurtilas"
    Me.GrpKurtilas.Size = New System.Drawing.Size(739, 330)
    Me.GrpKurtilas.TabIndex = 4
    Me.GrpKurtilas.TabStop = False
    Me.GrpKurtilas.Text = "K-13"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.Honeydew
    Me.Label5.Location = New System.Drawing.Point(217, 121)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(84, 13)
    Me.Label5.TabIndex = 25
    Me.Label5.Text = "Muatan Lokal"
    '
    'CheckListMulok
    '
    Me.CheckListMulok.FormattingEnabled = True
    Me.CheckListMulok.Items.AddRange(New Object() {"Kimia", "Fisika", "Biologi", "Matematika", "Sosiologi", "IPS"})
    Me.CheckListMulok.Location = New System.Drawing.Point(217, 139)
    Me.CheckListMulok.Name = "CheckListMulok"
    Me.CheckListMulok.Size = New System.Drawing.Size(205, 154)
    Me.CheckListMulok.TabIndex = 24
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.Color.Honeydew
    Me.Label4.Location = New System.Drawing.Point(428, 168)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(180, 13)
    Me.Label4.TabIndex = 23
    Me.Label4.Text = "Lintas Minat dan/ Pendalaman"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.Honeydew
    Me.Label3.Location = New System.Drawing.Point(428, 18)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(74, 13)
    Me.Label3.TabIndex = 22
    Me.Label3.Text = "Kelompok C"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.Honeydew
    Me.Label2.Location = New System.Drawing.Point(214, 18)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(74, 13)
    Me.Label2.TabIndex = 21
    Me.Label2.Text = "Kelompok B"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Honeydew
    Me.Label1.Location = New System.Drawing.Point(6, 16)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(74, 13)
    Me.Label1.TabIndex = 20
    Me.Label1.Text = "Kelompok A"
    '
    'CheckListA
    '
    Me.CheckListA.FormattingEnabled = True
    Me.CheckListA.Items.AddRange(New Object() {"Al Qur-an dan Hadist", "Aqidah", "Fiqih"})
    Me.CheckListA.Location = New System.Drawing.Point(6, 34)
    Me.CheckListA.Name = "CheckListA"
    Me.CheckListA.Size = New System.Drawing.Size(205, 259)
    Me.CheckListA.TabIndex = 0
    '
    'CheckListD
    '
    Me.CheckListD.BackColor = System.Drawing.SystemColors.InactiveCaption
    Me.CheckListD.FormattingEnabled = True
    Me.CheckListD.Location = New System.Drawing.Point(428, 184)
    Me.CheckListD.Name = "CheckListD"
    Me.CheckListD.Size = New System.Drawing.Size(205, 109)
    Me.CheckListD.TabIndex = 3
    '
    'CheckListC
    '
    Me.CheckListC.BackColor = System.Drawing.SystemColors.InactiveCaption
    Me.CheckListC.FormattingEnabled = True
    Me.CheckListC.Location = New System.Drawing.Point(428, 34)
    Me.CheckListC.Name = "CheckListC"
    Me.CheckListC.Size = New System.Drawing.Size(205, 124)
    Me.CheckListC.TabIndex = 2
    '
    'CheckListB
    '
    Me.CheckListB.FormattingEnabled = True
    Me.CheckListB.Items.AddRange(New Object() {"Seni Budaya", "Pendidikan, Jamani dan Kecerdasan", "Prakarya dan Kwiraswastaan"})
    Me.CheckListB.Location = New System.Drawing.Point(217, 34)
    Me.CheckListB.Name = "CheckListB"
    Me.CheckListB.Size = New System.Drawing.Size(205, 79)
    Me.CheckListB.TabIndex = 1
    '
    'TextBox2
    '
    Me.TextBox2.Location = New System.Drawing.Point(315, 5)
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New System.Drawing.Size(100, 20)
    Me.TextBox2.TabIndex = 44
    '
    'SplitContainer1
    '
    Me.SplitContainer1.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer1.Name = "SplitContainer1"
    Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer1.Panel1
    '
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label10)
    '
    'SplitContainer1.Panel2
    '
    Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
    Me.SplitContainer1.Size = New System.Drawing.Size(967, 549)
    Me.SplitContainer1.SplitterDistance = 45
    Me.SplitContainer1.TabIndex = 5
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
    Me.Label10.Location = New System.Drawing.Point(12, 9)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(106, 18)
    Me.Label10.TabIndex = 0
    Me.Label10.Text = "Pengaturan "
    '
    'Button5
    '
    Me.Button5.BackColor = System.Drawing.SystemColors.MenuHighlight
    Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
    Me.Button5.Location = New System.Drawing.Point(29, 3)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(43, 26)
    Me.Button5.TabIndex = 32
    Me.Button5.UseVisualStyleBackColor = False
    '
    'FrmSetting
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(967, 549)
    Me.ControlBox = False
    Me.Controls.Add(Me.SplitContainer1)
    Me.Name = "FrmSetting"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Pengaturan K-13"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    Me.TabControl1.ResumeLayout(False)
    Me.TabPage1.ResumeLayout(False)
    Me.SplitContainer5.Panel1.ResumeLayout(False)
    Me.SplitContainer5.Panel2.ResumeLayout(False)
    Me.SplitContainer5.ResumeLayout(False)
    CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage4.ResumeLayout(False)
    Me.SplitContainer9.Panel1.ResumeLayout(False)
    Me.SplitContainer9.Panel2.ResumeLayout(False)
    Me.SplitContainer9.ResumeLayout(False)
    CType(Me.GridViewMapelA, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage5.ResumeLayout(False)
    Me.SplitContainer10.Panel1.ResumeLayout(False)
    Me.SplitContainer10.Panel2.ResumeLayout(False)
    Me.SplitContainer10.ResumeLayout(False)
    CType(Me.GridViewMapelB, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage6.ResumeLayout(False)
    Me.SplitContainer11.Panel1.ResumeLayout(False)
    Me.SplitContainer11.Panel2.ResumeLayout(False)
    Me.SplitContainer11.ResumeLayout(False)
    CType(Me.GridViewMapelC, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage3.ResumeLayout(False)
    Me.SplitContainer4.Panel1.ResumeLayout(False)
    Me.SplitContainer4.Panel2.ResumeLayout(False)
    Me.SplitContainer4.ResumeLayout(False)
    Me.SplitContainer6.Panel1.ResumeLayout(False)
    Me.SplitContainer6.Panel1.PerformLayout()
    Me.SplitContainer6.Panel2.ResumeLayout(False)
    Me.SplitContainer6.ResumeLayout(False)
    Me.GrpKurtilas.ResumeLayout(False)
    Me.GrpKurtilas.PerformLayout()
    Me.SplitContainer1.Panel1.ResumeLayout(False)
    Me.SplitContainer1.Panel1.PerformLayout()
    Me.SplitContainer1.Panel2.ResumeLayout(False)
    Me.SplitContainer1.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
End Class
