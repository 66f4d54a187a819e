Imports System.Data.OleDb

Partial Public Class frmEksportTemplateKTSP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Form-level working fields; the shown code only gives them their starting values, an empty
    ''' string or a new empty DataTable or DataSet.
    ''' </summary>
    Dim sSql As String = ""
    Dim dtk As New DataTable()
    Dim SKNo As String = ""
    ''' <summary>
    ''' Built from MyconnStr when the form is constructed, before InitializeComponent runs; it is
    ''' not opened here.
    ''' </summary>
    Dim myConn As New OleDbConnection(MyconnStr)

    Dim ds As New DataSet
    Dim dsX As New DataSet
    Dim MapelSemester As String = ""
    Dim KetemuAngkaHuruf As String = ""
    ''' <summary>
    ''' Sixty-seven string slots, numbered to match StatVar1 through StatVar67 below;
    ''' KosongkanVariabel resets each one to an empty string.
    ''' </summary>
    Dim Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8, Var9, Var10 As String
    Dim Var11, Var12, Var13, Var14, Var15, Var16, Var17, Var18, Var19, Var20 As String
    Dim Var21, Var22, Var23, Var24, Var25, Var26, Var27, Var28, Var29, Var30 As String
    Dim Var31, Var32, Var33, Var34, Var35, Var36, Var37, Var38, Var39, Var40 As String
    Dim Var41, Var42, Var43, Var44, Var45, Var46, Var47, Var48, Var49, Var50 As String
    Dim Var51, Var52, Var53, Var54, Var55, Var56, Var57, Var58, Var59, Var60 As String
    Dim Var61, Var62, Var63, Var64, Var65, Var66, Var67 As String
    ''' <summary>
    ''' Integer companions of Var1 through Var67 with the same numbering; as Integer fields they
    ''' start at 0, and KosongkanVariabel puts every one back to 0.
    ''' </summary>
    Dim StatVar1, StatVar2, StatVar3, StatVar4, StatVar5, StatVar6, StatVar7, StatVar8, StatVar9, StatVar10 As Integer
    Dim StatVar11, StatVar12, StatVar13, StatVar14, StatVar15, StatVar16, StatVar17, StatVar18, StatVar19, StatVar20 As Integer
    Dim StatVar21, StatVar22, StatVar23, StatVar24, StatVar25, StatVar26, StatVar27, StatVar28, StatVar29, StatVar30 As Integer
    Dim StatVar31, StatVar32, StatVar33, StatVar34, StatVar35, StatVar36, StatVar37, StatVar38, StatVar39, StatVar40 As Integer
    Dim StatVar41, StatVar42, StatVar43, StatVar44, StatVar45, StatVar46, StatVar47, StatVar48, StatVar49, StatVar50 As Integer
    Dim StatVar51, StatVar52, StatVar53, StatVar54, StatVar55, StatVar56, StatVar57, StatVar58, StatVar59, StatVar60 As Integer
    Dim StatVar61, StatVar62, StatVar63, StatVar64, StatVar65, StatVar66, StatVar67 As Integer

    'Mengosongkan nilai dan status kolom sebelum baris berikutnya dibaca; data kepala template tetap
    Sub KosongkanVariabel()
        ' Each line clears ten slots in numeric order, so a slot left out here would keep whatever
        ' was last stored in it.
        Var1 = "" : Var2 = "" : Var3 = "" : Var4 = "" : Var5 = "" : Var6 = "" : Var7 = "" : Var8 = "" : Var9 = "" : Var10 = ""
        Var11 = "" : Var12 = "" : Var13 = "" : Var14 = "" : Var15 = "" : Var16 = "" : Var17 = "" : Var18 = "" : Var19 = "" : Var20 = ""
        Var21 = "" : Var22 = "" : Var23 = "" : Var24 = "" : Var25 = "" : Var26 = "" : Var27 = "" : Var28 = "" : Var29 = "" : Var30 = ""
        Var31 = "" : Var32 = "" : Var33 = "" : Var34 = "" : Var35 = "" : Var36 = "" : Var37 = "" : Var38 = "" : Var39 = "" : Var40 = ""
        Var41 = "" : Var42 = "" : Var43 = "" : Var44 = "" : Var45 = "" : Var46 = "" : Var47 = "" : Var48 = "" : Var49 = "" : Var50 = ""
        Var51 = "" : Var52 = "" : Var53 = "" : Var54 = "" : Var55 = "" : Var56 = "" : Var57 = "" : Var58 = "" : Var59 = "" : Var60 = ""
        Var61 = "" : Var62 = "" : Var63 = "" : Var64 = "" : Var65 = "" : Var66 = "" : Var67 = ""
        ' Status resets follow the same ten-per-line layout and end at StatVar67 to match Var67.
        StatVar1 = 0 : StatVar2 = 0 : StatVar3 = 0 : StatVar4 = 0 : StatVar5 = 0 : StatVar6 = 0 : StatVar7 = 0 : StatVar8 = 0 : StatVar9 = 0 : StatVar10 = 0
        StatVar11 = 0 : StatVar12 = 0 : StatVar13 = 0 : StatVar14 = 0 : StatVar15 = 0 : StatVar16 = 0 : StatVar17 = 0 : StatVar18 = 0 : StatVar19 = 0 : StatVar20 = 0
        StatVar21 = 0 : StatVar22 = 0 : StatVar23 = 0 : StatVar24 = 0 : StatVar25 = 0 : StatVar26 = 0 : StatVar27 = 0 : StatVar28 = 0 : StatVar29 = 0 : StatVar30 = 0
        StatVar31 = 0 : StatVar32 = 0 : StatVar33 = 0 : StatVar34 = 0 : StatVar35 = 0 : StatVar36 = 0 : StatVar37 = 0 : StatVar38 = 0 : StatVar39 = 0 : StatVar40 = 0
        StatVar41 = 0 : StatVar42 = 0 : StatVar43 = 0 : StatVar44 = 0 : StatVar45 = 0 : StatVar46 = 0 : StatVar47 = 0 : StatVar48 = 0 : StatVar49 = 0 : StatVar50 = 0
        StatVar51 = 0 : StatVar52 = 0 : StatVar53 = 0 : StatVar54 = 0 : StatVar55 = 0 : StatVar56 = 0 : StatVar57 = 0 : StatVar58 = 0 : StatVar59 = 0 : StatVar60 = 0
        StatVar61 = 0 : StatVar62 = 0 : StatVar63 = 0 : StatVar64 = 0 : StatVar65 = 0 : StatVar66 = 0 : StatVar67 = 0
    End Sub

    ''' <summary>
    ''' Creates the designer controls; the Load handler depends on them, since LoadListTemplate
    ''' binds cboTemplate.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call; when disposing is False,
            ' nothing here touches them.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub frmEksportTemplateKTSP_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Load fires once per form instance, so the list reflects mst_r_template as it was when
        ' this form was first shown.
        LoadListTemplate()
    End Sub

    ''' <summary>
    ''' Lists the KTSP templates in cboTemplate, so the sheet name that Button4_Click looks for is
    ''' "TEMPLATE-" plus a real template's description.
    ''' </summary>
    Sub LoadListTemplate()
        Dim dtable As New DataTable
        ' Uses its own new connection rather than myConn; Fill opens that closed connection for
        ' the query and closes it again. Only rows whose kelompok_kurikulum is KTSP come back,
        ' sorted by kelompok_kode ascending.
        Dim dAdapter As New OleDbDataAdapter("Select  kelompok_desc, kelompok_kode from mst_r_template where kelompok_kurikulum='KTSP'  order by kelompok_kode asc", New OleDbConnection(MyconnStr))
        dAdapter.Fill(dtable)
        ' DataSource is set first, then the members, so the items show kelompok_desc while
        ' SelectedValue yields kelompok_kode.
        cboTemplate.DataSource = dtable
        cboTemplate.DisplayMember = "kelompok_desc"
        cboTemplate.ValueMember = "kelompok_kode"
        ' Clears the text left in the box after binding.
        cboTemplate.Text = ""
    End Sub

    ''' <summary>
    ''' Picks the student workbook path and stores it in txtFileSiswa; the file itself is not opened
    ''' here.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim fDialog As New OpenFileDialog
        fDialog.Filter = "Excel > 2007 (*.xlsx)|*.xlsx| Excel < 2007 Files (*.xls)|*.xls"
        ' FilterIndex counts from 1, so 2 preselects the second entry, the .xls filter, rather
        ' than .xlsx.
        fDialog.FilterIndex = 2
        ' After the dialog closes, the process's current directory is set back to what it was
        ' before browsing.
        fDialog.RestoreDirectory = True
        ' On Cancel or close, the previous path in txtFileSiswa stays as it was.
        If fDialog.ShowDialog() = DialogResult.OK Then txtFileSiswa.Text = fDialog.FileName
    End Sub

End Class
