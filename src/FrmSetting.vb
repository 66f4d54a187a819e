' Holds the designer half of a settings form: its controls, a Dispose override that releases the
' designer component container, and form-level state for OLE DB queries, data tables and tree
' nodes. The constructor calls InitializeComponent, and control fields stay Nothing until they are
' assigned.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSetting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose(True), and it is Nothing when
            ' the form has no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls.
    ''' </summary>
    Friend WithEvents CheckListMulok As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboKelas As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboRombel As System.Windows.Forms.ComboBox
    Friend WithEvents btnTempC As System.Windows.Forms.Button
    Friend WithEvents btnARefresh As System.Windows.Forms.Button
    Friend WithEvents RadioKtsp As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnDownloadGuru As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button

    Dim sSql As String = ""
    ''' <summary>
    ''' As New applies to each name in the list, so dtk and dtkX are two separate empty tables.
    ''' </summary>
    Dim dtk, dtkX As New DataTable
    Dim SKNo As String = ""
    ''' <summary>
    ''' The connection object is built when the form is constructed, but it is not opened here.
    ''' </summary>
    Dim myConn As New OleDbConnection(MyconnStr)
    Dim ra As Integer
    Dim dr As DataRow
    Dim dt As DataTable
    Dim ds As New DataSet
    Dim dt_Prop As DataTable
    Dim dt_Kab As DataTable
    Dim dsX As New DataSet
    ''' <summary>
    ''' These strings start as Nothing, not "", unlike sSql and MapelSemester.
    ''' </summary>
    Dim PropId, KabId, PropNm, CDProp, CDKab As String
    Dim strSQL As String
    Dim SK1, Prop1 As Integer
    Public Cmd As OleDbCommand
    Public DrOle, DrOleS As OleDbDataReader
    Public Adapt As OleDbDataAdapter
    Public Table As DataTable
    Public PilihKuriKulum, triSiswa, trikelas As String
    Dim MapelSemester As String = ""
    Dim strKelompokKd As String = "", strlevel1 As String = "", strlevel2 As String = ""
    Dim Root_Level As TreeNode = Nothing
    Dim Level_One As TreeNode = Nothing
    Dim Level_Two As TreeNode = Nothing
    Dim Level_Three As TreeNode = Nothing
    Dim abc, randomid As String

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
