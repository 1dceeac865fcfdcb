' Private lookup helpers for the patient list form. Three routines walk month by month from the
' year-month of Symd to that of Eymd, query one per-month table for each month through
' modCommon.My_SELECT, and hand results back through ByRef arguments. Two functions read a single
' value from the doctor or bsh table, and a group of Select Case functions turn short codes into
' Korean display labels. The last two routines blank the two list-record types. Every value
' compared in a WHERE clause passes through sqlText; table names are concatenated as built.
Imports pelnodexModCommon

Partial Public Class frmNhicPatientList
    Inherits DevComponents.DotNetBar.OfficeForm


    ''' <summary>
    ''' Returns the first two non-blank js_skcode values found between Symd and Eymd, in js_ymd then
    ''' js_dup order. The search runs month by month and stops once two are found. The counter j
    ''' carries across months, so fskCode can come from one month and lskCode from a later one. When
    ''' Weibgu is "1", Kyulkwa takes js_result from the row that supplied fskCode. hanTrue switches
    ''' both the table prefix and the query path from JinryoDir to MisDir.
    ''' </summary>
    Private Sub skCodeSeek(ByVal Saup As String,
                           ByVal Weibgu As String,
                           ByVal Chart As String,
                           ByVal Yuhyung As String,
                           ByVal Symd As String,
                           ByVal Eymd As String,
                           ByRef fskCode As String,
                           ByRef lskCode As String,
              Optional ByRef Kyulkwa As String = "",
              Optional ByVal hanTrue As Boolean = False)

        Dim WDate As String
        Dim WRs As DataTable
        Dim WSQL, WTableName, wPath As String
        Dim iYY, iMM As Integer
        Dim j As Integer
        Dim WSkcode As String
        Dim TrueCheck As Boolean = False
        Dim wdd1, wdd2 As String

        ' Outputs are cleared first, so a range with no matching rows, or a start month after the
        ' end month, gives empty strings rather than the caller's old values.
        fskCode = ""
        lskCode = ""
        Kyulkwa = ""
        '입원년월일 처리
        WDate = Microsoft.VisualBasic.Left(Symd, 6)
        ' Year-months are fixed six-digit strings, so text comparison orders them by date, and the
        ' loop covers every month up to and including Eymd's.
        Do While Trim(WDate) <= Microsoft.VisualBasic.Left(Eymd, 6)
            iYY = CInt(Microsoft.VisualBasic.Left(WDate, 4))
            iMM = CInt(Microsoft.VisualBasic.Mid(WDate, 5, 2))
            ' Day window per month. For Symd 20240115 and Eymd 20240310: January gets 15 to 31,
            ' February 01 to 31, and March 01 to 10. If both dates fall in the same month, both
            ' bounds come from the dates.
            If Microsoft.VisualBasic.Left(WDate, 6) = Microsoft.VisualBasic.Left(Symd, 6) Then
                wdd1 = Microsoft.VisualBasic.Mid(Symd, 7, 2)
                If Microsoft.VisualBasic.Left(WDate, 6) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                    wdd2 = Microsoft.VisualBasic.Mid(Eymd, 7, 2)
                Else
                    ' "31" is the upper bound for every month whatever its length, since js_dd is
                    ' compared as text.
                    wdd2 = "31"
                End If
            ElseIf Microsoft.VisualBasic.Left(WDate, 6) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                wdd1 = "01"
                wdd2 = Microsoft.VisualBasic.Mid(Eymd, 7, 2)
            Else
                wdd1 = "01"
                wdd2 = "31"
            End If
            If hanTrue = True Then
                ' Per-month table name, for example the chosen directory followed by Saup and
                ' ".js202401".
                WTableName = WSREC.MisDir & Saup & ".js" & Microsoft.VisualBasic.Left(WDate, 6)
                wPath = WSREC.MisDir & Saup
            Else
                WTableName = WSREC.JinryoDir & Saup & ".js" & Microsoft.VisualBasic.Left(WDate, 6)
                wPath = WSREC.JinryoDir & Saup
            End If


            WSQL = " SELECT * FROM " & WTableName & " "
            WSQL = WSQL & " WHERE js_saup = '" & sqlText(Saup) & "' "
            WSQL = WSQL & " AND js_weibgu = '" & sqlText(Weibgu) & "' "
            WSQL = WSQL & " AND js_chart = '" & sqlText(Chart) & "' "
            WSQL = WSQL & " AND js_yuhyung = '" & sqlText(Yuhyung) & "' "
            WSQL = WSQL & " AND js_dd >= '" & sqlText(wdd1) & "' "
            WSQL = WSQL & " AND js_dd <= '" & sqlText(wdd2) & "' "

            ' This ordering makes "first" and "second" chronological within a month, with js_dup
            ' breaking ties on the same day.
            WSQL = WSQL & " ORDER BY js_ymd ASC, js_dup ASC "
            WRs = modCommon.My_SELECT(myCon, WSQL, wPath)

            ' A month with no rows jumps straight to the label that advances the cursor.
            If WRs.Rows.Count = 0 Then
                WRs = Nothing
                GoTo NextYYMM
            End If

            For Each tmpRow As DataRow In WRs.Rows
                ' Concatenating "" turns a DBNull field into an empty string, so null codes are
                ' skipped like blank ones.
                WSkcode = Trim(CStr(tmpRow("js_skcode") & ""))
                If Trim(WSkcode) <> "" Then
                    ' Only non-blank codes advance j; j is never reset between months.
                    j = j + 1
                    If j = 1 Then
                        If Trim(Weibgu) = "1" Then
                            Kyulkwa = Trim(CStr(tmpRow("js_result") & ""))
                        End If
                        fskCode = WSkcode
                    ElseIf j = 2 Then
                        lskCode = WSkcode
                    End If
                    ' After the second code, TrueCheck makes the code at the label leave the month
                    ' loop as well.
                    If j = 2 Then
                        TrueCheck = True
                        Exit For
                    End If
                End If
            Next tmpRow

NextYYMM:
            If TrueCheck = True Then
                WRs = Nothing
                Exit Do
            End If
            ' Month rollover: 202412 becomes 202501.
            iMM = iMM + 1
            If iMM > 12 Then
                iYY = iYY + 1
                iMM = 1
            End If
            WDate = Format(iYY, "0000") & Format(iMM, "00")
        Loop
    End Sub
    ''' <summary>
    ''' Returns the first two jy_yscode rows joined to yj that have ys_hcode "08", ys_mcode "21" and
    ''' ys_yakgu "1", excluding rows with jy_dc "1". It searches month by month from Symd to Eymd.
    ''' Unlike skCodeSeek, every row counts, blank or not, and each code is cut to five characters.
    ''' Tables always come from JinryoDir, and the query path is WSREC.DBDir.
    ''' </summary>
    Private Sub susulCodeSeek(ByVal Saup As String,
                           ByVal Weibgu As String,
                           ByVal Chart As String,
                           ByVal Yuhyung As String,
                           ByVal Symd As String,
                           ByVal Eymd As String,
                           ByRef fsusulCode As String,
                           ByRef lsusulCode As String)

        Dim WDate As String
        Dim WRs As DataTable
        Dim WSQL, WTableName As String
        Dim iYY, iMM As Integer
        Dim j As Integer
        Dim WSusulcode As String
        Dim wdd1, wdd2 As String
        fsusulCode = ""
        lsusulCode = ""
        '입원년월일 처리
        WDate = Microsoft.VisualBasic.Left(Symd, 6)
        Do While Trim(WDate) <= Microsoft.VisualBasic.Left(Eymd, 6)
            iYY = CInt(Microsoft.VisualBasic.Left(WDate, 4))
            iMM = CInt(Microsoft.VisualBasic.Mid(WDate, 5, 2))
            If Microsoft.VisualBasic.Left(WDate, 6) = Microsoft.VisualBasic.Left(Symd, 6) Then
                wdd1 = Microsoft.VisualBasic.Mid(Symd, 7, 2)
                If Microsoft.VisualBasic.Left(WDate, 6) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                    wdd2 = Microsoft.VisualBasic.Mid(Eymd, 7, 2)
                Else
                    wdd2 = "31"
                End If
            ElseIf Microsoft.VisualBasic.Left(WDate, 6) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                wdd1 = "01"
                wdd2 = Microsoft.VisualBasic.Mid(Eymd, 7, 2)
            Else
                wdd1 = "01"
                wdd2 = "31"
            End If

            ' The ".jy" monthly table is joined with yj, so one statement both filters by the yj
            ' code attributes and reads the row's own fields.
            WTableName = WSREC.JinryoDir & Saup & ".jy" & Microsoft.VisualBasic.Left(WDate, 6)


            WSQL = " SELECT * FROM " & WTableName & ", yj "
            WSQL = WSQL & " WHERE jy_yscode = ys_code "
            WSQL = WSQL & " AND jy_saup = '" & sqlText(Saup) & "' "
            WSQL = WSQL & " AND jy_weibgu = '" & sqlText(Weibgu) & "' "
            WSQL = WSQL & " AND jy_chart = '" & sqlText(Chart) & "' "
            WSQL = WSQL & " AND jy_yuhyung = '" & sqlText(Yuhyung) & "' "
            WSQL = WSQL & " AND jy_dd >= '" & sqlText(wdd1) & "' "
            WSQL = WSQL & " AND jy_dd <= '" & sqlText(wdd2) & "' "
            WSQL = WSQL & " AND ys_hcode = '08' "
            WSQL = WSQL & " AND ys_mcode = '21' "
            WSQL = WSQL & " AND ys_yakgu = '1' "
            WSQL = WSQL & " AND jy_dc <> '1' "

            ' Months are visited in ascending order and rows within a month by jy_dd then jy_dup,
            ' so the first two rows are the earliest in the whole range.
            WSQL = WSQL & " ORDER BY jy_dd ASC, jy_dup ASC "
            WRs = modCommon.My_SELECT(myCon, WSQL, WSREC.DBDir)
            If WRs.Rows.Count = 0 Then
                WRs = Nothing
                GoTo NextYYMM
            End If

            For Each tmpRow As DataRow In WRs.Rows


                WSusulcode = Trim(tmpRow("jk_ycode"))
                j = j + 1
                ' For example, "ABCDEFG" becomes "ABCDE"; shorter codes are kept whole.
                If Len(WSusulcode) > 5 Then WSusulcode = Microsoft.VisualBasic.Left(WSusulcode, 5)
                If j = 1 Then
                    fsusulCode = Trim(WSusulcode)
                ElseIf j = 2 Then
                    lsusulCode = Trim(WSusulcode)
                End If
                If j = 2 Then
                    ' Returns as soon as both codes are set. If the whole range holds only one
                    ' row, lsusulCode stays "".
                    Exit Sub
                End If
            Next tmpRow
            WRs = Nothing
NextYYMM:
            iMM = iMM + 1
            If iMM > 12 Then
                iYY = iYY + 1
                iMM = 1
            End If
            WDate = Format(iYY, "0000") & Format(iMM, "00")

        Loop
    End Sub
    ''' <summary>
    ''' Scans every month from Symd to Eymd for non-cancelled ".jy" rows of the given hCode and
    ''' reduces them to one code in inoutCheck. A non-blank jy_wecode marks one kind of row and a
    ''' blank one the other. For hCode "03" the four outcomes are kept apart; for any other hCode
    ''' only "some rows" versus "none" is reported. hanTrue switches the tables to MisDir.
    ''' </summary>
    Private Sub ToyakJusaSeek(ByVal Saup As String,
                           ByVal Weibgu As String,
                           ByVal Chart As String,
                           ByVal Yuhyung As String,
                           ByVal Jinchal As String,
                           ByVal Symd As String,
                           ByVal Eymd As String,
                           ByVal hCode As String,
                           ByRef inoutCheck As String,
                                  Optional ByVal hanTrue As Boolean = False)

        Dim WDate As String
        Dim WRs As DataTable
        Dim WSQL, WTableName, wPath As String
        Dim iYY, iMM As Integer
        Dim wdd1, wdd2 As String
        Dim inCheck, outCheck As Boolean
        ' The two flags accumulate across all months; the loop never ends early, so every month in
        ' the range is queried.
        inCheck = False
        outCheck = False


        '입원년월일 처리
        WDate = Microsoft.VisualBasic.Left(Symd, 6)
        Do While Trim(WDate) <= Microsoft.VisualBasic.Left(Eymd, 6)
            iYY = CInt(Microsoft.VisualBasic.Left(WDate, 4))
            iMM = CInt(Microsoft.VisualBasic.Mid(WDate, 5, 2))
            If Microsoft.VisualBasic.Left(WDate, 6) = Microsoft.VisualBasic.Left(Symd, 6) Then
                wdd1 = Microsoft.VisualBasic.Mid(Symd, 7, 2)
                If Microsoft.VisualBasic.Left(WDate, 6) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                    wdd2 = Microsoft.VisualBasic.Mid(Eymd, 7, 2)
                Else
                    wdd2 = "31"
                End If
            ElseIf Microsoft.VisualBasic.Left(WDate, 6) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                wdd1 = "01"
                wdd2 = Microsoft.VisualBasic.Mid(Eymd, 7, 2)
            Else
                wdd1 = "01"
                wdd2 = "31"
            End If
            If hanTrue = True Then
                WTableName = WSREC.MisDir & Saup & ".jy" & Microsoft.VisualBasic.Left(WDate, 6)
                wPath = WSREC.MisDir & Saup
            Else
                WTableName = WSREC.JinryoDir & Saup & ".jy" & Microsoft.VisualBasic.Left(WDate, 6)
                wPath = WSREC.JinryoDir & Saup
            End If


            ' DISTINCT means a month returns at most one row per jy_wecode value, which is enough
            ' to tell blank from non-blank.
            WSQL = " SELECT DISTINCT jy_wecode FROM " & WTableName & " "
            WSQL = WSQL & " WHERE jy_saup = '" & sqlText(Saup) & "' "
            WSQL = WSQL & " AND jy_weibgu = '" & sqlText(Weibgu) & "' "
            WSQL = WSQL & " AND jy_chart = '" & sqlText(Chart) & "' "
            WSQL = WSQL & " AND jy_yuhyung = '" & sqlText(Yuhyung) & "' "
            ' The Jinchal filter applies only when Weibgu is "2"; otherwise rows from every
            ' Jinchal count.
            If Trim(Weibgu) = "2" Then
                WSQL = WSQL & " AND jy_jinchal = '" & sqlText(Jinchal) & "' "
            End If
            WSQL = WSQL & " AND jy_dd >= '" & sqlText(wdd1) & "' "
            WSQL = WSQL & " AND jy_dd <= '" & sqlText(wdd2) & "' "
            WSQL = WSQL & " AND jy_hcode = '" & sqlText(hCode) & "' "
            WSQL = WSQL & " AND jy_dc <> '1' "

            WRs = modCommon.My_SELECT(myCon, WSQL, wPath)

            If WRs.Rows.Count = 0 Then
                WRs = Nothing
                GoTo NextYYMM
            End If

            For Each tmpRow As DataRow In WRs.Rows

                ' A non-blank jy_wecode sets inCheck; a blank or null one sets outCheck. Once set,
                ' a flag stays set.
                If Trim(Trim(tmpRow("jy_wecode") & "")) <> "" Then
                    If inCheck = False Then
                        inCheck = True
                    End If
                Else
                    If outCheck = False Then
                        outCheck = True
                    End If
                End If
            Next tmpRow

NextYYMM:
            WRs = Nothing
            iMM = iMM + 1
            If iMM > 12 Then
                iYY = iYY + 1
                iMM = 1
            End If
            WDate = Format(iYY, "0000") & Format(iMM, "00")
        Loop
        ' For "03": both kinds gives "3", non-blank only "1", blank only "2", no rows "4". These
        ' are the four codes toyakNameSeek labels.
        If Trim(hCode) = "03" Then
            If inCheck And outCheck Then
                inoutCheck = "3"
            ElseIf inCheck Then
                inoutCheck = "1"
            ElseIf outCheck Then
                inoutCheck = "2"
            Else
                inoutCheck = "4"
            End If
        Else
            ' For other hCodes, any row at all gives "1" and none gives "2", matching the two
            ' codes jusaNameSeek labels.
            If inCheck Or outCheck Then
                inoutCheck = "1"
            Else
                inoutCheck = "2"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Computes an age in whole years on date Ymd (yyyyMMdd) from Jumin, whose first six digits are
    ''' read as YYMMDD and whose seventh character picks the century. Example: Jumin 850615 with
    ''' seventh digit 1 and Ymd 20240301 gives 2024 - 1985 = 39; since 0615 is after 0301, the
    ''' result is 38.
    ''' </summary>
    Private Function ageGaesan(ByVal Jumin As String,
                               ByVal Ymd As String) As String
        ' 개산나이 계산
        Dim y1 As String 'STRING  년도
        Dim y2 As String 'STRING  년도
        Dim gyJubun As String 'STRING  문자열
        Dim gyYear As String 'STRING  문자열
        Dim gysex As String 'STRING  문자열
        Dim age As String 'STRING  문자열

        ' Any Jumin that is not all numeric, for example one containing a hyphen, returns the
        ' marker "999" instead of an age.
        If Not IsNumeric(Jumin) Then
            ageGaesan = "999"
            Exit Function
        End If

        y1 = Microsoft.VisualBasic.Left(Ymd, 4)
        ' For an eight-character Ymd, y2 holds its MMDD part, compared below with the birth MMDD.
        y2 = Mid(Ymd, 5, 4)
        gysex = Mid(Jumin, 7, 1)
        gyJubun = Microsoft.VisualBasic.Left(Jumin, 2)
        gyYear = Mid(Jumin, 3, 4)


        ' Century rule: "0" or "9" gives 18xx, "3" or "4" gives 20xx, "5" to "8" depend on the
        ' comparison below, and anything else gives 19xx.
        Select Case Trim(gysex)
            Case "0", "9"
                gyJubun = "18" & gyJubun
            Case "3", "4"
                gyJubun = "20" & gyJubun
            Case "5", "6", "7", "8"
                ' The two-digit year is compared as text with Ymd's YYMM. With Ymd 20240301, "24"
                ' is not above "2403" and becomes 2024, while "25" is above it and becomes 1925.
                If Trim(gyJubun) <= Mid(Ymd, 3, 4) Then
                    gyJubun = "20" & gyJubun
                Else
                    gyJubun = "19" & gyJubun
                End If
            Case Else
                gyJubun = "19" & gyJubun
        End Select

        ' The year difference is computed as Long and stored back into the String age.
        age = CLng(y1) - CLng(gyJubun)

        ' If the birth MMDD is still ahead of Ymd's MMDD, the birthday has not yet come that year,
        ' so one is subtracted.
        If gyYear > y2 Then
            age = age - 1
        End If

        ageGaesan = age
    End Function
    ''' <summary>
    ''' Returns doctor_kwamok for the doctor code as of Ymd, or "" when no row applies.
    ''' </summary>
    Private Function kwamokSeek(ByVal Jinchal As String,
                                ByVal Ymd As String) As String
        Dim WRs As DataTable
        Dim WSQL As String

        WSQL = " SELECT doctor_kwamok FROM doctor "
        WSQL = WSQL & " WHERE doctor_code = '" & sqlText(Jinchal) & "' "
        ' A row applies if it began on or before Ymd and either has no doctor_jungji or has one on
        ' or after Ymd.
        WSQL = WSQL & " AND (( doctor_jungji = '' AND doctor_ymd <= '" & sqlText(Ymd) & "' ) "
        WSQL = WSQL & " OR ( doctor_jungji <> '' AND doctor_ymd <= '" & sqlText(Ymd) & "' AND doctor_jungji >= '" & sqlText(Ymd) & "' )) "
        ' With newest-first ordering, row 0 is the most recent applicable entry.
        WSQL = WSQL & " ORDER BY doctor_ymd DESC "
        WRs = modCommon.My_SELECT(myCon, WSQL, WSREC.DBDir)
        If WRs.Rows.Count = 0 Then
            WRs = Nothing
            kwamokSeek = ""
            Exit Function
        End If

        kwamokSeek = Trim(WRs.Rows(0)("doctor_kwamok") & "")
        WRs = Nothing

    End Function
    ''' <summary>
    ''' Returns bsh_jinchal from the earliest bsh row for this chart with bsh_ibymd equal to Ibymd
    ''' and bsh_ymd not after it. If no such row exists, the Jinchal passed in is returned
    ''' unchanged.
    ''' </summary>
    Private Function ibwonJinchalSeek(ByVal Chart As String,
                                      ByVal Ibymd As String,
                                      ByVal Jinchal As String) As String
        Dim WRs As DataTable
        Dim WSQL As String

        WSQL = " SELECT bsh_jinchal, bsh_sayu, bsh_bscode FROM bsh "
        WSQL = WSQL & " WHERE bsh_chart = '" & sqlText(Chart) & "' "
        WSQL = WSQL & " AND bsh_ibymd = '" & sqlText(Ibymd) & "' "
        WSQL = WSQL & " AND bsh_ymd <= '" & sqlText(Ibymd) & "' "

        ' Ascending order puts the earliest bsh_ymd in row 0.
        WSQL = WSQL & " ORDER BY bsh_ymd ASC "
        WRs = modCommon.My_SELECT(myCon, WSQL, WSREC.DBDir)
        If WRs.Rows.Count = 0 Then
            WRs = Nothing
            ibwonJinchalSeek = Jinchal
            Exit Function
        End If

        ibwonJinchalSeek = Trim(WRs.Rows(0)("bsh_jinchal"))
        WRs = Nothing

    End Function

    ''' <summary>
    ''' Maps the trimmed two-digit codes "01" to "10" to their labels. Any other code, including an
    ''' unpadded "1", assigns nothing, so the function returns Nothing.
    ''' </summary>
    Private Function sanghaeNameSeek(ByVal Sanghae As String) As String
        Select Case Trim(Sanghae)
            Case "01"
                sanghaeNameSeek = "자동차교통사고"
            Case "02"
                sanghaeNameSeek = "기타의교통사고"
            Case "03"
                sanghaeNameSeek = "운동중의 사고"
            Case "04"
                sanghaeNameSeek = "불의의 전도.추락사고"
            Case "05"
                sanghaeNameSeek = "기계.흉기에 의한 불의의 사고"
            Case "06"
                sanghaeNameSeek = "농약.가스.유독동식물에 의한 불의의 사고"
            Case "07"
                sanghaeNameSeek = "자상(고의적인 경우)"
            Case "08"
                sanghaeNameSeek = "타상(고의적인 경우)"
            Case "09"
                sanghaeNameSeek = "이외의 원인에 의한사고"
            Case "10"
                sanghaeNameSeek = "미상"
        End Select

    End Function
    ''' <summary>
    ''' Maps codes "1" to "5" to labels; any other code returns Nothing. Its input matches the
    ''' js_result value that skCodeSeek places in Kyulkwa.
    ''' </summary>
    Private Function kyulkwaNameSeek(ByVal Kyulkwa As String) As String
        Select Case Trim(Kyulkwa)
            Case "1"
                kyulkwaNameSeek = "호전.완쾌"
            Case "2"
                kyulkwaNameSeek = "호전안됨"
            Case "3"
                kyulkwaNameSeek = "진단뿐"
            Case "4"
                kyulkwaNameSeek = "가망없는 퇴원"
            Case "5"
                kyulkwaNameSeek = "사망"
        End Select

    End Function
    ''' <summary>
    ''' Maps codes "1" to "4" to labels; any other code returns Nothing.
    ''' </summary>
    Private Function tetypeNameSeek(ByVal teType As String) As String
        Select Case Trim(teType)
            Case "1"
                tetypeNameSeek = "정상퇴원"
            Case "2"
                tetypeNameSeek = "자의퇴원"
            Case "3"
                tetypeNameSeek = "전원"
            Case "4"
                tetypeNameSeek = "탈원"
        End Select

    End Function
    ''' <summary>
    ''' Maps codes "1" to "3" to labels; any other code returns Nothing.
    ''' </summary>
    Private Function ibloadNameSeek(ByVal ibLoad As String) As String
        Select Case Trim(ibLoad)
            Case "1"
                ibloadNameSeek = "외래"
            Case "2"
                ibloadNameSeek = "응급실"
            Case "3"
                ibloadNameSeek = "기타"
        End Select

    End Function
    ''' <summary>
    ''' Maps codes "1" and "2" to labels; any other code returns Nothing.
    ''' </summary>
    Private Function doloadNameSeek(ByVal doLoad As String) As String
        Select Case Trim(doLoad)
            Case "1"
                doloadNameSeek = "직접내원"
            Case "2"
                doloadNameSeek = "다른기관의뢰"
        End Select

    End Function
    ''' <summary>
    ''' Maps "1" and "2", the two values ToyakJusaSeek produces for hCodes other than "03", to
    ''' labels; any other code returns Nothing.
    ''' </summary>
    Private Function jusaNameSeek(ByVal Jusa As String) As String
        Select Case Trim(Jusa)
            Case "1"
                jusaNameSeek = "주사함"
            Case "2"
                jusaNameSeek = "주사안함"
        End Select

    End Function
    ''' <summary>
    ''' Maps "1" to "4", the values ToyakJusaSeek produces for hCode "03", to labels; any other code
    ''' returns Nothing.
    ''' </summary>
    Private Function toyakNameSeek(ByVal Toyak As String) As String
        Select Case Trim(Toyak)
            Case "1"
                toyakNameSeek = "원내처방"
            Case "2"
                toyakNameSeek = "원외처방"
            Case "3"
                toyakNameSeek = "원내.외 모두처방"
            Case "4"
                toyakNameSeek = "처방안함"
        End Select

    End Function
    ''' <summary>
    ''' Maps codes "1" to "6" to labels; any other code returns Nothing.
    ''' </summary>
    Private Function typeNameSeek(ByVal yType As String) As String
        Select Case Trim(yType)
            Case "1"
                typeNameSeek = "일반"
            Case "2"
                typeNameSeek = "국민건강보험"
            Case "3"
                typeNameSeek = "산재보험"
            Case "4"
                typeNameSeek = "자동차보험"
            Case "5"
                typeNameSeek = "의료급여"
            Case "6"
                typeNameSeek = "기타"
        End Select
    End Function
    ''' <summary>
    ''' Sets the two numeric fields of the record to 0 and every text field to "".
    ''' </summary>
    Private Sub wplRecordClear(ByVal wplR As wPListRecord)
        wplR.Auto = 0
        wplR.Yoyangkiho = ""
        wplR.Ilyun = 0
        wplR.Month = ""
        wplR.Saup = ""
        wplR.Weibgu = ""
        wplR.Chart = ""
        wplR.Yuhyung = ""
        wplR.Jinchal = ""
        wplR.Ymd = ""
        wplR.Suname = ""
        wplR.Kwamok = ""
        wplR.Sex = ""
        wplR.Birth = ""
        wplR.Age = ""
        wplR.Post = ""
        wplR.Juso = ""
        wplR.fskCode = ""
        wplR.lskCode = ""
        wplR.Sanghae = ""
        wplR.fsusulCode = ""
        wplR.lsusulCode = ""
        wplR.Jusa = ""
        wplR.Toyak = ""
        wplR.Type = ""
        wplR.Bigo = ""
        wplR.hosType = ""
        wplR.inPurpose = ""
        wplR.LineR = ""
    End Sub
    ''' <summary>
    ''' Sets the two numeric fields of the record to 0 and every text field to "", including the
    ''' consult and ADL fields.
    ''' </summary>
    Private Sub iplRecordClear(ByVal iplR As iPListRecord)
        iplR.Auto = 0
        iplR.Yoyangkiho = ""
        iplR.Ilyun = 0
        iplR.Month = ""
        iplR.Saup = ""
        iplR.Weibgu = ""
        iplR.Chart = ""
        iplR.Yuhyung = ""
        iplR.Ibymd = ""
        iplR.Teymd = ""
        iplR.Suname = ""
        iplR.Kwamok = ""
        iplR.Sex = ""
        iplR.Birth = ""
        iplR.Age = ""
        iplR.Post = ""
        iplR.Juso = ""
        iplR.fskCode = ""
        iplR.lskCode = ""
        iplR.Sanghae = ""
        iplR.fsusulCode = ""
        iplR.lsusulCode = ""
        iplR.Kyulkwa = ""
        iplR.teType = ""

        iplR.ibLoad = ""
        iplR.doLoad = ""


        iplR.Type = ""
        iplR.Bigo = ""
        iplR.hosType = ""
        iplR.inPurpose = ""
        iplR.yConsult = ""
        iplR.yConsultPurpose = ""
        iplR.ADL1 = ""
        iplR.ADL2 = ""
        iplR.ADL3 = ""
        iplR.ADL4 = ""

        iplR.LineR = ""
    End Sub

    ' sqlText is built once, as SqlText in frmNhicPatientList.LoadSave.vb (same signature; a second copy does not compile).
    ' ''' <summary>
    ' ''' Escapes a value for a single-quoted MySQL literal: each backslash and each quote is doubled,
    ' ''' so O'B\ becomes O''B\\. Nothing becomes an empty string.
    ' ''' </summary>
    ' Private Function sqlText(ByVal Value As String) As String
        ' Return Replace(Replace(Value & "", "\", "\\"), "'", "''")
    ' End Function

End Class
