' Declares a Windows Forms form as a designer-generated partial class, holding grid text-column
' fields, form-level string, array and integer fields, a constructor and a Dispose override.
' Construction calls InitializeComponent before anything else runs. Disposal releases the
' components container before handing off to the base Form. The Imports line lets code in this
' file use OleDb types without qualifying them.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLulusanSiswa
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each column field is declared WithEvents, so assigning it attaches any handlers that use a
    ''' Handles clause on it. Until a field is assigned it is Nothing, and any member access on it
    ''' throws NullReferenceException.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level means Private, so these fields belong to the form instance and keep their
    ''' values between event calls for as long as the form lives.
    ''' </summary>
    Dim row As String()
    ''' <summary>
    ''' This field and mystrSQL have explicit initializers, unlike the Var and StatVar fields below,
    ''' which start as Nothing.
    ''' </summary>
    Dim myStringElements As String = ""
    ''' <summary>
    ''' Typed as the general Array class, so it can hold an array of any element type; it is Nothing
    ''' until assigned.
    ''' </summary>
    Dim myStringNilai As Array
    Dim mystrSQL As String = ""
    ''' <summary>
    ''' Both integer fields start at 0 and keep whatever value was last stored across calls on the
    ''' same form.
    ''' </summary>
    Dim myNilai As Integer = 0
    Dim myNilai1 As Integer = 0
    ''' <summary>
    ''' A Boolean field defaults to False until it is set.
    ''' </summary>
    Dim dateCheck As Boolean
    ''' <summary>
    ''' Var1 through Var40 are forty String fields with no initializer, so each is Nothing until
    ''' assigned; calling a String method on one before that throws.
    ''' </summary>
    Dim Var1 As String
    Dim Var2 As String
    Dim Var3 As String
    Dim Var4 As String
    Dim Var5 As String
    Dim Var6 As String
    Dim Var7 As String
    Dim Var8 As String
    Dim Var9 As String
    Dim Var10 As String
    Dim Var11 As String
    Dim Var12 As String
    Dim Var13 As String
    Dim Var14 As String
    Dim Var15 As String
    Dim Var16 As String
    Dim Var17 As String
    Dim Var18 As String
    Dim Var19 As String
    Dim Var20 As String
    Dim Var21 As String
    Dim Var22 As String
    Dim Var23 As String
    Dim Var24 As String
    Dim Var25 As String
    Dim Var26 As String
    Dim Var27 As String
    Dim Var28 As String
    Dim Var29 As String
    Dim Var30 As String
    Dim Var31 As String
    Dim Var32 As String
    Dim Var33 As String
    Dim Var34 As String
    Dim Var35 As String
    Dim Var36 As String
    Dim Var37 As String
    Dim Var38 As String
    Dim Var39 As String
    Dim Var40 As String
    ''' <summary>
    ''' StatVar1 through StatVar40 are another forty String fields, numbered in parallel with Var1
    ''' through Var40 and likewise Nothing until assigned.
    ''' </summary>
    Dim StatVar1 As String
    Dim StatVar2 As String
    Dim StatVar3 As String
    Dim StatVar4 As String
    Dim StatVar5 As String
    Dim StatVar6 As String
    Dim StatVar7 As String
    Dim StatVar8 As String
    Dim StatVar9 As String
    Dim StatVar10 As String
    Dim StatVar11 As String
    Dim StatVar12 As String
    Dim StatVar13 As String
    Dim StatVar14 As String
    Dim StatVar15 As String
    Dim StatVar16 As String
    Dim StatVar17 As String
    Dim StatVar18 As String
    Dim StatVar19 As String
    Dim StatVar20 As String
    Dim StatVar21 As String
    Dim StatVar22 As String
    Dim StatVar23 As String
    Dim StatVar24 As String
    Dim StatVar25 As String
    Dim StatVar26 As String
    Dim StatVar27 As String
    Dim StatVar28 As String
    Dim StatVar29 As String
    Dim StatVar30 As String
    Dim StatVar31 As String
    Dim StatVar32 As String
    Dim StatVar33 As String
    Dim StatVar34 As String
    Dim StatVar35 As String
    Dim StatVar36 As String
    Dim StatVar37 As String
    Dim StatVar38 As String
    Dim StatVar39 As String
    Dim StatVar40 As String

    ''' <summary>
    ''' The designer-declared fields are only usable after InitializeComponent returns, so it must
    ''' stay the first call in this constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the components container
        ' throws.
        Try
            ' When disposing is False, this is the finalizer path, and managed components are
            ' skipped. The null check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The flag is passed through so the base Form can release its own handle and child
            ' controls in the same way.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
