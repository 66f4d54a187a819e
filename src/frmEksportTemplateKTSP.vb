Imports System.Data.OleDb

Partial Public Class frmEksportTemplateKTSP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
