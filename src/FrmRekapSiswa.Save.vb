Imports System.Data.OleDb

Partial Public Class FrmRekapSiswa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the recap form for the school in myID and the period in myPendataanTahun and
    ''' myPendataanSemester. It first reads every count from its text box, then looks up the recap
    ''' row for that key. It inserts the row if none exists and otherwise updates it. It then always
    ''' applies a second update for the PPDB and previous-year per-class columns. Those three
    ''' members must be set before this is called.
    ''' </summary>
    Public Sub InsertDetail()
        '/Siswa saat ini dan tahun lalu
        Dim mRkp_SaatIni_L As Integer
        ' The L variable of each pair feeds a column ending in _lk and the P variable feeds the
        ' matching _pr column, in the insert and in both updates. For example, mRkp_SaatIni_L goes
        ' to rekap_siswasaatini_lk and mRkp_SaatIni_P goes to rekap_siswasaatini_pr.
        Dim mRkp_SaatIni_P As Integer
        ' ThnLalu_L and ThnLalu_P fill rekap_siswathnlalu_lk and rekap_siswathnlalu_pr. They are
        ' separate from the per-grade mRkp_Siswa_lalu_11 and _12 pairs, which go to
        ' rekap_siswathnlalu_11_* and rekap_siswathnlalu_12_*.
        Dim mRkp_ThnLalu_L As Integer
        Dim mRkp_ThnLalu_P As Integer
        '/Rombel
        Dim mRkp_Rombel_10 As Integer
        ' Rombel counts have no L and P split. Grades 10 and 11 each have one column. Grade 12 is
        ' stored as four stream columns: rekap_rombel_12ipa, rekap_rombel_12ips,
        ' rekap_rombel_12bahasa and rekap_rombel_12agama.
        Dim mRkp_Rombel_11 As Integer
        Dim mRkp_Rombel_12Ipa As Integer
        Dim mRkp_Rombel_12Ips As Integer
        Dim mRkp_Rombel_12Bahasa As Integer
        Dim mRkp_Rombel_12Agama As Integer
        '/Siswa DO tahun lalu
        Dim mRkp_DO_10_L As Integer
        ' The DO variables go to the rekap_thnlaludo_* columns. Grades 10 and 11 and each of the
        ' four grade 12 streams have their own L and P pair, which makes twelve values in this
        ' group.
        Dim mRkp_DO_10_P As Integer
        Dim mRkp_DO_11_L As Integer
        Dim mRkp_DO_11_P As Integer
        Dim mRkp_DO_12Ipa_L As Integer
        Dim mRkp_DO_12Ipa_P As Integer
        Dim mRkp_DO_12Ips_L As Integer
        Dim mRkp_DO_12Ips_P As Integer
        Dim mRkp_DO_12Bhs_L As Integer
        Dim mRkp_DO_12Bhs_P As Integer
        Dim mRkp_DO_12Agama_L As Integer
        Dim mRkp_DO_12Agama_P As Integer
        '/Siswa mengulang tahun lalu
        Dim mRkp_Ulang_10_L As Integer
        ' The Ulang variables use the same twelve-value layout as DO and are written to
        ' rekap_thnlaluulang_*. The Bhs in a variable name matches the 12bhs part of the column
        ' name.
        Dim mRkp_Ulang_10_P As Integer
        Dim mRkp_Ulang_11_L As Integer
        Dim mRkp_Ulang_11_P As Integer
        Dim mRkp_Ulang_12Ipa_L As Integer
        Dim mRkp_Ulang_12Ipa_P As Integer
        Dim mRkp_Ulang_12Ips_L As Integer
        Dim mRkp_Ulang_12Ips_P As Integer
        Dim mRkp_Ulang_12Bhs_L As Integer
        Dim mRkp_Ulang_12Bhs_P As Integer
        Dim mRkp_Ulang_12Agama_L As Integer
        Dim mRkp_Ulang_12Agama_P As Integer
        '/Siswa saat ini kelas 11 dan 12
        Dim mRkp_SaatIni_11_L As Integer
        ' Only grades 11 and 12 have per-grade current-year columns, rekap_siswasaatini_11_* and
        ' rekap_siswasaatini_12_*. The overall current totals come from mRkp_SaatIni_L and
        ' mRkp_SaatIni_P above.
        Dim mRkp_SaatIni_11_P As Integer
        Dim mRkp_SaatIni_12_L As Integer
        Dim mRkp_SaatIni_12_P As Integer
        '/Pendaftar
        Dim mRkp_SsMts_L As Integer
        ' The five registrant pairs fill pendaftar_mts_*, pendaftar_smp_*, pendaftar_pontren_*,
        ' pendaftar_ln_* and pendaftar_paket_*, in that order. Ponsan in the variable name
        ' corresponds to pontren in the column name.
        Dim mRkp_SsMts_P As Integer
        Dim mRkp_SsSmp_L As Integer
        Dim mRkp_SsSmp_P As Integer
        Dim mRkp_SsPonsan_L As Integer
        Dim mRkp_SsPonsan_P As Integer
        Dim mRkp_SsLN_L As Integer
        Dim mRkp_SsLN_P As Integer
        Dim mRkp_SsPaket_L As Integer
        Dim mRkp_SsPaket_P As Integer
        '/Diterima
        Dim mRkp_SsM_T_L As Integer
        ' The accepted pairs follow the same five sources and fill terima_mts_*, terima_smp_*,
        ' terima_pontren_*, terima_ln_* and terima_paket_*. The single letter after Ss selects the
        ' source, and PK maps to paket.
        Dim mRkp_SsM_T_P As Integer
        Dim mRkp_SsS_T_L As Integer
        Dim mRkp_SsS_T_P As Integer
        Dim mRkp_SsP_T_L As Integer
        Dim mRkp_SsP_T_P As Integer
        Dim mRkp_SsLN_T_L As Integer
        Dim mRkp_SsLN_T_P As Integer
        Dim mRkp_SsPK_T_L As Integer
        Dim mRkp_SsPK_T_P As Integer
        '/Total Tahun Lalu
        Dim mRkp_Siswa_lalu_11_L As Integer
        ' These four per-grade previous-year counts go to rekap_siswathnlalu_11_lk,
        ' rekap_siswathnlalu_11_pr, rekap_siswathnlalu_12_lk and rekap_siswathnlalu_12_pr.
        Dim mRkp_Siswa_lalu_11_P As Integer
        Dim mRkp_Siswa_lalu_12_L As Integer
        Dim mRkp_Siswa_lalu_12_P As Integer
        '/Total Rombel Tahun Lalu
        Dim mRkp_Siswa_rombel_10 As Integer
        ' These are single class counts with no L and P split. They go to
        ' rekap_rombel_tahunlalu_10 through rekap_rombel_tahunlalu_12, not to thnlalu_rombel_*,
        ' which takes mRkp_RombelLalu_*.
        Dim mRkp_Siswa_rombel_11 As Integer
        Dim mRkp_Siswa_rombel_12 As Integer
        '/Total Siswa Lulusan
        Dim mRkp_lulusan_L As Integer
        ' This pair is written to lulusan_lk and lulusan_pr. It is distinct from mRkp_Lulus_12_*,
        ' which goes to thnlalu_lulus_12_*.
        Dim mRkp_lulusan_P As Integer
        '/Total Siswa Baru
        Dim mRkp_siswabaru_L As Integer
        ' This pair is written to siswabaru_lk and siswabaru_pr.
        Dim mRkp_siswabaru_P As Integer
        '/Total Siswa Pindah Masuk
        Dim mRkp_Siswa_lalu_pindahM_10_L As Integer
        ' The Siswa_lalu_pindahM variables fill rekap_pindahm_* columns. The similarly named
        ' mRkp_PindahM_* variables further down fill thnlalu_pindahm_* instead, so the two
        ' families must not be mixed.
        Dim mRkp_Siswa_lalu_pindahM_10_P As Integer
        Dim mRkp_Siswa_lalu_pindahM_11_L As Integer
        Dim mRkp_Siswa_lalu_pindahM_11_P As Integer
        Dim mRkp_Siswa_lalu_pindahM_12_L As Integer
        Dim mRkp_Siswa_lalu_pindahM_12_P As Integer
        '/Total Siswa Pindah Keluar
        Dim mRkp_Siswa_lalu_pindahK_10_L As Integer
        ' The Siswa_lalu_pindahK variables fill rekap_pindahk_*, while mRkp_PindahK_* fills
        ' thnlalu_pindahk_*.
        Dim mRkp_Siswa_lalu_pindahK_10_P As Integer
        Dim mRkp_Siswa_lalu_pindahK_11_L As Integer
        Dim mRkp_Siswa_lalu_pindahK_11_P As Integer
        Dim mRkp_Siswa_lalu_pindahK_12_L As Integer
        Dim mRkp_Siswa_lalu_pindahK_12_P As Integer
        '/Total Siswa Meninggal Tahun Lalu
        Dim mRkp_Siswa_lalu_DOM_10_L As Integer
        ' The Siswa_lalu_DOM variables fill rekap_thnlaludom_*, while mRkp_DOM_* fills
        ' thnlalu_dom_*.
        Dim mRkp_Siswa_lalu_DOM_10_P As Integer
        Dim mRkp_Siswa_lalu_DOM_11_L As Integer
        Dim mRkp_Siswa_lalu_DOM_11_P As Integer
        Dim mRkp_Siswa_lalu_DOM_12_L As Integer
        Dim mRkp_Siswa_lalu_DOM_12_P As Integer

        '/Data tahun lalu
        Dim mRkp_Awal_10_L As Integer
        ' Every variable from Awal down to RombelLalu that reaches SQL is written to a thnlalu_*
        ' column. The Awal pairs go to thnlalu_awal_10_* through thnlalu_awal_12_*.
        Dim mRkp_Awal_10_P As Integer
        Dim mRkp_Awal_11_L As Integer
        Dim mRkp_Awal_11_P As Integer
        Dim mRkp_Awal_12_L As Integer
        Dim mRkp_Awal_12_P As Integer
        ' The PindahM pairs go to thnlalu_pindahm_10_* through thnlalu_pindahm_12_*.
        Dim mRkp_PindahM_10_L As Integer
        Dim mRkp_PindahM_10_P As Integer
        Dim mRkp_PindahM_11_L As Integer
        Dim mRkp_PindahM_11_P As Integer
        Dim mRkp_PindahM_12_L As Integer
        Dim mRkp_PindahM_12_P As Integer
        ' The PindahK pairs go to thnlalu_pindahk_10_* through thnlalu_pindahk_12_*.
        Dim mRkp_PindahK_10_L As Integer
        Dim mRkp_PindahK_10_P As Integer
        Dim mRkp_PindahK_11_L As Integer
        Dim mRkp_PindahK_11_P As Integer
        Dim mRkp_PindahK_12_L As Integer
        Dim mRkp_PindahK_12_P As Integer
        ' The DOM pairs go to thnlalu_dom_10_* through thnlalu_dom_12_*.
        Dim mRkp_DOM_10_L As Integer
        Dim mRkp_DOM_10_P As Integer
        Dim mRkp_DOM_11_L As Integer
        Dim mRkp_DOM_11_P As Integer
        Dim mRkp_DOM_12_L As Integer
        Dim mRkp_DOM_12_P As Integer
        ' The DOK pairs go to thnlalu_dok_10_* through thnlalu_dok_12_*.
        Dim mRkp_DOK_10_L As Integer
        Dim mRkp_DOK_10_P As Integer
        Dim mRkp_DOK_11_L As Integer
        Dim mRkp_DOK_11_P As Integer
        Dim mRkp_DOK_12_L As Integer
        Dim mRkp_DOK_12_P As Integer
        ' Naik has pairs for grades 10 and 11 only, stored in thnlalu_naik_10_* and
        ' thnlalu_naik_11_*. Grade 12 is covered by the Lulus_12 pair.
        Dim mRkp_Naik_10_L As Integer
        Dim mRkp_Naik_10_P As Integer
        Dim mRkp_Naik_11_L As Integer
        Dim mRkp_Naik_11_P As Integer
        Dim mRkp_Cadangan_1 As Integer
        Dim mRkp_Cadangan_2 As Integer
        Dim mRkp_Cadangan_3 As Integer
        Dim mRkp_Cadangan_4 As Integer
        Dim mRkp_Cadangan_5 As Integer
        Dim mRkp_Cadangan_6 As Integer
        ' This grade 12 pair is stored in thnlalu_lulus_12_lk and thnlalu_lulus_12_pr.
        Dim mRkp_Lulus_12_L As Integer
        Dim mRkp_Lulus_12_P As Integer
        ' These three unsplit class counts are stored in thnlalu_rombel_10, thnlalu_rombel_11 and
        ' thnlalu_rombel_12.
        Dim mRkp_RombelLalu_10 As Integer
        Dim mRkp_RombelLalu_11 As Integer
        Dim mRkp_RombelLalu_12 As Integer

        '/PPDB
        Dim mRkp_PPDBter_L, mRkp_PPDBter_P, mRkp_PPDBLB_L, mRkp_PPDBLB_P, mRkp_PPDBMU_L, mRkp_PPDBMU_P, mRkp_PPDBLain_L, mRkp_PPDBLain_P As Integer
        ' These pairs fill terima_terbuka_*, terima_lb_*, terima_mu_* and terima_lain_*. PPDBter
        ' feeds pendaftar_terbuka_* while PPDBTe feeds terima_terbuka_*, and the two names differ
        ' by a single letter.
        Dim mRkp_PPDBTe_L, mRkp_PPDBTe_P, mRkp_PPDBLBT_L, mRkp_PPDBLBT_P, mRkp_PPDBMUT_L, mRkp_PPDBMUT_P, mRkp_PPDBLainT_L, mRkp_PPDBLainT_P As Integer
        ' In VB a Dim list ending with a single As Integer makes every name in the list an
        ' Integer, so all of these start at zero like the other counts.
        Dim mRkp_Kls10_L, mRkp_Kls10_P, mRkp_Kls11_L, mRkp_Kls11_P, mRkp_Kls12_L, mRkp_Kls12_P As Integer
        ' These five counts are not in the insert or in the first update. They reach the database
        ' only through the final update.
        Dim mRkp_PPDBDaya, mRkp_PPDBDaftar, mRkp_PPDBTerima, mRkp_PPDBNilaiT, mRkp_PPDBNilaiR As Integer


        ' Every box follows the same rule. Text equal to Nothing, which VB's string "=" also
        ' treats as true for an empty box, is stored as zero. Anything else goes through CInt.
        ' CInt throws on non-numeric text or on values outside the Integer range, and rounds
        ' decimals to the nearest even integer: "2.5" becomes 2 and "3.5" becomes 4. All parsing
        ' finishes before the first connection is opened, so a bad entry ends the method with
        ' nothing written.
        If TextBox11.Text = Nothing Then
            ' A box holding only spaces is not equal to Nothing, so it skips this zero branch and
            ' reaches CInt, which throws. Only a box with no characters at all is stored as zero.
            mRkp_Ulang_12Ips_L = 0
        Else
            ' CInt accepts a leading minus sign and surrounding spaces, so " 7 " becomes 7 and
            ' "-4" is stored as -4. Nothing in this method turns away a negative count.
            mRkp_Ulang_12Ips_L = CInt(TextBox11.Text)
        End If

        If TextBox10.Text = Nothing Then
            mRkp_Ulang_12Ips_P = 0
        Else
            mRkp_Ulang_12Ips_P = CInt(TextBox10.Text)
        End If

        ' TextBox9 and TextBox8 feed the grade 12 Bhs repeat pair, which is written to
        ' rekap_thnlaluulang_12bhs_lk and rekap_thnlaluulang_12bhs_pr.
        If TextBox9.Text = Nothing Then
            mRkp_Ulang_12Bhs_L = 0
        Else
            mRkp_Ulang_12Bhs_L = CInt(TextBox9.Text)
        End If

        If TextBox8.Text = Nothing Then
            mRkp_Ulang_12Bhs_P = 0
        Else
            mRkp_Ulang_12Bhs_P = CInt(TextBox8.Text)
        End If

        ' The Agama repeat pair from TextBox7 and TextBox6 is the last of the grade 12 stream
        ' pairs for the rekap_thnlaluulang_* columns.
        If TextBox7.Text = Nothing Then
            mRkp_Ulang_12Agama_L = 0
        Else
            mRkp_Ulang_12Agama_L = CInt(TextBox7.Text)
        End If

        If TextBox6.Text = Nothing Then
            mRkp_Ulang_12Agama_P = 0
        Else
            mRkp_Ulang_12Agama_P = CInt(TextBox6.Text)
        End If

        ' From TextBox6 to TextBox11 and from TextBox14 to TextBox19, the L count of each pair
        ' sits in the higher-numbered box. For example, TextBox15 feeds DO_12Ips_L and TextBox14
        ' feeds DO_12Ips_P.
        If TextBox15.Text = Nothing Then
            mRkp_DO_12Ips_L = 0
        Else
            mRkp_DO_12Ips_L = CInt(TextBox15.Text)
        End If

        If TextBox14.Text = Nothing Then
            mRkp_DO_12Ips_P = 0
        Else
            mRkp_DO_12Ips_P = CInt(TextBox14.Text)
        End If

        If TextBox17.Text = Nothing Then
            mRkp_DO_12Bhs_L = 0
        Else
            mRkp_DO_12Bhs_L = CInt(TextBox17.Text)
        End If

        If TextBox16.Text = Nothing Then
            mRkp_DO_12Bhs_P = 0
        Else
            mRkp_DO_12Bhs_P = CInt(TextBox16.Text)
        End If

        If TextBox19.Text = Nothing Then
            mRkp_DO_12Agama_L = 0
        Else
            mRkp_DO_12Agama_L = CInt(TextBox19.Text)
        End If

        If TextBox18.Text = Nothing Then
            mRkp_DO_12Agama_P = 0
        Else
            mRkp_DO_12Agama_P = CInt(TextBox18.Text)
        End If

        ' The grade 10, grade 11 and grade 12 Ipa repeat pairs come from TextBox32 down to
        ' TextBox27, again with L in the higher number. Together with the boxes read above, they
        ' complete the twelve Ulang values.
        If TextBox32.Text = Nothing Then
            mRkp_Ulang_10_L = 0
        Else
            mRkp_Ulang_10_L = CInt(TextBox32.Text)
        End If

        If TextBox31.Text = Nothing Then
            mRkp_Ulang_10_P = 0
        Else
            mRkp_Ulang_10_P = CInt(TextBox31.Text)
        End If

        If TextBox30.Text = Nothing Then
            mRkp_Ulang_11_L = 0
        Else
            mRkp_Ulang_11_L = CInt(TextBox30.Text)
        End If

        If TextBox29.Text = Nothing Then
            mRkp_Ulang_11_P = 0
        Else
            mRkp_Ulang_11_P = CInt(TextBox29.Text)
        End If

        If TextBox28.Text = Nothing Then
            mRkp_Ulang_12Ipa_L = 0
        Else
            mRkp_Ulang_12Ipa_L = CInt(TextBox28.Text)
        End If

        If TextBox27.Text = Nothing Then
            mRkp_Ulang_12Ipa_P = 0
        Else
            mRkp_Ulang_12Ipa_P = CInt(TextBox27.Text)
        End If

        ' Which box feeds which count is fixed only by these statements. Box numbers do not follow
        ' variable order; for example, TextBox23 and TextBox1 feed the current-year totals and
        ' TextBox2 feeds DO_11_P. Moving a field on the form means changing the box named here.
        If TextBox23.Text = Nothing Then
            ' Worked example: TextBox23 = "12" and an empty TextBox1 give mRkp_SaatIni_L = 12 and
            ' mRkp_SaatIni_P = 0. These are written as '12' and '0' to rekap_siswasaatini_lk and
            ' rekap_siswasaatini_pr.
            mRkp_SaatIni_L = 0
        Else
            mRkp_SaatIni_L = CInt(TextBox23.Text)
        End If

        If TextBox1.Text = Nothing Then
            mRkp_SaatIni_P = 0
        Else
            mRkp_SaatIni_P = CInt(TextBox1.Text)
        End If

        ' TextBox34 and TextBox33 carry the overall previous-year totals for rekap_siswathnlalu_lk
        ' and rekap_siswathnlalu_pr.
        If TextBox34.Text = Nothing Then
            mRkp_ThnLalu_L = 0
        Else
            mRkp_ThnLalu_L = CInt(TextBox34.Text)
        End If

        If TextBox33.Text = Nothing Then
            mRkp_ThnLalu_P = 0
        Else
            mRkp_ThnLalu_P = CInt(TextBox33.Text)
        End If

        ' The six Rombel boxes run from TextBox26 down to TextBox20 but skip TextBox23, which
        ' holds the current-year L total instead.
        If TextBox26.Text = Nothing Then
            mRkp_Rombel_10 = 0
        Else
            mRkp_Rombel_10 = CInt(TextBox26.Text)
        End If

        If TextBox25.Text = Nothing Then
            mRkp_Rombel_11 = 0
        Else
            mRkp_Rombel_11 = CInt(TextBox25.Text)
        End If

        If TextBox24.Text = Nothing Then
            mRkp_Rombel_12Ipa = 0
        Else
            mRkp_Rombel_12Ipa = CInt(TextBox24.Text)
        End If

        If TextBox22.Text = Nothing Then
            mRkp_Rombel_12Ips = 0
        Else
            mRkp_Rombel_12Ips = CInt(TextBox22.Text)
        End If

        If TextBox21.Text = Nothing Then
            mRkp_Rombel_12Bahasa = 0
        Else
            mRkp_Rombel_12Bahasa = CInt(TextBox21.Text)
        End If

        If TextBox20.Text = Nothing Then
            mRkp_Rombel_12Agama = 0
        Else
            mRkp_Rombel_12Agama = CInt(TextBox20.Text)
        End If

        ' TextBox13 and TextBox12 give the grade 10 DO pair. The grade 12 Ips, Bhs and Agama DO
        ' pairs were already read from TextBox14 to TextBox19.
        If TextBox13.Text = Nothing Then
            mRkp_DO_10_L = 0
        Else
            mRkp_DO_10_L = CInt(TextBox13.Text)
        End If

        If TextBox12.Text = Nothing Then
            mRkp_DO_10_P = 0
        Else
            mRkp_DO_10_P = CInt(TextBox12.Text)
        End If

        ' The girls' count for grade 11 is read before the boys' count here. The order of reading
        ' has no effect, because each variable is stored by name further down.
        If TextBox2.Text = Nothing Then
            mRkp_DO_11_P = 0
        Else
            mRkp_DO_11_P = CInt(TextBox2.Text)
        End If

        If TextBox3.Text = Nothing Then
            mRkp_DO_11_L = 0
        Else
            mRkp_DO_11_L = CInt(TextBox3.Text)
        End If

        ' TextBox5 and TextBox4 give the grade 12 Ipa DO pair. The twelve DO values now come from
        ' TextBox2 to TextBox5 and TextBox12 to TextBox19.
        If TextBox5.Text = Nothing Then
            mRkp_DO_12Ipa_L = 0
        Else
            mRkp_DO_12Ipa_L = CInt(TextBox5.Text)
        End If

        If TextBox4.Text = Nothing Then
            mRkp_DO_12Ipa_P = 0
        Else
            mRkp_DO_12Ipa_P = CInt(TextBox4.Text)
        End If

        '/Siswa saat ini kelas 11 dan 12
        If TextBox100.Text = Nothing Then
            ' In the TextBox100 to TextBox103 range the order flips, and the lower-numbered box
            ' holds L. So TextBox100 is grade 11 L and TextBox101 is grade 11 P.
            mRkp_SaatIni_11_L = 0
        Else
            mRkp_SaatIni_11_L = CInt(TextBox100.Text)
        End If

        If TextBox101.Text = Nothing Then
            mRkp_SaatIni_11_P = 0
        Else
            mRkp_SaatIni_11_P = CInt(TextBox101.Text)
        End If

        If TextBox102.Text = Nothing Then
            mRkp_SaatIni_12_L = 0
        Else
            mRkp_SaatIni_12_L = CInt(TextBox102.Text)
        End If

        If TextBox103.Text = Nothing Then
            mRkp_SaatIni_12_P = 0
        Else
            mRkp_SaatIni_12_P = CInt(TextBox103.Text)
        End If

        '/Pendaftar
        If TextBox110.Text = Nothing Then
            ' The ten registrant boxes TextBox110 to TextBox119 alternate L then P, with even
            ' numbers for L. They fill pendaftar_mts_* through pendaftar_paket_* in that order.
            mRkp_SsMts_L = 0
        Else
            mRkp_SsMts_L = CInt(TextBox110.Text)
        End If

        If TextBox111.Text = Nothing Then
            mRkp_SsMts_P = 0
        Else
            mRkp_SsMts_P = CInt(TextBox111.Text)
        End If

        If TextBox112.Text = Nothing Then
            mRkp_SsSmp_L = 0
        Else
            mRkp_SsSmp_L = CInt(TextBox112.Text)
        End If

        If TextBox113.Text = Nothing Then
            mRkp_SsSmp_P = 0
        Else
            mRkp_SsSmp_P = CInt(TextBox113.Text)
        End If

        ' mRkp_SsPonsan_* is written to the pendaftar_pontren_* columns. The variable name and the
        ' column name differ, so search by column name when tracing this field.
        If TextBox114.Text = Nothing Then
            mRkp_SsPonsan_L = 0
        Else
            mRkp_SsPonsan_L = CInt(TextBox114.Text)
        End If

        If TextBox115.Text = Nothing Then
            mRkp_SsPonsan_P = 0
        Else
            mRkp_SsPonsan_P = CInt(TextBox115.Text)
        End If

        If TextBox116.Text = Nothing Then
            mRkp_SsLN_L = 0
        Else
            mRkp_SsLN_L = CInt(TextBox116.Text)
        End If

        If TextBox117.Text = Nothing Then
            mRkp_SsLN_P = 0
        Else
            mRkp_SsLN_P = CInt(TextBox117.Text)
        End If

        If TextBox118.Text = Nothing Then
            mRkp_SsPaket_L = 0
        Else
            mRkp_SsPaket_L = CInt(TextBox118.Text)
        End If

        If TextBox119.Text = Nothing Then
            mRkp_SsPaket_P = 0
        Else
            mRkp_SsPaket_P = CInt(TextBox119.Text)
        End If

        '/Diterima
        If TextBox120.Text = Nothing Then
            ' TextBox120 to TextBox129 mirror the registrant layout ten numbers higher. For
            ' example, TextBox120 is the accepted count matching TextBox110, and each value goes
            ' to the terima_* column of the same source.
            mRkp_SsM_T_L = 0
        Else
            mRkp_SsM_T_L = CInt(TextBox120.Text)
        End If

        If TextBox121.Text = Nothing Then
            mRkp_SsM_T_P = 0
        Else
            mRkp_SsM_T_P = CInt(TextBox121.Text)
        End If

        If TextBox122.Text = Nothing Then
            mRkp_SsS_T_L = 0
        Else
            mRkp_SsS_T_L = CInt(TextBox122.Text)
        End If

        If TextBox123.Text = Nothing Then
            mRkp_SsS_T_P = 0
        Else
            mRkp_SsS_T_P = CInt(TextBox123.Text)
        End If

        ' mRkp_SsP_T_* goes to terima_pontren_* and mRkp_SsPK_T_* goes to terima_paket_*. Swapping
        ' the P and PK variables would exchange those two columns without any error.
        If TextBox124.Text = Nothing Then
            mRkp_SsP_T_L = 0
        Else
            mRkp_SsP_T_L = CInt(TextBox124.Text)
        End If

        If TextBox125.Text = Nothing Then
            mRkp_SsP_T_P = 0
        Else
            mRkp_SsP_T_P = CInt(TextBox125.Text)
        End If

        If TextBox126.Text = Nothing Then
            mRkp_SsLN_T_L = 0
        Else
            mRkp_SsLN_T_L = CInt(TextBox126.Text)
        End If

        If TextBox127.Text = Nothing Then
            mRkp_SsLN_T_P = 0
        Else
            mRkp_SsLN_T_P = CInt(TextBox127.Text)
        End If

        If TextBox128.Text = Nothing Then
            mRkp_SsPK_T_L = 0
        Else
            mRkp_SsPK_T_L = CInt(TextBox128.Text)
        End If

        If TextBox129.Text = Nothing Then
            mRkp_SsPK_T_P = 0
        Else
            mRkp_SsPK_T_P = CInt(TextBox129.Text)
        End If

        '/Total Tahun Lalu
        If TextBox140.Text = Nothing Then
            ' TextBox140 to TextBox143 fill the per-grade previous-year columns for grades 11 and
            ' 12. No grade 10 pair is read in this group.
            mRkp_Siswa_lalu_11_L = 0
        Else
            mRkp_Siswa_lalu_11_L = CInt(TextBox140.Text)
        End If

        If TextBox141.Text = Nothing Then
            mRkp_Siswa_lalu_11_P = 0
        Else
            mRkp_Siswa_lalu_11_P = CInt(TextBox141.Text)
        End If

        If TextBox142.Text = Nothing Then
            mRkp_Siswa_lalu_12_L = 0
        Else
            mRkp_Siswa_lalu_12_L = CInt(TextBox142.Text)
        End If

        If TextBox143.Text = Nothing Then
            mRkp_Siswa_lalu_12_P = 0
        Else
            mRkp_Siswa_lalu_12_P = CInt(TextBox143.Text)
        End If

        '/Total Rombel Tahun Lalu
        If TextBox144.Text = Nothing Then
            ' These three class counts go to rekap_rombel_tahunlalu_10 through
            ' rekap_rombel_tahunlalu_12. That is a different set of columns from thnlalu_rombel_*,
            ' which is fed from TextBox442 to TextBox444.
            mRkp_Siswa_rombel_10 = 0
        Else
            mRkp_Siswa_rombel_10 = CInt(TextBox144.Text)
        End If

        If TextBox145.Text = Nothing Then
            mRkp_Siswa_rombel_11 = 0
        Else
            mRkp_Siswa_rombel_11 = CInt(TextBox145.Text)
        End If

        If TextBox146.Text = Nothing Then
            mRkp_Siswa_rombel_12 = 0
        Else
            mRkp_Siswa_rombel_12 = CInt(TextBox146.Text)
        End If

        '/Total Siswa Lulusan
        If TextBox147.Text = Nothing Then
            ' TextBox147 and TextBox148 fill lulusan_lk and lulusan_pr. These are separate from
            ' thnlalu_lulus_12_*, which come from TextBox440 and TextBox441.
            mRkp_lulusan_L = 0
        Else
            mRkp_lulusan_L = CInt(TextBox147.Text)
        End If

        If TextBox148.Text = Nothing Then
            mRkp_lulusan_P = 0
        Else
            mRkp_lulusan_P = CInt(TextBox148.Text)
        End If

        '/Total Siswa Baru
        If TextBox36.Text = Nothing Then
            ' The new-student pair is read from TextBox36 and TextBox35, with L in the
            ' higher-numbered box, and is stored in siswabaru_lk and siswabaru_pr.
            mRkp_siswabaru_L = 0
        Else
            mRkp_siswabaru_L = CInt(TextBox36.Text)
        End If

        If TextBox35.Text = Nothing Then
            mRkp_siswabaru_P = 0
        Else
            mRkp_siswabaru_P = CInt(TextBox35.Text)
        End If

        '/Total Siswa Pindah Masuk
        If TextBox60.Text = Nothing Then
            ' TextBox60 down to TextBox43 hold eighteen values in descending order: six
            ' transfer-in, six transfer-out and six DOM. Each grade gives L then P.
            mRkp_Siswa_lalu_pindahM_10_L = 0
        Else
            mRkp_Siswa_lalu_pindahM_10_L = CInt(TextBox60.Text)
        End If

        If TextBox59.Text = Nothing Then
            mRkp_Siswa_lalu_pindahM_10_P = 0
        Else
            mRkp_Siswa_lalu_pindahM_10_P = CInt(TextBox59.Text)
        End If

        If TextBox58.Text = Nothing Then
            mRkp_Siswa_lalu_pindahM_11_L = 0
        Else
            mRkp_Siswa_lalu_pindahM_11_L = CInt(TextBox58.Text)
        End If

        If TextBox57.Text = Nothing Then
            mRkp_Siswa_lalu_pindahM_11_P = 0
        Else
            mRkp_Siswa_lalu_pindahM_11_P = CInt(TextBox57.Text)
        End If

        If TextBox56.Text = Nothing Then
            mRkp_Siswa_lalu_pindahM_12_L = 0
        Else
            mRkp_Siswa_lalu_pindahM_12_L = CInt(TextBox56.Text)
        End If

        If TextBox55.Text = Nothing Then
            mRkp_Siswa_lalu_pindahM_12_P = 0
        Else
            mRkp_Siswa_lalu_pindahM_12_P = CInt(TextBox55.Text)
        End If

        '/Total Siswa Pindah Keluar
        If TextBox54.Text = Nothing Then
            ' The transfer-out values from TextBox54 to TextBox49 go to rekap_pindahk_*. They do
            ' not go to thnlalu_pindahk_*, which takes mRkp_PindahK_* from TextBox412 to
            ' TextBox417.
            mRkp_Siswa_lalu_pindahK_10_L = 0
        Else
            mRkp_Siswa_lalu_pindahK_10_L = CInt(TextBox54.Text)
        End If

        If TextBox53.Text = Nothing Then
            mRkp_Siswa_lalu_pindahK_10_P = 0
        Else
            mRkp_Siswa_lalu_pindahK_10_P = CInt(TextBox53.Text)
        End If

        If TextBox52.Text = Nothing Then
            mRkp_Siswa_lalu_pindahK_11_L = 0
        Else
            mRkp_Siswa_lalu_pindahK_11_L = CInt(TextBox52.Text)
        End If

        If TextBox51.Text = Nothing Then
            mRkp_Siswa_lalu_pindahK_11_P = 0
        Else
            mRkp_Siswa_lalu_pindahK_11_P = CInt(TextBox51.Text)
        End If

        If TextBox50.Text = Nothing Then
            mRkp_Siswa_lalu_pindahK_12_L = 0
        Else
            mRkp_Siswa_lalu_pindahK_12_L = CInt(TextBox50.Text)
        End If

        If TextBox49.Text = Nothing Then
            mRkp_Siswa_lalu_pindahK_12_P = 0
        Else
            mRkp_Siswa_lalu_pindahK_12_P = CInt(TextBox49.Text)
        End If

        '/Total Siswa Meninggal Tahun Lalu
        If TextBox48.Text = Nothing Then
            ' These DOM counts are written to rekap_thnlaludom_*. The similarly named mRkp_DOM_*
            ' values from TextBox418 to TextBox423 go to thnlalu_dom_*.
            mRkp_Siswa_lalu_DOM_10_L = 0
        Else
            mRkp_Siswa_lalu_DOM_10_L = CInt(TextBox48.Text)
        End If

        If TextBox47.Text = Nothing Then
            mRkp_Siswa_lalu_DOM_10_P = 0
        Else
            mRkp_Siswa_lalu_DOM_10_P = CInt(TextBox47.Text)
        End If

        If TextBox46.Text = Nothing Then
            mRkp_Siswa_lalu_DOM_11_L = 0
        Else
            mRkp_Siswa_lalu_DOM_11_L = CInt(TextBox46.Text)
        End If

        If TextBox45.Text = Nothing Then
            mRkp_Siswa_lalu_DOM_11_P = 0
        Else
            mRkp_Siswa_lalu_DOM_11_P = CInt(TextBox45.Text)
        End If

        If TextBox44.Text = Nothing Then
            mRkp_Siswa_lalu_DOM_12_L = 0
        Else
            mRkp_Siswa_lalu_DOM_12_L = CInt(TextBox44.Text)
        End If

        If TextBox43.Text = Nothing Then
            mRkp_Siswa_lalu_DOM_12_P = 0
        Else
            mRkp_Siswa_lalu_DOM_12_P = CInt(TextBox43.Text)
        End If

        '/Data tahun lalu
        If TextBox400.Text = Nothing Then
            ' From here, boxes from TextBox400 upward are read in ascending order, with an even
            ' number for L and an odd number for P. So TextBox400 is Awal_10_L and TextBox405 is
            ' Awal_12_P.
            mRkp_Awal_10_L = 0
        Else
            mRkp_Awal_10_L = CInt(TextBox400.Text)
        End If

        If TextBox401.Text = Nothing Then
            mRkp_Awal_10_P = 0
        Else
            mRkp_Awal_10_P = CInt(TextBox401.Text)
        End If

        If TextBox402.Text = Nothing Then
            mRkp_Awal_11_L = 0
        Else
            mRkp_Awal_11_L = CInt(TextBox402.Text)
        End If

        If TextBox403.Text = Nothing Then
            mRkp_Awal_11_P = 0
        Else
            mRkp_Awal_11_P = CInt(TextBox403.Text)
        End If

        If TextBox404.Text = Nothing Then
            mRkp_Awal_12_L = 0
        Else
            mRkp_Awal_12_L = CInt(TextBox404.Text)
        End If

        If TextBox405.Text = Nothing Then
            mRkp_Awal_12_P = 0
        Else
            mRkp_Awal_12_P = CInt(TextBox405.Text)
        End If

        ' TextBox406 to TextBox411 fill thnlalu_pindahm_10_* through thnlalu_pindahm_12_*, one
        ' grade after another.
        If TextBox406.Text = Nothing Then
            mRkp_PindahM_10_L = 0
        Else
            mRkp_PindahM_10_L = CInt(TextBox406.Text)
        End If

        If TextBox407.Text = Nothing Then
            mRkp_PindahM_10_P = 0
        Else
            mRkp_PindahM_10_P = CInt(TextBox407.Text)
        End If

        If TextBox408.Text = Nothing Then
            mRkp_PindahM_11_L = 0
        Else
            mRkp_PindahM_11_L = CInt(TextBox408.Text)
        End If

        If TextBox409.Text = Nothing Then
            mRkp_PindahM_11_P = 0
        Else
            mRkp_PindahM_11_P = CInt(TextBox409.Text)
        End If

        If TextBox410.Text = Nothing Then
            mRkp_PindahM_12_L = 0
        Else
            mRkp_PindahM_12_L = CInt(TextBox410.Text)
        End If

        If TextBox411.Text = Nothing Then
            mRkp_PindahM_12_P = 0
        Else
            mRkp_PindahM_12_P = CInt(TextBox411.Text)
        End If

        ' TextBox412 to TextBox417 continue the same stride for the thnlalu_pindahk_* columns.
        If TextBox412.Text = Nothing Then
            mRkp_PindahK_10_L = 0
        Else
            mRkp_PindahK_10_L = CInt(TextBox412.Text)
        End If

        If TextBox413.Text = Nothing Then
            mRkp_PindahK_10_P = 0
        Else
            mRkp_PindahK_10_P = CInt(TextBox413.Text)
        End If

        If TextBox414.Text = Nothing Then
            mRkp_PindahK_11_L = 0
        Else
            mRkp_PindahK_11_L = CInt(TextBox414.Text)
        End If

        If TextBox415.Text = Nothing Then
            mRkp_PindahK_11_P = 0
        Else
            mRkp_PindahK_11_P = CInt(TextBox415.Text)
        End If

        If TextBox416.Text = Nothing Then
            mRkp_PindahK_12_L = 0
        Else
            mRkp_PindahK_12_L = CInt(TextBox416.Text)
        End If

        If TextBox417.Text = Nothing Then
            mRkp_PindahK_12_P = 0
        Else
            mRkp_PindahK_12_P = CInt(TextBox417.Text)
        End If

        ' TextBox418 to TextBox423 are the thnlalu_dom_* values. The grade number in each variable
        ' name matches the grade number in its column name.
        If TextBox418.Text = Nothing Then
            mRkp_DOM_10_L = 0
        Else
            mRkp_DOM_10_L = CInt(TextBox418.Text)
        End If

        If TextBox419.Text = Nothing Then
            mRkp_DOM_10_P = 0
        Else
            mRkp_DOM_10_P = CInt(TextBox419.Text)
        End If

        If TextBox420.Text = Nothing Then
            mRkp_DOM_11_L = 0
        Else
            mRkp_DOM_11_L = CInt(TextBox420.Text)
        End If

        If TextBox421.Text = Nothing Then
            mRkp_DOM_11_P = 0
        Else
            mRkp_DOM_11_P = CInt(TextBox421.Text)
        End If

        If TextBox422.Text = Nothing Then
            mRkp_DOM_12_L = 0
        Else
            mRkp_DOM_12_L = CInt(TextBox422.Text)
        End If

        If TextBox423.Text = Nothing Then
            mRkp_DOM_12_P = 0
        Else
            mRkp_DOM_12_P = CInt(TextBox423.Text)
        End If

        ' TextBox424 to TextBox429 feed thnlalu_dok_*, the last three-grade group before the Naik
        ' pairs.
        If TextBox424.Text = Nothing Then
            mRkp_DOK_10_L = 0
        Else
            mRkp_DOK_10_L = CInt(TextBox424.Text)
        End If

        If TextBox425.Text = Nothing Then
            mRkp_DOK_10_P = 0
        Else
            mRkp_DOK_10_P = CInt(TextBox425.Text)
        End If

        If TextBox426.Text = Nothing Then
            mRkp_DOK_11_L = 0
        Else
            mRkp_DOK_11_L = CInt(TextBox426.Text)
        End If

        If TextBox427.Text = Nothing Then
            mRkp_DOK_11_P = 0
        Else
            mRkp_DOK_11_P = CInt(TextBox427.Text)
        End If

        If TextBox428.Text = Nothing Then
            mRkp_DOK_12_L = 0
        Else
            mRkp_DOK_12_L = CInt(TextBox428.Text)
        End If

        If TextBox429.Text = Nothing Then
            mRkp_DOK_12_P = 0
        Else
            mRkp_DOK_12_P = CInt(TextBox429.Text)
        End If

        ' Naik is read from TextBox430 to TextBox433 into thnlalu_naik_10_* and thnlalu_naik_11_*.
        ' There is no grade 12 Naik box.
        If TextBox430.Text = Nothing Then
            mRkp_Naik_10_L = 0
        Else
            mRkp_Naik_10_L = CInt(TextBox430.Text)
        End If

        If TextBox431.Text = Nothing Then
            mRkp_Naik_10_P = 0
        Else
            mRkp_Naik_10_P = CInt(TextBox431.Text)
        End If

        If TextBox432.Text = Nothing Then
            mRkp_Naik_11_L = 0
        Else
            mRkp_Naik_11_L = CInt(TextBox432.Text)
        End If

        If TextBox433.Text = Nothing Then
            mRkp_Naik_11_P = 0
        Else
            mRkp_Naik_11_P = CInt(TextBox433.Text)
        End If

        If TextBox434.Text = Nothing Then
            mRkp_Cadangan_1 = 0
        Else
            mRkp_Cadangan_1 = CInt(TextBox434.Text)
        End If

        If TextBox435.Text = Nothing Then
            mRkp_Cadangan_2 = 0
        Else
            mRkp_Cadangan_2 = CInt(TextBox435.Text)
        End If

        If TextBox436.Text = Nothing Then
            mRkp_Cadangan_3 = 0
        Else
            mRkp_Cadangan_3 = CInt(TextBox436.Text)
        End If

        If TextBox437.Text = Nothing Then
            mRkp_Cadangan_4 = 0
        Else
            mRkp_Cadangan_4 = CInt(TextBox437.Text)
        End If

        If TextBox438.Text = Nothing Then
            mRkp_Cadangan_5 = 0
        Else
            mRkp_Cadangan_5 = CInt(TextBox438.Text)
        End If

        If TextBox439.Text = Nothing Then
            mRkp_Cadangan_6 = 0
        Else
            mRkp_Cadangan_6 = CInt(TextBox439.Text)
        End If

        ' TextBox440 and TextBox441 give the grade 12 pair stored in thnlalu_lulus_12_lk and
        ' thnlalu_lulus_12_pr.
        If TextBox440.Text = Nothing Then
            mRkp_Lulus_12_L = 0
        Else
            mRkp_Lulus_12_L = CInt(TextBox440.Text)
        End If

        If TextBox441.Text = Nothing Then
            mRkp_Lulus_12_P = 0
        Else
            mRkp_Lulus_12_P = CInt(TextBox441.Text)
        End If

        ' TextBox442 to TextBox444 are single class counts without a gender split. They are
        ' written to thnlalu_rombel_10, thnlalu_rombel_11 and thnlalu_rombel_12.
        If TextBox442.Text = Nothing Then
            mRkp_RombelLalu_10 = 0
        Else
            mRkp_RombelLalu_10 = CInt(TextBox442.Text)
        End If

        If TextBox443.Text = Nothing Then
            mRkp_RombelLalu_11 = 0
        Else
            mRkp_RombelLalu_11 = CInt(TextBox443.Text)
        End If

        If TextBox444.Text = Nothing Then
            mRkp_RombelLalu_12 = 0
        Else
            mRkp_RombelLalu_12 = CInt(TextBox444.Text)
        End If

        '/PPDB
        If TextBox109.Text = Nothing Then
            ' The PPDB boxes follow no numeric pattern. The terbuka pair is TextBox109 and
            ' TextBox131, the LB pair is TextBox106 and TextBox105, and the MU pair is TextBox108
            ' and TextBox130, so check each box before moving a field.
            mRkp_PPDBter_L = 0
        Else
            mRkp_PPDBter_L = CInt(TextBox109.Text)
        End If

        If TextBox131.Text = Nothing Then
            mRkp_PPDBter_P = 0
        Else
            mRkp_PPDBter_P = CInt(TextBox131.Text)
        End If

        If TextBox106.Text = Nothing Then
            mRkp_PPDBLB_L = 0
        Else
            mRkp_PPDBLB_L = CInt(TextBox106.Text)
        End If

        If TextBox105.Text = Nothing Then
            mRkp_PPDBLB_P = 0
        Else
            mRkp_PPDBLB_P = CInt(TextBox105.Text)
        End If

        If TextBox108.Text = Nothing Then
            mRkp_PPDBMU_L = 0
        Else
            mRkp_PPDBMU_L = CInt(TextBox108.Text)
        End If

        If TextBox130.Text = Nothing Then
            mRkp_PPDBMU_P = 0
        Else
            mRkp_PPDBMU_P = CInt(TextBox130.Text)
        End If

        ' TextBox107 and TextBox104 give the Lain pair for pendaftar_lain_*. With the three pairs
        ' above, these are the eight PPDB registrant values.
        If TextBox107.Text = Nothing Then
            mRkp_PPDBLain_L = 0
        Else
            mRkp_PPDBLain_L = CInt(TextBox107.Text)
        End If

        If TextBox104.Text = Nothing Then
            mRkp_PPDBLain_P = 0
        Else
            mRkp_PPDBLain_P = CInt(TextBox104.Text)
        End If

        ' The accepted PPDB pairs start here, and TextBox134 holds L while TextBox135 holds P.
        ' These values go to terima_terbuka_*, not to the pendaftar_terbuka_* columns filled just
        ' above.
        If TextBox134.Text = Nothing Then
            mRkp_PPDBTe_L = 0
        Else
            mRkp_PPDBTe_L = CInt(TextBox134.Text)
        End If

        If TextBox135.Text = Nothing Then
            mRkp_PPDBTe_P = 0
        Else
            mRkp_PPDBTe_P = CInt(TextBox135.Text)
        End If

        ' TextBox133 holds L and TextBox132 holds P for terima_lb_*. Here the higher number is L
        ' again, unlike TextBox134 and TextBox135 just above.
        If TextBox133.Text = Nothing Then
            mRkp_PPDBLBT_L = 0
        Else
            mRkp_PPDBLBT_L = CInt(TextBox133.Text)
        End If

        If TextBox132.Text = Nothing Then
            mRkp_PPDBLBT_P = 0
        Else
            mRkp_PPDBLBT_P = CInt(TextBox132.Text)
        End If

        ' The MU accepted pair reads L from TextBox138 and P from TextBox139, so the lower number
        ' holds L this time.
        If TextBox138.Text = Nothing Then
            mRkp_PPDBMUT_L = 0
        Else
            mRkp_PPDBMUT_L = CInt(TextBox138.Text)
        End If

        If TextBox139.Text = Nothing Then
            mRkp_PPDBMUT_P = 0
        Else
            mRkp_PPDBMUT_P = CInt(TextBox139.Text)
        End If

        ' TextBox137 and TextBox136 close the eight accepted PPDB values, which are written to
        ' terima_lain_lk and terima_lain_pr.
        If TextBox137.Text = Nothing Then
            mRkp_PPDBLainT_L = 0
        Else
            mRkp_PPDBLainT_L = CInt(TextBox137.Text)
        End If

        If TextBox136.Text = Nothing Then
            mRkp_PPDBLainT_P = 0
        Else
            mRkp_PPDBLainT_P = CInt(TextBox136.Text)
        End If

        ' The Kls counts go to thn_lalu_kls10_* through thn_lalu_kls12_*. These columns are in the
        ' insert list and the final update, but not in the first update.
        If TextBox154.Text = Nothing Then
            ' The class pairs mix box numbers. Grade 10 uses TextBox154 and TextBox152, grade 11
            ' uses TextBox153 and TextBox150, and grade 12 uses TextBox151 and TextBox149.
            mRkp_Kls10_L = 0
        Else
            mRkp_Kls10_L = CInt(TextBox154.Text)
        End If

        If TextBox152.Text = Nothing Then
            mRkp_Kls10_P = 0
        Else
            mRkp_Kls10_P = CInt(TextBox152.Text)
        End If

        If TextBox153.Text = Nothing Then
            mRkp_Kls11_L = 0
        Else
            mRkp_Kls11_L = CInt(TextBox153.Text)
        End If

        If TextBox150.Text = Nothing Then
            mRkp_Kls11_P = 0
        Else
            mRkp_Kls11_P = CInt(TextBox150.Text)
        End If

        If TextBox151.Text = Nothing Then
            mRkp_Kls12_L = 0
        Else
            mRkp_Kls12_L = CInt(TextBox151.Text)
        End If

        If TextBox149.Text = Nothing Then
            mRkp_Kls12_P = 0
        Else
            mRkp_Kls12_P = CInt(TextBox149.Text)
        End If

        ' The five single PPDB totals have no _L or _P split. Each fills one ppdb_* column.
        If TextBox157.Text = Nothing Then
            ' Worked example: TextBox157 = "300" and an empty TextBox158 give mRkp_PPDBDaya = 300
            ' and mRkp_PPDBDaftar = 0. The last update stores them as ppdb_daya='300' and
            ' ppdb_daftar='0'.
            mRkp_PPDBDaya = 0
        Else
            mRkp_PPDBDaya = CInt(TextBox157.Text)
        End If

        If TextBox158.Text = Nothing Then
            mRkp_PPDBDaftar = 0
        Else
            mRkp_PPDBDaftar = CInt(TextBox158.Text)
        End If

        If TextBox156.Text = Nothing Then
            mRkp_PPDBTerima = 0
        Else
            mRkp_PPDBTerima = CInt(TextBox156.Text)
        End If

        ' TextBox155 and TextBox159 fill ppdb_nilai_t and ppdb_nilai_r. These values pass through
        ' CInt, so any fractional entry is rounded to an Integer before storage and no fraction
        ' reaches those columns.
        If TextBox155.Text = Nothing Then
            mRkp_PPDBNilaiT = 0
        Else
            mRkp_PPDBNilaiT = CInt(TextBox155.Text)
        End If

        If TextBox159.Text = Nothing Then
            mRkp_PPDBNilaiR = 0
        Else
            mRkp_PPDBNilaiR = CInt(TextBox159.Text)
        End If

        ' MyconnStr and MySQL are reused by every statement in this method. A separate connection
        ' is opened and closed around each statement.
        Dim MyConn As New OleDbConnection(MyconnStr)
        ' MyCmd starts as an empty command and is replaced by the lookup command before it runs.
        ' The insert and both updates use a different variable, Cmd.
        Dim MyCmd As New OleDbCommand
        ' mStatusR is a string flag that only the lookup sets. Empty means no row was found and
        ' "1" means a row exists.
        Dim mStatusR As String = ""
        ' This lookup must run before any write, because its result alone decides between insert
        ' and update. The key is the triple rekap_nss, rekap_tahun and rekap_semester. The same
        ' triple is used in every later statement, so all writes land on the one row this check
        ' found or the insert creates.
        MySQL = "Select rekap_nss from rekap_siswa_ma_tahunan where rekap_nss= ? " _
                 & " and rekap_tahun= ? and rekap_semester = ?"
        ' If MyconnStr is wrong or the database cannot be reached, Open throws here. That happens
        ' after all parsing has succeeded but before any write.
        MyConn.Open()
        ' This builds the lookup command on the now-open connection and replaces the command
        ' created with the declaration.
        MyCmd = New OleDbCommand(MySQL, MyConn)
        ' OLE DB binds "?" markers by position, not by name, so the three values must be added in
        ' this order: myID for rekap_nss, then the year, then the semester. Swapping two
        ' AddWithValue calls silently compares the wrong columns.
        MyCmd.Parameters.AddWithValue("?", myID)
        ' AddWithValue infers the OLE DB parameter type from the runtime type of each value. So
        ' the comparisons with rekap_tahun and rekap_semester use whatever types myPendataanTahun
        ' and myPendataanSemester hold.
        MyCmd.Parameters.AddWithValue("?", myPendataanTahun)
        MyCmd.Parameters.AddWithValue("?", myPendataanSemester)
        ' ExecuteScalar returns Nothing when no row matches, and only then is mStatusR left empty.
        ' A match on rekap_nss cannot yield DBNull, since the WHERE clause compares that same
        ' column to a value. When several rows share the key, the row still counts as existing and
        ' the updates below overwrite every matching row.
        If MyCmd.ExecuteScalar() IsNot Nothing Then
            ' Only the presence of a result matters, and the returned rekap_nss value is
            ' discarded. For a school, year and semester that already have a row, mStatusR becomes
            ' "1" and the Else branch below updates that row.
            mStatusR = "1"
        End If
        ' Each later statement opens its own connection and runs outside any shared transaction.
        ' If the final PPDB update fails after the insert succeeded, the inserted row stays with
        ' the values the insert wrote.
        MyConn.Close()

        ' mStatusR is "1" only when the lookup above found a row. An empty value means no row
        ' exists, so the row is created here.
        If mStatusR <> "1" Then
            ' Each column in this list pairs with the value at the same position in the VALUES
            ' part. The first three are the bound "?" markers for the key; after that, every value
            ' is a concatenated literal. Adding or moving a field means changing both lists at the
            ' same position, otherwise counts are stored in the wrong columns with no error.
            MySQL = " insert into rekap_siswa_ma_tahunan (  rekap_nss, rekap_tahun, rekap_semester, " _
                & " rekap_siswasaatini_lk, rekap_siswasaatini_pr, rekap_siswathnlalu_lk, " _
                & " rekap_siswathnlalu_pr, rekap_rombel_10, " _
                & " rekap_rombel_11, rekap_rombel_12ipa, rekap_rombel_12ips, " _
                & " rekap_rombel_12bahasa, rekap_rombel_12agama, rekap_thnlaludo_10_lk, " _
                & " rekap_thnlaludo_10_pr, rekap_thnlaludo_11_lk, rekap_thnlaludo_11_pr, " _
                & " rekap_thnlaludo_12ipa_lk, rekap_thnlaludo_12ipa_pr, rekap_thnlaludo_12ips_lk, " _
                & " rekap_thnlaludo_12ips_pr, rekap_thnlaludo_12bhs_lk, rekap_thnlaludo_12bhs_pr,  " _
                & " rekap_thnlaludo_12agama_lk, rekap_thnlaludo_12agama_pr, rekap_thnlaluulang_10_lk, " _
                & " rekap_thnlaluulang_10_pr, rekap_thnlaluulang_11_lk, rekap_thnlaluulang_11_pr, " _
                & " rekap_thnlaluulang_12ipa_lk, rekap_thnlaluulang_12ipa_pr, rekap_thnlaluulang_12ips_lk, " _
                & " rekap_thnlaluulang_12ips_pr, rekap_thnlaluulang_12bhs_lk, " _
                & " rekap_thnlaluulang_12bhs_pr,  rekap_thnlaluulang_12agama_lk, rekap_thnlaluulang_12agama_pr, " _
                & " rekap_siswasaatini_11_lk, rekap_siswasaatini_11_pr, " _
                & " rekap_siswasaatini_12_lk, rekap_siswasaatini_12_pr, " _
                & " pendaftar_mts_lk, pendaftar_mts_pr, " _
                & " pendaftar_smp_lk, pendaftar_smp_pr, " _
                & " pendaftar_pontren_lk, pendaftar_pontren_pr, " _
                & " pendaftar_ln_lk, pendaftar_ln_pr, " _
                & " pendaftar_paket_lk, pendaftar_paket_pr, " _
                & " terima_mts_lk, terima_mts_pr, " _
                & " terima_smp_lk, terima_smp_pr, " _
                & " terima_pontren_lk, terima_pontren_pr, " _
                & " terima_ln_lk, terima_ln_pr,  " _
                & " terima_paket_lk, terima_paket_pr, " _
                & " rekap_siswathnlalu_11_lk, rekap_siswathnlalu_11_pr, " _
                & " rekap_siswathnlalu_12_lk, rekap_siswathnlalu_12_pr, " _
                & " rekap_rombel_tahunlalu_10, rekap_rombel_tahunlalu_11, " _
                & " rekap_rombel_tahunlalu_12, " _
                & " lulusan_lk, lulusan_pr, " _
                & " siswabaru_lk, siswabaru_pr, " _
                & " rekap_pindahm_10_lk, rekap_pindahm_10_pr, " _
                & " rekap_pindahm_11_lk, rekap_pindahm_11_pr, " _
                & " rekap_pindahm_12_lk, rekap_pindahm_12_pr, " _
                & " rekap_pindahk_10_lk, rekap_pindahk_10_pr, " _
                & " rekap_pindahk_11_lk, rekap_pindahk_11_pr, " _
                & " rekap_pindahk_12_lk, rekap_pindahk_12_pr, " _
                & " rekap_thnlaludom_10_lk, rekap_thnlaludom_10_pr, " _
                & " rekap_thnlaludom_11_lk, rekap_thnlaludom_11_pr, " _
                & " rekap_thnlaludom_12_lk, rekap_thnlaludom_12_pr, " _
                & " thnlalu_awal_10_lk, thnlalu_awal_10_pr, " _
                & " thnlalu_awal_11_lk, thnlalu_awal_11_pr, " _
                & " thnlalu_awal_12_lk, thnlalu_awal_12_pr, " _
                & " thnlalu_pindahm_10_lk, thnlalu_pindahm_10_pr, " _
                & " thnlalu_pindahm_11_lk, thnlalu_pindahm_11_pr, " _
                & " thnlalu_pindahm_12_lk, thnlalu_pindahm_12_pr, " _
                & " thnlalu_pindahk_10_lk, thnlalu_pindahk_10_pr, " _
                & " thnlalu_pindahk_11_lk, thnlalu_pindahk_11_pr, " _
                & " thnlalu_pindahk_12_lk, thnlalu_pindahk_12_pr, " _
                & " thnlalu_dom_10_lk, thnlalu_dom_10_pr, " _
                & " thnlalu_dom_11_lk, thnlalu_dom_11_pr, " _
                & " thnlalu_dom_12_lk, thnlalu_dom_12_pr, " _
                & " thnlalu_dok_10_lk, thnlalu_dok_10_pr, " _
                & " thnlalu_dok_11_lk, thnlalu_dok_11_pr, " _
                & " thnlalu_dok_12_lk, thnlalu_dok_12_pr, " _
                & " thnlalu_naik_10_lk, thnlalu_naik_10_pr, " _
                & " thnlalu_naik_11_lk, thnlalu_naik_11_pr, " _
                & " thnlalu_lulus_12_lk, thnlalu_lulus_12_pr, " _
                & " thnlalu_rombel_10, thnlalu_rombel_11, thnlalu_rombel_12, " _
                & " pendaftar_terbuka_lk, pendaftar_terbuka_pr, " _
                & " pendaftar_lb_lk, pendaftar_lb_pr, " _
                & " pendaftar_mu_lk, pendaftar_mu_pr, " _
                & " pendaftar_lain_lk, pendaftar_lain_pr,  " _
                & " terima_terbuka_lk, terima_terbuka_pr, " _
                & " terima_lb_lk, terima_lb_pr, " _
                & " terima_mu_lk, terima_mu_pr, " _
                & " terima_lain_lk, terima_lain_pr,  " _
                & " thn_lalu_kls10_lk, thn_lalu_kls10_pr, " _
                & " thn_lalu_kls11_lk, thn_lalu_kls11_pr, " _
                & " thn_lalu_kls12_lk, thn_lalu_kls12_pr " _
                & " ) values (?, ?, ?, '" _
                & mRkp_SaatIni_L & "', '" _
                & mRkp_SaatIni_P & "', '" _
                & mRkp_ThnLalu_L & "', '" _
                & mRkp_ThnLalu_P & "', '" _
                & mRkp_Rombel_10 & "', '" _
                & mRkp_Rombel_11 & "', '" _
                & mRkp_Rombel_12Ipa & "', '" _
                & mRkp_Rombel_12Ips & "', '" _
                & mRkp_Rombel_12Bahasa & "', '" _
                & mRkp_Rombel_12Agama & "', '" _
                & mRkp_DO_10_L & "', '" _
                & mRkp_DO_10_P & "', '" _
                & mRkp_DO_11_L & "', '" _
                & mRkp_DO_11_P & "', '" _
                & mRkp_DO_12Ipa_L & "', '" _
                & mRkp_DO_12Ipa_P & "', '" _
                & mRkp_DO_12Ips_L & "', '" _
                & mRkp_DO_12Ips_P & "', '" _
                & mRkp_DO_12Bhs_L & "', '" _
                & mRkp_DO_12Bhs_P & "', '" _
                & mRkp_DO_12Agama_L & "', '" _
                & mRkp_DO_12Agama_P & "', '" _
                & mRkp_Ulang_10_L & "', '" _
                & mRkp_Ulang_10_P & "', '" _
                & mRkp_Ulang_11_L & "', '" _
                & mRkp_Ulang_11_P & "', '" _
                & mRkp_Ulang_12Ipa_L & "', '" _
                & mRkp_Ulang_12Ipa_P & "', '" _
                & mRkp_Ulang_12Ips_L & "', '" _
                & mRkp_Ulang_12Ips_P & "', '" _
                & mRkp_Ulang_12Bhs_L & "', '" _
                & mRkp_Ulang_12Bhs_P & "', '" _
                & mRkp_Ulang_12Agama_L & "', '" _
                & mRkp_Ulang_12Agama_P & "', '" _
                & mRkp_SaatIni_11_L & "', '" _
                & mRkp_SaatIni_11_P & "', '" _
                & mRkp_SaatIni_12_L & "', '" _
                & mRkp_SaatIni_12_P & "', '" _
                & mRkp_SsMts_L & "', '" _
                & mRkp_SsMts_P & "', '" _
                & mRkp_SsSmp_L & "', '" _
                & mRkp_SsSmp_P & "', '" _
                & mRkp_SsPonsan_L & "', '" _
                & mRkp_SsPonsan_P & "', '" _
                & mRkp_SsLN_L & "', '" _
                & mRkp_SsLN_P & "', '" _
                & mRkp_SsPaket_L & "', '" _
                & mRkp_SsPaket_P & "', '" _
                & mRkp_SsM_T_L & "', '" _
                & mRkp_SsM_T_P & "', '" _
                & mRkp_SsS_T_L & "', '" _
                & mRkp_SsS_T_P & "', '" _
                & mRkp_SsP_T_L & "', '" _
                & mRkp_SsP_T_P & "', '" _
                & mRkp_SsLN_T_L & "', '" _
                & mRkp_SsLN_T_P & "', '" _
                & mRkp_SsPK_T_L & "', '" _
                & mRkp_SsPK_T_P & "', '" _
                & mRkp_Siswa_lalu_11_L & "', '" _
                & mRkp_Siswa_lalu_11_P & "', '" _
                & mRkp_Siswa_lalu_12_L & "', '" _
                & mRkp_Siswa_lalu_12_P & "', '" _
                & mRkp_Siswa_rombel_10 & "', '" _
                & mRkp_Siswa_rombel_11 & "', '" _
                & mRkp_Siswa_rombel_12 & "', '" _
                & mRkp_lulusan_L & "', '" _
                & mRkp_lulusan_P & "', '" _
                & mRkp_siswabaru_L & "', '" _
                & mRkp_siswabaru_P & "',  '" _
                & mRkp_Siswa_lalu_pindahM_10_L & "', '" _
                & mRkp_Siswa_lalu_pindahM_10_P & "',  '" _
                & mRkp_Siswa_lalu_pindahM_11_L & "', '" _
                & mRkp_Siswa_lalu_pindahM_11_P & "',  '" _
                & mRkp_Siswa_lalu_pindahM_12_L & "', '" _
                & mRkp_Siswa_lalu_pindahM_12_P & "',  '" _
                & mRkp_Siswa_lalu_pindahK_10_L & "', '" _
                & mRkp_Siswa_lalu_pindahK_10_P & "',  '" _
                & mRkp_Siswa_lalu_pindahK_11_L & "', '" _
                & mRkp_Siswa_lalu_pindahK_11_P & "',  '" _
                & mRkp_Siswa_lalu_pindahK_12_L & "', '" _
                & mRkp_Siswa_lalu_pindahK_12_P & "',  '" _
                & mRkp_Siswa_lalu_DOM_10_L & "', '" _
                & mRkp_Siswa_lalu_DOM_10_P & "',  '" _
                & mRkp_Siswa_lalu_DOM_11_L & "', '" _
                & mRkp_Siswa_lalu_DOM_11_P & "',  '" _
                & mRkp_Siswa_lalu_DOM_12_L & "', '" _
                & mRkp_Siswa_lalu_DOM_12_P & "',    '" _
                & mRkp_Awal_10_L & "', '" _
                & mRkp_Awal_10_P & "',   '" _
                & mRkp_Awal_11_L & "', '" _
                & mRkp_Awal_11_P & "',   '" _
                & mRkp_Awal_12_L & "', '" _
                & mRkp_Awal_12_P & "',   '" _
                & mRkp_PindahM_10_L & "', '" _
                & mRkp_PindahM_10_P & "',   '" _
                & mRkp_PindahM_11_L & "', '" _
                & mRkp_PindahM_11_P & "',   '" _
                & mRkp_PindahM_12_L & "', '" _
                & mRkp_PindahM_12_P & "',   '" _
                & mRkp_PindahK_10_L & "', '" _
                & mRkp_PindahK_10_P & "',   '" _
                & mRkp_PindahK_11_L & "', '" _
                & mRkp_PindahK_11_P & "',   '" _
                & mRkp_PindahK_12_L & "', '" _
                & mRkp_PindahK_12_P & "',   '" _
                & mRkp_DOM_10_L & "', '" _
                & mRkp_DOM_10_P & "',   '" _
                & mRkp_DOM_11_L & "', '" _
                & mRkp_DOM_11_P & "',   '" _
                & mRkp_DOM_12_L & "', '" _
                & mRkp_DOM_12_P & "',   '" _
                & mRkp_DOK_10_L & "', '" _
                & mRkp_DOK_10_P & "',   '" _
                & mRkp_DOK_11_L & "', '" _
                & mRkp_DOK_11_P & "',   '" _
                & mRkp_DOK_12_L & "', '" _
                & mRkp_DOK_12_P & "',   '" _
                & mRkp_Naik_10_L & "', '" _
                & mRkp_Naik_10_P & "',   '" _
                & mRkp_Naik_11_L & "', '" _
                & mRkp_Naik_11_P & "',   '" _
                & mRkp_Lulus_12_L & "', '" _
                & mRkp_Lulus_12_P & "',   '" _
                & mRkp_RombelLalu_10 & "', '" _
                & mRkp_RombelLalu_11 & "', '" _
                & mRkp_RombelLalu_12 & "',   '" _
                & mRkp_PPDBter_L & "', '" _
                & mRkp_PPDBter_P & "',   '" _
                & mRkp_PPDBLB_L & "', '" _
                & mRkp_PPDBLB_P & "',   '" _
                & mRkp_PPDBMU_L & "', '" _
                & mRkp_PPDBMU_P & "',   '" _
                & mRkp_PPDBLain_L & "', '" _
                & mRkp_PPDBLain_P & "',   '" _
                & mRkp_PPDBTe_L & "', '" _
                & mRkp_PPDBTe_P & "',   '" _
                & mRkp_PPDBLBT_L & "', '" _
                & mRkp_PPDBLBT_P & "',   '" _
                & mRkp_PPDBMUT_L & "', '" _
                & mRkp_PPDBMUT_P & "',   '" _
                & mRkp_PPDBLainT_L & "', '" _
                & mRkp_PPDBLainT_P & "',   '" _
                & mRkp_Kls10_L & "', '" _
                & mRkp_Kls10_P & "',   '" _
                & mRkp_Kls11_L & "', '" _
                & mRkp_Kls11_P & "',   '" _
                & mRkp_Kls12_L & "', '" _
                & mRkp_Kls12_P & "'  )"

            ' This path runs only when the lookup found no row. A new connection is opened,
            ' because the lookup's connection was closed after ExecuteScalar.
            MyConn = New OleDbConnection(MyconnStr)
            ' MyConn now refers to a new connection object, and the closed lookup connection is
            ' not used again.
            MyConn.Open()
            ' The insert command is built only after the connection is open, and it is held in
            ' Cmd. The three "?" markers are the only bound values, and every count is already
            ' part of the SQL text as a quoted literal such as '12'.
            Cmd = New OleDbCommand(MySQL, MyConn)
            ' These three parameters fill the "?" markers at the head of the VALUES list, in the
            ' same order as rekap_nss, rekap_tahun and rekap_semester in the column list.
            Cmd.Parameters.AddWithValue("?", myID)
            Cmd.Parameters.AddWithValue("?", myPendataanTahun)
            Cmd.Parameters.AddWithValue("?", myPendataanSemester)
            ' The row count returned by ExecuteNonQuery is discarded. A database error surfaces as
            ' an exception and leaves the method before the PPDB update and the success message.
            Cmd.ExecuteNonQuery()
            ' Outside a transaction the insert takes effect when it runs, so the row is already
            ' there for the PPDB update, which opens its own connection.
            MyConn.Close()
        Else
            ' The key columns appear only in the WHERE clause, so an update never changes
            ' rekap_nss, rekap_tahun or rekap_semester. This branch stops at thnlalu_rombel_12.
            ' The PPDB counts and the thn_lalu_kls* counts are left to the update that follows the
            ' If block.
            MySQL = " update rekap_siswa_ma_tahunan set " _
                & " rekap_siswasaatini_lk='" & mRkp_SaatIni_L _
                & "', rekap_siswasaatini_pr='" & mRkp_SaatIni_P _
                & "', rekap_siswathnlalu_lk='" & mRkp_ThnLalu_L _
                & "',  rekap_siswathnlalu_pr='" & mRkp_ThnLalu_P _
                & "', rekap_rombel_10='" & mRkp_Rombel_10 _
                & "',  rekap_rombel_11='" & mRkp_Rombel_11 _
                & "', rekap_rombel_12ipa='" & mRkp_Rombel_12Ipa _
                & "', rekap_rombel_12ips='" & mRkp_Rombel_12Ips _
                & "',  rekap_rombel_12bahasa='" & mRkp_Rombel_12Bahasa _
                & "', rekap_rombel_12agama='" & mRkp_Rombel_12Agama _
                & "', rekap_thnlaludo_10_lk='" & mRkp_DO_10_L _
                & "',  rekap_thnlaludo_10_pr='" & mRkp_DO_10_P _
                & "', rekap_thnlaludo_11_lk='" & mRkp_DO_11_L _
                & "', rekap_thnlaludo_11_pr='" & mRkp_DO_11_P _
                & "',  rekap_thnlaludo_12ipa_lk='" & mRkp_DO_12Ipa_L _
                & "', rekap_thnlaludo_12ipa_pr='" & mRkp_DO_12Ipa_P _
                & "', rekap_thnlaludo_12ips_lk='" & mRkp_DO_12Ips_L _
                & "',  rekap_thnlaludo_12ips_pr='" & mRkp_DO_12Ips_P _
                & "', rekap_thnlaludo_12bhs_lk='" & mRkp_DO_12Bhs_L _
                & "', rekap_thnlaludo_12bhs_pr='" & mRkp_DO_12Bhs_P _
                & "',   rekap_thnlaludo_12agama_lk='" & mRkp_DO_12Agama_L _
                & "', rekap_thnlaludo_12agama_pr='" & mRkp_DO_12Agama_P _
                & "', rekap_thnlaluulang_10_lk='" & mRkp_Ulang_10_L _
                & "',  rekap_thnlaluulang_10_pr='" & mRkp_Ulang_10_P _
                & "', rekap_thnlaluulang_11_lk='" & mRkp_Ulang_11_L _
                & "', rekap_thnlaluulang_11_pr='" & mRkp_Ulang_11_P _
                & "',  rekap_thnlaluulang_12ipa_lk='" & mRkp_Ulang_12Ipa_L _
                & "', rekap_thnlaluulang_12ipa_pr='" & mRkp_Ulang_12Ipa_P _
                & "', rekap_thnlaluulang_12ips_lk='" & mRkp_Ulang_12Ips_L _
                & "',  rekap_thnlaluulang_12ips_pr='" & mRkp_Ulang_12Ips_P _
                & "', rekap_thnlaluulang_12bhs_lk='" & mRkp_Ulang_12Bhs_L _
                & "',  rekap_thnlaluulang_12bhs_pr='" & mRkp_Ulang_12Bhs_P _
                & "',  rekap_thnlaluulang_12agama_lk='" & mRkp_Ulang_12Agama_L _
                & "', rekap_thnlaluulang_12agama_pr='" & mRkp_Ulang_12Agama_P _
                & "',  rekap_siswasaatini_11_lk='" & mRkp_SaatIni_11_L _
                & "', rekap_siswasaatini_11_pr='" & mRkp_SaatIni_11_P _
                & "',  rekap_siswasaatini_12_lk='" & mRkp_SaatIni_12_L _
                & "', rekap_siswasaatini_12_pr='" & mRkp_SaatIni_12_P _
                & "',  pendaftar_mts_lk='" & mRkp_SsMts_L _
                & "', pendaftar_mts_pr='" & mRkp_SsMts_P _
                & "',  pendaftar_smp_lk='" & mRkp_SsSmp_L _
                & "', pendaftar_smp_pr='" & mRkp_SsSmp_P _
                & "',  pendaftar_pontren_lk='" & mRkp_SsPonsan_L _
                & "', pendaftar_pontren_pr='" & mRkp_SsPonsan_P _
                & "',  pendaftar_ln_lk='" & mRkp_SsLN_L _
                & "', pendaftar_ln_pr='" & mRkp_SsLN_P _
                & "',  pendaftar_paket_lk='" & mRkp_SsPaket_L _
                & "', pendaftar_paket_pr='" & mRkp_SsPaket_P _
                & "',  terima_mts_lk='" & mRkp_SsM_T_L _
                & "', terima_mts_pr='" & mRkp_SsM_T_P _
                & "',  terima_smp_lk='" & mRkp_SsS_T_L _
                & "', terima_smp_pr='" & mRkp_SsS_T_P _
                & "',  terima_pontren_lk='" & mRkp_SsP_T_L _
                & "', terima_pontren_pr='" & mRkp_SsP_T_P _
                & "',  terima_ln_lk='" & mRkp_SsLN_T_L _
                & "', terima_ln_pr='" & mRkp_SsLN_T_P _
                & "',   terima_paket_lk='" & mRkp_SsPK_T_L _
                & "', terima_paket_pr='" & mRkp_SsPK_T_P _
                & "',  rekap_siswathnlalu_11_lk='" & mRkp_Siswa_lalu_11_L _
                & "', rekap_siswathnlalu_11_pr='" & mRkp_Siswa_lalu_11_P _
                & "',  rekap_siswathnlalu_12_lk='" & mRkp_Siswa_lalu_12_L _
                & "', rekap_siswathnlalu_12_pr='" & mRkp_Siswa_lalu_12_P _
                & "',  rekap_rombel_tahunlalu_10='" & mRkp_Siswa_rombel_10 _
                & "', rekap_rombel_tahunlalu_11='" & mRkp_Siswa_rombel_11 _
                & "',  rekap_rombel_tahunlalu_12='" & mRkp_Siswa_rombel_12 _
                & "',  lulusan_lk='" & mRkp_lulusan_L _
                & "', lulusan_pr='" & mRkp_lulusan_P _
                & "',  siswabaru_lk='" & mRkp_siswabaru_L _
                & "', siswabaru_pr='" & mRkp_siswabaru_P _
                & "',  rekap_pindahm_10_lk='" & mRkp_Siswa_lalu_pindahM_10_L _
                & "', rekap_pindahm_10_pr='" & mRkp_Siswa_lalu_pindahM_10_P _
                & "',  rekap_pindahm_11_lk='" & mRkp_Siswa_lalu_pindahM_11_L _
                & "', rekap_pindahm_11_pr='" & mRkp_Siswa_lalu_pindahM_11_P _
                & "',  rekap_pindahm_12_lk='" & mRkp_Siswa_lalu_pindahM_12_L _
                & "', rekap_pindahm_12_pr='" & mRkp_Siswa_lalu_pindahM_12_P _
                & "',  rekap_pindahk_10_lk='" & mRkp_Siswa_lalu_pindahK_10_L _
                & "', rekap_pindahk_10_pr='" & mRkp_Siswa_lalu_pindahK_10_P _
                & "',  rekap_pindahk_11_lk='" & mRkp_Siswa_lalu_pindahK_11_L _
                & "', rekap_pindahk_11_pr='" & mRkp_Siswa_lalu_pindahK_11_P _
                & "',  rekap_pindahk_12_lk='" & mRkp_Siswa_lalu_pindahK_12_L _
                & "', rekap_pindahk_12_pr='" & mRkp_Siswa_lalu_pindahK_12_P _
                & "',  rekap_thnlaludom_10_lk='" & mRkp_Siswa_lalu_DOM_10_L _
                & "', rekap_thnlaludom_10_pr='" & mRkp_Siswa_lalu_DOM_10_P _
                & "',  rekap_thnlaludom_11_lk='" & mRkp_Siswa_lalu_DOM_11_L _
                & "', rekap_thnlaludom_11_pr='" & mRkp_Siswa_lalu_DOM_11_P _
                & "',  rekap_thnlaludom_12_lk='" & mRkp_Siswa_lalu_DOM_12_L _
                & "', rekap_thnlaludom_12_pr='" & mRkp_Siswa_lalu_DOM_12_P _
                & "',   thnlalu_awal_10_lk='" & mRkp_Awal_10_L _
                & "', thnlalu_awal_10_pr='" & mRkp_Awal_10_P _
                & "',  thnlalu_awal_11_lk='" & mRkp_Awal_11_L _
                & "', thnlalu_awal_11_pr='" & mRkp_Awal_11_P _
                & "',  thnlalu_awal_12_lk='" & mRkp_Awal_12_L _
                & "', thnlalu_awal_12_pr='" & mRkp_Awal_12_P _
                & "',  thnlalu_pindahm_10_lk='" & mRkp_PindahM_10_L _
                & "', thnlalu_pindahm_10_pr='" & mRkp_PindahM_10_P _
                & "',  thnlalu_pindahm_11_lk='" & mRkp_PindahM_11_L _
                & "', thnlalu_pindahm_11_pr='" & mRkp_PindahM_11_P _
                & "',  thnlalu_pindahm_12_lk='" & mRkp_PindahM_12_L _
                & "', thnlalu_pindahm_12_pr='" & mRkp_PindahM_12_P _
                & "',  thnlalu_pindahk_10_lk='" & mRkp_PindahK_10_L _
                & "', thnlalu_pindahk_10_pr='" & mRkp_PindahK_10_P _
                & "',  thnlalu_pindahk_11_lk='" & mRkp_PindahK_11_L _
                & "', thnlalu_pindahk_11_pr='" & mRkp_PindahK_11_P _
                & "',  thnlalu_pindahk_12_lk='" & mRkp_PindahK_12_L _
                & "', thnlalu_pindahk_12_pr='" & mRkp_PindahK_12_P _
                & "',  thnlalu_dom_10_lk='" & mRkp_DOM_10_L _
                & "', thnlalu_dom_10_pr='" & mRkp_DOM_10_P _
                & "',  thnlalu_dom_11_lk='" & mRkp_DOM_11_L _
                & "', thnlalu_dom_11_pr='" & mRkp_DOM_11_P _
                & "',  thnlalu_dom_12_lk='" & mRkp_DOM_12_L _
                & "', thnlalu_dom_12_pr='" & mRkp_DOM_12_P _
                & "',  thnlalu_dok_10_lk='" & mRkp_DOK_10_L _
                & "', thnlalu_dok_10_pr='" & mRkp_DOK_10_P _
                & "',  thnlalu_dok_11_lk='" & mRkp_DOK_11_L _
                & "', thnlalu_dok_11_pr='" & mRkp_DOK_11_P _
                & "',  thnlalu_dok_12_lk='" & mRkp_DOK_12_L _
                & "', thnlalu_dok_12_pr='" & mRkp_DOK_12_P _
                & "',  thnlalu_naik_10_lk='" & mRkp_Naik_10_L _
                & "', thnlalu_naik_10_pr='" & mRkp_Naik_10_P _
                & "',  thnlalu_naik_11_lk='" & mRkp_Naik_11_L _
                & "', thnlalu_naik_11_pr='" & mRkp_Naik_11_P _
                & "',  thnlalu_lulus_12_lk='" & mRkp_Lulus_12_L _
                & "', thnlalu_lulus_12_pr='" & mRkp_Lulus_12_P _
                & "',  thnlalu_rombel_10='" & mRkp_RombelLalu_10 _
                & "', thnlalu_rombel_11='" & mRkp_RombelLalu_11 _
                & "',  thnlalu_rombel_12='" & mRkp_RombelLalu_12 _
                & "'    where rekap_nss= ? and rekap_tahun= ? and rekap_semester = ?"

            ' This path runs only when the lookup found a row. Every listed count column is
            ' overwritten with the current form values, including zeros from empty boxes.
            MyConn = New OleDbConnection(MyconnStr)
            ' At this point MySQL holds the update text built just above, not the lookup or insert
            ' text, and it runs on a fresh connection.
            MyConn.Open()
            Cmd = New OleDbCommand(MySQL, MyConn)
            ' Here the three "?" markers are all in the WHERE clause. They must keep the nss,
            ' year, semester order used there.
            Cmd.Parameters.AddWithValue("?", myID)
            Cmd.Parameters.AddWithValue("?", myPendataanTahun)
            Cmd.Parameters.AddWithValue("?", myPendataanSemester)
            ' If the row has disappeared since the lookup, this update matches no rows and raises
            ' no error. The PPDB update that follows would match nothing as well.
            Cmd.ExecuteNonQuery()
            ' This closes the update connection before the shared PPDB step, so each branch ends
            ' with no connection left open.
            MyConn.Close()
        End If

        '/update data PPDB
        MySQL = " update rekap_siswa_ma_tahunan set " _
            & " pendaftar_terbuka_lk='" & mRkp_PPDBter_L _
            & "', pendaftar_terbuka_pr='" & mRkp_PPDBter_P _
            & "',  pendaftar_lb_lk='" & mRkp_PPDBLB_L _
            & "', pendaftar_lb_pr='" & mRkp_PPDBLB_P _
            & "',  pendaftar_mu_lk='" & mRkp_PPDBMU_L _
            & "', pendaftar_mu_pr='" & mRkp_PPDBMU_P _
            & "',  pendaftar_lain_lk='" & mRkp_PPDBLain_L _
            & "', pendaftar_lain_pr='" & mRkp_PPDBLain_P _
            & "',  terima_terbuka_lk='" & mRkp_PPDBTe_L _
            & "', terima_terbuka_pr='" & mRkp_PPDBTe_P _
            & "',  terima_lb_lk='" & mRkp_PPDBLBT_L _
            & "', terima_lb_pr='" & mRkp_PPDBLBT_P _
            & "',  terima_mu_lk='" & mRkp_PPDBMUT_L _
            & "', terima_mu_pr='" & mRkp_PPDBMUT_P _
            & "',  terima_lain_lk='" & mRkp_PPDBLainT_L _
            & "', terima_lain_pr='" & mRkp_PPDBLainT_P _
            & "',    thn_lalu_kls10_lk='" & mRkp_Kls10_L _
            & "', thn_lalu_kls10_pr='" & mRkp_Kls10_P _
            & "',  thn_lalu_kls11_lk='" & mRkp_Kls11_L _
            & "', thn_lalu_kls11_pr='" & mRkp_Kls11_P _
            & "',  thn_lalu_kls12_lk='" & mRkp_Kls12_L _
            & "', thn_lalu_kls12_pr='" & mRkp_Kls12_P _
            & "',  ppdb_daya='" & mRkp_PPDBDaya _
            & "', ppdb_daftar='" & mRkp_PPDBDaftar _
            & "',  ppdb_terima='" & mRkp_PPDBTerima _
            & "', ppdb_nilai_t='" & mRkp_PPDBNilaiT _
            & "',  ppdb_nilai_r='" & mRkp_PPDBNilaiR _
            & "'    where rekap_nss= ? and rekap_tahun= ? and rekap_semester = ?"

        ' This second update runs after both the insert and the update branch. It is the only
        ' statement that writes ppdb_daya, ppdb_daftar, ppdb_terima, ppdb_nilai_t and
        ' ppdb_nilai_r. The update branch lists none of the PPDB or thn_lalu_kls columns, so an
        ' existing row gets them only here. It relies on the row existing, which the preceding
        ' insert or the earlier lookup provides. On a freshly inserted row, the pendaftar_*,
        ' terima_* and thn_lalu_kls* columns are written twice with the same values.
        MyConn = New OleDbConnection(MyconnStr)
        ' MySQL is overwritten with the PPDB update before this connection opens, so the same text
        ' runs here whichever branch ran above.
        MyConn.Open()
        Cmd = New OleDbCommand(MySQL, MyConn)
        ' The parameter order matches the WHERE clause: nss, year, semester.
        Cmd.Parameters.AddWithValue("?", myID)
        Cmd.Parameters.AddWithValue("?", myPendataanTahun)
        Cmd.Parameters.AddWithValue("?", myPendataanSemester)
        ' This matches the same key row on either path. Every PPDB and thn_lalu_kls column it
        ' lists takes the current form value, including zeros from empty boxes.
        Cmd.ExecuteNonQuery()
        ' On the success path, each connection this method opened has been closed by this point.
        ' Each was opened and closed in turn around a single statement.
        MyConn.Close()
        ' The message is reached only when the lookup and both writes completed without an
        ' exception. Any parse or database exception leaves the method before it is shown.
        MessageBox.Show("Data berhasil disimpan.", "Informasi data rekap Siswa",
            MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
