' Declares a Windows Forms window: its controls are WithEvents fields, and the rest are
' data-access and working-state fields used by the rest of the partial class. When the form is
' created, the field initializers run first, creating the OleDb connection and the empty DataTable
' and DataSet objects. InitializeComponent then runs and assigns the controls; until it does,
' every control field is Nothing. Because the controls are WithEvents, any Handles clause on them
' attaches its handler at the moment the field is assigned. Dispose releases the designer's
' component container first and then lets the base form dispose itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSettingKTSP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls directly. WithEvents is
    ''' what allows Handles clauses to bind to them, and replacing one of these fields moves the
    ''' handlers to the new control.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboRombel As System.Windows.Forms.ComboBox
    Friend WithEvents cboKelas As System.Windows.Forms.ComboBox
    Friend WithEvents CheckListMulok As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnTempCopy As System.Windows.Forms.Button
    Friend WithEvents GrpKurtilas As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckListA As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckListC As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckListB As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnTempEx As System.Windows.Forms.Button
    Friend WithEvents RadioKurtilas As System.Windows.Forms.RadioButton
    Friend WithEvents RadioKtsp As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnARefresh As System.Windows.Forms.Button
    Friend WithEvents GridViewMapelAHapus As System.Windows.Forms.Button
    Friend WithEvents GridViewMapelA As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer10 As System.Windows.Forms.SplitContainer
    Friend WithEvents GridViewMapelBHapus As System.Windows.Forms.Button
    Friend WithEvents GridViewMapelB As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer11 As System.Windows.Forms.SplitContainer
    Friend WithEvents GridViewMapelCHapus As System.Windows.Forms.Button
    Friend WithEvents GridViewMapelC As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents lvTemplate As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnTempC As System.Windows.Forms.Button
    Friend WithEvents cboSemester As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnTempT As System.Windows.Forms.Button
    Friend WithEvents btnTempE As System.Windows.Forms.Button
    Friend WithEvents btnTempH As System.Windows.Forms.Button
    Friend WithEvents btnTempS As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTempThn2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTempThn1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTempDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTempKode As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnDownloadGuru As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim inside a class is Private, so these holders are visible only within this form. dtk and
    ''' dtkX start as empty tables, not Nothing, so code can read their Rows before filling them.
    ''' </summary>
    Private sSql As String = ""
    Dim dtk As New DataTable
    Dim dtkX As New DataTable

    Dim SKNo As String = ""
    Dim tambahKurang As String = ""
    ''' <summary>
    ''' The connection object is built when the form instance is created, before the constructor
    ''' body runs. MyconnStr must already hold a connection string in valid format at that point, or
    ''' creating the form throws. Building the object does not open the connection.
    ''' </summary>
    Dim myConn As New OleDb.OleDbConnection(MyconnStr)
    Dim ra As Integer
    Dim dr As DataRow
    ''' <summary>
    ''' Unlike dtk, ds and dsX, this table and the table, ID and name fields below start as Nothing
    ''' until code assigns them, so reading their members first raises NullReferenceException.
    ''' </summary>
    Dim dt As DataTable
    Dim ds As New DataSet
    Dim dt_Prop As DataTable
    Dim dt_Kab As DataTable
    Dim dsX As New DataSet
    Dim PropId As String
    Dim KabId As String
    Dim PropNm As String
    Dim CDProp As String
    Dim CDKab As String
    Dim strSQL As String
    Dim SK1 As Integer
    Dim Prop1 As Integer
    ''' <summary>
    ''' These are Public, unlike the Dim fields, so code outside the form can read or replace the
    ''' command, readers, adapter and table that the form is using.
    ''' </summary>
    Public Cmd As OleDb.OleDbCommand
    Public DrOle As OleDb.OleDbDataReader
    Public DrOleS As OleDb.OleDbDataReader
    Public Adapt As OleDb.OleDbDataAdapter
    Public Table As DataTable
    Public PilihKuriKulum As String
    Public triSiswa As String
    Public trikelas As String


    ''' <summary>
    ''' These strings start as empty rather than Nothing, so they can be concatenated or compared
    ''' before any assignment.
    ''' </summary>
    Dim MapelSemester As String = ""
    Dim strKelompokKd As String = ""
    Dim strlevel1 As String = ""
    Dim strlevel2 As String = ""

    ''' <summary>
    ''' All four TreeNode references start as Nothing and only point at nodes once code assigns
    ''' them.
    ''' </summary>
    Dim Root_Level As TreeNode = Nothing
    Dim Level_One As TreeNode = Nothing
    Dim Level_Two As TreeNode = Nothing
    Dim Level_Three As TreeNode = Nothing
    Dim abc As String
    Dim randomid As String

    ''' <summary>
    ''' Field initializers such as myConn have already run by this point. InitializeComponent must
    ''' come before anything that touches a control field.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base form dispose itself even if releasing the components
        ' throws.
        Try
            ' components is released only on an explicit Dispose call, where disposing is True,
            ' and not during finalization. It can be Nothing when no container was created, which
            ' the IsNot check covers.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
