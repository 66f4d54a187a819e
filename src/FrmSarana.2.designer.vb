Partial Class FrmSarana
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSarana))
        Me.GroupBox122 = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txtBox26 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtBox25 = New System.Windows.Forms.TextBox()
        Me.txtBox24 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtBox23 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtBox22 = New System.Windows.Forms.TextBox()
        Me.txtBox21 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtBox20 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtBox19 = New System.Windows.Forms.TextBox()
        Me.txtBox18 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtBox17 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtBox16 = New System.Windows.Forms.TextBox()
        Me.txtBox15 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtBox14 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtBox13 = New System.Windows.Forms.TextBox()
        Me.txtBox12 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtBox11 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtBox10 = New System.Windows.Forms.TextBox()
        Me.txtBox9 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtBox8 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBox7 = New System.Windows.Forms.TextBox()
        Me.txtBox6 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBox4 = New System.Windows.Forms.TextBox()
        Me.txtBox3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtBox2 = New System.Windows.Forms.TextBox()
        Me.txtBox1 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox222 = New System.Windows.Forms.GroupBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtBox47 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtBox46 = New System.Windows.Forms.TextBox()
        Me.txtBox45 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtBox44 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtBox43 = New System.Windows.Forms.TextBox()
        Me.txtBox42 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.txtBox41 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtBox40 = New System.Windows.Forms.TextBox()
        Me.txtBox39 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txtBox38 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtBox37 = New System.Windows.Forms.TextBox()
        Me.txtBox36 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.txtBox35 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtBox34 = New System.Windows.Forms.TextBox()
        Me.txtBox33 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.txtBox32 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtBox31 = New System.Windows.Forms.TextBox()
        Me.txtBox30 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.txtBox29 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtBox28 = New System.Windows.Forms.TextBox()
        Me.txtBox27 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox422 = New System.Windows.Forms.GroupBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox122.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox222.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.GroupBox422.SuspendLayout()
        CType(Me.BNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BNav.SuspendLayout()
        CType(Me.BSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox122
        '
        Me.GroupBox122.Controls.Add(Me.Panel7)
        Me.GroupBox122.Controls.Add(Me.Panel8)
        Me.GroupBox122.Controls.Add(Me.Panel6)
        Me.GroupBox122.Controls.Add(Me.Panel5)
        Me.GroupBox122.Controls.Add(Me.Panel4)
        Me.GroupBox122.Controls.Add(Me.Panel3)
        Me.GroupBox122.Controls.Add(Me.Panel2)
        Me.GroupBox122.Controls.Add(Me.Panel1)
        Me.GroupBox122.Location = New System.Drawing.Point(12, 105)
        Me.GroupBox122.Name = "GroupBox122"
        Me.GroupBox122.Size = New System.Drawing.Size(435, 328)
        Me.GroupBox122.TabIndex = 3
        Me.GroupBox122.TabStop = False
        Me.GroupBox122.Text = "Sarana Pendukung Belajar / Mengajar"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel7.Controls.Add(Me.txtBox26)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.txtBox25)
        Me.Panel7.Controls.Add(Me.txtBox24)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.Label27)
        Me.Panel7.Controls.Add(Me.Label28)
        Me.Panel7.Location = New System.Drawing.Point(6, 276)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(423, 39)
        Me.Panel7.TabIndex = 7
        '
        'txtBox26
        '
        Me.txtBox26.Location = New System.Drawing.Point(372, 12)
        Me.txtBox26.MaxLength = 3
        Me.txtBox26.Name = "txtBox26"
        Me.txtBox26.Size = New System.Drawing.Size(33, 20)
        Me.txtBox26.TabIndex = 27
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(300, 15)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 13)
        Me.Label25.TabIndex = 64
        Me.Label25.Text = "Rusak Berat"
        '
        'txtBox25
        '
        Me.txtBox25.Location = New System.Drawing.Point(260, 12)
        Me.txtBox25.MaxLength = 3
        Me.txtBox25.Name = "txtBox25"
        Me.txtBox25.Size = New System.Drawing.Size(33, 20)
        Me.txtBox25.TabIndex = 25
        '
        'txtBox24
        '
        Me.txtBox24.Location = New System.Drawing.Point(143, 12)
        Me.txtBox24.MaxLength = 3
        Me.txtBox24.Name = "txtBox24"
        Me.txtBox24.Size = New System.Drawing.Size(33, 20)
        Me.txtBox24.TabIndex = 24
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(182, 15)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(75, 13)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "Rusak Ringan"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(110, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 13)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = "Baik"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(76, 13)
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "Lab. Komputer"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel8.Controls.Add(Me.txtBox23)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.txtBox22)
        Me.Panel8.Controls.Add(Me.txtBox21)
        Me.Panel8.Controls.Add(Me.Label30)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Location = New System.Drawing.Point(6, 240)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(423, 39)
        Me.Panel8.TabIndex = 6
        '
        'txtBox23
        '
        Me.txtBox23.Location = New System.Drawing.Point(372, 10)
        Me.txtBox23.MaxLength = 3
        Me.txtBox23.Name = "txtBox23"
        Me.txtBox23.Size = New System.Drawing.Size(33, 20)
        Me.txtBox23.TabIndex = 23
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(300, 13)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 13)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "Rusak Berat"
        '
        'txtBox22
        '
        Me.txtBox22.Location = New System.Drawing.Point(260, 10)
        Me.txtBox22.MaxLength = 3
        Me.txtBox22.Name = "txtBox22"
        Me.txtBox22.Size = New System.Drawing.Size(33, 20)
        Me.txtBox22.TabIndex = 22
        '
        'txtBox21
        '
        Me.txtBox21.Location = New System.Drawing.Point(143, 10)
        Me.txtBox21.MaxLength = 3
        Me.txtBox21.Name = "txtBox21"
        Me.txtBox21.Size = New System.Drawing.Size(33, 20)
        Me.txtBox21.TabIndex = 21
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(182, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 13)
        Me.Label30.TabIndex = 61
        Me.Label30.Text = "Rusak Ringan"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(110, 14)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 13)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "Baik"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(3, 3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(62, 13)
        Me.Label32.TabIndex = 53
        Me.Label32.Text = "Lab. Biologi"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Panel6.Controls.Add(Me.txtBox20)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.txtBox19)
        Me.Panel6.Controls.Add(Me.txtBox18)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Location = New System.Drawing.Point(6, 202)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(423, 39)
        Me.Panel6.TabIndex = 5
        '
        'txtBox20
        '
        Me.txtBox20.Location = New System.Drawing.Point(372, 7)
        Me.txtBox20.MaxLength = 3
        Me.txtBox20.Name = "txtBox20"
        Me.txtBox20.Size = New System.Drawing.Size(33, 20)
        Me.txtBox20.TabIndex = 20
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(300, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 13)
        Me.Label20.TabIndex = 64
        Me.Label20.Text = "Rusak Berat"
        '
        'txtBox19
        '
        Me.txtBox19.Location = New System.Drawing.Point(260, 7)
        Me.txtBox19.MaxLength = 3
        Me.txtBox19.Name = "txtBox19"
        Me.txtBox19.Size = New System.Drawing.Size(33, 20)
        Me.txtBox19.TabIndex = 19
        '
        'txtBox18
        '
        Me.txtBox18.Location = New System.Drawing.Point(143, 7)
        Me.txtBox18.MaxLength = 3
        Me.txtBox18.Name = "txtBox18"
        Me.txtBox18.Size = New System.Drawing.Size(33, 20)
        Me.txtBox18.TabIndex = 18
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(182, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 13)
        Me.Label22.TabIndex = 61
        Me.Label22.Text = "Rusak Ringan"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(110, 11)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 13)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "Baik"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 13)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "Lab. Kimia"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel5.Controls.Add(Me.txtBox17)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.txtBox16)
        Me.Panel5.Controls.Add(Me.txtBox15)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Location = New System.Drawing.Point(6, 164)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(423, 39)
        Me.Panel5.TabIndex = 4
        '
        'txtBox17
        '
        Me.txtBox17.Location = New System.Drawing.Point(372, 12)
        Me.txtBox17.MaxLength = 3
        Me.txtBox17.Name = "txtBox17"
        Me.txtBox17.Size = New System.Drawing.Size(33, 20)
        Me.txtBox17.TabIndex = 17
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(300, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 13)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "Rusak Berat"
        '
        'txtBox16
        '
        Me.txtBox16.Location = New System.Drawing.Point(260, 12)
        Me.txtBox16.MaxLength = 3
        Me.txtBox16.Name = "txtBox16"
        Me.txtBox16.Size = New System.Drawing.Size(33, 20)
        Me.txtBox16.TabIndex = 16
        '
        'txtBox15
        '
        Me.txtBox15.Location = New System.Drawing.Point(143, 12)
        Me.txtBox15.MaxLength = 3
        Me.txtBox15.Name = "txtBox15"
        Me.txtBox15.Size = New System.Drawing.Size(33, 20)
        Me.txtBox15.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(182, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 13)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "Rusak Ringan"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(110, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 13)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "Baik"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 13)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "Lab. Fisika"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel4.Controls.Add(Me.txtBox14)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.txtBox13)
        Me.Panel4.Controls.Add(Me.txtBox12)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Location = New System.Drawing.Point(6, 128)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(423, 39)
        Me.Panel4.TabIndex = 3
        '
        'txtBox14
        '
        Me.txtBox14.Location = New System.Drawing.Point(372, 10)
        Me.txtBox14.MaxLength = 3
        Me.txtBox14.Name = "txtBox14"
        Me.txtBox14.Size = New System.Drawing.Size(33, 20)
        Me.txtBox14.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(300, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 13)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "Rusak Berat"
        '
        'txtBox13
        '
        Me.txtBox13.Location = New System.Drawing.Point(260, 10)
        Me.txtBox13.MaxLength = 3
        Me.txtBox13.Name = "txtBox13"
        Me.txtBox13.Size = New System.Drawing.Size(33, 20)
        Me.txtBox13.TabIndex = 13
        '
        'txtBox12
        '
        Me.txtBox12.Location = New System.Drawing.Point(143, 10)
        Me.txtBox12.MaxLength = 3
        Me.txtBox12.Name = "txtBox12"
        Me.txtBox12.Size = New System.Drawing.Size(33, 20)
        Me.txtBox12.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(182, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 13)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "Rusak Ringan"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(110, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 13)
        Me.Label13.TabIndex = 60
        Me.Label13.Text = "Baik"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 26)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "Ruang TU /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Administrasi"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Panel3.Controls.Add(Me.txtBox11)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.txtBox10)
        Me.Panel3.Controls.Add(Me.txtBox9)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Location = New System.Drawing.Point(6, 90)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(423, 39)
        Me.Panel3.TabIndex = 2
        '
        'txtBox11
        '
        Me.txtBox11.Location = New System.Drawing.Point(372, 9)
        Me.txtBox11.MaxLength = 3
        Me.txtBox11.Name = "txtBox11"
        Me.txtBox11.Size = New System.Drawing.Size(33, 20)
        Me.txtBox11.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Rusak Berat"
        '
        'txtBox10
        '
        Me.txtBox10.Location = New System.Drawing.Point(260, 9)
        Me.txtBox10.MaxLength = 3
        Me.txtBox10.Name = "txtBox10"
        Me.txtBox10.Size = New System.Drawing.Size(33, 20)
        Me.txtBox10.TabIndex = 10
        '
        'txtBox9
        '
        Me.txtBox9.Location = New System.Drawing.Point(143, 9)
        Me.txtBox9.MaxLength = 3
        Me.txtBox9.Name = "txtBox9"
        Me.txtBox9.Size = New System.Drawing.Size(33, 20)
        Me.txtBox9.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(182, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Rusak Ringan"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(110, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "Baik"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 13)
        Me.Label15.TabIndex = 53
        Me.Label15.Text = "Ruang Guru"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2.Controls.Add(Me.txtBox8)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtBox7)
        Me.Panel2.Controls.Add(Me.txtBox6)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(6, 54)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(423, 39)
        Me.Panel2.TabIndex = 1
        '
        'txtBox8
        '
        Me.txtBox8.Location = New System.Drawing.Point(372, 10)
        Me.txtBox8.MaxLength = 3
        Me.txtBox8.Name = "txtBox8"
        Me.txtBox8.Size = New System.Drawing.Size(33, 20)
        Me.txtBox8.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(300, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Rusak Berat"
        '
        'txtBox7
        '
        Me.txtBox7.Location = New System.Drawing.Point(260, 10)
        Me.txtBox7.MaxLength = 3
        Me.txtBox7.Name = "txtBox7"
        Me.txtBox7.Size = New System.Drawing.Size(33, 20)
        Me.txtBox7.TabIndex = 7
        '
        'txtBox6
        '
        Me.txtBox6.Location = New System.Drawing.Point(143, 10)
        Me.txtBox6.MaxLength = 3
        Me.txtBox6.Name = "txtBox6"
        Me.txtBox6.Size = New System.Drawing.Size(33, 20)
        Me.txtBox6.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(182, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Rusak Ringan"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(110, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "Baik"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 26)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Ruang Kepala " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Madrasah"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.Controls.Add(Me.txtBox5)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtBox4)
        Me.Panel1.Controls.Add(Me.txtBox3)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Location = New System.Drawing.Point(6, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(423, 35)
        Me.Panel1.TabIndex = 0
        '
        'txtBox5
        '
        Me.txtBox5.Location = New System.Drawing.Point(372, 9)
        Me.txtBox5.MaxLength = 3
        Me.txtBox5.Name = "txtBox5"
        Me.txtBox5.Size = New System.Drawing.Size(33, 20)
        Me.txtBox5.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(300, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Rusak Berat"
        '
        'txtBox4
        '
        Me.txtBox4.Location = New System.Drawing.Point(260, 9)
        Me.txtBox4.MaxLength = 3
        Me.txtBox4.Name = "txtBox4"
        Me.txtBox4.Size = New System.Drawing.Size(33, 20)
        Me.txtBox4.TabIndex = 4
        '
        'txtBox3
        '
        Me.txtBox3.Location = New System.Drawing.Point(143, 9)
        Me.txtBox3.MaxLength = 3
        Me.txtBox3.Name = "txtBox3"
        Me.txtBox3.Size = New System.Drawing.Size(33, 20)
        Me.txtBox3.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(182, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 13)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "Rusak Ringan"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(110, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "Baik"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 13)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Ruang Kelas"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtBox2)
        Me.GroupBox3.Controls.Add(Me.txtBox1)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 44)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(435, 54)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tanah dan Bangunan"
        '
        'txtBox2
        '
        Me.txtBox2.Location = New System.Drawing.Point(317, 22)
        Me.txtBox2.MaxLength = 10
        Me.txtBox2.Name = "txtBox2"
        Me.txtBox2.Size = New System.Drawing.Size(87, 20)
        Me.txtBox2.TabIndex = 2
        '
        'txtBox1
        '
        Me.txtBox1.Location = New System.Drawing.Point(112, 22)
        Me.txtBox1.MaxLength = 10
        Me.txtBox1.Name = "txtBox1"
        Me.txtBox1.Size = New System.Drawing.Size(87, 20)
        Me.txtBox1.TabIndex = 1
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(226, 25)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(82, 13)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "Luas Bangunan"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(22, 25)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 13)
        Me.Label44.TabIndex = 7
        Me.Label44.Text = "Luas Tanah"
        '
        'GroupBox222
        '
        Me.GroupBox222.Controls.Add(Me.Panel10)
        Me.GroupBox222.Controls.Add(Me.Panel11)
        Me.GroupBox222.Controls.Add(Me.Panel12)
        Me.GroupBox222.Controls.Add(Me.Panel13)
        Me.GroupBox222.Controls.Add(Me.Panel14)
        Me.GroupBox222.Controls.Add(Me.Panel15)
        Me.GroupBox222.Controls.Add(Me.Panel16)
        Me.GroupBox222.Location = New System.Drawing.Point(469, 43)
        Me.GroupBox222.Name = "GroupBox222"
        Me.GroupBox222.Size = New System.Drawing.Size(435, 292)
        Me.GroupBox222.TabIndex = 28
        Me.GroupBox222.TabStop = False
        Me.GroupBox222.Text = "Sarana Pendukung Belajar / Mengajar"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel10.Controls.Add(Me.Label36)
        Me.Panel10.Controls.Add(Me.txtBox47)
        Me.Panel10.Controls.Add(Me.Label37)
        Me.Panel10.Controls.Add(Me.txtBox46)
        Me.Panel10.Controls.Add(Me.txtBox45)
        Me.Panel10.Controls.Add(Me.Label38)
        Me.Panel10.Controls.Add(Me.Label39)
        Me.Panel10.Location = New System.Drawing.Point(6, 240)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(423, 39)
        Me.Panel10.TabIndex = 6
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(99, 13)
        Me.Label36.TabIndex = 66
        Me.Label36.Text = "Ruang Toilet Siswa"
        '
        'txtBox47
        '
        Me.txtBox47.Location = New System.Drawing.Point(372, 10)
        Me.txtBox47.MaxLength = 3
        Me.txtBox47.Name = "txtBox47"
        Me.txtBox47.Size = New System.Drawing.Size(33, 20)
        Me.txtBox47.TabIndex = 48
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(300, 13)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 13)
        Me.Label37.TabIndex = 64
        Me.Label37.Text = "Rusak Berat"
        '
        'txtBox46
        '
        Me.txtBox46.Location = New System.Drawing.Point(260, 10)
        Me.txtBox46.MaxLength = 3
        Me.txtBox46.Name = "txtBox46"
        Me.txtBox46.Size = New System.Drawing.Size(33, 20)
        Me.txtBox46.TabIndex = 47
        '
        'txtBox45
        '
        Me.txtBox45.Location = New System.Drawing.Point(143, 10)
        Me.txtBox45.MaxLength = 3
        Me.txtBox45.Name = "txtBox45"
        Me.txtBox45.Size = New System.Drawing.Size(33, 20)
        Me.txtBox45.TabIndex = 46
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(182, 13)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(75, 13)
        Me.Label38.TabIndex = 61
        Me.Label38.Text = "Rusak Ringan"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(110, 14)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(28, 13)
        Me.Label39.TabIndex = 60
        Me.Label39.Text = "Baik"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Panel11.Controls.Add(Me.Label40)
        Me.Panel11.Controls.Add(Me.txtBox44)
        Me.Panel11.Controls.Add(Me.Label42)
        Me.Panel11.Controls.Add(Me.txtBox43)
        Me.Panel11.Controls.Add(Me.txtBox42)
        Me.Panel11.Controls.Add(Me.Label43)
        Me.Panel11.Controls.Add(Me.Label45)
        Me.Panel11.Location = New System.Drawing.Point(6, 202)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(423, 39)
        Me.Panel11.TabIndex = 5
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(3, 4)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(94, 13)
        Me.Label40.TabIndex = 66
        Me.Label40.Text = "Ruang Toilet Guru"
        '
        'txtBox44
        '
        Me.txtBox44.Location = New System.Drawing.Point(372, 7)
        Me.txtBox44.MaxLength = 3
        Me.txtBox44.Name = "txtBox44"
        Me.txtBox44.Size = New System.Drawing.Size(33, 20)
        Me.txtBox44.TabIndex = 45
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(300, 10)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(66, 13)
        Me.Label42.TabIndex = 64
        Me.Label42.Text = "Rusak Berat"
        '
        'txtBox43
        '
        Me.txtBox43.Location = New System.Drawing.Point(260, 7)
        Me.txtBox43.MaxLength = 3
        Me.txtBox43.Name = "txtBox43"
        Me.txtBox43.Size = New System.Drawing.Size(33, 20)
        Me.txtBox43.TabIndex = 44
        '
        'txtBox42
        '
        Me.txtBox42.Location = New System.Drawing.Point(143, 7)
        Me.txtBox42.MaxLength = 3
        Me.txtBox42.Name = "txtBox42"
        Me.txtBox42.Size = New System.Drawing.Size(33, 20)
        Me.txtBox42.TabIndex = 43
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(182, 10)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(75, 13)
        Me.Label43.TabIndex = 61
        Me.Label43.Text = "Rusak Ringan"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(110, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 13)
        Me.Label45.TabIndex = 60
        Me.Label45.Text = "Baik"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel12.Controls.Add(Me.txtBox41)
        Me.Panel12.Controls.Add(Me.Label47)
        Me.Panel12.Controls.Add(Me.txtBox40)
        Me.Panel12.Controls.Add(Me.txtBox39)
        Me.Panel12.Controls.Add(Me.Label48)
        Me.Panel12.Controls.Add(Me.Label49)
        Me.Panel12.Controls.Add(Me.Label50)
        Me.Panel12.Location = New System.Drawing.Point(6, 164)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(423, 39)
        Me.Panel12.TabIndex = 4
        '
        'txtBox41
        '
        Me.txtBox41.Location = New System.Drawing.Point(372, 12)
        Me.txtBox41.MaxLength = 3
        Me.txtBox41.Name = "txtBox41"
        Me.txtBox41.Size = New System.Drawing.Size(33, 20)
        Me.txtBox41.TabIndex = 42
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(300, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(66, 13)
        Me.Label47.TabIndex = 64
        Me.Label47.Text = "Rusak Berat"
        '
        'txtBox40
        '
        Me.txtBox40.Location = New System.Drawing.Point(260, 12)
        Me.txtBox40.MaxLength = 3
        Me.txtBox40.Name = "txtBox40"
        Me.txtBox40.Size = New System.Drawing.Size(33, 20)
        Me.txtBox40.TabIndex = 41
        '
        'txtBox39
        '
        Me.txtBox39.Location = New System.Drawing.Point(143, 12)
        Me.txtBox39.MaxLength = 3
        Me.txtBox39.Name = "txtBox39"
        Me.txtBox39.Size = New System.Drawing.Size(33, 20)
        Me.txtBox39.TabIndex = 40
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(182, 15)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(75, 13)
        Me.Label48.TabIndex = 61
        Me.Label48.Text = "Rusak Ringan"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(110, 16)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(28, 13)
        Me.Label49.TabIndex = 60
        Me.Label49.Text = "Baik"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(3, 3)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(86, 13)
        Me.Label50.TabIndex = 53
        Me.Label50.Text = "Ruang Kesenian"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel13.Controls.Add(Me.txtBox38)
        Me.Panel13.Controls.Add(Me.Label51)
        Me.Panel13.Controls.Add(Me.txtBox37)
        Me.Panel13.Controls.Add(Me.txtBox36)
        Me.Panel13.Controls.Add(Me.Label52)
        Me.Panel13.Controls.Add(Me.Label53)
        Me.Panel13.Controls.Add(Me.Label54)
        Me.Panel13.Location = New System.Drawing.Point(6, 128)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(423, 39)
        Me.Panel13.TabIndex = 3
        '
        'txtBox38
        '
        Me.txtBox38.Location = New System.Drawing.Point(372, 10)
        Me.txtBox38.MaxLength = 3
        Me.txtBox38.Name = "txtBox38"
        Me.txtBox38.Size = New System.Drawing.Size(33, 20)
        Me.txtBox38.TabIndex = 39
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(300, 13)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(66, 13)
        Me.Label51.TabIndex = 64
        Me.Label51.Text = "Rusak Berat"
        '
        'txtBox37
        '
        Me.txtBox37.Location = New System.Drawing.Point(260, 10)
        Me.txtBox37.MaxLength = 3
        Me.txtBox37.Name = "txtBox37"
        Me.txtBox37.Size = New System.Drawing.Size(33, 20)
        Me.txtBox37.TabIndex = 38
        '
        'txtBox36
        '
        Me.txtBox36.Location = New System.Drawing.Point(143, 10)
        Me.txtBox36.MaxLength = 3
        Me.txtBox36.Name = "txtBox36"
        Me.txtBox36.Size = New System.Drawing.Size(33, 20)
        Me.txtBox36.TabIndex = 37
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(182, 13)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(75, 13)
        Me.Label52.TabIndex = 61
        Me.Label52.Text = "Rusak Ringan"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(110, 14)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 13)
        Me.Label53.TabIndex = 60
        Me.Label53.Text = "Baik"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(103, 13)
        Me.Label54.TabIndex = 53
        Me.Label54.Text = "Ruang Keterampilan"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Panel14.Controls.Add(Me.txtBox35)
        Me.Panel14.Controls.Add(Me.Label55)
        Me.Panel14.Controls.Add(Me.txtBox34)
        Me.Panel14.Controls.Add(Me.txtBox33)
        Me.Panel14.Controls.Add(Me.Label56)
        Me.Panel14.Controls.Add(Me.Label57)
        Me.Panel14.Controls.Add(Me.Label58)
        Me.Panel14.Location = New System.Drawing.Point(6, 90)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(423, 39)
        Me.Panel14.TabIndex = 2
        '
        'txtBox35
        '
        Me.txtBox35.Location = New System.Drawing.Point(372, 9)
        Me.txtBox35.MaxLength = 3
        Me.txtBox35.Name = "txtBox35"
        Me.txtBox35.Size = New System.Drawing.Size(33, 20)
        Me.txtBox35.TabIndex = 36
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(300, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(66, 13)
        Me.Label55.TabIndex = 64
        Me.Label55.Text = "Rusak Berat"
        '
        'txtBox34
        '
        Me.txtBox34.Location = New System.Drawing.Point(260, 9)
        Me.txtBox34.MaxLength = 3
        Me.txtBox34.Name = "txtBox34"
        Me.txtBox34.Size = New System.Drawing.Size(33, 20)
        Me.txtBox34.TabIndex = 35
        '
        'txtBox33
        '
        Me.txtBox33.Location = New System.Drawing.Point(143, 9)
        Me.txtBox33.MaxLength = 3
        Me.txtBox33.Name = "txtBox33"
        Me.txtBox33.Size = New System.Drawing.Size(33, 20)
        Me.txtBox33.TabIndex = 34
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(182, 12)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(75, 13)
        Me.Label56.TabIndex = 61
        Me.Label56.Text = "Rusak Ringan"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(110, 13)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(28, 13)
        Me.Label57.TabIndex = 60
        Me.Label57.Text = "Baik"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(3, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(64, 13)
        Me.Label58.TabIndex = 53
        Me.Label58.Text = "Ruang UKS"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel15.Controls.Add(Me.txtBox32)
        Me.Panel15.Controls.Add(Me.Label59)
        Me.Panel15.Controls.Add(Me.txtBox31)
        Me.Panel15.Controls.Add(Me.txtBox30)
        Me.Panel15.Controls.Add(Me.Label60)
        Me.Panel15.Controls.Add(Me.Label61)
        Me.Panel15.Controls.Add(Me.Label62)
        Me.Panel15.Location = New System.Drawing.Point(6, 54)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(423, 39)
        Me.Panel15.TabIndex = 1
        '
        'txtBox32
        '
        Me.txtBox32.Location = New System.Drawing.Point(372, 10)
        Me.txtBox32.MaxLength = 3
        Me.txtBox32.Name = "txtBox32"
        Me.txtBox32.Size = New System.Drawing.Size(33, 20)
        Me.txtBox32.TabIndex = 33
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(300, 13)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(66, 13)
        Me.Label59.TabIndex = 64
        Me.Label59.Text = "Rusak Berat"
        '
        'txtBox31
        '
        Me.txtBox31.Location = New System.Drawing.Point(260, 10)
        Me.txtBox31.MaxLength = 3
        Me.txtBox31.Name = "txtBox31"
        Me.txtBox31.Size = New System.Drawing.Size(33, 20)
        Me.txtBox31.TabIndex = 32
        '
        'txtBox30
        '
        Me.txtBox30.Location = New System.Drawing.Point(143, 10)
        Me.txtBox30.MaxLength = 3
        Me.txtBox30.Name = "txtBox30"
        Me.txtBox30.Size = New System.Drawing.Size(33, 20)
        Me.txtBox30.TabIndex = 31
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(182, 13)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(75, 13)
        Me.Label60.TabIndex = 61
        Me.Label60.Text = "Rusak Ringan"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(110, 14)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(28, 13)
        Me.Label61.TabIndex = 60
        Me.Label61.Text = "Baik"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(3, 3)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(108, 13)
        Me.Label62.TabIndex = 53
        Me.Label62.Text = "Ruang Perpustakaan"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel16.Controls.Add(Me.txtBox29)
        Me.Panel16.Controls.Add(Me.Label63)
        Me.Panel16.Controls.Add(Me.txtBox28)
        Me.Panel16.Controls.Add(Me.txtBox27)
        Me.Panel16.Controls.Add(Me.Label64)
        Me.Panel16.Controls.Add(Me.Label65)
        Me.Panel16.Controls.Add(Me.Label66)
        Me.Panel16.Location = New System.Drawing.Point(6, 20)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(423, 35)
        Me.Panel16.TabIndex = 0
        '
        'txtBox29
        '
        Me.txtBox29.Location = New System.Drawing.Point(372, 9)
        Me.txtBox29.MaxLength = 3
        Me.txtBox29.Name = "txtBox29"
        Me.txtBox29.Size = New System.Drawing.Size(33, 20)
        Me.txtBox29.TabIndex = 30
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(300, 12)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(66, 13)
        Me.Label63.TabIndex = 58
        Me.Label63.Text = "Rusak Berat"
        '
        'txtBox28
        '
        Me.txtBox28.Location = New System.Drawing.Point(260, 9)
        Me.txtBox28.MaxLength = 3
        Me.txtBox28.Name = "txtBox28"
        Me.txtBox28.Size = New System.Drawing.Size(33, 20)
        Me.txtBox28.TabIndex = 29
        '
        'txtBox27
        '
        Me.txtBox27.Location = New System.Drawing.Point(143, 9)
        Me.txtBox27.MaxLength = 3
        Me.txtBox27.Name = "txtBox27"
        Me.txtBox27.Size = New System.Drawing.Size(33, 20)
        Me.txtBox27.TabIndex = 28
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(182, 12)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(75, 13)
        Me.Label64.TabIndex = 55
        Me.Label64.Text = "Rusak Ringan"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(110, 13)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(28, 13)
        Me.Label65.TabIndex = 54
        Me.Label65.Text = "Baik"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(3, 3)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(67, 13)
        Me.Label66.TabIndex = 53
        Me.Label66.Text = "Lab. Bahasa"
        '
        'GroupBox422
        '
        Me.GroupBox422.Controls.Add(Me.ComboBox7)
        Me.GroupBox422.Location = New System.Drawing.Point(469, 348)
        Me.GroupBox422.Name = "GroupBox422"
        Me.GroupBox422.Size = New System.Drawing.Size(435, 63)
        Me.GroupBox422.TabIndex = 54
        Me.GroupBox422.TabStop = False
        Me.GroupBox422.Text = "Sumber Penerangan"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"PLN", "Mesin Diesel / Generator", "Lampu Minyak"})
        Me.ComboBox7.Location = New System.Drawing.Point(119, 26)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(204, 21)
        Me.ComboBox7.TabIndex = 49
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(831, 417)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 32)
        Me.Button1.TabIndex = 55
        Me.Button1.Text = "&Simpan"
        '
        'BNav
        '
        Me.BNav.AddNewItem = Nothing
        Me.BNav.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BNav.CountItem = Me.BindingNavigatorCountItem
        Me.BNav.DeleteItem = Nothing
        Me.BNav.Dock = System.Windows.Forms.DockStyle.None
        Me.BNav.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BNav.Location = New System.Drawing.Point(475, 427)
        Me.BNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BNav.Name = "BNav"
        Me.BNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.BNav.Size = New System.Drawing.Size(200, 25)
        Me.BNav.TabIndex = 56
        Me.BNav.Text = "BindingNavigator1"
        Me.BNav.Visible = False
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label33.Location = New System.Drawing.Point(12, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(219, 15)
        Me.Label33.TabIndex = 66
        Me.Label33.Text = "Sarana dan Prasarana Madrasah"
        '
        'FrmSarana
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(916, 458)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.BNav)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox422)
        Me.Controls.Add(Me.GroupBox222)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox122)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmSarana"
        Me.Text = "Sarana dan Prasarana"
        Me.GroupBox122.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox222.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.GroupBox422.ResumeLayout(False)
        CType(Me.BNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BNav.ResumeLayout(False)
        Me.BNav.PerformLayout()
        CType(Me.BSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
