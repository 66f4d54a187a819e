<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRekapSiswa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRekapSiswa))
        Me.Button1 = New System.Windows.Forms.Button
        Me.BNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label45 = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.TextBox159 = New System.Windows.Forms.TextBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label132 = New System.Windows.Forms.Label
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.TextBox156 = New System.Windows.Forms.TextBox
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label124 = New System.Windows.Forms.Label
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.TextBox151 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.TextBox439 = New System.Windows.Forms.TextBox
        Me.TextBox441 = New System.Windows.Forms.TextBox
        Me.TextBox435 = New System.Windows.Forms.TextBox
        Me.TextBox440 = New System.Windows.Forms.TextBox
        Me.TextBox438 = New System.Windows.Forms.TextBox
        Me.TextBox444 = New System.Windows.Forms.TextBox
        Me.TextBox437 = New System.Windows.Forms.TextBox
        Me.TextBox433 = New System.Windows.Forms.TextBox
        Me.TextBox436 = New System.Windows.Forms.TextBox
        Me.TextBox443 = New System.Windows.Forms.TextBox
        Me.TextBox434 = New System.Windows.Forms.TextBox
        Me.TextBox442 = New System.Windows.Forms.TextBox
        Me.TextBox431 = New System.Windows.Forms.TextBox
        Me.TextBox432 = New System.Windows.Forms.TextBox
        Me.TextBox430 = New System.Windows.Forms.TextBox
        Me.TextBox429 = New System.Windows.Forms.TextBox
        Me.TextBox427 = New System.Windows.Forms.TextBox
        Me.TextBox428 = New System.Windows.Forms.TextBox
        Me.TextBox425 = New System.Windows.Forms.TextBox
        Me.TextBox426 = New System.Windows.Forms.TextBox
        Me.TextBox424 = New System.Windows.Forms.TextBox
        Me.TextBox423 = New System.Windows.Forms.TextBox
        Me.TextBox421 = New System.Windows.Forms.TextBox
        Me.TextBox422 = New System.Windows.Forms.TextBox
        Me.TextBox419 = New System.Windows.Forms.TextBox
        Me.TextBox420 = New System.Windows.Forms.TextBox
        Me.TextBox418 = New System.Windows.Forms.TextBox
        Me.TextBox417 = New System.Windows.Forms.TextBox
        Me.TextBox415 = New System.Windows.Forms.TextBox
        Me.TextBox416 = New System.Windows.Forms.TextBox
        Me.TextBox413 = New System.Windows.Forms.TextBox
        Me.TextBox414 = New System.Windows.Forms.TextBox
        Me.TextBox412 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.TextBox409 = New System.Windows.Forms.TextBox
        Me.TextBox411 = New System.Windows.Forms.TextBox
        Me.TextBox410 = New System.Windows.Forms.TextBox
        Me.TextBox408 = New System.Windows.Forms.TextBox
        Me.TextBox407 = New System.Windows.Forms.TextBox
        Me.TextBox405 = New System.Windows.Forms.TextBox
        Me.TextBox403 = New System.Windows.Forms.TextBox
        Me.TextBox406 = New System.Windows.Forms.TextBox
        Me.TextBox404 = New System.Windows.Forms.TextBox
        Me.TextBox401 = New System.Windows.Forms.TextBox
        Me.TextBox402 = New System.Windows.Forms.TextBox
        Me.TextBox400 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox225 = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox224 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.TextBox223 = New System.Windows.Forms.TextBox
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.TextBox183 = New System.Windows.Forms.TextBox
        Me.TextBox221 = New System.Windows.Forms.TextBox
        Me.TextBox184 = New System.Windows.Forms.TextBox
        Me.TextBox185 = New System.Windows.Forms.TextBox
        Me.TextBox220 = New System.Windows.Forms.TextBox
        Me.TextBox186 = New System.Windows.Forms.TextBox
        Me.TextBox187 = New System.Windows.Forms.TextBox
        Me.TextBox219 = New System.Windows.Forms.TextBox
        Me.TextBox188 = New System.Windows.Forms.TextBox
        Me.TextBox189 = New System.Windows.Forms.TextBox
        Me.TextBox218 = New System.Windows.Forms.TextBox
        Me.TextBox190 = New System.Windows.Forms.TextBox
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.TextBox217 = New System.Windows.Forms.TextBox
        Me.TextBox192 = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.TextBox216 = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.TextBox193 = New System.Windows.Forms.TextBox
        Me.TextBox215 = New System.Windows.Forms.TextBox
        Me.TextBox194 = New System.Windows.Forms.TextBox
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox214 = New System.Windows.Forms.TextBox
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.TextBox197 = New System.Windows.Forms.TextBox
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.TextBox198 = New System.Windows.Forms.TextBox
        Me.TextBox199 = New System.Windows.Forms.TextBox
        Me.TextBox212 = New System.Windows.Forms.TextBox
        Me.TextBox200 = New System.Windows.Forms.TextBox
        Me.TextBox201 = New System.Windows.Forms.TextBox
        Me.TextBox211 = New System.Windows.Forms.TextBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.TextBox203 = New System.Windows.Forms.TextBox
        Me.TextBox210 = New System.Windows.Forms.TextBox
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.TextBox209 = New System.Windows.Forms.TextBox
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.TextBox208 = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.TextBox144 = New System.Windows.Forms.TextBox
        Me.TextBox145 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.TextBox146 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.BNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BNav.SuspendLayout()
        CType(Me.BSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(34, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 28)
        Me.Button1.TabIndex = 200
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
        Me.BNav.Location = New System.Drawing.Point(698, 43)
        Me.BNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BNav.Name = "BNav"
        Me.BNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.BNav.Size = New System.Drawing.Size(200, 25)
        Me.BNav.TabIndex = 49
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
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label45.Location = New System.Drawing.Point(12, 12)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(158, 15)
        Me.Label45.TabIndex = 66
        Me.Label45.Text = "Rekap Siswa Madrasah"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label45)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Size = New System.Drawing.Size(929, 409)
        Me.SplitContainer1.SplitterDistance = 31
        Me.SplitContainer1.TabIndex = 67
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(929, 374)
        Me.TabControl1.TabIndex = 70
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage3.Controls.Add(Me.Label157)
        Me.TabPage3.Controls.Add(Me.Label156)
        Me.TabPage3.Controls.Add(Me.Label154)
        Me.TabPage3.Controls.Add(Me.Label153)
        Me.TabPage3.Controls.Add(Me.Label129)
        Me.TabPage3.Controls.Add(Me.Label128)
        Me.TabPage3.Controls.Add(Me.Label126)
        Me.TabPage3.Controls.Add(Me.TextBox159)
        Me.TabPage3.Controls.Add(Me.Panel7)
        Me.TabPage3.Controls.Add(Me.TextBox155)
        Me.TabPage3.Controls.Add(Me.TextBox156)
        Me.TabPage3.Controls.Add(Me.TextBox157)
        Me.TabPage3.Controls.Add(Me.Label155)
        Me.TabPage3.Controls.Add(Me.TextBox158)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(921, 348)
        Me.TabPage3.TabIndex = 6
        Me.TabPage3.Text = "Ringkasan PPDB Kls 10 TP 2016/2017"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.Location = New System.Drawing.Point(27, 182)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(437, 13)
        Me.Label157.TabIndex = 87
        Me.Label157.Text = "Total Nilai UN MTs/SMP Terendah Siswa Baru Diterima di Kelas 10 (PPDB TP 2016/2017" & _
            ")"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.ForeColor = System.Drawing.Color.White
        Me.Label156.Location = New System.Drawing.Point(28, 156)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(432, 13)
        Me.Label156.TabIndex = 86
        Me.Label156.Text = "Total Nilai UN MTs/SMP Tertinggi Siswa Baru Diterima di Kelas 10 (PPDB TP 2016/201" & _
            "7)"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.Location = New System.Drawing.Point(28, 130)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(352, 13)
        Me.Label154.TabIndex = 85
        Me.Label154.Text = "Jumlah Siswa Baru Yang Diterima di Kelas 10 pada PPDB TP 2016/2017"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(28, 103)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(432, 13)
        Me.Label153.TabIndex = 84
        Me.Label153.Text = "Jumlah Pendaftar di Kelas 10 pada Penerimaan Peserta Didik Baru (PPDB) TP 2016/2" & _
            "017"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(537, 130)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(35, 13)
        Me.Label129.TabIndex = 83
        Me.Label129.Text = "Siswa"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(537, 103)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(53, 13)
        Me.Label128.TabIndex = 82
        Me.Label128.Text = "Pendaftar"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(537, 77)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(35, 13)
        Me.Label126.TabIndex = 81
        Me.Label126.Text = "Siswa"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(466, 179)
        Me.TextBox159.MaxLength = 4
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(58, 20)
        Me.TextBox159.TabIndex = 5
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel7.Controls.Add(Me.Label132)
        Me.Panel7.Location = New System.Drawing.Point(11, 19)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(599, 49)
        Me.Panel7.TabIndex = 79
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(17, 22)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(470, 13)
        Me.Label132.TabIndex = 53
        Me.Label132.Text = "Ringkasan Data Penerimaan Peserta Didik Baru (PPDB) Kelas 10 - TP 2016/2017"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(466, 153)
        Me.TextBox155.MaxLength = 4
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(58, 20)
        Me.TextBox155.TabIndex = 4
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(466, 127)
        Me.TextBox156.MaxLength = 4
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(58, 20)
        Me.TextBox156.TabIndex = 3
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(466, 74)
        Me.TextBox157.MaxLength = 4
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(58, 20)
        Me.TextBox157.TabIndex = 1
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(27, 77)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(336, 13)
        Me.Label155.TabIndex = 78
        Me.Label155.Text = "Daya tampung madrasah untuk siswa baru di Kelas 10 TP 2016/2017"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(466, 100)
        Me.TextBox158.MaxLength = 4
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(58, 20)
        Me.TextBox158.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.Controls.Add(Me.TextBox136)
        Me.TabPage1.Controls.Add(Me.TextBox137)
        Me.TabPage1.Controls.Add(Me.TextBox138)
        Me.TabPage1.Controls.Add(Me.TextBox139)
        Me.TabPage1.Controls.Add(Me.Label122)
        Me.TabPage1.Controls.Add(Me.TextBox132)
        Me.TabPage1.Controls.Add(Me.TextBox133)
        Me.TabPage1.Controls.Add(Me.TextBox134)
        Me.TabPage1.Controls.Add(Me.TextBox135)
        Me.TabPage1.Controls.Add(Me.Label120)
        Me.TabPage1.Controls.Add(Me.TextBox104)
        Me.TabPage1.Controls.Add(Me.TextBox105)
        Me.TabPage1.Controls.Add(Me.TextBox106)
        Me.TabPage1.Controls.Add(Me.TextBox107)
        Me.TabPage1.Controls.Add(Me.TextBox108)
        Me.TabPage1.Controls.Add(Me.TextBox109)
        Me.TabPage1.Controls.Add(Me.Label117)
        Me.TabPage1.Controls.Add(Me.TextBox130)
        Me.TabPage1.Controls.Add(Me.TextBox131)
        Me.TabPage1.Controls.Add(Me.Label118)
        Me.TabPage1.Controls.Add(Me.Panel18)
        Me.TabPage1.Controls.Add(Me.TextBox123)
        Me.TabPage1.Controls.Add(Me.TextBox121)
        Me.TabPage1.Controls.Add(Me.TextBox118)
        Me.TabPage1.Controls.Add(Me.TextBox120)
        Me.TabPage1.Controls.Add(Me.TextBox116)
        Me.TabPage1.Controls.Add(Me.TextBox125)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.TextBox122)
        Me.TabPage1.Controls.Add(Me.Label72)
        Me.TabPage1.Controls.Add(Me.TextBox127)
        Me.TabPage1.Controls.Add(Me.TextBox119)
        Me.TabPage1.Controls.Add(Me.TextBox124)
        Me.TabPage1.Controls.Add(Me.TextBox117)
        Me.TabPage1.Controls.Add(Me.TextBox129)
        Me.TabPage1.Controls.Add(Me.TextBox114)
        Me.TabPage1.Controls.Add(Me.TextBox126)
        Me.TabPage1.Controls.Add(Me.TextBox112)
        Me.TabPage1.Controls.Add(Me.TextBox128)
        Me.TabPage1.Controls.Add(Me.TextBox110)
        Me.TabPage1.Controls.Add(Me.Label79)
        Me.TabPage1.Controls.Add(Me.TextBox115)
        Me.TabPage1.Controls.Add(Me.TextBox113)
        Me.TabPage1.Controls.Add(Me.Label75)
        Me.TabPage1.Controls.Add(Me.TextBox111)
        Me.TabPage1.Controls.Add(Me.Label78)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(921, 348)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Pendaftar TP 2016/2017"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(453, 251)
        Me.TextBox136.MaxLength = 5
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(58, 20)
        Me.TextBox136.TabIndex = 37
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(389, 251)
        Me.TextBox137.MaxLength = 5
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(58, 20)
        Me.TextBox137.TabIndex = 36
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(389, 228)
        Me.TextBox138.MaxLength = 5
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(58, 20)
        Me.TextBox138.TabIndex = 34
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(453, 228)
        Me.TextBox139.MaxLength = 5
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(58, 20)
        Me.TextBox139.TabIndex = 35
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(27, 254)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(44, 13)
        Me.Label122.TabIndex = 93
        Me.Label122.Text = "Lainnya"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(453, 139)
        Me.TextBox132.MaxLength = 5
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(58, 20)
        Me.TextBox132.TabIndex = 33
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(389, 139)
        Me.TextBox133.MaxLength = 5
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(58, 20)
        Me.TextBox133.TabIndex = 32
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(389, 117)
        Me.TextBox134.MaxLength = 5
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(58, 20)
        Me.TextBox134.TabIndex = 30
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(453, 117)
        Me.TextBox135.MaxLength = 5
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(58, 20)
        Me.TextBox135.TabIndex = 31
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(27, 231)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(80, 13)
        Me.Label120.TabIndex = 88
        Me.Label120.Text = "Mu'adalah MTs"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(283, 251)
        Me.TextBox104.MaxLength = 5
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(58, 20)
        Me.TextBox104.TabIndex = 17
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(283, 139)
        Me.TextBox105.MaxLength = 4
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(58, 20)
        Me.TextBox105.TabIndex = 13
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(219, 139)
        Me.TextBox106.MaxLength = 4
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(58, 20)
        Me.TextBox106.TabIndex = 12
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(219, 251)
        Me.TextBox107.MaxLength = 5
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(58, 20)
        Me.TextBox107.TabIndex = 16
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(219, 228)
        Me.TextBox108.MaxLength = 5
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(58, 20)
        Me.TextBox108.TabIndex = 14
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(219, 117)
        Me.TextBox109.MaxLength = 4
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(58, 20)
        Me.TextBox109.TabIndex = 10
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(27, 120)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(73, 13)
        Me.Label117.TabIndex = 82
        Me.Label117.Text = "SMP Terbuka"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(283, 228)
        Me.TextBox130.MaxLength = 5
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(58, 20)
        Me.TextBox130.TabIndex = 15
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(283, 117)
        Me.TextBox131.MaxLength = 4
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(58, 20)
        Me.TextBox131.TabIndex = 11
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Location = New System.Drawing.Point(27, 142)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(131, 13)
        Me.Label118.TabIndex = 83
        Me.Label118.Text = "SMP Luar Biasa (SMP LB)"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel18.Controls.Add(Me.Label56)
        Me.Panel18.Controls.Add(Me.Label66)
        Me.Panel18.Controls.Add(Me.Label73)
        Me.Panel18.Controls.Add(Me.Label74)
        Me.Panel18.Controls.Add(Me.Label81)
        Me.Panel18.Controls.Add(Me.Label82)
        Me.Panel18.Controls.Add(Me.Label83)
        Me.Panel18.Location = New System.Drawing.Point(11, 18)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(506, 49)
        Me.Panel18.TabIndex = 73
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(462, 29)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 13)
        Me.Label56.TabIndex = 55
        Me.Label56.Text = "Pr"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(418, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(45, 13)
        Me.Label66.TabIndex = 55
        Me.Label66.Text = "Diterima"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(402, 29)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(19, 13)
        Me.Label73.TabIndex = 54
        Me.Label73.Text = "Lk"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(245, 12)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(53, 13)
        Me.Label74.TabIndex = 54
        Me.Label74.Text = "Pendaftar"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(17, 22)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(38, 13)
        Me.Label81.TabIndex = 53
        Me.Label81.Text = "Uraian"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(288, 29)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(17, 13)
        Me.Label82.TabIndex = 42
        Me.Label82.Text = "Pr"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(228, 29)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(19, 13)
        Me.Label83.TabIndex = 41
        Me.Label83.Text = "Lk"
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(453, 95)
        Me.TextBox123.MaxLength = 5
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(58, 20)
        Me.TextBox123.TabIndex = 9
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(453, 73)
        Me.TextBox121.MaxLength = 4
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(58, 20)
        Me.TextBox121.TabIndex = 5
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(219, 162)
        Me.TextBox118.MaxLength = 5
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(58, 20)
        Me.TextBox118.TabIndex = 18
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(389, 73)
        Me.TextBox120.MaxLength = 4
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(58, 20)
        Me.TextBox120.TabIndex = 4
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(219, 184)
        Me.TextBox116.MaxLength = 4
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(58, 20)
        Me.TextBox116.TabIndex = 22
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(453, 206)
        Me.TextBox125.MaxLength = 5
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(58, 20)
        Me.TextBox125.TabIndex = 29
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(27, 165)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(45, 13)
        Me.Label57.TabIndex = 53
        Me.Label57.Text = "Paket B"
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(389, 95)
        Me.TextBox122.MaxLength = 5
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(58, 20)
        Me.TextBox122.TabIndex = 8
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TextBox439 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox441 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox435 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox440 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox438 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox444 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox437 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox433 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox436 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox443 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox434 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox400 As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox225 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox224 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox223 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TextBox222 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox221 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox220 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox219 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TextBox216 As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox215 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox199 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox212 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox211 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox203 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox208 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
