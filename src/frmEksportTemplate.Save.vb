' Saves the rows of an imported report grid into the raport table, then resets the form for the
' next file. SimpanDetail combines eight header values held by the form with every cell of each
' dataGridView1 row into one positional OleDb insert per row, and records the outcome in simpanOk.
' The save button handler calls it first. Only when simpanOk comes back True does it clear the
' file path and both grids and reload the template chosen in cboTemplate. The refresh handler does
' the same reload without saving, and KosongkanVariabel resets two banks of 170 variables to empty
' strings and zero.
Imports Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Imports Microsoft.Office.Core
Partial Public Class frmEksportTemplate
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Written only by SimpanDetail and read by the btnSimpan handler right after the call, so it
    ''' describes the most recent save attempt only.
    ''' </summary>
    Dim simpanOk As Boolean = False


    ''' <summary>
    ''' Inserts one raport record per row of dataGridView1, combining the shared header fields with
    ''' that row's cells. Each row is committed on its own, so rows inserted before an error stay in
    ''' the table. Any exception stops the remaining rows and is shown as a message instead of being
    ''' raised; simpanOk is then False.
    ''' </summary>
    Sub SimpanDetail()
        ' Reset first so that an exception at any point, including on the first row, leaves the
        ' flag False.
        simpanOk = False
        Try
            Dim ConX As OleDbConnection
            Dim Cmdx As OleDbCommand
            Dim Sqlx As String
            Dim value_detail_sql As String
            Dim strValue As String

            ConX = New OleDbConnection(myconnStr)
            Sqlx = ""
            strValue = ""
            value_detail_sql = ""
            Cmdx = New OleDbCommand
            Dim rx As New Random

            'menampung isi sesuai field temp yang ke-(i)
            Dim headerValues As String() = {temp_id & "", npsn & "", nama_sekolah & "", tingkat & "", _
                       jurusan & "", rombel & "", semester & "", tahun & ""}
            ' Removes every " : " separator from each header value, so " : 2" becomes "2";
            ' appending "" above turns a Nothing field into an empty string, so Replace always has
            ' a string to work on.
            For k As Integer = 0 To headerValues.Length - 1
                headerValues(k) = headerValues(k).Replace(" : ", "")
            Next
            ' Index 7 is tahun; an empty year is sent as "0", while the other header values may
            ' stay empty strings.
            If headerValues(7) = "" Then headerValues(7) = "0"

            ' One insert per grid row; with zero rows nothing is inserted, yet the success message
            ' still appears and simpanOk becomes True.
            For i As Integer = 0 To dataGridView1.Rows.Count - 1
                'membuat detail sql
                MySQL = " insert into raport (temp_id, npsn, nama_sekolah, kurikulum, " & _
                              " tingkat, jurusan, rombel, semester, tahun, norut, nisn, nama_siswa, mp1_kkm, mp1_pa, " & _
                             " mp1_pp, mp1_ka, mp1_kp, mp1_s, mp2_kkm, mp2_pa, mp2_pp, mp2_ka, mp2_kp, mp2_s, " & _
                             " mp3_kkm, mp3_pa, mp3_pp, mp3_ka, mp3_kp, mp3_s, mp4_kkm, mp4_pa, mp4_pp, mp4_ka, " & _
                             " mp4_kp, mp4_s, mp5_kkm, mp5_pa, mp5_pp, mp5_ka, mp5_kp, mp5_s, mp6_kkm, mp6_pa, " & _
                             " mp6_pp, mp6_ka, mp6_kp, mp6_s, mp7_kkm, mp7_pa, mp7_pp, mp7_ka, mp7_kp, mp7_s, " & _
                             " mp8_kkm, mp8_pa, mp8_pp, mp8_ka, mp8_kp, mp8_s, mp9_kkm, mp9_pa, mp9_pp, mp9_ka, " & _
                             " mp9_kp, mp9_s, mp10_kkm, mp10_pa, mp10_pp, mp10_ka, mp10_kp, mp10_s, mp11_kkm, " & _
                             " mp11_pa, mp11_pp, mp11_ka, mp11_kp, mp11_s, mp12_kkm, mp12_pa, mp12_pp, mp12_ka, " & _
                             " mp12_kp, mp12_s, mp13_kkm, mp13_pa, mp13_pp, mp13_ka, mp13_kp, mp13_s,  " & _
                             " mp14_kkm, mp14_pa, mp14_pp, mp14_ka, mp14_kp, mp14_s, " & _
                             " mu1_kkm, mu1_pa, mu1_pp, mu1_ka, mu1_kp, mu1_s, mu2_kkm, mu2_pa, mu2_pp, mu2_ka, mu2_kp, " & _
                             " mu2_s, mu3_kkm, mu3_pa, mu3_pp, mu3_ka, mu3_kp, mu3_s, " & _
                             " mu4_kkm, mu4_pa, mu4_pp, mu4_ka, mu4_kp, mu4_s, " & _
                             " ek1_k, ek1_n, ek2_k, ek2_n, " & _
                             " ek3_k, ek3_n, ek4_k, ek4_n, ab_s, ab_i, ab_a, statussiswa, createdate, createby, nss) values "

                ' The first three placeholders fill temp_id, npsn and nama_sekolah, kurikulum
                ' takes the literal 'Kurtilas', and five more fill tingkat through tahun, matching
                ' the eight headerValues entries in order.
                Sqlx = "( ?, ?, ?, 'Kurtilas', ?, ?, ?, ?, ? "
                ' Copying headerValues gives each row its own parameter list that starts with the
                ' same eight header values.
                Dim rowValues As New System.Collections.Generic.List(Of String)(headerValues)

                ' Each grid column adds one placeholder in column order, so the grid must have
                ' exactly as many columns as the list from norut to statussiswa: 3 + 14×6 + 4×6 +
                ' 8 + 3 + 1 = 123. Any other count makes the number of values differ from the
                ' number of columns, and the insert fails.
                For j As Integer = 0 To dataGridView1.ColumnCount - 1
                    ' The grid indexer takes the column first and the row second, so this reads
                    ' cell j of row i.
                    If dataGridView1(j, i).Value Is Nothing Then
                        strValue = ""
                    Else
                        ' CStr formats a numeric cell with the current culture, so 7.5 may be sent
                        ' as "7,5" under a comma-decimal locale.
                        strValue = CStr(dataGridView1(j, i).Value)
                    End If
                    ' A null or empty cell is stored as "0", which applies to text columns such as
                    ' nisn or nama_siswa as well as to marks.
                    If strValue = "" Then strValue = "0"
                    rowValues.Add(strValue)
                    Sqlx = Sqlx & ", ? "
                Next

                ' createdate is filled by the database's date() function, and the last two
                ' placeholders take createby and nss.
                Sqlx = Sqlx & ", date(), ?, ?)"
                Sqlx = MySQL & Sqlx
                ' Both createby and nss receive myID, so the list ends with 8 + 123 + 2 = 133
                ' values for the 133 placeholders.
                rowValues.Add(myID & "")
                rowValues.Add(myID & "")
                'insert data
                ConX = New OleDbConnection(myconnStr)
                ' A separate connection is opened and closed for every row.
                ConX.Open()
                Cmd = New OleDbCommand(Sqlx, ConX)
                Try
                    ' OleDb binds "?" placeholders by position, not by name, so rowValues must
                    ' follow the placeholder order exactly; every value is added as a string.
                    For Each paramValue As String In rowValues
                        Cmd.Parameters.AddWithValue("?", paramValue)
                    Next
                    Cmd.ExecuteNonQuery()
                Finally
                    ' The Finally closes the connection even when ExecuteNonQuery throws. The
                    ' exception then reaches the outer Catch, which skips the remaining rows.
                    Cmd.Dispose()
                    ConX.Close()
                End Try
            Next

            ' With rows to save and none in dataGridView2, the button is enabled. Any row in
            ' dataGridView2 disables it. With both grids empty, the button keeps its state.
            If dataGridView1.RowCount > 0 And dataGridView2.RowCount = 0 Then
                btnSimpan.Enabled = True
            End If

            If dataGridView2.RowCount > 0 Then
                btnSimpan.Enabled = False
            End If

            ' Reached only after every row's insert returned without an exception.
            simpanOk = True
            MessageBox.Show("Hasil Eksport berhasil disimpan.", "Informasi",
                      MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' Any failure, from opening the connection, converting a cell with CStr or executing
            ' the insert, ends here with its message.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan",
                      MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Resets the text slots Var1 through Var170 to empty strings and the numeric slots StatVar1
    ''' through StatVar170 to zero, in two blocks.
    ''' </summary>
    Sub KosongkanVariabel()

        Var1 = ""
        Var2 = ""
        Var3 = ""
        Var4 = ""
        Var5 = ""
        Var6 = ""
        Var7 = ""
        Var8 = ""
        Var9 = ""
        Var10 = ""
        Var11 = ""
        Var12 = ""
        Var13 = ""
        Var14 = ""
        Var15 = ""
        Var16 = ""
        Var17 = ""
        Var18 = ""
        Var19 = ""
        Var20 = ""
        Var21 = ""
        Var22 = ""
        Var23 = ""
        Var24 = ""
        Var25 = ""
        Var26 = ""
        Var27 = ""
        Var28 = ""
        Var29 = ""
        Var30 = ""
        Var31 = ""
        Var32 = ""
        Var33 = ""
        Var34 = ""
        Var35 = ""
        Var36 = ""
        Var37 = ""
        Var38 = ""
        Var39 = ""
        Var40 = ""
        Var41 = ""
        Var42 = ""
        Var43 = ""
        Var44 = ""
        Var45 = ""
        Var46 = ""
        Var47 = ""
        Var48 = ""
        Var49 = ""
        Var50 = ""
        Var51 = ""
        Var52 = ""
        Var53 = ""
        Var54 = ""
        Var55 = ""
        Var56 = ""
        Var57 = ""
        Var58 = ""
        Var59 = ""
        Var60 = ""
        Var61 = ""
        Var62 = ""
        Var63 = ""
        Var64 = ""
        Var65 = ""
        Var66 = ""
        Var67 = ""
        Var68 = ""
        Var69 = ""
        Var70 = ""
        Var71 = ""
        Var72 = ""
        Var73 = ""
        Var74 = ""
        Var75 = ""
        Var76 = ""
        Var77 = ""
        Var78 = ""
        Var79 = ""
        Var80 = ""
        Var81 = ""
        Var82 = ""
        Var83 = ""
        Var84 = ""
        Var85 = ""
        Var86 = ""
        Var87 = ""
        Var88 = ""
        Var89 = ""
        Var90 = ""
        Var91 = ""
        Var92 = ""
        Var93 = ""
        Var94 = ""
        Var95 = ""
        Var96 = ""
        Var97 = ""
        Var98 = ""
        Var99 = ""
        Var100 = ""
        Var101 = ""
        Var102 = ""
        Var103 = ""
        Var104 = ""
        Var105 = ""
        Var106 = ""
        Var107 = ""
        Var108 = ""
        Var109 = ""
        Var110 = ""
        Var111 = ""
        Var112 = ""
        Var113 = ""
        Var114 = ""
        Var115 = ""
        Var116 = ""
        Var117 = ""
        Var118 = ""
        Var119 = ""
        Var120 = ""
        Var121 = ""
        Var122 = ""
        Var123 = ""
        Var124 = ""
        Var125 = ""
        Var126 = ""
        Var127 = ""
        Var128 = ""
        Var129 = ""
        Var130 = ""
        Var131 = ""
        Var132 = ""
        Var133 = ""
        Var134 = ""
        Var135 = ""
        Var136 = ""
        Var137 = ""
        Var138 = ""
        Var139 = ""
        Var140 = ""
        Var141 = ""
        Var142 = ""
        Var143 = ""
        Var144 = ""
        Var145 = ""
        Var146 = ""
        Var147 = ""
        Var148 = ""
        Var149 = ""
        Var150 = ""
        Var151 = ""
        Var152 = ""
        Var153 = ""
        Var154 = ""
        Var155 = ""
        Var156 = ""
        Var157 = ""
        Var158 = ""
        Var159 = ""
        Var160 = ""
        Var161 = ""
        Var162 = ""
        Var163 = ""
        Var164 = ""
        Var165 = ""
        Var166 = ""
        Var167 = ""
        Var168 = ""
        Var169 = ""
        Var170 = ""

        StatVar1 = 0
        StatVar2 = 0
        StatVar3 = 0
        StatVar4 = 0
        StatVar5 = 0
        StatVar6 = 0
        StatVar7 = 0
        StatVar8 = 0
        StatVar9 = 0
        StatVar10 = 0
        StatVar11 = 0
        StatVar12 = 0
        StatVar13 = 0
        StatVar14 = 0
        StatVar15 = 0
        StatVar16 = 0
        StatVar17 = 0
        StatVar18 = 0
        StatVar19 = 0
        StatVar20 = 0
        StatVar21 = 0
        StatVar22 = 0
        StatVar23 = 0
        StatVar24 = 0
        StatVar25 = 0
        StatVar26 = 0
        StatVar27 = 0
        StatVar28 = 0
        StatVar29 = 0
        StatVar30 = 0
        StatVar31 = 0
        StatVar32 = 0
        StatVar33 = 0
        StatVar34 = 0
        StatVar35 = 0
        StatVar36 = 0
        StatVar37 = 0
        StatVar38 = 0
        StatVar39 = 0
        StatVar40 = 0
        StatVar41 = 0
        StatVar42 = 0
        StatVar43 = 0
        StatVar44 = 0
        StatVar45 = 0
        StatVar46 = 0
        StatVar47 = 0
        StatVar48 = 0
        StatVar49 = 0
        StatVar50 = 0
        StatVar51 = 0
        StatVar52 = 0
        StatVar53 = 0
        StatVar54 = 0
        StatVar55 = 0
        StatVar56 = 0
        StatVar57 = 0
        StatVar58 = 0
        StatVar59 = 0
        StatVar60 = 0
        StatVar61 = 0
        StatVar62 = 0
        StatVar63 = 0
        StatVar64 = 0
        StatVar65 = 0
        StatVar66 = 0
        StatVar67 = 0
        StatVar68 = 0
        StatVar69 = 0
        StatVar70 = 0
        StatVar71 = 0
        StatVar72 = 0
        StatVar73 = 0
        StatVar74 = 0

        StatVar75 = 0
        StatVar76 = 0
        StatVar77 = 0
        StatVar78 = 0
        StatVar79 = 0
        StatVar80 = 0
        StatVar81 = 0
        StatVar82 = 0
        StatVar83 = 0
        StatVar84 = 0
        StatVar85 = 0
        StatVar86 = 0
        StatVar87 = 0
        StatVar88 = 0
        StatVar89 = 0
        StatVar90 = 0
        StatVar91 = 0
        StatVar92 = 0
        StatVar93 = 0
        StatVar94 = 0
        StatVar95 = 0
        StatVar96 = 0
        StatVar97 = 0
        StatVar98 = 0
        StatVar99 = 0
        StatVar100 = 0
        StatVar101 = 0
        StatVar102 = 0
        StatVar103 = 0
        StatVar104 = 0
        StatVar105 = 0
        StatVar106 = 0
        StatVar107 = 0
        StatVar108 = 0
        StatVar109 = 0
        StatVar110 = 0
        StatVar111 = 0
        StatVar112 = 0
        StatVar113 = 0
        StatVar114 = 0
        StatVar115 = 0
        StatVar116 = 0
        StatVar117 = 0
        StatVar118 = 0
        StatVar119 = 0
        StatVar120 = 0
        StatVar121 = 0
        StatVar122 = 0
        StatVar123 = 0
        StatVar124 = 0
        StatVar125 = 0
        StatVar126 = 0
        StatVar127 = 0
        StatVar128 = 0
        StatVar129 = 0
        StatVar130 = 0
        StatVar131 = 0
        StatVar132 = 0
        StatVar133 = 0
        StatVar134 = 0
        StatVar135 = 0
        StatVar136 = 0
        StatVar137 = 0
        StatVar138 = 0
        StatVar139 = 0
        StatVar140 = 0
        StatVar141 = 0
        StatVar142 = 0
        StatVar143 = 0
        StatVar144 = 0
        StatVar145 = 0
        StatVar146 = 0
        StatVar147 = 0
        StatVar148 = 0
        StatVar149 = 0
        StatVar150 = 0
        StatVar151 = 0
        StatVar152 = 0
        StatVar153 = 0
        StatVar154 = 0
        StatVar155 = 0
        StatVar156 = 0
        StatVar157 = 0
        StatVar158 = 0
        StatVar159 = 0
        StatVar160 = 0
        StatVar161 = 0
        StatVar162 = 0
        StatVar163 = 0
        StatVar164 = 0
        StatVar165 = 0
        StatVar166 = 0
        StatVar167 = 0
        StatVar168 = 0
        StatVar169 = 0
        StatVar170 = 0
    End Sub

    ''' <summary>
    ''' Errors from SimpanDetail are caught inside it. After a failed save the grids keep their
    ''' rows; otherwise they are cleared and the template reloaded.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnSimpan.Click
        ' SimpanDetail reports its own errors by message box, so the outcome is read from simpanOk
        ' rather than from an exception.
        SimpanDetail()
        ' Leaving here keeps the grids and the file path, so the same data stays on screen after a
        ' failed save.
        If Not simpanOk Then Exit Sub

        ' After a successful save, the file path and both grids are cleared before the template is
        ' reloaded.
        txtFileSiswa.Text = ""

        Dim strNamaTemplate As String
        Dim hasilCari As String
        hasilCari = ""
        strNamaTemplate = ""

        dataGridView1.Rows.Clear()
        dataGridView1.Refresh()
        dataGridView2.Rows.Clear()
        dataGridView2.Refresh()


        strNamaTemplate = cboTemplate.Text
        ' The template name is quoted with single quotes doubled, so A'B is searched as 'A''B';
        ' TOP 1 keeps a single kelompok_kode if several templates share the description.
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & strNamaTemplate.Replace("'", "''") & "'   "
        hasilCari = CariData(strSQL, "kelompok_kode")
        ' The code found is passed to TemplateLoad as an extra filter clause on temp_id.
        TemplateLoad(" and temp_id='" & hasilCari & "' ")
        ' Disabled after the reload, regardless of the state SimpanDetail left it in.
        btnSimpan.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads the template for the current cboTemplate entry without saving: both grids are
    ''' emptied, the same kelompok_kode lookup runs, and btnSimpan keeps whatever state it had.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Dim strNamaTemplate As String
        Dim hasilCari As String
        hasilCari = ""
        strNamaTemplate = ""

        dataGridView1.Rows.Clear()
        dataGridView1.Refresh()
        dataGridView2.Rows.Clear()
        dataGridView2.Refresh()


        strNamaTemplate = cboTemplate.Text
        strSQL = "select top 1 kelompok_kode from mst_r_template where kelompok_desc='" & strNamaTemplate.Replace("'", "''") & "'   "
        hasilCari = CariData(strSQL, "kelompok_kode")
        TemplateLoad(" and temp_id='" & hasilCari & "' ")
    End Sub
End Class
