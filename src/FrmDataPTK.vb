' Shows two staff totals for the current institution, year and semester on a form, and holds two
' banks of 102 string fields that one call resets. refreshJumlah reads myID, myPendataanTahun and
' myPendataanSemester, splices them into SQL text, passes each query to CariData and writes each
' result into a label. SetNilaiku sets every Var field to an empty string and every StatVar field
' to "0". Neither method reads state the other writes, so they may be called in any order.
Partial Public Class FrmDataPTK
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because one As String clause ends the list, VB.NET types all 102 names in this Dim as
    ''' String. Each starts as Nothing until SetNilaiku gives it an empty string.
    ''' </summary>
    Dim Var1, Var2, Var3,
Var4, Var5, Var6,
Var7, Var8, Var9,
Var10, Var11, Var12,
Var13, Var14, Var15,
Var16, Var17, Var18,
Var19, Var20, Var21,
Var22, Var23, Var24,
Var25, Var26, Var27,
Var28, Var29, Var30,
Var31, Var32, Var33,
Var34, Var35, Var36,
Var37, Var38, Var39,
Var40, Var41, Var42,
Var43, Var44, Var45,
Var46, Var47, Var48,
Var49, Var50, Var51,
Var52, Var53, Var54,
Var55, Var56, Var57,
Var58, Var59, Var60,
Var61, Var62, Var63,
Var64, Var65, Var66,
Var67, Var68, Var69,
Var70, Var71, Var72,
Var73, Var74, Var75,
Var76, Var77, Var78,
Var79, Var80, Var81,
Var82, Var83, Var84,
Var85, Var86, Var87,
Var88, Var89, Var90,
Var91, Var92, Var93,
Var94, Var95, Var96,
Var97, Var98, Var99,
Var100, Var101, Var102 As String

    ''' <summary>
    ''' A second bank of 102 String fields, typed the same way as the Var fields. SetNilaiku gives
    ''' each one the text "0" rather than a number, so any reader gets a string and must convert it
    ''' before doing arithmetic.
    ''' </summary>
    Dim StatVar1, StatVar2, StatVar3,
StatVar4, StatVar5, StatVar6,
StatVar7, StatVar8, StatVar9,
StatVar10, StatVar11, StatVar12,
StatVar13, StatVar14, StatVar15,
StatVar16, StatVar17, StatVar18,
StatVar19, StatVar20, StatVar21,
StatVar22, StatVar23, StatVar24,
StatVar25, StatVar26, StatVar27,
StatVar28, StatVar29, StatVar30,
StatVar31, StatVar32, StatVar33,
StatVar34, StatVar35, StatVar36,
StatVar37, StatVar38, StatVar39,
StatVar40, StatVar41, StatVar42,
StatVar43, StatVar44, StatVar45,
StatVar46, StatVar47, StatVar48,
StatVar49, StatVar50, StatVar51,
StatVar52, StatVar53, StatVar54,
StatVar55, StatVar56, StatVar57,
StatVar58, StatVar59, StatVar60,
StatVar61, StatVar62, StatVar63,
StatVar64, StatVar65, StatVar66,
StatVar67, StatVar68, StatVar69,
StatVar70, StatVar71, StatVar72,
StatVar73, StatVar74, StatVar75,
StatVar76, StatVar77, StatVar78,
StatVar79, StatVar80, StatVar81,
StatVar82, StatVar83, StatVar84,
StatVar85, StatVar86, StatVar87,
StatVar88, StatVar89, StatVar90,
StatVar91, StatVar92, StatVar93,
StatVar94, StatVar95, StatVar96,
StatVar97, StatVar98, StatVar99,
StatVar100, StatVar101, StatVar102 As String

    ''' <summary>
    ''' Rebuilds both counters from the database for the current ID, year and semester. The run is
    ''' synchronous, so the labels change only after both CariData calls return.
    ''' </summary>
    Public Sub refreshJumlah()
        Dim Query As String

        ' Each value is wrapped in single quotes, and Replace doubles any quote inside it so the
        ' SQL literal does not end early. For example, O'Hara becomes O''Hara. count(*) gives one
        ' row even when nothing matches, and its value is then 0.
        Query = "select  count(*) as nilaiku from rekap_guru_ma  WHERE  nss ='" & Replace(myID, "'", "''") & "'  AND   statusdatatahun ='" & Replace(myPendataanTahun, "'", "''") & "'  AND  statusdatasemester='" & Replace(myPendataanSemester, "'", "''") & "' ; "

        ' CariData runs the query and reads the column named by the second argument. That name
        ' must match the alias nilaiku in the SQL.
        Label2.Text = CariData(Query, "nilaiku")

        Query = "select  ( rekaptp_lk+ rekaptp_pr+ rekaptk_lk+ rekaptk_pr  ) as nilaiku from rekap_personel_ma_tahunan  WHERE  rekaptptk_nss ='" & Replace(myID, "'", "''") & "'  AND   rekaptptk_tahun ='" & Replace(myPendataanTahun, "'", "''") & "'  AND  rekaptptk_semester='" & Replace(myPendataanSemester, "'", "''") & "' ; "
        ' Val turns each text column into a number before the terms are added. The outer sum then
        ' totals these per-row values over every ma_rekap_ptk row that matches the ID, year and
        ' semester. With no matching rows, the sum comes back empty rather than 0.
        Query = "select sum  (Val(JumlahTenagaKependidikan_PNS_LK ) + Val(JumlahTenagaKependidikan_PNS_PR ) +  Val(JumlahTenagaKependidikan_NPNS_LK ) + Val(JumlahTenagaKependidikan_NPNS_PR ) +  val(JumlahPendidikTotaltermasukKepala_PNS_LK) +  val(JumlahPendidikTotaltermasukKepala_PNS_PR) + Val(JumlahPendidikTotaltermasukKepala_NPNS_LK) +  Val(JumlahPendidikTotaltermasukKepala_NPNS_PR) + val(jml_kepala_pns_lk+ jml_kepala_pns_pr) +  val(jml_kepala_npns_lk) + val(jml_kepala_npns_pr ) + val(jml_wakil_kepala_pns_lk) +  val(jml_wakil_kepala_pns_pr) + val(jml_wakil_kepala_npns_lk) + val(jml_wakil_kepala_npns_pr) )  as nilaiku    from ma_rekap_ptk where nss ='" & Replace(myID, "'", "''") & "'  AND  tahun ='" & Replace(myPendataanTahun, "'", "''") & "' and  semester='" & Replace(myPendataanSemester, "'", "''") & "'"

        ' Label1 shows the total from the query on the previous line, so that line decides which
        ' table this count comes from.
        Label1.Text = CariData(Query, "nilaiku")
        ' When CariData returns the column name itself instead of a value, the label shows "0"
        ' rather than the word nilaiku. The same check follows for Label1.
        If Label2.Text = "nilaiku" Then
            Label2.Text = "0"
        End If
        If Label1.Text = "nilaiku" Then
            Label1.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Puts both field banks back to their starting values, so values set earlier for one record do
    ''' not carry over into the next.
    ''' </summary>
    Public Sub SetNilaiku()
        ' An empty string here, not Nothing, lets later string work on these fields run without a
        ' null check.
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


        ' The StatVar fields start at the text "0" rather than an empty string, so a later Val or
        ' CInt on them gives 0 instead of failing on empty input.
        StatVar1 = "0"
        StatVar2 = "0"
        StatVar3 = "0"
        StatVar4 = "0"
        StatVar5 = "0"
        StatVar6 = "0"
        StatVar7 = "0"
        StatVar8 = "0"
        StatVar9 = "0"
        StatVar10 = "0"
        StatVar11 = "0"
        StatVar12 = "0"
        StatVar13 = "0"
        StatVar14 = "0"
        StatVar15 = "0"
        StatVar16 = "0"
        StatVar17 = "0"
        StatVar18 = "0"
        StatVar19 = "0"
        StatVar20 = "0"
        StatVar21 = "0"
        StatVar22 = "0"
        StatVar23 = "0"
        StatVar24 = "0"
        StatVar25 = "0"
        StatVar26 = "0"
        StatVar27 = "0"
        StatVar28 = "0"
        StatVar29 = "0"
        StatVar30 = "0"
        StatVar31 = "0"
        StatVar32 = "0"
        StatVar33 = "0"
        StatVar34 = "0"
        StatVar35 = "0"
        StatVar36 = "0"
        StatVar37 = "0"
        StatVar38 = "0"
        StatVar39 = "0"
        StatVar40 = "0"
        StatVar41 = "0"
        StatVar42 = "0"
        StatVar43 = "0"
        StatVar44 = "0"
        StatVar45 = "0"
        StatVar46 = "0"
        StatVar47 = "0"
        StatVar48 = "0"
        StatVar49 = "0"
        StatVar50 = "0"
        StatVar51 = "0"
        StatVar52 = "0"
        StatVar53 = "0"
        StatVar54 = "0"
        StatVar55 = "0"
        StatVar56 = "0"
        StatVar57 = "0"
        StatVar58 = "0"
        StatVar59 = "0"
        StatVar60 = "0"
        StatVar61 = "0"
        StatVar62 = "0"
        StatVar63 = "0"
        StatVar64 = "0"
        StatVar65 = "0"
        StatVar66 = "0"
        StatVar67 = "0"
        StatVar68 = "0"
        StatVar69 = "0"
        StatVar70 = "0"
        StatVar71 = "0"
        StatVar72 = "0"
        StatVar73 = "0"
        StatVar74 = "0"
        StatVar75 = "0"
        StatVar76 = "0"
        StatVar77 = "0"
        StatVar78 = "0"
        StatVar79 = "0"
        StatVar80 = "0"
        StatVar81 = "0"
        StatVar82 = "0"
        StatVar83 = "0"
        StatVar84 = "0"
        StatVar85 = "0"
        StatVar86 = "0"
        StatVar87 = "0"
        StatVar88 = "0"
        StatVar89 = "0"
        StatVar90 = "0"
        StatVar91 = "0"
        StatVar92 = "0"
        StatVar93 = "0"
        StatVar94 = "0"
        StatVar95 = "0"
        StatVar96 = "0"
        StatVar97 = "0"
        StatVar98 = "0"
        StatVar99 = "0"
        StatVar100 = "0"
        StatVar101 = "0"
        StatVar102 = "0"

    End Sub

End Class
