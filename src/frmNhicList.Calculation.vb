Imports pelnodexModCommon

Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    '
    '   tmp table create & delete
    '
    Private Sub tmpTableCreate()
        '
        '   nhic table create
        '
        Dim TempSql As String
        ' Both work tables are dropped and rebuilt on every run, so earlier rows are discarded and
        ' column changes here apply from the next run. Both statements target the "test" database
        ' argument.
        If modCommon.TableExist(modCommon.myCon, "", "test", nhicTable, False) Then
            ' nhicTable is joined into the SQL text unquoted, so it must hold a plain table name.
            ' The drop has to happen before the create, because the CREATE statement has no IF NOT
            ' EXISTS and would fail on an existing table.
            TempSql = " DROP TABLE " & nhicTable & "  "
            My_EXECUTE(myCon, TempSql, "test")
        End If
        ' The statement is built as one string: first the six key columns and the descriptive
        ' fields, then one group of four DOUBLE amount columns per category. Each group uses the
        ' suffixes _bon, _chung, _100 and _bigup in that order.
        TempSql = " CREATE TABLE " & nhicTable & "  ( "
        TempSql += " nl_saup VARCHAR(2) NOT NULL, "
        TempSql += " nl_weibgu VARCHAR(2) NOT NULL, "
        TempSql += " nl_chart VARCHAR(8) NOT NULL, "
        TempSql += " nl_yuhyung VARCHAR(2) NOT NULL, "
        TempSql += " nl_jinchal VARCHAR(2) NOT NULL, "
        TempSql += " nl_ymd VARCHAR(10) NOT NULL, "
        ' nl_ilyun is an INTEGER but still part of the primary key. Two rows that match on the
        ' other five key columns differ only by this number.
        TempSql += " nl_ilyun INTEGER NOT NULL, "
        TempSql += " nl_jongbl VARCHAR(1) DEFAULT '', "
        TempSql += " nl_jakyuhyung VARCHAR(2) NOT NULL, "
        TempSql += " nl_yoyangkiho VARCHAR(8) DEFAULT '', "
        TempSql += " nl_yoyanggubun VARCHAR(2) DEFAULT '', "
        TempSql += " nl_suname VARCHAR(12) DEFAULT '', "
        TempSql += " nl_jumin VARCHAR(48) DEFAULT '', "
        TempSql += " nl_teymd VARCHAR(10) NOT NULL, "
        TempSql += " nl_ilsu INTEGER DEFAULT 0, "
        TempSql += " nl_drg CHAR(6) DEFAULT '', "
        TempSql += " nl_kwamok CHAR(2) NOT NULL, "
        TempSql += " nl_fskcode CHAR(6) DEFAULT '', "
        TempSql += " nl_lskcode CHAR(6) DEFAULT '', "
        TempSql += " nl_susulcode VARCHAR(8) DEFAULT '', "
        TempSql += " nl_gonghyu VARCHAR(1) DEFAULT '', "
        TempSql += " nl_vcode VARCHAR(1) DEFAULT '0', "
        ' Every amount column defaults to 0. An insert that names only some categories leaves the
        ' rest at zero rather than NULL, so sums over these columns need no NULL handling.
        TempSql += " nl_jinchal_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_jinchal_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_jinchal_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_jinchal_bigup DOUBLE DEFAULT 0, "
        TempSql += " nl_ibwon_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_ibwon_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_ibwon_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_ibwon_bigup DOUBLE DEFAULT 0, "
        TempSql += " nl_diet_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_diet_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_diet_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_diet_bigup DOUBLE DEFAULT 0, "
        TempSql += " nl_toyak_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_toyak_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_toyak_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_toyak_bigup DOUBLE DEFAULT 0, "
        TempSql += " nl_jusa_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_jusa_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_jusa_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_jusa_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_machi_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_machi_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_machi_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_machi_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_susul_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_susul_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_susul_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_susul_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_lab_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_lab_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_lab_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_lab_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_xray_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_xray_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_xray_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_xray_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_xraychiryo_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_xraychiryo_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_xraychiryo_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_xraychiryo_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_jaeryo_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_jaeryo_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_jaeryo_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_jaeryo_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_pt_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_pt_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_pt_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_pt_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_jong_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_jong_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_jong_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_jong_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_blood_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_blood_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_blood_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_blood_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_ct_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_ct_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_ct_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_ct_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_mri_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_mri_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_mri_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_mri_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_pet_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_pet_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_pet_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_pet_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_sono_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_sono_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_sono_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_sono_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_dent_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_dent_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_dent_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_dent_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_choice_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_choice_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_choice_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_choice_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_select_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_select_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_select_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_select_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_np_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_np_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_np_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_np_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_ldrg_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_ldrg_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_ldrg_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_ldrg_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_drg_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_drg_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_drg_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_drg_bigup DOUBLE DEFAULT 0,"
        TempSql += " nl_etc_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_etc_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_etc_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_etc_bigup DOUBLE DEFAULT 0,"
        ' The nl_total group follows the same four-suffix pattern as the category groups above it.
        ' It is declared like any other group, and nothing in this statement computes it from
        ' them.
        TempSql += " nl_total_bon DOUBLE DEFAULT 0, "
        TempSql += " nl_total_chung DOUBLE DEFAULT 0, "
        TempSql += " nl_total_100 DOUBLE DEFAULT 0, "
        TempSql += " nl_total_bigup DOUBLE DEFAULT 0, "
        TempSql += " nl_chongkumak DOUBLE DEFAULT 0, "
        TempSql += " nl_sangkumak DOUBLE DEFAULT 0, "
        ' The two TEXT columns have neither NOT NULL nor a DEFAULT, so a row inserted without them
        ' stores NULL there, unlike the string columns above that default to ''.
        TempSql += " nl_nhictext TEXT, "
        TempSql += " nl_nhiccodetext TEXT, "
        ' One row per claim key. A second insert with the same six key values fails, so line items
        ' that share a claim belong in the code table.
        TempSql += " PRIMARY KEY ( nl_saup, nl_weibgu, nl_chart, nl_yuhyung, nl_ymd, nl_ilyun )) "
        ' Aria with Transactional=0 is a MariaDB engine option, and this statement fails on a
        ' server without the Aria engine.
        TempSql += " ENGINE=Aria, Row_Format=Page, Transactional=0 "
        ' The claim table is created before the code table. The two statements share nothing, so a
        ' failure here does not stop the code table from being rebuilt below.
        My_EXECUTE(myCon, TempSql, "test")
        '
        '   nhic code table
        '
        If modCommon.TableExist(modCommon.myCon, "", "test", nhicCodeTable, False) Then
            ' As with the claim table, the drop must precede the create, since the create has no
            ' IF NOT EXISTS.
            TempSql = " DROP TABLE " & nhicCodeTable & " "
            My_EXECUTE(myCon, TempSql, "test")
        End If
        ' The first six columns repeat the claim table's key under the ncl_ prefix, so each line
        ' item can be matched to its claim by those six values.
        TempSql = " CREATE TABLE " & nhicCodeTable & " ( "
        TempSql += " ncl_saup CHAR(2) NOT NULL, "
        TempSql += " ncl_weibgu CHAR(2) NOT NULL, "
        TempSql += " ncl_chart VARCHAR(8) NOT NULL, "
        TempSql += " ncl_yuhyung CHAR(2) NOT NULL, "
        TempSql += " ncl_ymd VARCHAR(10) NOT NULL, "
        TempSql += " ncl_ilyun INTEGER NOT NULL, "
        TempSql += " ncl_dup INTEGER NOT NULL, "
        ' ncl_inkey is NOT NULL with no default, so every insert into this table must supply it.
        ' It is indexed on its own by nclindex7.
        TempSql += " ncl_inkey VARCHAR(100) NOT NULL, "
        TempSql += " ncl_yscode VARCHAR(8) DEFAULT '', "
        TempSql += " ncl_ycode VARCHAR(9) DEFAULT '', "
        TempSql += " ncl_ysmyung VARCHAR(255) DEFAULT '', "
        TempSql += " ncl_hcode VARCHAR(2) DEFAULT '', "
        TempSql += " ncl_mcode VARCHAR(2) DEFAULT '', "
        TempSql += " ncl_ohcode VARCHAR(2) DEFAULT '', "
        TempSql += " ncl_omcode VARCHAR(2) DEFAULT '', "
        TempSql += " ncl_hmcode VARCHAR(2) DEFAULT '', "
        TempSql += " ncl_wecode VARCHAR(2) DEFAULT '', "
        TempSql += " ncl_gu VARCHAR(1) DEFAULT '', "
        TempSql += " ncl_yakgu VARCHAR(1) DEFAULT '', "
        TempSql += " ncl_gasan VARCHAR(1) DEFAULT '', "
        TempSql += " ncl_ilto DOUBLE DEFAULT 0, "
        TempSql += " ncl_haesu INTEGER DEFAULT 0, "
        TempSql += " ncl_htoyak DOUBLE DEFAULT 0, "
        TempSql += " ncl_chongto INTEGER DEFAULT 0, "
        TempSql += " ncl_danga DOUBLE DEFAULT 0, "
        TempSql += " ncl_kumak DOUBLE DEFAULT 0, "
        TempSql += " ncl_bonkumak DOUBLE DEFAULT 0, "
        TempSql += " ncl_chungkumak DOUBLE DEFAULT 0, "
        TempSql += " ncl_allkumak DOUBLE DEFAULT 0, "
        TempSql += " ncl_selectkumak DOUBLE DEFAULT 0, "
        TempSql += " ncl_bigupkumak DOUBLE DEFAULT 0, "
        TempSql += " ncl_hanbang VARCHAR(1) DEFAULT '0', "
        ' ncl_dup extends the claim key so several line items can share one claim. It must differ
        ' between items of the same claim.
        TempSql += " PRIMARY KEY ( ncl_saup, ncl_weibgu, ncl_chart, ncl_yuhyung, ncl_ymd, ncl_ilyun, ncl_dup ), "
        ' The primary key can only serve lookups that start with its leading column. These
        ' single-column indexes let a query filter on any one key column, such as ncl_chart or
        ' ncl_ymd alone.
        TempSql += " INDEX nclindex1 ( ncl_saup ) , "
        TempSql += " INDEX nclindex2 ( ncl_weibgu ), "
        TempSql += " INDEX nclindex3 ( ncl_chart ), "
        TempSql += " INDEX nclindex4 ( ncl_yuhyung ), "
        TempSql += " INDEX nclindex5 ( ncl_ymd ), "
        TempSql += " INDEX nclindex6 ( ncl_ilyun ), "
        TempSql += " INDEX nclindex7 ( ncl_inkey )) "
        TempSql += " ENGINE=Aria, Row_Format=Page, Transactional=0 "
        ' This table uses the same Aria options as the claim table, so it has the same engine
        ' requirement.
        My_EXECUTE(myCon, TempSql, "test")
    End Sub
    ''' <summary>
    ''' Removes every row from both work tables but keeps their structure. It relies on both tables
    ''' existing, which tmpTableCreate guarantees when it runs first.
    ''' </summary>
    Private Sub tmpTableDelete()
        ' The claim table is cleared first, then the code table. No constraint links them, so the
        ' order has no effect on the result.
        Dim strSql As String = " DELETE FROM " & nhicTable & "  "
        My_EXECUTE(myCon, strSql, "test")
        strSql = " DELETE FROM " & nhicCodeTable & "  "
        My_EXECUTE(myCon, strSql, "test")
    End Sub
    ''' <summary>
    ''' Returns True when either the inpatient or the outpatient pass reports True. The result of
    ''' the extra hanbang pass is ignored.
    ''' </summary>
    Private Function nhicCalculate(selR As selectRecord) As Boolean
        ' Starts at False. Only a True from either pass below changes it, and no later step sets
        ' it back.
        nhicCalculate = False
        '
        '   tmp table create & delete
        '
        tmpTableCreate()
        ' Runs right after tmpTableCreate, while both tables are still empty. It therefore has
        ' nothing to remove on this path.
        tmpTableDelete()

        ' The inpatient pass always runs first. The outpatient pass below runs regardless of its
        ' result, because each If only sets the flag and never returns early.
        If IbwonStart(selR) Then
            nhicCalculate = True
        End If
        ' The False argument marks the regular outpatient pass. The hanbang pass further down
        ' reuses the same routine with True.
        If wereStart(selR, False) Then
            nhicCalculate = True
        End If
        ' The outpatient pass runs a second time, with the flag set, only when WSREC.HanbangYn is
        ' True.
        If WSREC.HanbangYn = True Then
            ' The call's Boolean result is thrown away, so a hanbang-only success cannot turn the
            ' return value to True.
            wereStart(selR, True)
        End If
    End Function
    ''' <summary>
    ''' Parses one tab-separated summary line that needs at least 10 fields (UBound 9). On blank or
    ''' shorter input it returns False and leaves nlR unchanged. Fields past index 9 are ignored.
    ''' </summary>
    Private Function snLineToType(ByRef nlR As nhicListRecord, snbLine As String) As Boolean
        ' The array is only filled in the non-blank branch. Every path that does not reach the
        ' assignments returns False.
        Dim snbLS() As String
        ' Whitespace-only input counts as blank. For example, "   " trims to "" and returns False
        ' before any split.
        If Trim(snbLine) = "" Then
            snLineToType = False
        Else
            ' Split never returns an empty array for a non-empty string. A line with no tab yields
            ' one element, with UBound 0.
            snbLS = Split(snbLine, vbTab)
            ' UBound counts from zero, so 9 means ten fields. For example, "a" & vbTab & "b" gives
            ' UBound 1 and is rejected.
            If UBound(snbLS) < 9 Then
                snLineToType = False
            Else
                ' Fields 0, 1, 2, 3, 5, 6 and 7 are copied as raw strings with no trimming or
                ' length check. Fields 4, 8 and 9 are converted to numbers.
                nlR.Gonghyu = snbLS(0)
                nlR.Kwamok = snbLS(1)
                ' This is a string comparison, not a numeric one: "85" and "9" become "80", while
                ' "100" stays. The trimmed value is only used for the comparison; the stored value
                ' keeps any spaces.
                If Trim(nlR.Kwamok) >= "80" Then nlR.Kwamok = "80"
                ' The DRG text is stored exactly as split, including any surrounding spaces.
                nlR.DRG = snbLS(2)
                nlR.Jongbl = snbLS(3)
                ' Non-numeric text gives 0. CInt rounds half to even, so "2.5" gives 2 and "3.5"
                ' gives 4. A value outside the Integer range throws, and a value outside the
                ' Decimal range passes IsNumeric but makes CDec throw.
                If IsNumeric(snbLS(4)) Then
                    nlR.Ilsu = CInt(CDec(snbLS(4)))
                Else
                    nlR.Ilsu = 0
                End If
                ' fSkCode and lSkCode come from fields 5 and 6 in that order.
                nlR.fSkCode = snbLS(5)
                nlR.lSkCode = snbLS(6)
                nlR.vCode = snbLS(7)
                ' The same CDec range limit applies here and below, even though the result is a
                ' Double.
                If IsNumeric(snbLS(8)) Then
                    nlR.ChongKumak = CDbl(CDec(snbLS(8)))
                Else
                    nlR.ChongKumak = 0
                End If
                If IsNumeric(snbLS(9)) Then
                    nlR.sangKumak = CDbl(CDec(snbLS(9)))
                Else
                    nlR.sangKumak = 0
                End If
                ' True means all ten fields were assigned. The numeric fields may still hold 0 if
                ' their text was not numeric.
                snLineToType = True
            End If
        End If
    End Function
    ''' <summary>
    ''' Adds the twelve listed fields one by one into a new record. Any field not listed keeps the
    ''' default from New.
    ''' </summary>
    Private Function subRecordPlus(subR As pelnodexCalculateStructure.clsCalculateStructure.snTotalSubRecord, subR2 As pelnodexCalculateStructure.clsCalculateStructure.snTotalSubRecord) As pelnodexCalculateStructure.clsCalculateStructure.snTotalSubRecord
        ' The sums go into a fresh instance rather than into either argument. The caller decides
        ' where the result is stored.
        Dim tmpSubRecord = New pelnodexCalculateStructure.clsCalculateStructure.snTotalSubRecord
        ' Each listed field is a plain sum. For example, Kumak1 values of 100 and 250 give 350.
        tmpSubRecord.Kumak1 = subR.Kumak1 + subR2.Kumak1
        tmpSubRecord.Kumak2 = subR.Kumak2 + subR2.Kumak2
        tmpSubRecord.allKumak = subR.allKumak + subR2.allKumak
        tmpSubRecord.bigupKumak = subR.bigupKumak + subR2.bigupKumak
        tmpSubRecord.selectKumak = subR.selectKumak + subR2.selectKumak
        tmpSubRecord.chongKumak = subR.chongKumak + subR2.chongKumak
        tmpSubRecord.bonKumak = subR.bonKumak + subR2.bonKumak
        tmpSubRecord.chungKumak = subR.chungKumak + subR2.chungKumak
        tmpSubRecord.tKumak1 = subR.tKumak1 + subR2.tKumak1
        tmpSubRecord.tKumak2 = subR.tKumak2 + subR2.tKumak2
        tmpSubRecord.tKumak3 = subR.tKumak3 + subR2.tKumak3
        tmpSubRecord.tKumak4 = subR.tKumak4 + subR2.tKumak4
        subRecordPlus = tmpSubRecord
    End Function
    Private Function stLineToType(ByRef nlR As nhicListRecord, stbLine As String) As Boolean
        Dim stbLS() As String
        If Trim(stbLine) = "" Then
            stLineToType = False
        Else
            ' The split is on vbCrLf only, so a block that uses bare LF line breaks arrives as a
            ' single element and fails the count check below.
            stbLS = Split(stbLine, vbCrLf)
            ' At least 31 lines are required (indexes 0 to 30). For example, a 31-line block with
            ' a trailing CRLF yields 32 elements and passes, while 30 lines do not.
            If UBound(stbLS) < 30 Then
                stLineToType = False
            ElseIf UBound(Split(stbLS(0), vbTab)) < 18 Then
                stLineToType = False
            Else
                ' One stR is reused for every line. stLineSubToType calls Initialize on it before
                ' filling it, so values from the previous line do not leak into unset fields.
                Dim i As Long, stR As pelnodexCalculateStructure.clsCalculateStructure.snTotalSubRecord
                For i = 1 To 30
                    ' A line with fewer than four tab fields is skipped, and the slot it maps to
                    ' keeps whatever nlR already held.
                    If stLineSubToType(stR, stbLS(i)) Then
                        Select Case i
                            Case 1
                                nlR.subR(1) = stR
                            Case 2
                                nlR.subR(2) = stR
                            Case 3
                                nlR.subR(3) = stR
                            Case 4, 5
                                nlR.subR(4) = subRecordPlus(nlR.subR(4), stR)
                            Case 6, 7
                                nlR.subR(5) = subRecordPlus(nlR.subR(5), stR)
                            Case 8
                                nlR.subR(6) = stR
                            Case 9, 24
                                nlR.subR(7) = subRecordPlus(nlR.subR(7), stR)
                            Case 10
                                nlR.subR(8) = stR
                            Case 11
                                nlR.subR(9) = stR
                            Case 12
                                nlR.subR(10) = stR
                            Case 13
                                nlR.subR(11) = stR
                            Case 14, 25
                                nlR.subR(12) = subRecordPlus(nlR.subR(12), stR)
                            Case 15
                                nlR.subR(13) = stR
                            Case 16
                                nlR.subR(14) = stR
                            Case 17
                                nlR.subR(15) = stR
                            Case 18
                                nlR.subR(16) = stR
                            Case 19
                                nlR.subR(17) = stR
                            Case 20
                                nlR.subR(18) = stR
                            Case 21
                                nlR.subR(19) = stR
                            Case 27
                                nlR.subR(22) = stR
                            Case 28
                                nlR.subR(23) = stR
                            Case 29
                                nlR.subR(24) = stR
                            Case 30
                                nlR.subR(26) = stR
                            Case Else
                                nlR.subR(25) = subRecordPlus(nlR.subR(25), stR)
                        End Select
                    End If
                Next i

                ' Returns True once the layout checks pass, even when individual lines were
                ' skipped for having too few fields.
                stLineToType = True
            End If
        End If
    End Function
    ''' <summary>
    ''' Applies the same layout checks as stLineToType but maps the lines into different slots.
    ''' </summary>
    Private Function stLineToTypeH(ByRef nlR As nhicListRecord, stbLine As String) As Boolean
        Dim stbLS() As String
        If Trim(stbLine) = "" Then
            stLineToTypeH = False
        Else
            stbLS = Split(stbLine, vbCrLf)
            ' The same 31-line minimum as stLineToType applies.
            If UBound(stbLS) < 30 Then
                stLineToTypeH = False
            ElseIf UBound(Split(stbLS(0), vbTab)) < 18 Then
                stLineToTypeH = False
            Else
                Dim i As Long, stR As pelnodexCalculateStructure.clsCalculateStructure.snTotalSubRecord
                For i = 1 To 30
                    If i <> 28 Then
                        If stLineSubToType(stR, stbLS(i)) Then
                            Select Case i
                                Case 1
                                    nlR.subR(1) = stR
                                Case 2
                                    nlR.subR(2) = stR
                                Case 3
                                    nlR.subR(3) = stR
                                Case 4, 5
                                    nlR.subR(4) = subRecordPlus(nlR.subR(4), stR)
                                Case 6, 7
                                    nlR.subR(5) = subRecordPlus(nlR.subR(5), stR)
                                Case 8
                                    nlR.subR(6) = stR
                                Case 9, 24
                                    nlR.subR(7) = subRecordPlus(nlR.subR(7), stR)
                                Case 10
                                    nlR.subR(8) = stR
                                Case 11
                                    nlR.subR(9) = stR
                                Case 12
                                    nlR.subR(10) = stR
                                Case 13
                                    nlR.subR(11) = stR
                                Case 14, 25
                                    nlR.subR(12) = subRecordPlus(nlR.subR(12), stR)
                                Case 17
                                    nlR.subR(14) = stR
                                Case 18
                                    nlR.subR(15) = stR
                                Case 19
                                    nlR.subR(16) = stR
                                Case 20
                                    nlR.subR(17) = stR
                                Case 26
                                    nlR.subR(13) = stR
                                Case 27
                                    nlR.subR(22) = stR
                                Case 29
                                    nlR.subR(24) = stR
                                Case 30
                                    nlR.subR(26) = stR
                                Case Else
                                    nlR.subR(25) = subRecordPlus(nlR.subR(25), stR)
                            End Select
                        End If
                    End If
                Next i
                ' As in stLineToType, skipped lines do not change the True result.
                stLineToTypeH = True
            End If
        End If
    End Function
    ''' <summary>
    ''' Reads the first four tab fields as the bon, chung, all and bigup amounts. With fewer than
    ''' four fields it returns False without touching StsR, and extra fields are ignored.
    ''' </summary>
    Private Function stLineSubToType(ByRef StsR As pelnodexCalculateStructure.clsCalculateStructure.snTotalSubRecord, stbLineSub As String) As Boolean
        Dim stbLS() As String
        ' Splitting on tab only, so a line with space-separated numbers counts as one field and is
        ' rejected.
        stbLS = Split(stbLineSub, vbTab)
        ' UBound 3 means four fields. For example, "1" & vbTab & "2" & vbTab & "3" has UBound 2
        ' and returns False.
        If UBound(stbLS) < 3 Then
            stLineSubToType = False
        Else
            ' Callers reuse one record for every line, so fields this method does not set rely on
            ' Initialize to avoid carrying over from the previous line.
            StsR.Initialize()
            ' Non-numeric text gives 0. A value outside the Decimal range passes IsNumeric but
            ' makes CDec throw.
            If IsNumeric(stbLS(0)) Then
                ' For example, "12.5" stores 12.5, while "" and "abc" both fail IsNumeric and
                ' store 0.
                StsR.bonKumak = CDbl(CDec(stbLS(0)))
            Else
                StsR.bonKumak = 0
            End If
            If IsNumeric(stbLS(1)) Then
                StsR.chungKumak = CDbl(CDec(stbLS(1)))
            Else
                StsR.chungKumak = 0
            End If
            If IsNumeric(stbLS(2)) Then
                StsR.allKumak = CDbl(CDec(stbLS(2)))
            Else
                StsR.allKumak = 0
            End If
            If IsNumeric(stbLS(3)) Then
                StsR.bigupKumak = CDbl(CDec(stbLS(3)))
            Else
                StsR.bigupKumak = 0
            End If
            ' True whenever four or more fields are present, even if every amount was non-numeric
            ' and became 0.
            stLineSubToType = True
        End If
    End Function
End Class
