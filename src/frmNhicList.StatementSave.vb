' Saves one statement record into the table named by NHICTABLE, either by creating a row or by
' adding its amounts onto a matching row, and then passes the record to nhicSubTableInsert.
' TableInsert first looks up a row by nl_saup, nl_weibgu, nl_chart, nl_yuhyung and nl_ymd, and by
' nl_kwamok under one setup condition, and the result decides the branch. A miss takes a new
' sequence from maxIlyunSeek and writes every column. A hit reuses the stored nl_ilyun and
' increments the 26 groups of four amount columns and the two totals. Text values go through
' EscapeSqlText before being put between single quotes, while numeric members are concatenated
' bare.
Option Explicit On
Imports ConvenientLib
Imports FarPoint.Win.Spread
Imports FarPoint.Win
Imports FarPoint.Win.Spread.Model
Imports FarPoint.CalcEngine
Imports FarPoint.Excel
Imports DevExpress.Data
Imports pelnodexCalculateStructure.clsCalculateStructure
Imports pelnodexModCommon.modCommon
Imports DevExpress.XtraEditors.Repository
Imports DevComponents.DotNetBar
Imports pelnodexControls
Imports DevExpress.XtraBars
Imports System.Resources
Imports System.Linq
Imports FarPoint.Win.Spread.CellType
Imports DevExpress.Internal
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms

