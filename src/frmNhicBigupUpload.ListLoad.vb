' Builds the month's upload list for the current selection and records the run in a log row.
' listLoad deletes or keeps an existing list, creates the log record in the form-level nlogR, runs
' the list passes, and then displays the result. The inpatient pass walks it/ich rows per chart.
' For each distinct visit date found in the month table jr plus ym, it derives a code, reads its
' latest price row, and inserts a list row. After each insert it bumps nlogR.bigupCount and writes
' it back at once, so nlogR must be set before any pass runs.
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports pelnodexCalculateStructure
Imports pelnodexModCommon.clsCalcModule
Imports pelnodexModCommon.modCommon
Imports pelnodexVarSetup

Partial Public Class frmNhicBigupUpload
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Copies onlogR's counters into the log row whose nbl_auto equals onlogR.Auto. If no row
    ''' matches, nothing changes. Timestamps come from MySQL now() as 14-digit yyyyMMddHHmmss
    ''' strings. It runs after every inserted list row and once more at the end of listLoad with
    ''' isLast True.
    ''' </summary>
    Private Sub nlogTableUpdate(ByRef onlogR As nhicBigupLogRecord, Optional ByVal isLast As Boolean = False)
        Dim nQuery As String = " UPDATE nhicbiguplog SET "
        ' The end stamp goes first and ends in a comma so the fixed chain of comma-terminated
        ' fields stays valid SQL; nbl_mdate is always last, with no trailing comma.
        If isLast Then
            nQuery += vbLf + " nbl_edate = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), "
        End If
        nQuery += vbLf + " nbl_totalcount = " & onlogR.totalCount & ", "
        nQuery += vbLf + " nbl_bigupcount = " & onlogR.bigupCount & ", "
        nQuery += vbLf + " nbl_errorcount = " & onlogR.errorCount & ", "
        nQuery += vbLf + " nbl_errorcodecount = " & onlogR.errorCodeCount & ", "
        nQuery += vbLf + " nbl_mdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') "
        nQuery += vbLf + " WHERE nbl_auto = " & onlogR.Auto & " "


        My_EXECUTE(myCon, nQuery, WSREC.DBDir)

    End Sub
    ''' <summary>
    ''' Starts a new log record from the selection's Saup and Ym plus this computer's name and the
    ''' user's ID. It inserts the record before returning, so the row exists before any pass updates
    ''' it.
    ''' </summary>
    Private Function nlogRecordSetting(ByVal oselR As selectRecord) As nhicBigupLogRecord
        nlogRecordSetting = New nhicBigupLogRecord
        With nlogRecordSetting
            .Initialize()

            .Saup = oselR.Saup
            .Ym = oselR.ym

            .Computer = COMNAME
            .userID = busrR.ID

            nlogTableInsert(nlogRecordSetting)
        End With
    End Function

    ''' <summary>
    ''' Inpatient pass, called only when Setup208 is "Y". The selection start is first clamped to
    ''' the Setup209 date. Dates are yyyymmdd strings, so text comparison orders them correctly.
    ''' Example: Setup209 20240110, Symd 20240101, Eymd 20240131 gives Symd 20240110. If Setup209 is
    ''' after Eymd, the pass does nothing.
    ''' </summary>
    Private Sub bigupIbwonStart(ByVal oselR As selectRecord)
        Dim nRS As DataTable
        Dim nQuery As String

        Dim titCount, qtrec As Integer
        Dim oittR As New clsCalculateStructure.ittRecord

        Dim tChart As String = ""
        Dim tChartLast As String = ""
        Dim SearchFymd As String = ""
        Dim searchLymd As String = ""

        If Trim(WSREC.Setup209) <= Trim(oselR.Eymd) Then
            If Trim(WSREC.Setup209) > Trim(oselR.Symd) Then
                oselR.Symd = Trim(WSREC.Setup209)
            End If

        Else
            Exit Sub
        End If

        Bar.Value = 0 : Bar.Text = ""

        ' Keeps ich periods that overlap the selection: they start on or before Eymd and are
        ' either open (empty end) or end on or after Symd. The kwamok filters compare strings
        ' against '80'.
        nQuery = " SELECT * FROM it, ich " & vbCrLf &
                 "            WHERE it_auto = ch_itauto " & vbCrLf &
                 "            AND ch_startymd <= '" & MySqlHelper.EscapeString(oselR.Eymd & "") & "' " & vbCrLf &
                 "            AND ( ch_endymd = '' OR ( ch_endymd <> '' AND ch_endymd >= '" & MySqlHelper.EscapeString(oselR.Symd & "") & "' )) " & vbCrLf &
                 "            AND ch_jabo < '1' "
        If oselR.onlyHanbang Then
            nQuery += vbLf & " AND ch_kwamok >= '80' "
        End If
        If oselR.onlyYangbang Then
            nQuery += vbLf & " AND ch_kwamok < '80' "
        End If

        nQuery += vbLf & " ORDER BY it_chart ASC, it_ibymd ASC, ch_startymd ASC "

        nRS = My_SELECT(myCon, nQuery, WSREC.DBDir)
        If nRS.Rows.Count < 1 Then
            nRS.Dispose() : nRS = Nothing : Exit Sub
        End If
        qtrec = 0 : titCount = nRS.Rows.Count

        For Each nR As DataRow In nRS.Rows
            Application.DoEvents()

            qtrec = qtrec + 1
            ' Only the first of consecutive rows with the same it_auto is calculated. Under this
            ' ordering, that is the row with the earliest ch_startymd.
            tChart = nR("it_auto")
            If Trim(tChartLast) <> Trim(tChart) Then
                tChartLast = tChart
                With oittR
                    .Initialize()
                    .Chart = Trim(nR("it_chart") & "")
                    .Ibymd = Trim(nR("it_ibymd") & "")
                    .Teymd = Trim(nR("it_teymd") & "")

                    ' The search window is the overlap of the stay with the selection. Example:
                    ' Ibymd 20231225 with an empty Teymd and a selection of 20240110–20240131
                    ' gives Fymd 20240110 and Lymd 20240131.
                    SearchFymd = .Ibymd
                    If Trim(SearchFymd) < Trim(oselR.Symd) Then
                        SearchFymd = oselR.Symd
                    End If
                    searchLymd = .Teymd
                    If Trim(searchLymd) = "" Or Trim(searchLymd) > Trim(oselR.Eymd) Then
                        searchLymd = oselR.Eymd
                    End If

                    .Tetime = Trim(nR("it_tetime") & "")
                    .Yuhyung = Trim(nR("ch_yuhyung") & "")

                    .Jinchal = Trim(nR("it_jinchal") & "")
                    .bscode = Trim(nR("it_bscode") & "")
                    .Gubun = Trim(nR("it_gubun") & "")

                    .Startymd = Trim(nR("ch_startymd") & "")
                    .Endymd = Trim(nR("ch_endymd") & "")
                    .Saup = Trim(nR("ch_saup") & "")
                    .Kwamok = Trim(nR("ch_kwamok") & "")

                    .reInIndex = reIbwonIndexSeek(.Chart, .Ibymd, .Teymd, .Startymd, .Endymd, .Yuhyung)

                    Call bigupIbwonCalculate(oselR, oittR, SearchFymd, searchLymd, (Trim(.Kwamok) >= "80"))

                End With
            End If

            ' Progress counts every row, including skipped ones. Example: row 3 of 12 gives
            ' CInt(25.0) = 25 %.
            Bar.Value = CInt(qtrec / titCount * 100) : Bar.Text = Bar.Value & " %"
        Next

        nRS.Dispose() : nRS = Nothing

    End Sub
    ''' <summary>
    ''' Chooses the ys/jk or hys/hjk table pair by tHanbang. It joins only price rows dated on or
    ''' before Ymd and sorts them newest first, so row 0 is the price in force on Ymd. It returns
    ''' False, leaving obcR freshly initialized, when no row exists.
    ''' </summary>
    Private Function ysCodeRead(ByRef obcR As bigupCodeRecord, ByVal ysCode As String, ByVal Ymd As String,
                                Optional ByVal tHanbang As Boolean = False) As Boolean
        obcR.Initialize()

        Dim nRS As DataTable
        Dim nQuery As String

        Dim tTABJY As String = IIf(tHanbang, "hys", "ys")
        Dim tTABJK As String = IIf(tHanbang, "hjk", "jk")

        nQuery = " SELECT ys_code AS jy_yscode, jk_kormyung AS jy_myung, jk_ildanga AS jy_danga, 1 AS jy_quantity, " &
                 "ys_yakgu AS ys_yakgu, ys_hmcode AS ys_hmcode, ys_etc23 AS ys_etc23, ys_etc24 AS ys_etc24, "
        ' The two table sets keep this value in different columns; both are aliased to ys_notjumsu
        ' for jyReadFromRs.
        nQuery += vbLf & " ys_etc25 AS ys_etc25, " & IIf(tHanbang, "ys_notjumsu", "ys_etc4") & " AS ys_notjumsu "
        nQuery += vbLf & " FROM " & tTABJY & " "
        nQuery += vbLf & " INNER JOIN " & tTABJK & " ON ( ys_code = jk_code AND jk_ymd <= '" & MySqlHelper.EscapeString(Ymd & "") & "' ) "
        nQuery += vbLf & " WHERE ys_code = '" & MySqlHelper.EscapeString(ysCode & "") & "' "
        nQuery += vbLf & " ORDER BY jk_ymd DESC "

        nRS = My_SELECT(myCon, nQuery, WSREC.DBDir)
        If nRS.Rows.Count < 1 Then
            ysCodeRead = False
        Else
            obcR = jyReadFromRs(nRS.Rows(0), Ymd, tHanbang)
            ysCodeRead = True
        End If

        nRS.Dispose() : nRS = Nothing

    End Function

    ''' <summary>
    ''' Builds list rows for one stay from the month table jr plus oselR.ym. jinryoDbSetting is
    ''' called with oselR before the select, which reads from oselR.jinryoDb. Only rows with
    ''' jr_weibgu '1' matching the stay's Saup, Chart and Yuhyung within Fymd..Lymd are read.
    ''' </summary>
    Private Sub bigupIbwonCalculate(ByVal oselR As selectRecord, ByVal oittR As clsCalculateStructure.ittRecord,
                                    ByVal Fymd As String, ByVal Lymd As String,
                                    Optional ByVal tHanbang As Boolean = False)

        Dim nRS As DataTable
        Dim nQuery As String

        Dim ojrR As New clsCalculateStructure.jrRecord

        Dim majaNo As String = ""
        Dim jyCode As String
        Dim InpTable As String
        Dim nblR As New nhicBigupListRecord
        Dim obcR As New bigupCodeRecord

        jinryoDbSetting(oselR, tHanbang)

        InpTable = "jr" & oselR.ym

        ' Decryptsql adds the column aliased jrjumin, which jrReadFromRs reads in place of
        ' jr_jumin.
        nQuery = " SELECT *, " & Decryptsql("jr_jumin", "jrjumin") & " FROM " & InpTable & " "
        nQuery += " WHERE jr_saup = '" & MySqlHelper.EscapeString(oittR.Saup & "") & "' "
        nQuery += " AND jr_weibgu = '1' "
        nQuery += " AND jr_chart= '" & MySqlHelper.EscapeString(oittR.Chart & "") & "' "
        nQuery += " AND jr_yuhyung = '" & MySqlHelper.EscapeString(oittR.Yuhyung & "") & "' "
        nQuery += " AND jr_ymd >= '" & MySqlHelper.EscapeString(Fymd & "") & "' "
        nQuery += " AND jr_ymd <= '" & MySqlHelper.EscapeString(Lymd & "") & "' "
        nQuery += " ORDER BY jr_ymd ASC, jr_jinchal ASC "

        nRS = My_SELECT(myCon, nQuery, oselR.jinryoDb)
        If nRS.Rows.Count < 1 Then
            nRS.Dispose() : nRS = Nothing : Exit Sub
        End If

        For Each nR As DataRow In nRS.Rows

            ojrR = jrReadFromRs(nR)

            ' Rows are sorted by date, so only the first row of each date (lowest jr_jinchal) is
            ' examined. If that row has Toyak 1, the date produces nothing, even if later rows on
            ' the same date differ.
            If Trim(majaNo) <> Trim(ojrR.Ymd) Then
                majaNo = Trim(ojrR.Ymd)

                If ojrR.Toyak <> 1 Then

                    With ojrR
                        ' Replaces the row's Jinchal with the value found from chart, admission
                        ' date, visit date and bscode.
                        .Jinchal = bshJinchalSeek(myCon, .Chart, oittR.Ibymd, .Ymd, oittR.bscode)

                        ' Skips a date when the stay has Gubun "2", the date is the discharge
                        ' date, and a discharge time is set. An empty bscode also skips the date.
                        If Not (Trim(oittR.Gubun) = "2" And Trim(.Ymd) = Trim(oittR.Teymd) And Trim(oittR.Tetime) <> "") AndAlso Trim(oittR.bscode) <> "" Then

                            Dim majaBscode As String = oittR.bscode
                            Dim majaYmd As String = .Ymd
                            Dim majaYuhyung As String = .Yuhyung
                            Dim majaWard As String = ""
                            jyCode = roomClassCodeSeek(majaBscode, majaYmd, majaYuhyung, majaWard)

                            ' An empty code from roomClassCodeSeek means no row for this date.
                            If Trim(jyCode) <> "" Then
                                If ysCodeRead(obcR, jyCode, ojrR.Ymd, tHanbang) Then
                                    ' Only rows accepted by nblRecordSetting are inserted. Each
                                    ' insert issues its own log UPDATE.
                                    If nblRecordSetting(ojrR, obcR, oselR, nblR, tHanbang) Then
                                        nblTableInsert(nblR)
                                        nlogR.bigupCount += 1
                                        nlogTableUpdate(nlogR)
                                    End If
                                End If
                            End If
                        End If
                    End With
                End If

            End If
        Next

        nRS.Dispose() : nRS = Nothing

    End Sub

    ''' <summary>
    ''' Maps one jr row to a jrRecord. Auto, Age and Toyak are assigned without &amp; "", so those
    ''' columns must not be DBNull. Jumin is decrypted according to the row's jr_enctype.
    ''' </summary>
    Private Function jrReadFromRs(ByVal dR As DataRow) As clsCalculateStructure.jrRecord
        jrReadFromRs = New clsCalculateStructure.jrRecord

        With jrReadFromRs
            .Initialize()

            .Auto = dR("jr_auto")
            .Saup = Trim(dR("jr_saup") & "")
            .Weibgu = Trim(dR("jr_weibgu") & "")
            .Chart = Trim(dR("jr_chart") & "")
            .Yuhyung = Trim(dR("jr_yuhyung") & "")
            .Jinchal = Trim(dR("jr_jinchal") & "")
            .Ymd = Trim(dR("jr_ymd") & "")
            .Chojae = Trim(dR("jr_chojae") & "")
            .Age = dR("jr_age")
            .Suname = Trim(dR("jr_suname") & "")
            .Jumin = DecryptValue(Trim(dR("jrjumin") & ""), Trim(dR("jr_enctype") & ""))
            .Kwamok = Trim(dR("jr_kwamok") & "")
            .Toyak = dR("jr_toyak")
            .EncType = Trim(dR("jr_enctype") & "")
        End With

    End Function
    ''' <summary>
    ''' Unpacks the packed ys_etc25 value: its first character is Subject, its second is Gubun, and
    ''' the rest from position 3 is Name. Example: "12ABC" gives Subject "1", Gubun "2", Name "ABC".
    ''' Shorter strings give empty parts. yCode is looked up by ysCode for the same date.
    ''' </summary>
    Private Function jyReadFromRs(ByVal dR As DataRow, ByVal Ymd As String, Optional ByVal tHanbang As Boolean = False) As bigupCodeRecord
        jyReadFromRs = New bigupCodeRecord

        Dim nHmCode As String = Trim(dR("ys_hmcode") & "")
        Dim nEtc25 As String = Trim(dR("ys_etc25") & "")

        With jyReadFromRs
            .Initialize()

            .Code = Trim(dR("ys_etc24") & "")
            .Name = Trim(Mid(nEtc25, 3))
            .Subject = Strings.Left(nEtc25, 1)
            .subjectName = nhicSubjectNameSeek(.Subject)

            .ysCode = Trim(dR("jy_yscode") & "")

            .yCode = yCodeSeek(.ysCode, Ymd, False)

            .ysName = Trim(dR("jy_myung") & "")
            .Yakgu = Trim(dR("ys_yakgu") & "")
            .notJumsu = Trim(dR("ys_notjumsu") & "")

            ' IIf evaluates both arguments, so both lookups run on each call and only one result
            ' is kept. Each receives the first two and the next two characters of ys_hmcode plus
            ' Yakgu.
            .hmCode = IIf(tHanbang, nhicHmCodeSeekH(Strings.Left(nHmCode, 2), Mid(nHmCode, 3, 2), .Yakgu), nhicHmCodeSeek(Strings.Left(nHmCode, 2), Mid(nHmCode, 3, 2), .Yakgu))

            .Gubun = Mid(nEtc25, 2, 1)
            .gubunName = nhicGubunNameSeek(.Gubun)

            .Danga = dR("jy_danga")
            ' jy_quantity is the constant 1 from ysCodeRead's query.
            .Quantity = RoundD(dR("jy_quantity"), 2)

        End With

    End Function

    ''' <summary>
    ''' Entry point for building the list. If selRecordSetting rejects the input, nothing happens.
    ''' </summary>
    Private Sub listLoad()
        Dim oselR As New selectRecord

        If Not selRecordSetting(oselR) Then Exit Sub

        ' When a list already exists for this month and Yoyangno, the prompt offers three choices.
        ' Yes deletes it and rebuilds. No jumps straight to display, creating no log row and
        ' running no passes. Cancel stops.
        If nhicBigupListExist(oselR.ym, WKSREC(oselR.Saup).Yoyangno) Then
            ' Val(ym) formatted with "0000년 00월" turns 202401 into "2024년 01월".
            Dim tAnswer As MsgBoxResult = MsgBox(Format(Val(oselR.ym), "0000년 00월") & "로 조회된 자료가 존재합니다.!!" & vbNewLine &
                      " 재조회하시겠습니까?" & vbNewLine & vbNewLine &
                      " ( 재조회하면 기존자료를 삭제하고 다시 조회합니다. )" & vbNewLine & vbNewLine &
                      "   예(Y) ===> 재조회" & vbNewLine &
                      "   아니오(N)  ===> 조회된 자료 화면표시" & vbNewLine &
                      "   취소 ===> 진행안함", MsgBoxStyle.YesNoCancel, "한 빛 정 보 (주)")

            If tAnswer = MsgBoxResult.Cancel Then Exit Sub

            If tAnswer = MsgBoxResult.No Then
                Call buttonEnabled(False)
                GoTo skipDeleteList
            End If

            Call nhicBigupListDelete(oselR.ym, WKSREC(oselR.Saup).Yoyangno)

        End If

        ' Buttons stay disabled for the whole run and are re-enabled only after display.
        Call buttonEnabled(False)

        nlogR = nlogRecordSetting(oselR)

        ' If either only-flag is set, only the matching pass or passes run. Otherwise, the
        ' non-flag pass runs unless HanLocalYn is set and Setup18 is not "Y", and the flagged pass
        ' runs only when isYH is set.
        If oselR.onlyHanbang Or oselR.onlyYangbang Then
            If oselR.onlyYangbang Then : Call jinryoListStart(oselR) : End If
            If oselR.onlyHanbang Then : Call jinryoListStart(oselR, True) : End If
        Else
            If Not (WSREC.HanLocalYn And UCase(WSREC.Setup18) <> "Y") Then
                Call jinryoListStart(oselR, False)
            End If
            If oselR.isYH Then : Call jinryoListStart(oselR, True) : End If
        End If

        If Trim(WSREC.Setup208) = "Y" Then
            Call bigupIbwonStart(oselR)
        End If


        ' The final update stamps nbl_edate; per-row updates never do.
        Call nlogTableUpdate(nlogR, True)

skipDeleteList:

        Call nhicBigupListDisplay(oselR)

        Call buttonEnabled(True)

    End Sub

    ''' <summary>
    ''' The running count is kept as an integer in Tag, and Text shows it with "#,###". For example,
    ''' 1234 displays as "1,234".
    ''' </summary>
    Private Sub errorCountAdding()
        Dim tVal As Integer = Val(txtErrorCount.Tag) + 1

        With txtErrorCount
            .Text = Format(tVal, "#,###")
            .Tag = tVal

        End With

    End Sub
    Private Sub codeCountAdding()
        Dim tVal As Integer = Val(txtCodeCount.Tag) + 1

        With txtCodeCount
            .Text = Format(tVal, "#,###")
            .Tag = tVal

        End With

    End Sub


End Class
