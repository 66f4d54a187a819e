' Imports student rows from DataGridView1 into the rekap_siswa_ma table, one INSERT per grid row,
' and keeps a block of numbered string fields with a reset routine. InsertDetail reads the cells
' of each row in column order and binds them as positional OleDb parameters behind a generated
' key. The key is built from columns 0 and 15 plus a random four-digit number. Each row gets its
' own connection from MyconnStr and is stamped with myPendataanTahun and myPendataanSemester.
' SetNilaiku only touches the Var and StatVar fields; the import neither reads nor writes them.
Partial Public Class FrmDataSiswa
    Inherits System.Windows.Forms.Form

    'Mendefinisikan variabel
    Dim Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8, Var9, Var10 As String
    ''' <summary>
    ''' Var and StatVar fields pair by number from 1 to 88, with Var55 and StatVar55 declared
    ''' further down; SetNilaiku gives each its starting value.
    ''' </summary>
    Dim Var11, Var12, Var13, Var14, Var15, Var16, Var17, Var18, Var19, Var20 As String
    Dim Var21, Var22, Var23, Var24, Var25, Var26, Var27, Var28, Var29, Var30 As String
    Dim Var31, Var32, Var33, Var34, Var35, Var36, Var37, Var38, Var39, Var40 As String
    Dim Var41, Var42, Var43, Var44, Var45, Var46, Var47, Var48, Var49, Var50 As String
    Dim Var51, Var52, Var53, Var54, Var56, Var57, Var58, Var59, Var60 As String
    Dim Var61, Var62, Var63, Var64, Var65, Var66, Var67, Var68, Var69, Var70 As String
    Dim StatVar1, StatVar2, StatVar3, StatVar4, StatVar5, StatVar6, StatVar7, StatVar8, StatVar9, StatVar10 As String
    Dim StatVar11, StatVar12, StatVar13, StatVar14, StatVar15, StatVar16, StatVar17, StatVar18, StatVar19, StatVar20 As String
    Dim StatVar21, StatVar22, StatVar23, StatVar24, StatVar25, StatVar26, StatVar27, StatVar28, StatVar29, StatVar30 As String
    Dim StatVar31, StatVar32, StatVar33, StatVar34, StatVar35, StatVar36, StatVar37, StatVar38, StatVar39, StatVar40 As String
    Dim StatVar41, StatVar42, StatVar43, StatVar44, StatVar45, StatVar46, StatVar47, StatVar48, StatVar49, StatVar50 As String
    Dim StatVar51, StatVar52, StatVar53, StatVar54, StatVar56, StatVar57, StatVar58, StatVar59, StatVar60 As String
    Dim StatVar61, StatVar62, StatVar63, StatVar64, StatVar65, StatVar66, StatVar67, StatVar68, StatVar69, StatVar70 As String
    Dim StatVar71, StatVar72, StatVar73, StatVar74, StatVar75, StatVar76, StatVar77, StatVar78, StatVar79, StatVar80 As String
    Dim StatVar81, StatVar82, StatVar83, StatVar84, StatVar85, StatVar86, StatVar87, StatVar88 As String
    Dim Var55, Var71, Var72, Var73, Var74, Var75, Var76, Var77, Var78, Var79, Var80 As String
    Dim Var81, Var82, Var83, Var84, Var85, Var86, Var87, Var88, StatVar55 As String
    Dim myStringNilai() As String
    Dim dateCheck As Boolean

    'Mengatur agar beberapa variabel yang didefinisikan tadi memiliki nilai awal (kosong)
    Public Sub SetNilaiku()
        ' Every Var field is reset to an empty string, so values from an earlier pass do not carry
        ' over.
        Var1 = "" : Var2 = "" : Var3 = "" : Var4 = "" : Var5 = "" : Var6 = "" : Var7 = "" : Var8 = "" : Var9 = "" : Var10 = ""
        Var11 = "" : Var12 = "" : Var13 = "" : Var14 = "" : Var15 = "" : Var16 = "" : Var17 = "" : Var18 = "" : Var19 = "" : Var20 = ""
        Var21 = "" : Var22 = "" : Var23 = "" : Var24 = "" : Var25 = "" : Var26 = "" : Var27 = "" : Var28 = ""
        Var29 = "" : Var30 = "" : Var31 = "" : Var32 = "" : Var33 = "" : Var34 = "" : Var35 = "" : Var36 = ""
        Var37 = "" : Var38 = "" : Var39 = "" : Var40 = "" : Var41 = "" : Var42 = "" : Var43 = "" : Var44 = ""
        Var45 = "" : Var46 = "" : Var47 = "" : Var48 = "" : Var49 = "" : Var50 = "" : Var51 = "" : Var52 = ""
        Var53 = "" : Var54 = "" : Var55 = "" : Var56 = "" : Var57 = "" : Var58 = "" : Var59 = ""
        Var60 = "" : Var61 = "" : Var62 = "" : Var63 = "" : Var64 = "" : Var65 = "" : Var66 = "" : Var67 = ""
        Var68 = "" : Var69 = "" : Var70 = ""
        Var71 = "" : Var72 = "" : Var73 = "" : Var74 = "" : Var75 = "" : Var76 = "" : Var77 = "" : Var78 = "" : Var79 = "" : Var80 = ""
        Var81 = "" : Var82 = "" : Var83 = "" : Var84 = "" : Var85 = "" : Var86 = "" : Var87 = "" : Var88 = ""

        ' StatVar fields start at the text "0", not the number 0, because they are declared As
        ' String.
        StatVar1 = "0" : StatVar2 = "0" : StatVar3 = "0" : StatVar4 = "0" : StatVar5 = "0" : StatVar6 = "0" : StatVar7 = "0" : StatVar8 = "0" : StatVar9 = "0" : StatVar10 = "0"
        StatVar11 = "0" : StatVar12 = "0" : StatVar13 = "0" : StatVar14 = "0" : StatVar15 = "0" : StatVar16 = "0" : StatVar17 = "0" : StatVar18 = "0" : StatVar19 = "0" : StatVar20 = "0"
        StatVar21 = "0" : StatVar22 = "0" : StatVar23 = "0" : StatVar24 = "0" : StatVar25 = "0" : StatVar26 = "0" : StatVar27 = "0" : StatVar28 = "0"
        StatVar29 = "0" : StatVar30 = "0" : StatVar31 = "0" : StatVar32 = "0" : StatVar33 = "0" : StatVar34 = "0" : StatVar35 = "0" : StatVar36 = "0"
        StatVar37 = "0" : StatVar38 = "0" : StatVar39 = "0" : StatVar40 = "0" : StatVar41 = "0" : StatVar42 = "0" : StatVar43 = "0" : StatVar44 = "0"
        StatVar45 = "0" : StatVar46 = "0" : StatVar47 = "0" : StatVar48 = "0" : StatVar49 = "0" : StatVar50 = "0" : StatVar51 = "0" : StatVar52 = "0"
        StatVar53 = "0" : StatVar54 = "0" : StatVar55 = "0" : StatVar56 = "0" : StatVar57 = "0" : StatVar58 = "0" : StatVar59 = "0"
        StatVar60 = "0" : StatVar61 = "0" : StatVar62 = "0" : StatVar63 = "0" : StatVar64 = "0" : StatVar65 = "0" : StatVar66 = "0" : StatVar67 = "0" : StatVar68 = "0" : StatVar69 = "0"
        StatVar70 = "0" : StatVar71 = "0" : StatVar72 = "0" : StatVar73 = "0" : StatVar74 = "0" : StatVar75 = "0" : StatVar76 = "0" : StatVar77 = "0" : StatVar78 = "0" : StatVar79 = "0"
        StatVar80 = "0" : StatVar81 = "0" : StatVar82 = "0" : StatVar83 = "0" : StatVar84 = "0" : StatVar85 = "0" : StatVar86 = "0" : StatVar87 = "0" : StatVar88 = "0"
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only when attached with AddHandler.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs)
        CreatedExcelFailed()
    End Sub

    'Sub ilen-ilen ----------------
    Sub InsertDetail()

        'Sub ini berfungsi untuk menginput data dari excel ke database dengan mengambil nilai dari kolom yang sesuai 
        Dim Conn As OleDb.OleDbConnection = Nothing
        ' An exception in any row ends the whole loop. Rows inserted before it stay in the table,
        ' since each row runs on its own connection with no transaction.
        Try

            Dim StrInsert, Jawab As String
            Dim i, j As Int32
            Dim RndAngka As Int32

            ' This connection is replaced for every row further down, before any connection is
            ' opened.
            Conn = New OleDb.OleDbConnection(MyconnStr)

            'Array Jawab digunakan untuk menyimpan data yang akan diinput ke database dengan format yang sesuai
            Dim Jawab1 As String = "" : StrInsert = "" : Jawab = ""


            Dim CmdBaru As New OleDb.OleDbCommand
            Dim Acak As New Random

            ' Each grid row becomes one INSERT, with row i read cell by cell across all columns.
            For i = 0 To (DataGridView1.Rows.Count - 1) 'perulangan untuk mengambil data per baris sampai baris terakhir yang diisi pada datagridview

                ' The column list names 93 columns. The values list holds 1 key, one placeholder
                ' per grid column, 2 period placeholders, date() and a literal, so the grid must
                ' have exactly 88 columns (1 + 88 + 2 + 2 = 93).
                MySQL = " insert into rekap_siswa_ma (siswa_id_emis, nss, npsn, lembaga_nama, lembaga_status, " _
                & " lembaga_alamat, lembaga_prov, lembaga_kab, lembaga_kec, lembaga_kel, lembaga_kdpos, " _
                & " nis_lokal, nis_nasional, nik, nama_lengkap, lahir_tempat, lahir_tanggal, " _
                & " jenis_kelamin, status_aktif_tingkat, status_aktif_jurusan, kelas_paralel, no_absen, rangking,  " _
                & " status_aktif, sekolah_asal, " _
                & " hobi, citacita, saudara_jumlah,  " _
                & " asal_jenis, asal_status, asal_kabupaten, asal_skhun,  " _
                & " alamat, propinsi, kabupaten, kecamatan, " _
                & " kelurahan, kdpos, jarak_rumah, transportasi, " _
                & " tuna_rungu, tuna_netra, tuna_daksa, tuna_grahita, tuna_laras, " _
                & " lamban_belajar, sulit_belajar, gangguan_komunikasi, bakat_luar_biasa, " _
                & " no_kk, ayah_nama, ayah_nik, ayah_pendidikan, ayah_pekerjaan, " _
                & " ibu_nama, ibu_nik, ibu_pendidikan, ibu_pekerjaan, " _
                & " penghasilan_ortu, no_kps, no_kph, no_kip, " _
                & " bsm, bsm_alasan, bsm_periode, " _
                & " prestasi_bidang, prestasi_tingkat, prestasi_peringkat, prestasi_tahun, " _
                & " beasiswa_status, beasiswa_sumber, " _
                & " beasiswa_jenis, beasiswa_waktu, beasiswa_besar, agama, walikelas, " _
                & " sebelum_npsn, sebelum_npsp, sebelum_seri, sebelum_nilai, sebelum_lulus, " _
                & " wali_nama, wali_tahun, wali_nik, wali_pendidikan, wali_pekerjaan, wali_penghasilan, " _
                & " tinggal_status, bhs_pilih, " _
                & " statusdata_tahun, statusdata_semester, createdate, createby) values "

                ' This first placeholder is for the generated key that fills siswa_id_emis.
                StrInsert = "(? "
                Dim NilaiKolom As New System.Collections.Generic.List(Of String)

                'Kolom nis nasional adalah index ke 15
                For j = 0 To DataGridView1.ColumnCount - 1

                    ' j is compared with a string literal; Visual Basic converts it, so this is
                    ' true for column 0. Jawab1 restarts from that cell on every row.
                    If j = "0" Then
                        Jawab1 = DataGridView1.Item(j, i).Value
                    End If
                    ' Column 15's value is appended with slashes removed, for example "01/02"
                    ' becomes "0102". If that cell is Nothing, ToString throws and the import
                    ' stops.
                    If j = "15" Then 'menggunakan nis nasional sebagai patokan
                        Jawab1 = Jawab1 & DataGridView1.Item(j, i).Value.ToString.Replace("/", "")
                    End If

                    ' Empty cells become empty strings rather than Nothing, so Replace and the
                    ' parameter list still get a value.
                    If DataGridView1.Item(j, i).Value Is Nothing Then
                        Jawab = ""
                    Else
                        Jawab = DataGridView1.Item(j, i).Value
                    End If

                    ' Apostrophes become backticks before binding, and the same is done to the
                    ' key.
                    Jawab = Jawab.Replace("'", "`")
                    ' Grid column j fills the (j+2)th listed column, so column 0 lands in nss and
                    ' column 1 in npsn.
                    StrInsert = StrInsert & ", ? "
                    NilaiKolom.Add(Jawab)


                Next

                ' Random.Next excludes its upper bound, giving 1000 to 9998. With column 0 "123",
                ' column 15 "01/02" and 5678 drawn, the key is "12301025678".
                RndAngka = Acak.Next(1000, 9999) 'untuk memberi 4 digit tengah nis yang tidak diisi dari bsm (untuk kepentingan sinkron mapping)
                ' The two placeholders take the year and semester. date() is evaluated by the
                ' database for createdate, and createby always gets an empty string.
                StrInsert = StrInsert & ", ?, ?, date(), '')"    'sudahpadatahun buat menyimpan peserta untuk tahun masing2
                StrInsert = MySQL & StrInsert

                ' A new connection is opened per row and closed right after its INSERT.
                Conn = New OleDb.OleDbConnection(MyconnStr)
                Conn.Open()
                Cmd = New OleDb.OleDbCommand(StrInsert, Conn)
                ' OleDb ignores parameter names and binds by position. The add order must
                ' therefore stay key, grid cells, year, semester, matching the placeholders.
                Cmd.Parameters.AddWithValue("?", (Jawab1 & RndAngka).Replace("'", "`"))
                For Each NilaiSel As String In NilaiKolom
                    Cmd.Parameters.AddWithValue("?", NilaiSel)
                Next
                Cmd.Parameters.AddWithValue("?", myPendataanTahun)
                Cmd.Parameters.AddWithValue("?", myPendataanSemester)
                Cmd.ExecuteNonQuery()
                Conn.Close()

            Next i

        Catch ex As Exception
            ' The error is shown in a message box and the method returns; it is not rethrown.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Only the connection held last is closed here; earlier rows already closed theirs
            ' inside the loop.
            If Conn IsNot Nothing Then Conn.Close()
        End Try

    End Sub

    'Sub ilen-ilen ----------------
End Class
