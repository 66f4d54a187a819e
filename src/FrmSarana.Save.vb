' Saves one row of ma_sarana from this form: the values of 47 numeric text boxes, plus the text of
' ComboBox7. The row is keyed by myID, myPendataanTahun and myPendataanSemester. InsertDetail
' first converts every text box to an Integer, treating a blank box as 0. It then refuses to go on
' if the year or semester key is empty. Next it asks CekStatus whether a row with that key exists,
' builds an INSERT or an UPDATE over the same columns, and runs it through OleDb on a connection
' opened from MyconnStr. Any failure along the way, from a non-numeric entry to a database error,
' ends in an error dialog instead of the success dialog.
Imports System.Data.OleDb
Partial Public Class FrmSarana
    Inherits Form

    ''' <summary>
    ''' Takes no parameters and returns nothing. Its inputs are txtBox1 to txtBox47, ComboBox7,
    ''' myID, myPendataanTahun, myPendataanSemester and MyconnStr. Its only effects are the database
    ''' write and a dialog. Calling it again for the same key takes the UPDATE path, provided
    ''' CekStatus then reports the row as existing.
    ''' </summary>
    Sub InsertDetail()
        ' The outer Try covers conversion, query building and execution. Whichever step throws,
        ' control jumps to the Catch below and the success dialog is skipped.
        Try
            Dim MyConn As OleDbConnection
            Dim MyCmd As OleDbCommand
            Dim myValue As String
            MyConn = New OleDbConnection(MyconnStr)
            MyCmd = New OleDbCommand
            ' myValue starts empty and is changed only by the CekStatus call. The insert-or-update
            ' choice further down reads it.
            myValue = ""

            ' One Dim with a single As Integer clause makes all 47 names Integer, each starting at
            ' 0. Because the entries are held as Integer, the SQL receives the converted number,
            ' not the raw text the user typed.
            Dim Luas, Luas_bangunan, Kond_ruang_kelas_baik, Kond_ruang_kelas_rusak, Kond_ruang_kelas_rsk_berat, Kond_ruang_kepala_baik, Kond_ruang_kepala_rusak, Kond_ruang_kepala_rusak_berat, Kond_ruang_guru_baik, Kond_ruang_guru_rusak, Kond_ruang_guru_rusak_berat, Kond_ruang_tu_baik, Kond_ruang_tu_rusak, Kond_ruang_tu_rusak_berat, Kond_ruang_fisika_baik, Kond_ruang_fisika_rusak, Kond_ruang_fisika_rusak_berat, Kond_ruang_kimia_baik, Kond_ruang_kimia_rusak, Kond_ruang_kimia_rusak_berat, Kond_ruang_biologi_baik, Kond_ruang_biologi_rusak, Kond_ruang_biologi_rusak_berat, Kond_ruang_labkom_baik, Kond_ruang_labkom_rusak, Kond_ruang_labkom_rusak_berat, Kond_ruang_bahasa_baik, Kond_ruang_bahasa_rusak, Kond_ruang_bahasa_rusak_berat, Kond_ruang_perpus_baik, Kond_ruang_perpus_rusak, Kond_ruang_perpus_rusak_berat, Kond_ruang_uks_baik, Kond_ruang_uks_rusak, Kond_ruang_uks_rusak_berat, Kond_ruang_kete_baik, Kond_ruang_kete_rusak, Kond_ruang_kete_rusak_berat, Kond_ruang_kesenian_baik, Kond_ruang_kesenian_rusak, Kond_ruang_kesenian_rusak_berat, Kond_wc_guru_baik, Kond_wc_guru_rusak, Kond_wc_guru_rusak_berat, Kond_wc_siswa_baik, Kond_wc_siswa_rusak, Kond_wc_siswa_rusak_berat As Integer
            '----
            If txtBox1.Text = Nothing Then Luas = 0 Else Luas = txtBox1.Text
            ' Same rule as the Luas line above. An empty Text compares equal to Nothing in VB
            ' string comparison, so a blank box gives 0. Otherwise the string is implicitly
            ' converted to Integer. For example, "007" becomes 7 and is written to SQL as '7'.
            ' Text that can't convert throws, and that lands in the outer Catch before any
            ' database work starts.
            If txtBox2.Text = Nothing Then Luas_bangunan = 0 Else Luas_bangunan = txtBox2.Text
            ' From here, txtBox3 through txtBox47 feed the kond_ variables one-to-one and in
            ' order. Swapping two boxes on the form would silently swap their columns.
            If txtBox3.Text = Nothing Then Kond_ruang_kelas_baik = 0 Else Kond_ruang_kelas_baik = txtBox3.Text
            If txtBox4.Text = Nothing Then Kond_ruang_kelas_rusak = 0 Else Kond_ruang_kelas_rusak = txtBox4.Text
            If txtBox5.Text = Nothing Then Kond_ruang_kelas_rsk_berat = 0 Else Kond_ruang_kelas_rsk_berat = txtBox5.Text
            If txtBox6.Text = Nothing Then Kond_ruang_kepala_baik = 0 Else Kond_ruang_kepala_baik = txtBox6.Text
            If txtBox7.Text = Nothing Then Kond_ruang_kepala_rusak = 0 Else Kond_ruang_kepala_rusak = txtBox7.Text
            If txtBox8.Text = Nothing Then Kond_ruang_kepala_rusak_berat = 0 Else Kond_ruang_kepala_rusak_berat = txtBox8.Text
            If txtBox9.Text = Nothing Then Kond_ruang_guru_baik = 0 Else Kond_ruang_guru_baik = txtBox9.Text
            If txtBox10.Text = Nothing Then Kond_ruang_guru_rusak = 0 Else Kond_ruang_guru_rusak = txtBox10.Text
            If txtBox11.Text = Nothing Then Kond_ruang_guru_rusak_berat = 0 Else Kond_ruang_guru_rusak_berat = txtBox11.Text
            If txtBox12.Text = Nothing Then Kond_ruang_tu_baik = 0 Else Kond_ruang_tu_baik = txtBox12.Text
            If txtBox13.Text = Nothing Then Kond_ruang_tu_rusak = 0 Else Kond_ruang_tu_rusak = txtBox13.Text
            If txtBox14.Text = Nothing Then Kond_ruang_tu_rusak_berat = 0 Else Kond_ruang_tu_rusak_berat = txtBox14.Text
            If txtBox15.Text = Nothing Then Kond_ruang_fisika_baik = 0 Else Kond_ruang_fisika_baik = txtBox15.Text
            If txtBox16.Text = Nothing Then Kond_ruang_fisika_rusak = 0 Else Kond_ruang_fisika_rusak = txtBox16.Text
            If txtBox17.Text = Nothing Then Kond_ruang_fisika_rusak_berat = 0 Else Kond_ruang_fisika_rusak_berat = txtBox17.Text
            If txtBox18.Text = Nothing Then Kond_ruang_kimia_baik = 0 Else Kond_ruang_kimia_baik = txtBox18.Text
            If txtBox19.Text = Nothing Then Kond_ruang_kimia_rusak = 0 Else Kond_ruang_kimia_rusak = txtBox19.Text
            If txtBox20.Text = Nothing Then Kond_ruang_kimia_rusak_berat = 0 Else Kond_ruang_kimia_rusak_berat = txtBox20.Text
            If txtBox21.Text = Nothing Then Kond_ruang_biologi_baik = 0 Else Kond_ruang_biologi_baik = txtBox21.Text
            If txtBox22.Text = Nothing Then Kond_ruang_biologi_rusak = 0 Else Kond_ruang_biologi_rusak = txtBox22.Text
            If txtBox23.Text = Nothing Then Kond_ruang_biologi_rusak_berat = 0 Else Kond_ruang_biologi_rusak_berat = txtBox23.Text
            If txtBox24.Text = Nothing Then Kond_ruang_labkom_baik = 0 Else Kond_ruang_labkom_baik = txtBox24.Text
            If txtBox25.Text = Nothing Then Kond_ruang_labkom_rusak = 0 Else Kond_ruang_labkom_rusak = txtBox25.Text
            If txtBox26.Text = Nothing Then Kond_ruang_labkom_rusak_berat = 0 Else Kond_ruang_labkom_rusak_berat = txtBox26.Text
            If txtBox27.Text = Nothing Then Kond_ruang_bahasa_baik = 0 Else Kond_ruang_bahasa_baik = txtBox27.Text
            If txtBox28.Text = Nothing Then Kond_ruang_bahasa_rusak = 0 Else Kond_ruang_bahasa_rusak = txtBox28.Text
            If txtBox29.Text = Nothing Then Kond_ruang_bahasa_rusak_berat = 0 Else Kond_ruang_bahasa_rusak_berat = txtBox29.Text
            If txtBox30.Text = Nothing Then Kond_ruang_perpus_baik = 0 Else Kond_ruang_perpus_baik = txtBox30.Text
            If txtBox31.Text = Nothing Then Kond_ruang_perpus_rusak = 0 Else Kond_ruang_perpus_rusak = txtBox31.Text
            If txtBox32.Text = Nothing Then Kond_ruang_perpus_rusak_berat = 0 Else Kond_ruang_perpus_rusak_berat = txtBox32.Text
            If txtBox33.Text = Nothing Then Kond_ruang_uks_baik = 0 Else Kond_ruang_uks_baik = txtBox33.Text
            If txtBox34.Text = Nothing Then Kond_ruang_uks_rusak = 0 Else Kond_ruang_uks_rusak = txtBox34.Text
            If txtBox35.Text = Nothing Then Kond_ruang_uks_rusak_berat = 0 Else Kond_ruang_uks_rusak_berat = txtBox35.Text
            If txtBox36.Text = Nothing Then Kond_ruang_kete_baik = 0 Else Kond_ruang_kete_baik = txtBox36.Text
            If txtBox37.Text = Nothing Then Kond_ruang_kete_rusak = 0 Else Kond_ruang_kete_rusak = txtBox37.Text
            If txtBox38.Text = Nothing Then Kond_ruang_kete_rusak_berat = 0 Else Kond_ruang_kete_rusak_berat = txtBox38.Text
            If txtBox39.Text = Nothing Then Kond_ruang_kesenian_baik = 0 Else Kond_ruang_kesenian_baik = txtBox39.Text
            If txtBox40.Text = Nothing Then Kond_ruang_kesenian_rusak = 0 Else Kond_ruang_kesenian_rusak = txtBox40.Text
            If txtBox41.Text = Nothing Then Kond_ruang_kesenian_rusak_berat = 0 Else Kond_ruang_kesenian_rusak_berat = txtBox41.Text
            ' txtBox42 to txtBox47 fill the kond_wc_ variables, which are the last six integer
            ' values in both the INSERT and the UPDATE.
            If txtBox42.Text = Nothing Then Kond_wc_guru_baik = 0 Else Kond_wc_guru_baik = txtBox42.Text
            If txtBox43.Text = Nothing Then Kond_wc_guru_rusak = 0 Else Kond_wc_guru_rusak = txtBox43.Text
            If txtBox44.Text = Nothing Then Kond_wc_guru_rusak_berat = 0 Else Kond_wc_guru_rusak_berat = txtBox44.Text
            If txtBox45.Text = Nothing Then Kond_wc_siswa_baik = 0 Else Kond_wc_siswa_baik = txtBox45.Text
            If txtBox46.Text = Nothing Then Kond_wc_siswa_rusak = 0 Else Kond_wc_siswa_rusak = txtBox46.Text
            If txtBox47.Text = Nothing Then Kond_wc_siswa_rusak_berat = 0 Else Kond_wc_siswa_rusak_berat = txtBox47.Text

            ' Year and semester form part of the key in the SELECT, the INSERT and the UPDATE's
            ' WHERE clause, so the save is refused when either is empty. This check runs after the
            ' conversions above, so a bad number is reported before a missing year or semester.
            If myPendataanTahun = "" Or myPendataanSemester = "" Then
                MessageBox.Show("Silakan Periksa kembali tahun dan semester status pendataan.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Leaves before any query is built. Nothing is written, no success dialog appears,
                ' and the empty outer Finally adds nothing.
                Exit Sub
            End If

            ' Selects using the same three-part key as the UPDATE's WHERE clause. Each string
            ' value has its single quotes doubled before being wrapped in quotes, so a value such
            ' as ab'c is sent as 'ab''c' and stays one SQL literal.
            MySQL = "Select nss from ma_sarana where nss= '" & Replace(myID, "'", "''") & "' and rekap_tahun='" & Replace(myPendataanTahun, "'", "''") & "' and rekap_semester ='" & Replace(myPendataanSemester, "'", "''") & "'"
            ' CekStatus receives the query and the column name nss. Its string result decides
            ' which statement is built below.
            myValue = CekStatus(MySQL, "nss")

            ' Only the exact string "1" selects the UPDATE. Any other result, including an empty
            ' string, takes the INSERT path.
            If myValue <> "1" Then
                ' Lists 51 columns: the three key values, the 47 converted integers, and
                ' ComboBox7's text as penerangan_pln_baik. Values are matched to columns purely by
                ' position, so adding or moving a field means changing both lists at the same
                ' place. Integers are written inside quotes, for example '0'. Only the three key
                ' strings and the combo text have their quotes doubled, since an Integer's text
                ' has no quote in it.
                MySQL = " insert into ma_sarana ( " &
                     "nss, rekap_tahun, rekap_semester, " & _
                     " luas, luas_bangunan, kond_ruang_kelas_baik, kond_ruang_kelas_rusak, " & _
                    " kond_ruang_kelas_rsk_berat, kond_ruang_kepala_baik, kond_ruang_kepala_rusak,  " & _
                    " kond_ruang_kepala_rusak_berat, kond_ruang_guru_baik, kond_ruang_guru_rusak, " & _
                    " kond_ruang_guru_rusak_berat, kond_ruang_tu_baik, kond_ruang_tu_rusak, " & _
                    " kond_ruang_tu_rusak_berat, kond_ruang_fisika_baik, kond_ruang_fisika_rusak,  " & _
                    " kond_ruang_fisika_rusak_berat, kond_ruang_kimia_baik, kond_ruang_kimia_rusak, " & _
                    " kond_ruang_kimia_rusak_berat, kond_ruang_biologi_baik, kond_ruang_biologi_rusak,  " & _
                    " kond_ruang_biologi_rusak_berat, kond_ruang_labkom_baik, kond_ruang_labkom_rusak, " & _
                    " kond_ruang_labkom_rusak_berat, kond_ruang_bahasa_baik, kond_ruang_bahasa_rusak, " & _
                    " kond_ruang_bahasa_rusak_berat, kond_ruang_perpus_baik, kond_ruang_perpus_rusak, " & _
                    " kond_ruang_perpus_rusak_berat, kond_ruang_uks_baik, kond_ruang_uks_rusak, " & _
                    " kond_ruang_uks_rusak_berat, kond_ruang_kete_baik, kond_ruang_kete_rusak, " & _
                    " kond_ruang_kete_rusak_berat, kond_ruang_kesenian_baik, kond_ruang_kesenian_rusak, " & _
                    " kond_ruang_kesenian_rusak_berat, kond_wc_guru_baik, kond_wc_guru_rusak, " & _
                    " kond_wc_guru_rusak_berat, kond_wc_siswa_baik, kond_wc_siswa_rusak,  " & _
                    " kond_wc_siswa_rusak_berat, penerangan_pln_baik ) values (" & _
                        "'" & Replace(myID, "'", "''") & "', " &
                      "'" & Replace(myPendataanTahun, "'", "''") & "', " &
                      "'" & Replace(myPendataanSemester, "'", "''") & "', " &
                      "'" & Luas & "', " & _
                      "'" & Luas_bangunan & "', " & _
                      "'" & Kond_ruang_kelas_baik & "', " & _
                      "'" & Kond_ruang_kelas_rusak & "', " & _
                      "'" & Kond_ruang_kelas_rsk_berat & "', " & _
                      "'" & Kond_ruang_kepala_baik & "', " & _
                      "'" & Kond_ruang_kepala_rusak & "', " & _
                      "'" & Kond_ruang_kepala_rusak_berat & "', " & _
                      "'" & Kond_ruang_guru_baik & "', " & _
                      "'" & Kond_ruang_guru_rusak & "', " & _
                      "'" & Kond_ruang_guru_rusak_berat & "', " & _
                      "'" & Kond_ruang_tu_baik & "', " & _
                      "'" & Kond_ruang_tu_rusak & "', " & _
                      "'" & Kond_ruang_tu_rusak_berat & "', " & _
                      "'" & Kond_ruang_fisika_baik & "', " & _
                      "'" & Kond_ruang_fisika_rusak & "', " & _
                      "'" & Kond_ruang_fisika_rusak_berat & "', " & _
                      "'" & Kond_ruang_kimia_baik & "', " & _
                      "'" & Kond_ruang_kimia_rusak & "', " & _
                      "'" & Kond_ruang_kimia_rusak_berat & "', " & _
                      "'" & Kond_ruang_biologi_baik & "', " & _
                      "'" & Kond_ruang_biologi_rusak & "', " & _
                      "'" & Kond_ruang_biologi_rusak_berat & "', " & _
                      "'" & Kond_ruang_labkom_baik & "', " & _
                      "'" & Kond_ruang_labkom_rusak & "', " & _
                      "'" & Kond_ruang_labkom_rusak_berat & "', " & _
                      "'" & Kond_ruang_bahasa_baik & "', " & _
                      "'" & Kond_ruang_bahasa_rusak & "', " & _
                      "'" & Kond_ruang_bahasa_rusak_berat & "', " & _
                      "'" & Kond_ruang_perpus_baik & "', " & _
                      "'" & Kond_ruang_perpus_rusak & "', " & _
                      "'" & Kond_ruang_perpus_rusak_berat & "', " & _
                      "'" & Kond_ruang_uks_baik & "', " & _
                      "'" & Kond_ruang_uks_rusak & "', " & _
                      "'" & Kond_ruang_uks_rusak_berat & "', " & _
                      "'" & Kond_ruang_kete_baik & "', " & _
                      "'" & Kond_ruang_kete_rusak & "', " & _
                      "'" & Kond_ruang_kete_rusak_berat & "', " & _
                      "'" & Kond_ruang_kesenian_baik & "', " & _
                      "'" & Kond_ruang_kesenian_rusak & "', " & _
                      "'" & Kond_ruang_kesenian_rusak_berat & "', " & _
                      "'" & Kond_wc_guru_baik & "', " & _
                      "'" & Kond_wc_guru_rusak & "', " & _
                      "'" & Kond_wc_guru_rusak_berat & "', " & _
                      "'" & Kond_wc_siswa_baik & "', " & _
                      "'" & Kond_wc_siswa_rusak & "', " & _
                      "'" & Kond_wc_siswa_rusak_berat & "', " & _
                      "'" & Replace(ComboBox7.Text, "'", "''") & "')"
            Else
                ' Sets the same 47 integer columns and penerangan_pln_baik as the INSERT. It
                ' leaves nss, rekap_tahun and rekap_semester untouched, using them only in the
                ' WHERE clause, so the row located by the SELECT above is the one rewritten.
                MySQL = " update ma_sarana set  " &
                     "luas='" & Luas & "'," &
                     " luas_bangunan='" & Luas_bangunan & "'," &
                        " kond_ruang_kelas_baik='" & Kond_ruang_kelas_baik & "'," &
                        " kond_ruang_kelas_rusak='" & Kond_ruang_kelas_rusak & "'," &
                        "  kond_ruang_kelas_rsk_berat='" & Kond_ruang_kelas_rsk_berat & "'," &
                        " kond_ruang_kepala_baik='" & Kond_ruang_kepala_baik & "'," &
                        " kond_ruang_kepala_rusak='" & Kond_ruang_kepala_rusak & "'," &
                        "   kond_ruang_kepala_rusak_berat='" & Kond_ruang_kepala_rusak_berat & "'," &
                        " kond_ruang_guru_baik='" & Kond_ruang_guru_baik & "'," &
                        " kond_ruang_guru_rusak='" & Kond_ruang_guru_rusak & "'," &
                        "  kond_ruang_guru_rusak_berat='" & Kond_ruang_guru_rusak_berat & "'," &
                        " kond_ruang_tu_baik='" & Kond_ruang_tu_baik & "'," &
                        " kond_ruang_tu_rusak='" & Kond_ruang_tu_rusak & "'," &
                        "  kond_ruang_tu_rusak_berat='" & Kond_ruang_tu_rusak_berat & "'," &
                        " kond_ruang_fisika_baik='" & Kond_ruang_fisika_baik & "'," &
                        " kond_ruang_fisika_rusak='" & Kond_ruang_fisika_rusak & "'," &
                        "   kond_ruang_fisika_rusak_berat='" & Kond_ruang_fisika_rusak_berat & "'," &
                        " kond_ruang_kimia_baik='" & Kond_ruang_kimia_baik & "'," &
                        " kond_ruang_kimia_rusak='" & Kond_ruang_kimia_rusak & "'," &
                        "  kond_ruang_kimia_rusak_berat='" & Kond_ruang_kimia_rusak_berat & "'," &
                        " kond_ruang_biologi_baik='" & Kond_ruang_biologi_baik & "'," &
                        " kond_ruang_biologi_rusak='" & Kond_ruang_biologi_rusak & "'," &
                        "   kond_ruang_biologi_rusak_berat='" & Kond_ruang_biologi_rusak_berat & "'," &
                        " kond_ruang_labkom_baik='" & Kond_ruang_labkom_baik & "'," &
                        " kond_ruang_labkom_rusak='" & Kond_ruang_labkom_rusak & "'," &
                        "  kond_ruang_labkom_rusak_berat='" & Kond_ruang_labkom_rusak_berat & "'," &
                        " kond_ruang_bahasa_baik='" & Kond_ruang_bahasa_baik & "'," &
                        " kond_ruang_bahasa_rusak='" & Kond_ruang_bahasa_rusak & "'," &
                        "  kond_ruang_bahasa_rusak_berat='" & Kond_ruang_bahasa_rusak_berat & "'," &
                        " kond_ruang_perpus_baik='" & Kond_ruang_perpus_baik & "'," &
                        " kond_ruang_perpus_rusak='" & Kond_ruang_perpus_rusak & "'," &
                        "  kond_ruang_perpus_rusak_berat='" & Kond_ruang_perpus_rusak_berat & "'," &
                        " kond_ruang_uks_baik='" & Kond_ruang_uks_baik & "'," &
                        " kond_ruang_uks_rusak='" & Kond_ruang_uks_rusak & "'," &
                        "  kond_ruang_uks_rusak_berat='" & Kond_ruang_uks_rusak_berat & "'," &
                        " kond_ruang_kete_baik='" & Kond_ruang_kete_baik & "'," &
                        " kond_ruang_kete_rusak='" & Kond_ruang_kete_rusak & "'," &
                        "  kond_ruang_kete_rusak_berat='" & Kond_ruang_kete_rusak_berat & "'," &
                        " kond_ruang_kesenian_baik='" & Kond_ruang_kesenian_baik & "'," &
                        " kond_ruang_kesenian_rusak='" & Kond_ruang_kesenian_rusak & "'," &
                        "  kond_ruang_kesenian_rusak_berat='" & Kond_ruang_kesenian_rusak_berat & "'," &
                        " kond_wc_guru_baik='" & Kond_wc_guru_baik & "'," &
                        " kond_wc_guru_rusak='" & Kond_wc_guru_rusak & "'," &
                        "  kond_wc_guru_rusak_berat='" & Kond_wc_guru_rusak_berat & "'," &
                        " kond_wc_siswa_baik='" & Kond_wc_siswa_baik & "'," &
                        " kond_wc_siswa_rusak='" & Kond_wc_siswa_rusak & "'," &
                        "   kond_wc_siswa_rusak_berat='" & Kond_wc_siswa_rusak_berat & "'," &
                        " penerangan_pln_baik='" & Replace(ComboBox7.Text, "'", "''") & "' " &
                        "  where nss= '" & Replace(myID, "'", "''") & "' and rekap_tahun='" & Replace(myPendataanTahun, "'", "''") & "' and rekap_semester ='" & Replace(myPendataanSemester, "'", "''") & "'"
            End If

            ' The chosen statement runs on a connection created from MyconnStr, which is opened
            ' just for this one command.
            MyConn = New OleDbConnection(MyconnStr)
            ' The inner Try has no Catch. It only guarantees the connection is closed and
            ' disposed; an error from Open or ExecuteNonQuery still reaches the outer Catch.
            Try
                ' Opening happens after the statement is fully built, so a conversion or
                ' validation stop earlier never touches the database.
                MyConn.Open()
                Cmd = New OleDbCommand(MySQL, MyConn)
                ' The count of affected rows returned here is discarded. Getting past the Finally
                ' without an exception is what counts as success.
                Cmd.ExecuteNonQuery()
            Finally
                ' Close then Dispose run whether the command completed or threw.
                MyConn.Close()
                MyConn.Dispose()
            End Try

            ' Shown only when every earlier step, from conversion through execution, finished
            ' without an exception.
            MessageBox.Show("Data berhasil disimpan.", "Informasi data Sarana dan Prasarana", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Reports ex.Message from whichever step failed: a text box that did not convert to
            ' Integer, opening the connection, or executing the SQL. Nothing is rethrown, so a
            ' caller of InsertDetail cannot tell success from failure.
            MessageBox.Show("Kesalahan : " & ex.Message, "Kesalahan saat menyimpan data Sarana dan Prasarana", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try

    End Sub

End Class
