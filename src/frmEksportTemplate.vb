Imports System.Data.OleDb
Imports System.Data.Sql
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO
Partial Public Class frmEksportTemplate
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtFileSiswa As System.Windows.Forms.TextBox
    Friend WithEvents cboTemplate As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Each cell of a student row is kept as text in the field whose number is its sheet column:
    ''' column n goes to VarN. Button4_Click reaches Var1 to Var123 by name through reflection, so
    ''' renaming or retyping these fields breaks that lookup at run time rather than at compile
    ''' time.
    ''' </summary>
    Dim Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8, Var9, Var10 As String
    Dim Var11, Var12, Var13, Var14, Var15, Var16, Var17, Var18, Var19, Var20 As String
    Dim Var21, Var22, Var23, Var24, Var25, Var26, Var27, Var28, Var29, Var30 As String
    Dim Var31, Var32, Var33, Var34, Var35, Var36, Var37, Var38, Var39, Var40 As String
    Dim Var41, Var42, Var43, Var44, Var45, Var46, Var47, Var48, Var49, Var50 As String
    Dim Var51, Var52, Var53, Var54, Var55, Var56, Var57, Var58, Var59, Var60 As String
    Dim Var61, Var62, Var63, Var64, Var65, Var66, Var67, Var68, Var69, Var70 As String
    Dim Var71, Var72, Var73, Var74, Var75, Var76, Var77, Var78, Var79, Var80 As String
    Dim Var81, Var82, Var83, Var84, Var85, Var86, Var87, Var88, Var89, Var90 As String
    Dim Var91, Var92, Var93, Var94, Var95, Var96, Var97, Var98, Var99, Var100 As String
    Dim Var101, Var102, Var103, Var104, Var105, Var106, Var107, Var108, Var109, Var110 As String
    Dim Var111, Var112, Var113, Var114, Var115, Var116, Var117, Var118, Var119, Var120 As String
    Dim Var121, Var122, Var123, Var124, Var125, Var126, Var127, Var128, Var129, Var130 As String
    Dim Var131, Var132, Var133, Var134, Var135, Var136, Var137, Var138, Var139, Var140 As String
    Dim Var141, Var142, Var143, Var144, Var145, Var146, Var147, Var148, Var149, Var150 As String
    Dim Var151, Var152, Var153, Var154, Var155, Var156, Var157, Var158, Var159, Var160 As String
    Dim Var161, Var162, Var163, Var164, Var165, Var166, Var167, Var168, Var169, Var170 As String
    ''' <summary>
    ''' StatVarN holds 1 when column n of the current row passed its check and 0 when it failed.
    ''' Button4_Click compares the value with 0 after reading it back through reflection.
    ''' </summary>
    Dim StatVar1, StatVar2, StatVar3, StatVar4, StatVar5, StatVar6, StatVar7, StatVar8, StatVar9, StatVar10 As Integer
    Dim StatVar11, StatVar12, StatVar13, StatVar14, StatVar15, StatVar16, StatVar17, StatVar18, StatVar19, StatVar20 As Integer
    Dim StatVar21, StatVar22, StatVar23, StatVar24, StatVar25, StatVar26, StatVar27, StatVar28, StatVar29, StatVar30 As Integer
    Dim StatVar31, StatVar32, StatVar33, StatVar34, StatVar35, StatVar36, StatVar37, StatVar38, StatVar39, StatVar40 As Integer
    Dim StatVar41, StatVar42, StatVar43, StatVar44, StatVar45, StatVar46, StatVar47, StatVar48, StatVar49, StatVar50 As Integer
    Dim StatVar51, StatVar52, StatVar53, StatVar54, StatVar55, StatVar56, StatVar57, StatVar58, StatVar59, StatVar60 As Integer
    Dim StatVar61, StatVar62, StatVar63, StatVar64, StatVar65, StatVar66, StatVar67, StatVar68, StatVar69, StatVar70 As Integer
    Dim StatVar71, StatVar72, StatVar73, StatVar74, StatVar75, StatVar76, StatVar77, StatVar78, StatVar79, StatVar80 As Integer
    Dim StatVar81, StatVar82, StatVar83, StatVar84, StatVar85, StatVar86, StatVar87, StatVar88, StatVar89, StatVar90 As Integer
    Dim StatVar91, StatVar92, StatVar93, StatVar94, StatVar95, StatVar96, StatVar97, StatVar98, StatVar99, StatVar100 As Integer
    Dim StatVar101, StatVar102, StatVar103, StatVar104, StatVar105, StatVar106, StatVar107, StatVar108, StatVar109, StatVar110 As Integer
    Dim StatVar111, StatVar112, StatVar113, StatVar114, StatVar115, StatVar116, StatVar117, StatVar118, StatVar119, StatVar120 As Integer
    Dim StatVar121, StatVar122, StatVar123, StatVar124, StatVar125, StatVar126, StatVar127, StatVar128, StatVar129, StatVar130 As Integer
    Dim StatVar131, StatVar132, StatVar133, StatVar134, StatVar135, StatVar136, StatVar137, StatVar138, StatVar139, StatVar140 As Integer
    Dim StatVar141, StatVar142, StatVar143, StatVar144, StatVar145, StatVar146, StatVar147, StatVar148, StatVar149, StatVar150 As Integer
    Dim StatVar151, StatVar152, StatVar153, StatVar154, StatVar155, StatVar156, StatVar157, StatVar158, StatVar159, StatVar160 As Integer
    Dim StatVar161, StatVar162, StatVar163, StatVar164, StatVar165, StatVar166, StatVar167, StatVar168, StatVar169, StatVar170 As Integer

    ''' <summary>
    ''' Inisialisasi runs before the template list is bound.
    ''' </summary>
    Private Sub frmEksportTemplate_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Inisialisasi()
        LoadListTemplate()
    End Sub
    Sub Inisialisasi()

    End Sub

    ''' <summary>
    ''' Fills cboTemplate from mst_r_template. The query goes into the shared MySQL variable, so any
    ''' earlier value there is overwritten.
    ''' </summary>
    Sub LoadListTemplate()
        Dim ConnExcel As New OleDbConnection(MyconnStr)
        Dim reader As OleDbDataReader
        Dim str_baris As String, i As Integer
        str_baris = ""
        Dim dAdapter As OleDbDataAdapter
        Dim dtable As DataTable
        ' Only Kurtilas templates are listed, sorted by code, so the list order follows
        ' kelompok_kode rather than the description.
        MySQL = "Select  kelompok_desc, kelompok_kode from mst_r_template where kelompok_kurikulum='Kurtilas'  order by kelompok_kode asc"
        dtable = New DataTable
        dAdapter = New OleDbDataAdapter(MySQL, ConnExcel)
        ' Fill opens the closed connection and closes it again, so no explicit Open or Close is
        ' needed.
        dAdapter.Fill(dtable)
        ' The box shows kelompok_desc, and Button4_Click builds the sheet name from that shown
        ' text, not from kelompok_kode. For example, picking a template described as "A" makes it
        ' look for sheet "TEMPLATE-A".
        cboTemplate.DataSource = dtable
        cboTemplate.DisplayMember = "kelompok_desc"
        cboTemplate.ValueMember = "kelompok_kode"
        ' Binding selects the first row; clearing the text leaves the box showing no template
        ' until the user picks one.
        cboTemplate.Text = ""
        dtable = Nothing
        dAdapter = Nothing
    End Sub

    ''' <summary>
    ''' Lets the user choose the workbook. On Cancel, txtFileSiswa keeps its previous path.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim fDialog As New OpenFileDialog
        Dim file As String
        fDialog.Filter = "Excel > 2007 (*.xlsx)|*.xlsx| Excel < 2007 Files (*.xls)|*.xls"
        ' FilterIndex is 1-based, so 2 preselects the .xls filter, not .xlsx.
        fDialog.FilterIndex = 2
        fDialog.RestoreDirectory = True
        If fDialog.ShowDialog() = DialogResult.OK Then
            file = fDialog.FileName
            txtFileSiswa.Text = file
        End If
    End Sub

    ''' <summary>
    ''' Reads the sheet "TEMPLATE-" plus the chosen template: class details from C6 to C12, then one
    ''' student per row from row 20 into Var1 to Var123 down to the first row whose columns 2 to 7
    ''' are all empty. Only what the template states is checked: a name, and scores (KKM, P-A and
    ''' K-A of each subject) from 11 to 100 when filled. Complete rows go to DataGridView1, the
    ''' others to DataGridView2 with the faulty cells red.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        ' Only an empty path is rejected here. A path to a missing file still reaches
        ' Workbooks.Open.
        If txtFileSiswa.Text = "" Then
            MessageBox.Show("Anda belum memilih file Template", "Pesan Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim nm_worksheet As String = "TEMPLATE-" & cboTemplate.Text
        ' Both grids are emptied and saving is disabled before reading, so rows from an earlier
        ' file can never enable btnSimpan.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        btnSimpan.Enabled = False
        Dim exceliDs As New Excel.Application
        Dim workbookiDs As Excel.Workbook = exceliDs.Workbooks.Open(txtFileSiswa.Text)
        Dim wsFound As Boolean = False
        ' A worksheet is opened by name only after it is found in this loop. Without the check, a
        ' wrong template choice would fail inside Worksheets(...).
        For Each worksheetTest As Object In workbookiDs.Sheets
            If worksheetTest.Name = nm_worksheet Then wsFound = True
        Next
        If wsFound Then
            Dim worksheetiDs As Excel.Worksheet = workbookiDs.Worksheets(nm_worksheet)
            ' Cells on a Range counts from that range's top-left cell. The coordinates below
            ' therefore match sheet addresses, such as C6 for (6, 3), only while the used range
            ' starts at A1.
            Dim rangeiDs As Excel.Range = worksheetiDs.UsedRange
            ' Appending "" turns an empty cell into an empty string and any number or date into
            ' its text.
            kurikulum = rangeiDs.Cells(6, 3).value & ""
            jurusan = rangeiDs.Cells(7, 3).value & ""
            tingkat = rangeiDs.Cells(8, 3).value & ""
            rombel = rangeiDs.Cells(9, 3).value & ""
            semester = rangeiDs.Cells(10, 3).value & ""
            tahun = rangeiDs.Cells(11, 3).value & ""
            temp_id = rangeiDs.Cells(12, 3).value & ""
            ' The school identity comes from the shared myNPSN and myNama values, not from the
            ' workbook.
            npsn = myNPSN
            nama_sekolah = myNama
            ' Var1 to Var123 and StatVar1 to StatVar123 are reached by name: sheet column n in VarN.
            Dim kolomVar = Function(nama As String) Me.GetType().GetField(nama, System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
            ' The upper bound is never meant to be reached. The loop ends only through the Exit
            ' For on a blank row.
            For rowiDs As Integer = 20 To Integer.MaxValue
                ' Runs before each row is read.
                KosongkanVariabel()
                For colnO As Integer = 1 To 123
                    Dim isi As String = rangeiDs.Cells(rowiDs, colnO).value & ""
                    ' Column 3 must hold something. Every other column is valid by default unless
                    ' the score rule below applies.
                    Dim sah As Boolean = colnO <> 3 Or isi <> ""
                    ' Columns 4 to 111 form 18 blocks of six, and offsets 0, 1 and 3 within a
                    ' block are score columns. For example, column 4 gives 0, column 5 gives 1 and
                    ' column 7 gives 3, so all three are checked, while 6, 8 and 9 are not. An
                    ' empty score cell passes.
                    If colnO >= 4 And colnO <= 111 And "013".Contains(CStr((colnO - 4) Mod 6)) And isi <> "" Then
                        ' AndAlso stops at IsNumeric, so Decimal.Parse only runs on numeric text.
                        ' For example, "75" passes, while "10" and "101" fail.
                        sah = IsNumeric(isi) AndAlso Decimal.Parse(CleanDesimal(isi)) >= 11 AndAlso Decimal.Parse(CleanDesimal(isi)) <= 100
                    End If
                    kolomVar("Var" & colnO).SetValue(Me, isi)
                    kolomVar("StatVar" & colnO).SetValue(Me, If(sah, 1, 0))
                Next
                ' The blank test runs only after all 123 columns are read. A row with only column
                ' 1 or only columns past 7 filled still ends the import.
                If Var2 = "" And Var3 = "" And Var4 = "" And Var5 = "" And Var6 = "" And Var7 = "" Then Exit For
                ' Upper bound 122 gives 123 elements, so grid column i-1 receives sheet column i.
                ' Both grids need at least 123 columns.
                Dim dtrow(122) As String
                Dim salah As New List(Of Integer)
                For colnO As Integer = 1 To 123
                    dtrow(colnO - 1) = kolomVar("Var" & colnO).GetValue(Me)
                    If kolomVar("StatVar" & colnO).GetValue(Me) = 0 Then salah.Add(colnO - 1)
                Next
                If salah.Count = 0 Then
                    DataGridView1.Rows.Add(dtrow)
                Else
                    ' Rows.Add returns the new row's index, which is used to colour just the
                    ' failed cells of that row.
                    Dim rowSalah As Integer = DataGridView2.Rows.Add(dtrow)
                    For Each colSalah As Integer In salah
                        DataGridView2.Item(colSalah, rowSalah).Style.BackColor = Color.Red
                    Next
                End If
            Next
        End If
        ' Excel is closed before any message is shown, so it is shut down even when the worksheet
        ' was not found.
        workbookiDs.Close()
        exceliDs.Quit()
        releaseObject(exceliDs)
        releaseObject(workbookiDs)
        If Not wsFound Then
            MessageBox.Show("Pastikan file template yang diupload benar (nama worksheet sudah sesuai dengan pilihan template).", "Kesalahan nama worksheet", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If DataGridView2.RowCount > 0 Then MessageBox.Show("Data belum valid, silakan perbaiki data yang diberu warna merah.", "Terjadi Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' Saving is allowed only with at least one row read and no faulty rows. For example, 3
        ' good rows and 1 red row leave btnSimpan disabled.
        If DataGridView1.RowCount > 0 And DataGridView2.RowCount = 0 Then btnSimpan.Enabled = True
        ' In VB, + binds tighter than &, so both counts are added before the text is joined. For
        ' example, 3 and 2 give "Jumlah Data dibaca : 5".
        MessageBox.Show("Jumlah Data dibaca : " & DataGridView1.RowCount + DataGridView2.RowCount, "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Label1.Text = "Jumlah Data dibaca : " & DataGridView1.RowCount + DataGridView2.RowCount
    End Sub
End Class