Partial Public Class frmNhicList
    Inherits OfficeForm

    ''' <summary>
    ''' Escapes a string for use inside a single-quoted MySQL literal, so a quote or backslash in a
    ''' name or code cannot end the literal early. The caller must still supply the surrounding
    ''' quotes; the result is not a complete SQL literal by itself.
    ''' </summary>
    Private Function EscapeSqlText(ByVal value As String) As String
        ' Nothing becomes an empty string, so an unset field is stored as '' rather than making
        ' the concatenated SQL fail or contain a bare gap.
        If value Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(value)
    End Function

    ''' <summary>
    ''' Adds one statement record to the main table, merging it into an existing row when the key
    ''' matches, and always finishes by writing its sub-table data. On the update path only the
    ''' amount columns change; the descriptive columns (names, codes, nl_nhictext and so on) keep
    ''' whatever the first insert stored. nlR.Ilyun is assigned in both branches before
    ''' nhicSubTableInsert runs, so the sub-table call receives the same sequence number as the main
    ''' row.
    ''' </summary>
    Private Sub TableInsert(ByVal nlR As nhicListRecord)
        Dim strSQL As String
        Dim dt As DataTable
        '기존 조회 
        strSQL = " SELECT * FROM " & NHICTABLE & "  "
        ' The lookup key is the same five columns used later by the UPDATE's WHERE clause, so the
        ' row found here is the row the UPDATE targets, provided nl_ilyun is also matched.
        strSQL = strSQL & " WHERE nl_saup = '" & EscapeSqlText(nlR.Saup) & "' "
        strSQL = strSQL & " AND nl_weibgu = '" & EscapeSqlText(nlR.Weibgu) & "' "
        strSQL = strSQL & " AND nl_chart = '" & EscapeSqlText(nlR.Chart) & "' "
        strSQL = strSQL & " AND nl_yuhyung = '" & EscapeSqlText(nlR.Yuhyung) & "' "
        strSQL = strSQL & " AND nl_ymd = '" & EscapeSqlText(nlR.Ymd) & "' "
        ' The subject column joins the key only when nl_weibgu is "2" and this nl_saup's kSetup10
        ' is "M" after trimming and uppercasing, so " m " also qualifies. For example, weibgu "2"
        ' with kSetup10 "M" lets two records that differ only in Kwamok get separate rows; with
        ' any other weibgu they fall on the same row and their amounts are summed.
        If Trim(nlR.Weibgu) = "2" And UCase(Trim(WKSREC(nlR.Saup).kSetup10)) = "M" Then
            strSQL = strSQL & " AND nl_kwamok = '" & EscapeSqlText(nlR.Kwamok) & "' "
        End If

        ' The returned table decides the branch: zero rows means insert, one or more means
        ' accumulate into the first row.
        dt = My_SELECT(myCon, strSQL, "test")
        If dt.Rows.Count < 1 Then

            ' A new row gets its sequence from maxIlyunSeek only here; the update branch instead
            ' reuses the stored value, so a merged record never consumes a new number.
            nlR.Ilyun = maxIlyunSeek()

            '명세서 테이블 INSERT
            strSQL = " REPLACE INTO " & NHICTABLE & "  "
            ' The column order in this list must match the VALUES order below one for one: 22
            ' leading fields, then 26 groups of bon, chung, 100 and bigup, then the two totals and
            ' the two text columns. Adding a column means editing both lists in the same position.
            strSQL = strSQL & " ( nl_saup, nl_weibgu, nl_chart, nl_yuhyung, nl_jinchal, nl_ymd, nl_ilyun, nl_jongbl, nl_jakyuhyung, nl_yoyangkiho, nl_yoyanggubun, nl_suname, nl_jumin, nl_teymd, nl_ilsu, "
            strSQL = strSQL & " nl_drg, nl_kwamok, nl_fskcode, nl_lskcode, nl_susulcode, nl_gonghyu, nl_vcode, nl_jinchal_bon, nl_jinchal_chung, nl_jinchal_100, nl_jinchal_bigup, nl_ibwon_bon, nl_ibwon_chung, "
            strSQL = strSQL & " nl_ibwon_100, nl_ibwon_bigup, nl_diet_bon, nl_diet_chung, nl_diet_100, nl_diet_bigup, nl_toyak_bon, nl_toyak_chung, nl_toyak_100, nl_toyak_bigup, nl_jusa_bon, nl_jusa_chung, "
            strSQL = strSQL & " nl_jusa_100, nl_jusa_bigup, nl_machi_bon, nl_machi_chung, nl_machi_100, nl_machi_bigup, nl_susul_bon, nl_susul_chung, nl_susul_100, nl_susul_bigup, nl_lab_bon, nl_lab_chung, "
            strSQL = strSQL & " nl_lab_100, nl_lab_bigup, nl_xray_bon, nl_xray_chung, nl_xray_100, nl_xray_bigup, nl_xraychiryo_bon, nl_xraychiryo_chung, nl_xraychiryo_100, nl_xraychiryo_bigup, nl_jaeryo_bon, "
            strSQL = strSQL & " nl_jaeryo_chung, nl_jaeryo_100, nl_jaeryo_bigup, nl_pt_bon, nl_pt_chung, nl_pt_100, nl_pt_bigup, nl_jong_bon, nl_jong_chung, nl_jong_100, nl_jong_bigup, nl_blood_bon, nl_blood_chung, "
            strSQL = strSQL & " nl_blood_100, nl_blood_bigup, nl_ct_bon, nl_ct_chung, nl_ct_100, nl_ct_bigup, nl_mri_bon, nl_mri_chung, nl_mri_100, nl_mri_bigup, nl_pet_bon, nl_pet_chung, nl_pet_100, nl_pet_bigup, "
            strSQL = strSQL & " nl_sono_bon, nl_sono_chung, nl_sono_100, nl_sono_bigup, nl_dent_bon, nl_dent_chung, nl_dent_100, nl_dent_bigup, nl_choice_bon, nl_choice_chung, nl_choice_100, nl_choice_bigup, "
            strSQL = strSQL & " nl_select_bon, nl_select_chung, nl_select_100, nl_select_bigup, nl_np_bon, nl_np_chung, nl_np_100, nl_np_bigup, nl_ldrg_bon, nl_ldrg_chung, nl_ldrg_100, nl_ldrg_bigup, nl_drg_bon, "
            strSQL = strSQL & " nl_drg_chung, nl_drg_100, nl_drg_bigup, nl_etc_bon, nl_etc_chung, nl_etc_100, nl_etc_bigup, nl_total_bon, nl_total_chung, nl_total_100, nl_total_bigup, nl_chongkumak, nl_sangkumak, "
            strSQL = strSQL & " nl_nhictext, nl_nhiccodetext )  "
            strSQL = strSQL & " VALUES ( "
            ' nl_jinchal is written as an empty string rather than taken from the record. Ilyun is
            ' numeric and goes in unquoted.
            strSQL = strSQL & " '" & EscapeSqlText(nlR.Saup) & "', '" & EscapeSqlText(nlR.Weibgu) & "', '" & EscapeSqlText(nlR.Chart) & "', '" & EscapeSqlText(nlR.Yuhyung) & "', '', '" & EscapeSqlText(nlR.Ymd) & "', " & nlR.Ilyun & ", '" & EscapeSqlText(nlR.Jongbl) & "', '" & EscapeSqlText(nlR.jakYuhyung) & "', '" & EscapeSqlText(nlR.Yoyangkiho) & "', "
            ' Jumin is passed through Encryptsql and inserted without surrounding quotes, so
            ' whatever Encryptsql returns must already be a complete SQL expression. Ilsu is
            ' numeric and unquoted.
            strSQL = strSQL & " '" & EscapeSqlText(nlR.yoyangGubun) & "', '" & EscapeSqlText(nlR.Suname) & "', " & Encryptsql(nlR.Jumin) & ", '" & EscapeSqlText(nlR.Teymd) & "', " & nlR.Ilsu & ", '" & EscapeSqlText(nlR.DRG) & "', '" & EscapeSqlText(nlR.Kwamok) & "', '" & EscapeSqlText(nlR.fSkCode) & "', '" & EscapeSqlText(nlR.lSkCode) & "', "
            strSQL = strSQL & " '" & EscapeSqlText(nlR.SusulCode) & "', '" & EscapeSqlText(nlR.Gonghyu) & "', '" & EscapeSqlText(nlR.vCode) & "', "

            ' subR is read from index 1 to 26, and each index fills one column group in the order
            ' bon, chung, 100, bigup. For example, subR(1) feeds the nl_jinchal_* columns and
            ' subR(26) feeds the nl_total_* columns, matching the same index mapping in the UPDATE
            ' branch.
            strSQL = strSQL & " " & nlR.subR(1).bonKumak & ", " & nlR.subR(1).chungKumak & ", " & nlR.subR(1).allKumak & ", " & nlR.subR(1).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(2).bonKumak & ", " & nlR.subR(2).chungKumak & ", " & nlR.subR(2).allKumak & ", " & nlR.subR(2).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(3).bonKumak & ", " & nlR.subR(3).chungKumak & ", " & nlR.subR(3).allKumak & ", " & nlR.subR(3).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(4).bonKumak & ", " & nlR.subR(4).chungKumak & ", " & nlR.subR(4).allKumak & ", " & nlR.subR(4).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(5).bonKumak & ", " & nlR.subR(5).chungKumak & ", " & nlR.subR(5).allKumak & ", " & nlR.subR(5).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(6).bonKumak & ", " & nlR.subR(6).chungKumak & ", " & nlR.subR(6).allKumak & ", " & nlR.subR(6).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(7).bonKumak & ", " & nlR.subR(7).chungKumak & ", " & nlR.subR(7).allKumak & ", " & nlR.subR(7).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(8).bonKumak & ", " & nlR.subR(8).chungKumak & ", " & nlR.subR(8).allKumak & ", " & nlR.subR(8).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(9).bonKumak & ", " & nlR.subR(9).chungKumak & ", " & nlR.subR(9).allKumak & ", " & nlR.subR(9).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(10).bonKumak & ", " & nlR.subR(10).chungKumak & ", " & nlR.subR(10).allKumak & ", " & nlR.subR(10).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(11).bonKumak & ", " & nlR.subR(11).chungKumak & ", " & nlR.subR(11).allKumak & ", " & nlR.subR(11).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(12).bonKumak & ", " & nlR.subR(12).chungKumak & ", " & nlR.subR(12).allKumak & ", " & nlR.subR(12).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(13).bonKumak & ", " & nlR.subR(13).chungKumak & ", " & nlR.subR(13).allKumak & ", " & nlR.subR(13).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(14).bonKumak & ", " & nlR.subR(14).chungKumak & ", " & nlR.subR(14).allKumak & ", " & nlR.subR(14).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(15).bonKumak & ", " & nlR.subR(15).chungKumak & ", " & nlR.subR(15).allKumak & ", " & nlR.subR(15).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(16).bonKumak & ", " & nlR.subR(16).chungKumak & ", " & nlR.subR(16).allKumak & ", " & nlR.subR(16).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(17).bonKumak & ", " & nlR.subR(17).chungKumak & ", " & nlR.subR(17).allKumak & ", " & nlR.subR(17).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(18).bonKumak & ", " & nlR.subR(18).chungKumak & ", " & nlR.subR(18).allKumak & ", " & nlR.subR(18).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(19).bonKumak & ", " & nlR.subR(19).chungKumak & ", " & nlR.subR(19).allKumak & ", " & nlR.subR(19).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(20).bonKumak & ", " & nlR.subR(20).chungKumak & ", " & nlR.subR(20).allKumak & ", " & nlR.subR(20).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(21).bonKumak & ", " & nlR.subR(21).chungKumak & ", " & nlR.subR(21).allKumak & ", " & nlR.subR(21).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(22).bonKumak & ", " & nlR.subR(22).chungKumak & ", " & nlR.subR(22).allKumak & ", " & nlR.subR(22).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(23).bonKumak & ", " & nlR.subR(23).chungKumak & ", " & nlR.subR(23).allKumak & ", " & nlR.subR(23).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(24).bonKumak & ", " & nlR.subR(24).chungKumak & ", " & nlR.subR(24).allKumak & ", " & nlR.subR(24).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(25).bonKumak & ", " & nlR.subR(25).chungKumak & ", " & nlR.subR(25).allKumak & ", " & nlR.subR(25).bigupKumak & ", "
            strSQL = strSQL & " " & nlR.subR(26).bonKumak & ", " & nlR.subR(26).chungKumak & ", " & nlR.subR(26).allKumak & ", " & nlR.subR(26).bigupKumak & ", "
            ' The last values close the list: nl_chongkumak and nl_sangkumak as bare numbers, then
            ' the two escaped text columns.
            strSQL = strSQL & " " & nlR.ChongKumak & ", " & nlR.sangKumak & ", '" & EscapeSqlText(nlR.nhicText) & "', '" & EscapeSqlText(nlR.nhicSubText) & "' ) "
            ' REPLACE INTO inserts the row, and on a duplicate primary or unique key it deletes
            ' the old row first. The SELECT above just found no row with this key, so in practice
            ' this acts as a plain insert.
            Call My_EXECUTE(myCon, strSQL, "test")

        Else

            ' Only the first matching row's sequence is used. If several rows share the key, the
            ' later UPDATE still targets just the row with this nl_ilyun.
            nlR.Ilyun = dt.Rows(0).Item("nl_ilyun")

            ' Each amount is added to the stored value rather than replacing it. For example, a
            ' stored nl_jinchal_bon of 1000 plus subR(1).bonKumak of 500 leaves 1500, so running
            ' this twice with the same record adds its amounts twice.
            strSQL = " UPDATE " & NHICTABLE & "  SET "
            ' Group 1 here must use the same subR index as the INSERT branch so that both paths
            ' fill the same columns.
            strSQL = strSQL & " nl_jinchal_bon = nl_jinchal_bon + " & nlR.subR(1).bonKumak & ", "
            strSQL = strSQL & " nl_jinchal_chung = nl_jinchal_chung + " & nlR.subR(1).chungKumak & ", "
            strSQL = strSQL & " nl_jinchal_100 = nl_jinchal_100 + " & nlR.subR(1).allKumak & ", "
            strSQL = strSQL & " nl_jinchal_bigup = nl_jinchal_bigup + " & nlR.subR(1).bigupKumak & ", "

            strSQL = strSQL & " nl_ibwon_bon = nl_ibwon_bon + " & nlR.subR(2).bonKumak & ", "
            strSQL = strSQL & " nl_ibwon_chung = nl_ibwon_chung + " & nlR.subR(2).chungKumak & ", "
            strSQL = strSQL & " nl_ibwon_100 = nl_ibwon_100 + " & nlR.subR(2).allKumak & ", "
            strSQL = strSQL & " nl_ibwon_bigup = nl_ibwon_bigup + " & nlR.subR(2).bigupKumak & ", "

            strSQL = strSQL & " nl_diet_bon = nl_diet_bon + " & nlR.subR(3).bonKumak & ", "
            strSQL = strSQL & " nl_diet_chung = nl_diet_chung + " & nlR.subR(3).chungKumak & ", "
            strSQL = strSQL & " nl_diet_100 = nl_diet_100 + " & nlR.subR(3).allKumak & ", "
            strSQL = strSQL & " nl_diet_bigup = nl_diet_bigup + " & nlR.subR(3).bigupKumak & ", "

            strSQL = strSQL & " nl_toyak_bon = nl_toyak_bon + " & nlR.subR(4).bonKumak & ", "
            strSQL = strSQL & " nl_toyak_chung = nl_toyak_chung + " & nlR.subR(4).chungKumak & ", "
            strSQL = strSQL & " nl_toyak_100 = nl_toyak_100 + " & nlR.subR(4).allKumak & ", "
            strSQL = strSQL & " nl_toyak_bigup = nl_toyak_bigup + " & nlR.subR(4).bigupKumak & ", "

            strSQL = strSQL & " nl_jusa_bon = nl_jusa_bon + " & nlR.subR(5).bonKumak & ", "
            strSQL = strSQL & " nl_jusa_chung = nl_jusa_chung + " & nlR.subR(5).chungKumak & ", "
            strSQL = strSQL & " nl_jusa_100 = nl_jusa_100 + " & nlR.subR(5).allKumak & ", "
            strSQL = strSQL & " nl_jusa_bigup = nl_jusa_bigup + " & nlR.subR(5).bigupKumak & ", "

            strSQL = strSQL & " nl_machi_bon = nl_machi_bon + " & nlR.subR(6).bonKumak & ", "
            strSQL = strSQL & " nl_machi_chung = nl_machi_chung + " & nlR.subR(6).chungKumak & ", "
            strSQL = strSQL & " nl_machi_100 = nl_machi_100 + " & nlR.subR(6).allKumak & ", "
            strSQL = strSQL & " nl_machi_bigup = nl_machi_bigup + " & nlR.subR(6).bigupKumak & ", "

            strSQL = strSQL & " nl_susul_bon = nl_susul_bon + " & nlR.subR(7).bonKumak & ", "
            strSQL = strSQL & " nl_susul_chung = nl_susul_chung + " & nlR.subR(7).chungKumak & ", "
            strSQL = strSQL & " nl_susul_100 = nl_susul_100 + " & nlR.subR(7).allKumak & ", "
            strSQL = strSQL & " nl_susul_bigup = nl_susul_bigup + " & nlR.subR(7).bigupKumak & ", "

            strSQL = strSQL & " nl_lab_bon = nl_lab_bon + " & nlR.subR(8).bonKumak & ", "
            strSQL = strSQL & " nl_lab_chung = nl_lab_chung + " & nlR.subR(8).chungKumak & ", "
            strSQL = strSQL & " nl_lab_100 = nl_lab_100 + " & nlR.subR(8).allKumak & ", "
            strSQL = strSQL & " nl_lab_bigup = nl_lab_bigup + " & nlR.subR(8).bigupKumak & ", "

            strSQL = strSQL & " nl_xray_bon = nl_xray_bon + " & nlR.subR(9).bonKumak & ", "
            strSQL = strSQL & " nl_xray_chung = nl_xray_chung + " & nlR.subR(9).chungKumak & ", "
            strSQL = strSQL & " nl_xray_100 = nl_xray_100 + " & nlR.subR(9).allKumak & ", "
            strSQL = strSQL & " nl_xray_bigup = nl_xray_bigup + " & nlR.subR(9).bigupKumak & ", "

            strSQL = strSQL & " nl_xraychiryo_bon = nl_xraychiryo_bon + " & nlR.subR(10).bonKumak & ", "
            strSQL = strSQL & " nl_xraychiryo_chung = nl_xraychiryo_chung + " & nlR.subR(10).chungKumak & ", "
            strSQL = strSQL & " nl_xraychiryo_100 = nl_xraychiryo_100 + " & nlR.subR(10).allKumak & ", "
            strSQL = strSQL & " nl_xraychiryo_bigup = nl_xraychiryo_bigup + " & nlR.subR(10).bigupKumak & ", "

            strSQL = strSQL & " nl_jaeryo_bon = nl_jaeryo_bon + " & nlR.subR(11).bonKumak & ", "
            strSQL = strSQL & " nl_jaeryo_chung = nl_jaeryo_chung + " & nlR.subR(11).chungKumak & ", "
            strSQL = strSQL & " nl_jaeryo_100 = nl_jaeryo_100 + " & nlR.subR(11).allKumak & ", "
            strSQL = strSQL & " nl_jaeryo_bigup = nl_jaeryo_bigup + " & nlR.subR(11).bigupKumak & ", "

            strSQL = strSQL & " nl_pt_bon = nl_pt_bon + " & nlR.subR(12).bonKumak & ", "
            strSQL = strSQL & " nl_pt_chung = nl_pt_chung + " & nlR.subR(12).chungKumak & ", "
            strSQL = strSQL & " nl_pt_100 = nl_pt_100 + " & nlR.subR(12).allKumak & ", "
            strSQL = strSQL & " nl_pt_bigup = nl_pt_bigup + " & nlR.subR(12).bigupKumak & ", "

            strSQL = strSQL & " nl_jong_bon = nl_jong_bon + " & nlR.subR(13).bonKumak & ", "
            strSQL = strSQL & " nl_jong_chung = nl_jong_chung + " & nlR.subR(13).chungKumak & ", "
            strSQL = strSQL & " nl_jong_100 = nl_jong_100 + " & nlR.subR(13).allKumak & ", "

            strSQL = strSQL & " nl_jong_bigup = nl_jong_bigup + " & nlR.subR(13).bigupKumak & ", "

            strSQL = strSQL & " nl_blood_bon = nl_blood_bon + " & nlR.subR(14).bonKumak & ", "
            strSQL = strSQL & " nl_blood_chung = nl_blood_chung + " & nlR.subR(14).chungKumak & ", "
            strSQL = strSQL & " nl_blood_100 = nl_blood_100 + " & nlR.subR(14).allKumak & ", "
            strSQL = strSQL & " nl_blood_bigup = nl_blood_bigup + " & nlR.subR(14).bigupKumak & ", "

            strSQL = strSQL & " nl_ct_bon = nl_ct_bon + " & nlR.subR(15).bonKumak & ", "
            strSQL = strSQL & " nl_ct_chung = nl_ct_chung + " & nlR.subR(15).chungKumak & ", "
            strSQL = strSQL & " nl_ct_100 = nl_ct_100 + " & nlR.subR(15).allKumak & ", "
            strSQL = strSQL & " nl_ct_bigup = nl_ct_bigup + " & nlR.subR(15).bigupKumak & ", "

            strSQL = strSQL & " nl_mri_bon = nl_mri_bon + " & nlR.subR(16).bonKumak & ", "
            strSQL = strSQL & " nl_mri_chung = nl_mri_chung + " & nlR.subR(16).chungKumak & ", "
            strSQL = strSQL & " nl_mri_100 = nl_mri_100 + " & nlR.subR(16).allKumak & ", "
            strSQL = strSQL & " nl_mri_bigup = nl_mri_bigup + " & nlR.subR(16).bigupKumak & ", "

            strSQL = strSQL & " nl_pet_bon = nl_pet_bon + " & nlR.subR(17).bonKumak & ", "
            strSQL = strSQL & " nl_pet_chung = nl_pet_chung + " & nlR.subR(17).chungKumak & ", "
            strSQL = strSQL & " nl_pet_100 = nl_pet_100 + " & nlR.subR(17).allKumak & ", "
            strSQL = strSQL & " nl_pet_bigup = nl_pet_bigup + " & nlR.subR(17).bigupKumak & ", "

            strSQL = strSQL & " nl_sono_bon = nl_sono_bon + " & nlR.subR(18).bonKumak & ", "
            strSQL = strSQL & " nl_sono_chung = nl_sono_chung + " & nlR.subR(18).chungKumak & ", "
            strSQL = strSQL & " nl_sono_100 = nl_sono_100 + " & nlR.subR(18).allKumak & ", "
            strSQL = strSQL & " nl_sono_bigup = nl_sono_bigup + " & nlR.subR(18).bigupKumak & ", "

            strSQL = strSQL & " nl_dent_bon = nl_dent_bon + " & nlR.subR(19).bonKumak & ", "
            strSQL = strSQL & " nl_dent_chung = nl_dent_chung + " & nlR.subR(19).chungKumak & ", "
            strSQL = strSQL & " nl_dent_100 = nl_dent_100 + " & nlR.subR(19).allKumak & ", "
            strSQL = strSQL & " nl_dent_bigup = nl_dent_bigup + " & nlR.subR(19).bigupKumak & ", "

            strSQL = strSQL & " nl_choice_bon = nl_choice_bon + " & nlR.subR(20).bonKumak & ", "
            strSQL = strSQL & " nl_choice_chung = nl_choice_chung + " & nlR.subR(20).chungKumak & ", "
            strSQL = strSQL & " nl_choice_100 = nl_choice_100 + " & nlR.subR(20).allKumak & ", "
            strSQL = strSQL & " nl_choice_bigup = nl_choice_bigup + " & nlR.subR(20).bigupKumak & ", "

            strSQL = strSQL & " nl_select_bon = nl_select_bon + " & nlR.subR(21).bonKumak & ", "
            strSQL = strSQL & " nl_select_chung = nl_select_chung + " & nlR.subR(21).chungKumak & ", "
            strSQL = strSQL & " nl_select_100 = nl_select_100 + " & nlR.subR(21).allKumak & ", "
            strSQL = strSQL & " nl_select_bigup = nl_select_bigup + " & nlR.subR(21).bigupKumak & ", "

            strSQL = strSQL & " nl_np_bon = nl_np_bon + " & nlR.subR(22).bonKumak & ", "
            strSQL = strSQL & " nl_np_chung = nl_np_chung + " & nlR.subR(22).chungKumak & ", "
            strSQL = strSQL & " nl_np_100 = nl_np_100 + " & nlR.subR(22).allKumak & ", "
            strSQL = strSQL & " nl_np_bigup = nl_np_bigup + " & nlR.subR(22).bigupKumak & ", "


            strSQL = strSQL & " nl_ldrg_bon = nl_ldrg_bon + " & nlR.subR(23).bonKumak & ", "
            strSQL = strSQL & " nl_ldrg_chung = nl_ldrg_chung + " & nlR.subR(23).chungKumak & ", "
            strSQL = strSQL & " nl_ldrg_100 = nl_ldrg_100 + " & nlR.subR(23).allKumak & ", "
            strSQL = strSQL & " nl_ldrg_bigup = nl_ldrg_bigup + " & nlR.subR(23).bigupKumak & ", "

            strSQL = strSQL & " nl_drg_bon = nl_drg_bon + " & nlR.subR(24).bonKumak & ", "
            strSQL = strSQL & " nl_drg_chung = nl_drg_chung + " & nlR.subR(24).chungKumak & ", "
            strSQL = strSQL & " nl_drg_100 = nl_drg_100 + " & nlR.subR(24).allKumak & ", "
            strSQL = strSQL & " nl_drg_bigup = nl_drg_bigup + " & nlR.subR(24).bigupKumak & ", "

            strSQL = strSQL & " nl_etc_bon = nl_etc_bon + " & nlR.subR(25).bonKumak & ", "
            strSQL = strSQL & " nl_etc_chung = nl_etc_chung + " & nlR.subR(25).chungKumak & ", "
            strSQL = strSQL & " nl_etc_100 = nl_etc_100 + " & nlR.subR(25).allKumak & ", "
            strSQL = strSQL & " nl_etc_bigup = nl_etc_bigup + " & nlR.subR(25).bigupKumak & ", "

            ' Group 26 feeds the nl_total_* columns and is accumulated like every other group
            ' rather than recomputed from the groups above it, so the totals stay correct only if
            ' each caller's subR(26) already holds that record's totals.
            strSQL = strSQL & " nl_total_bon = nl_total_bon + " & nlR.subR(26).bonKumak & ", "
            strSQL = strSQL & " nl_total_chung = nl_total_chung + " & nlR.subR(26).chungKumak & ", "
            strSQL = strSQL & " nl_total_100 = nl_total_100 + " & nlR.subR(26).allKumak & ", "
            strSQL = strSQL & " nl_total_bigup = nl_total_bigup + " & nlR.subR(26).bigupKumak & ", "

            ' The final assignment has no trailing comma, because the WHERE clause follows
            ' directly.
            strSQL = strSQL & " nl_chongkumak = nl_chongkumak + " & nlR.ChongKumak & ", "
            strSQL = strSQL & " nl_sangkumak = nl_sangkumak + " & nlR.sangKumak & " "

            ' The WHERE clause repeats the five lookup columns but not nl_kwamok, even when the
            ' lookup used it. In that case nl_ilyun is what pins the update to the row the SELECT
            ' found.
            strSQL = strSQL & " WHERE nl_saup = '" & EscapeSqlText(nlR.Saup) & "' "
            strSQL = strSQL & " AND nl_weibgu = '" & EscapeSqlText(nlR.Weibgu) & "' "
            strSQL = strSQL & " AND nl_chart = '" & EscapeSqlText(nlR.Chart) & "' "
            strSQL = strSQL & " AND nl_yuhyung = '" & EscapeSqlText(nlR.Yuhyung) & "' "
            strSQL = strSQL & " AND nl_ymd = '" & EscapeSqlText(nlR.Ymd) & "' "
            ' nl_ilyun comes from the row just read, so the update changes only that row.
            strSQL = strSQL & " AND nl_ilyun = " & nlR.Ilyun & " "
            Call My_EXECUTE(myCon, strSQL, "test")

        End If

        ' The lookup table is released here, after both branches are done with it and before the
        ' sub-table write.
        dt.Dispose()
        dt = Nothing

        ' This runs on both the insert and the update path, after nlR.Ilyun has been set, so the
        ' sub-table rows carry the main row's sequence number.
        Call nhicSubTableInsert(nlR)


    End Sub


End Class
