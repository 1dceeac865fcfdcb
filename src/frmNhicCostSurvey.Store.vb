' Maps fee codes to item-category and type-column values, stores one header row per visit in
' nhicTable with its detail lines in nhicCodeTable, and builds the per-saup queries that read jr
' tables. TableInsert runs the whole write path: nlAutoSeek looks up the header, maxIlyunSeek
' numbers a new one, and nhicSubTableInsert then writes each detail line using nlAutoSeek,
' maxCodeDupSeek and nclAutoSeek. Every statement is built by string concatenation on the shared
' myCon connection. Text values go through SqlEscape, while numbers are spliced in unquoted.
' wereStart loops over saup values, and unionQuerySetting and sqlMaking produce the read query for
' one saup.
Imports MySql.Data.MySqlClient
Imports FarPoint.Excel
Imports pelnodexCalculateStructure.clsSangbyungStructure
Imports pelnodexModels.DentalCalcuModel
Imports pelnodexModels.DentalReceiveModel
Imports pelnodexModCommon.modCommon


Partial Public Class frmNhicCostSurvey
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Turns Nothing into an empty string before escaping, so the result always goes safely inside
    ''' the single quotes that callers wrap around it.
    ''' </summary>
    Private Shared Function SqlEscape(value As String) As String
        Return MySqlHelper.EscapeString(If(value, ""))
    End Function

#Region "nhicHmSeekYh 급여 코드별로 연관된 항목분류"
    ''' <summary>
    ''' Rules are checked in a fixed priority order: bonIndex "1" gives "18" and "3" gives "19",
    ''' then Gu "A" or "B" gives "20", and only after that is hCode mapped. For example, with hCode
    ''' "08" and Yakgu "1", mCode "31…" returns "20" and mCode "21…" returns "07", but bonIndex "1"
    ''' would return "18" before either test runs.
    ''' </summary>
    Private Function nhicHmSeekYH(hCode As String, mCode As String, bonIndex As String, Gu As String, Yakgu As String) As String
        Dim RetStr As String = Trim(bonIndex)
        Select Case RetStr
            Case "1"
                Return "18"
            Case "3"
                Return "19"
        End Select
        Select Case UCase(Gu)
            Case "A", "B"
                Return "20"
        End Select
#Disable Warning BC42016
        Select Case Trim(hCode)
#Enable Warning BC42016
            Case "01"           '진찰료
                Return "01"
            Case "02"
                Select Case Strings.Left(mCode, 1)
                    Case "9"
                        Return "03"
                    Case Else
                        Return "02"
                End Select
            Case "03"
                Return "04"
            Case "04"
                Return "05"
            Case "06"
                Return "12"
            Case "08"
                Select Case Trim(Yakgu)
                    Case "8"
                        Return "11"
                    Case Else
                        ' Only the first character of mCode is tested here, and it is tested only
                        ' when Yakgu is not "8".
                        If Strings.Left(mCode, 1) = "3" Then
                            Return "20"
                        Else
                            Return "07"
                        End If
                End Select
            Case "09"
                Select Case Strings.Left(mCode, 1)
                    Case "3"
                        Return "17"
                    Case Else
                        Return "08"
                End Select
            Case "10"
                Select Case Strings.Left(mCode, 1)
                    Case "2"
                        Return "10"
                    Case Else
                        Return "09"
                End Select
            Case "11"
                Return "14"
            Case "12"
                Select Case Strings.Left(mCode, 1)
                    Case "2"
                        Return "16"
                    Case Else
                        Return "15"
                End Select
            Case Else
                Return "20"
        End Select
    End Function
#End Region

#Region "nhicHmSeekHH 급여 코드별로 연관된 항목분류"
    ''' <summary>
    ''' Like nhicHmSeekYH, except there is no bonIndex "3" or Gu check, and hCode values have
    ''' different targets here: "04" gives "07", "05" gives "08", "07" gives "20".
    ''' </summary>
    Private Function nhicHmSeekHH(hCode As String, mCode As String, bonIndex As String, Gu As String, Yakgu As String) As String
        Dim RetStr As String = Trim(bonIndex)
        Select Case RetStr
            Case "1"
                Return "18"
        End Select
#Disable Warning BC42016
        Select Case Trim(hCode)
#Enable Warning BC42016
            Case "01"
                Return "01"
            Case "02"
                Select Case Strings.Left(mCode, 1)
                    Case "9"
                        Return "03"
                    Case Else
                        Return "02"
                End Select
            Case "03"
                ' Compares the whole trimmed mCode, not its first character, so only an exact "40"
                ' gives "13".
                Select Case Trim(mCode)
                    Case "40"
                        Return "13"
                    Case Else
                        Return "04"
                End Select
            Case "04"
                Return "07"
            Case "05"
                Return "08"
            Case "06"
                Return "12"
            Case "07"
                Return "20"
            Case "15"
                Select Case Trim(mCode)
                    Case "84"
                        Return "13"
                    Case Else
                        Return "20"
                End Select
            Case Else
                Return "20"
        End Select
    End Function
#End Region

#Region "nhicHmSeekHY 급여 코드별로 연관된 항목분류"
    ''' <summary>
    ''' Same bonIndex and hCode "01"/"02" handling as nhicHmSeekHH, but "07" maps to "13" and any
    ''' unlisted hCode falls to "24" instead of "20".
    ''' </summary>
    Private Function nhicHmSeekHY(hCode As String, mCode As String, bonIndex As String, Gu As String, Yakgu As String) As String
        Dim RetStr As String = Trim(bonIndex)
        Select Case RetStr
            Case "1"
                Return "18"
        End Select
        Select Case Trim(hCode)
            Case "01"           '의료급여
                Return "01"
            Case "02"
                Select Case Strings.Left(mCode, 1)
                    Case "9"
                        Return "03"
                    Case Else
                        Return "02"
                End Select
            Case "03"
                Return "04"
            Case "04"
                Return "07"
            Case "05"
                Return "08"
            Case "06"
                Return "12"
            Case "07"
                Return "13"
            Case Else
                Return "24"
        End Select
    End Function
#End Region

#Region "SusulCodeSeek 수술코드를 찾아드립니다."
    ''' <summary>
    ''' Picks the yCode of the most expensive line with hCode "08", mCode "21" and Yakgu "1", cut to
    ''' its first five characters, or returns "" when none qualifies.
    ''' </summary>
    Private Function SusulCodeSeek(nclR() As nhicCodeListRecord) As String
        Dim i As Long
        Dim iMax As Long = UBound(nclR)
        Dim RetStr As String = ""
        Dim MaxDanga As Double
        ' Starts at index 1, so element 0 of the array is never examined.
        For i = 1 To iMax
            With nclR(i)
                If Trim(.hCode) = "08" And Trim(.mCode) = "21" And Trim(.Yakgu) = "1" Then
                    ' Because MaxDanga starts at 0 and the test is strict, a line with Danga 0 or
                    ' below is never chosen, and on equal prices the earlier line wins.
                    If MaxDanga < .Danga Then
                        MaxDanga = .Danga
                        RetStr = .yCode
                    End If
                End If
            End With
        Next i
        Return Strings.Left(RetStr, 5)
    End Function
#End Region

#Region "nhicYuhyungSeek 급여시 산출내역별 유형 COLUMN 설정"
    ''' <summary>
    ''' Chooses the type-column value from the trimmed Yuhyung: "04" gives "1", "07" gives "5", "08"
    ''' gives "6", and anything else gives "4". For "05" the result depends on Jongbl: "1" or "4"
    ''' gives "2", and for example "2" gives "3".
    ''' </summary>
    Private Function nhicYuhyungSeek(Yuhyung As String, Jongbl As String) As String
        Dim RetStr As String = Trim(Yuhyung)
        Select Case RetStr
            Case "04"
                Return "1"
            Case "05"
                If Trim(Jongbl) = "1" Or Trim(Jongbl) = "4" Then
                    Return "2"
                Else
                    Return "3"
                End If
            Case "07"                       '의료급여 보철료
                Return "5"
            Case "08"                       '의료급여시
                Return "6"
            Case Else
                Return "4"
        End Select
    End Function
#End Region

#Region "maxIlyunSeek 최대 일련번호 찾기"
    Private Function maxIlyunSeek() As Integer
        ' IFNULL turns the MAX of an empty table into 0, so the query returns one row and the next
        ' number becomes 1.
        Dim strSql As String = " SELECT IFNULL(MAX(nl_ilyun), 0) AS ilyun FROM " & nhicTable
        Dim dt As DataTable = My_SELECT(myCon, strSql, "test")
        If dt.Rows.Count < 1 Then
            maxIlyunSeek = 1
        Else
            maxIlyunSeek = dt.Rows(0)("Ilyun") + 1
        End If
        dt.Dispose()
        dt = Nothing
    End Function
#End Region

#Region "nlAutoSeek 급여비 기초 Record 존재 유무 판단 Function"
    ''' <summary>
    ''' Identifies a header row by saup, weibgu, chart, yuhyung and ymd, and also by kwamok when
    ''' weibgu is "2" and the saup's kSetup10 is "M". Returns nl_auto, or 0 when no row matches. On
    ''' a match Ilyun receives nl_ilyun; with no match Ilyun is left unchanged.
    ''' </summary>
    Private Function nlAutoSeek(nlR As nhicCostRecord, ByRef Ilyun As Integer) As Double
        Dim strSql As String
        Dim dt As DataTable
        strSql = " SELECT nl_auto, nl_ilyun FROM " & nhicTable & "  "
        strSql &= " WHERE nl_saup = '" & SqlEscape(nlR.Saup) & "' "
        strSql &= " AND nl_weibgu = '" & SqlEscape(nlR.Weibgu) & "' "
        strSql &= " AND nl_chart = '" & SqlEscape(nlR.Chart) & "' "
        strSql &= " AND nl_yuhyung = '" & SqlEscape(nlR.Yuhyung) & "' "
        strSql &= " AND nl_ymd = '" & SqlEscape(nlR.Ymd) & "' "
        ' This key must match the one nhicSubTableInsert relies on through nlR.Auto, or a second
        ' call for the same visit would create another header instead of reusing it.
        If Trim(nlR.Weibgu) = "2" And UCase(Trim(WKSREC(nlR.Saup).kSetup10)) = "M" Then
            strSql &= " AND nl_kwamok = '" & SqlEscape(nlR.Kwamok) & "' "
        End If
        dt = My_SELECT(myCon, strSql, "test")
        If dt.Rows.Count < 1 Then
            Return 0
        Else
            ' If several rows match, only the first one's nl_auto and nl_ilyun are used.
            Ilyun = dt.Rows(0)("nl_ilyun")
            Return dt.Rows(0)("nl_auto")
        End If
    End Function
#End Region

#Region "TableInsert 급여비 기초 등록 Function"
    ''' <summary>
    ''' Creates or reuses the header, then always hands the record to nhicSubTableInsert. The detail
    ''' rows are keyed by nlR.Auto and nlR.Ilyun, so both must be final before that call.
    ''' </summary>
    Private Sub TableInsert(nlR As nhicCostRecord)
        Dim strSql As String
        nlR.Auto = nlAutoSeek(nlR, nlR.Ilyun)
        If nlR.Auto = 0 Then
            ' A new header gets the table-wide MAX(nl_ilyun) + 1. The number is not scoped to the
            ' saup or chart, so two new headers in one run get consecutive numbers.
            nlR.Ilyun = maxIlyunSeek()
            strSql = " REPLACE INTO " & nhicTable & "  "
            strSql &= " ( nl_auto, nl_saup, nl_weibgu, nl_chart, nl_yuhyung, nl_jinchal, nl_ymd, nl_ilyun, nl_jongbl, nl_jakyuhyung, nl_yoyangkiho, nl_yoyanggubun, nl_suname, nl_jumin, nl_teymd, nl_ilsu, "
            strSql &= " nl_drg, nl_kwamok, nl_fskcode, nl_lskcode, nl_susulcode, nl_gonghyu, nl_vcode, nl_nhictext, nl_nhiccodetext )  "
            strSql &= " VALUES ( "
            ' nlR.Auto is 0 on this branch. It is also passed to My_EXECUTE below, and the detail
            ' rows inherit whatever value nlR.Auto holds afterwards.
            strSql &= " " & nlR.Auto & ", "
            strSql &= "'" & SqlEscape(nlR.Saup) & "', "
            strSql &= "'" & SqlEscape(nlR.Weibgu) & "', "
            strSql &= "'" & SqlEscape(nlR.Chart) & "', "
            strSql &= "'" & SqlEscape(nlR.Yuhyung) & "', "
            ' jinchal is always stored empty, even though sqlMaking can select jr_jinchal.
            strSql &= "'', "                                                    ' jinchal
            strSql &= "'" & SqlEscape(nlR.Ymd) & "', "
            strSql &= "" & nlR.Ilyun & ", "
            strSql &= "'" & SqlEscape(nlR.Jongbl) & "', "
            strSql &= "'" & SqlEscape(nlR.jakYuhyung) & "', "
            strSql &= "'" & SqlEscape(nlR.Yoyangkiho) & "', "
            strSql &= " '" & SqlEscape(nlR.yoyangGubun) & "', "
            strSql &= "'" & SqlEscape(nlR.Suname) & "', "
            ' The Encryptsql result is spliced in without quotes, so it must already be a complete
            ' SQL expression.
            strSql &= "" & Encryptsql(nlR.Jumin) & ", "
            strSql &= "'" & SqlEscape(nlR.Teymd) & "', "
            strSql &= "" & nlR.Ilsu & ", "
            strSql &= "'" & SqlEscape(nlR.DRG) & "', "
            strSql &= "'" & SqlEscape(nlR.Kwamok) & "', "
            strSql &= "'" & SqlEscape(nlR.fSkCode) & "', "
            strSql &= "'" & SqlEscape(nlR.lSkCode) & "', "
            strSql &= " '" & SqlEscape(nlR.SusulCode) & "', "
            strSql &= "'" & SqlEscape(nlR.Gonghyu) & "', "
            strSql &= "'" & SqlEscape(nlR.vCode) & "', "
            strSql &= " '" & SqlEscape(nlR.nhicText) & "', "
            strSql &= "'" & SqlEscape(nlR.nhicSubText) & "' ) "
            My_EXECUTE(myCon, strSql, "test", nlR.Auto)
        Else
            ' For an existing header only the two text columns are overwritten; the other header
            ' columns keep their first stored values.
            strSql = " UPDATE " & nhicTable & "  SET "
            strSql &= " nl_nhictext = '" & SqlEscape(nlR.nhicText) & "', "
            strSql &= " nl_nhiccodetext = '" & SqlEscape(nlR.nhicSubText) & "' "
            strSql &= " WHERE nl_auto = " & nlR.Auto & " "
            My_EXECUTE(myCon, strSql, "test")
        End If
        nhicSubTableInsert(nlR)
    End Sub
#End Region

#Region "nhicSubTableInsert 급여비 기초 서브파일 등록 Function"
    ''' <summary>
    ''' Merges the record's detail lines into nhicCodeTable under the header nlR.Auto. A line whose
    ''' inKey already exists under this header has its amounts added to the stored ones, so writing
    ''' the same lines twice doubles the totals. A line with a new inKey is inserted with the next
    ''' dup number.
    ''' </summary>
    Private Sub nhicSubTableInsert(nlR As nhicCostRecord)
        Dim i As Long
        Dim iMax As Long = UBound(nlR.nclR)
        Dim strSql As String
        ' Read once before the loop, scoped by the header key and nlR.Ilyun, so it depends on
        ' TableInsert having set Ilyun first.
        Dim maxDup As Long = maxCodeDupSeek(nlR)
        With nlR
            For i = 1 To iMax
                With .nclR(i)
                    .Auto = nclAutoSeek(nlR.Auto, .inKey)
                    .nlAuto = nlR.Auto
                    If .Auto > 0 Then
                        strSql = " UPDATE " & nhicCodeTable & " SET "
                        strSql &= " ncl_chongto = ncl_chongto + " & .Chongto & ", "
                        strSql &= " ncl_kumak = ncl_kumak + " & .Kumak & ", "
                        strSql &= " ncl_bonkumak = ncl_bonkumak + " & .bonKumak & ", "
                        strSql &= " ncl_chungkumak = ncl_chungkumak + " & .chungKumak & ", "
                        strSql &= " ncl_allkumak = ncl_allkumak + " & .allKumak & ", "
                        strSql &= " ncl_selectkumak = ncl_selectkumak + " & .selectKumak & ", "
                        strSql &= " ncl_bigupkumak = ncl_bigupkumak + " & .bigupKumak & " "
                        strSql &= " WHERE ncl_auto = " & .Auto & " "
                        Call My_EXECUTE(myCon, strSql, "test")
                    Else
                        ' New lines are numbered after the current maximum, in array order. For
                        ' example, if the stored maximum is 3 and two lines are new, they get dup
                        ' 4 and 5; lines that only accumulate consume no number.
                        maxDup = maxDup + 1
                        .Dup = maxDup
                        strSql = " REPLACE INTO " & nhicCodeTable & " "
                        strSql &= " ( ncl_auto, ncl_nlauto, ncl_saup, ncl_weibgu, ncl_chart, ncl_yuhyung, ncl_ymd, ncl_ilyun, ncl_dup, ncl_inkey, ncl_yscode, ncl_ycode, ncl_ysmyung, ncl_hcode, ncl_mcode, "
                        strSql &= " ncl_ohcode, ncl_omcode, ncl_hmcode, ncl_wecode, ncl_gu, ncl_yakgu, ncl_gasan, ncl_ilto, ncl_haesu, ncl_htoyak, ncl_chongto, ncl_danga, ncl_kumak, "
                        strSql &= " ncl_bonkumak, ncl_chungkumak, ncl_allkumak, ncl_selectkumak, ncl_bigupkumak, ncl_hanbang ) "
                        strSql &= " VALUES ( "
                        ' The .Auto written here is the 0 returned by nclAutoSeek, because this
                        ' branch only runs when no row was found.
                        strSql &= " " & .Auto & ", " & .nlAuto & ", '" & SqlEscape(nlR.Saup) & "', '" & SqlEscape(nlR.Weibgu) & "', '" & SqlEscape(nlR.Chart) & "', '" & SqlEscape(nlR.Yuhyung) & "', '" & SqlEscape(nlR.Ymd) & "', " & nlR.Ilyun & ", " & maxDup & ", '" & SqlEscape(.inKey) & "', "
                        strSql &= " '" & SqlEscape(.ysCode) & "', '" & SqlEscape(.yCode) & "', '" & SqlEscape(.ysMyung) & "', '" & SqlEscape(.hCode) & "', '" & SqlEscape(.mCode) & "', '" & SqlEscape(.ohCode) & "', '" & SqlEscape(.omCode) & "', '" & SqlEscape(.hmCode) & "', "
                        strSql &= " '" & SqlEscape(.weCode) & "', '" & SqlEscape(.Gu) & "', '" & SqlEscape(.Yakgu) & "', '" & SqlEscape(.Gasan) & "', " & .Ilto & ", " & .Haesu & ", " & .hToyak & ", " & .Chongto & ", " & .Danga & ", "
                        strSql &= " " & .Kumak & ", " & .bonKumak & ", " & .chungKumak & ", " & .allKumak & ", " & .selectKumak & ", " & .bigupKumak & ", '" & SqlEscape(.Hanbang) & "' ) "
                        Call My_EXECUTE(myCon, strSql, "test")
                    End If
                End With
            Next i
        End With
    End Sub
#End Region

#Region "maxCodeDupSeek 급여시 Dup번호 찾기"
    ''' <summary>
    ''' Returns the highest ncl_dup among detail rows that share the header's saup, weibgu, chart,
    ''' yuhyung, ymd and ilyun, or 0 when there are none. The DBNull check guards the case where MAX
    ''' yields NULL.
    ''' </summary>
    Private Function maxCodeDupSeek(nlR As nhicCostRecord) As Long
        Dim strSql As String
        Dim dt As DataTable
        strSql = " SELECT IFNULL(MAX(ncl_dup), 0) AS dup FROM " & nhicCodeTable & " "
        strSql &= " WHERE ncl_saup = '" & SqlEscape(nlR.Saup) & "' "
        strSql &= " AND ncl_weibgu = '" & SqlEscape(nlR.Weibgu) & "' "
        strSql &= " AND ncl_chart = '" & SqlEscape(nlR.Chart) & "' "
        strSql &= " AND ncl_yuhyung = '" & SqlEscape(nlR.Yuhyung) & "' "
        strSql &= " AND ncl_ymd = '" & SqlEscape(nlR.Ymd) & "' "
        strSql &= " AND ncl_ilyun = " & nlR.Ilyun & " "
        dt = My_SELECT(myCon, strSql, "test")
        If dt.Rows.Count < 1 Then
            maxCodeDupSeek = 0
        Else
            If IsDBNull(dt.Rows(0)("Dup")) Then
                maxCodeDupSeek = 0
            Else
                maxCodeDupSeek = dt.Rows(0)("Dup")
            End If
        End If
        dt.Dispose()
        dt = Nothing
    End Function
#End Region

#Region "nclAutoSeek Auto찾기"
    ''' <summary>
    ''' Finds the detail row for one inKey under one header. It returns ncl_auto, or 0 when there is
    ''' no match, and also reports ncl_dup through the optional nclDup; with several matches the
    ''' first row is used.
    ''' </summary>
    Private Function nclAutoSeek(nlAuto As Double, inKey As String, Optional ByRef nclDup As Integer = 0) As Double
        Dim strSql As String
        Dim dt As DataTable
        strSql = " SELECT ncl_auto, ncl_nlauto, ncl_dup FROM " & nhicCodeTable & " "
        strSql &= " WHERE ncl_nlauto = " & nlAuto & " "
        strSql &= " AND ncl_inkey = '" & SqlEscape(inKey) & "' "
        dt = My_SELECT(myCon, strSql, "test")
        If dt.Rows.Count < 1 Then
            nclDup = 0
            Return 0
        Else
            nclDup = dt.Rows(0)("ncl_dup")
            Return dt.Rows(0)("ncl_auto")
        End If
    End Function
#End Region

#Region "wereStart Calcuate_structure SET"
    ''' <summary>
    ''' Runs wereCalculate once for each distinct doctor_saup in the chosen group and returns True
    ''' if at least one call returned True. A False result does not stop the loop.
    ''' </summary>
    Private Function wereStart(selR As selectRecord, Optional Hanbang As Boolean = False) As Boolean
        Dim saupSql As String
        Dim dt As DataTable
        Dim strSaup As String
        Dim RetVal As Boolean = False

        saupSql = " SELECT DISTINCT doctor_saup FROM doctor "
        If Hanbang Then
            ' The comparison is on strings, so it is lexical. For example, kwamok "81" falls in
            ' the Hanbang group, "79" does not, and a single-character "9" also counts as >= "80".
            saupSql &= " WHERE doctor_kwamok >= '80' "
        Else
            saupSql &= " WHERE doctor_kwamok < '80' "
        End If
        saupSql &= " ORDER BY doctor_saup ASC "
        dt = My_SELECT(myCon, saupSql, WSREC.DBDir)
        If dt.Rows.Count < 1 Then
            dt.Dispose()
            dt = Nothing
            Return False
        End If

        For Each dRow As DataRow In dt.Rows
            ' Lets the form process pending messages between saups, since each wereCalculate call
            ' can run for a long time.
            Application.DoEvents()
            strSaup = Trim(dRow("doctor_saup") & "")
            If wereCalculate(selR, strSaup, Hanbang) Then
                RetVal = True
            End If
        Next

        dt.Dispose()
        dt = Nothing
        Return RetVal
    End Function

    ''' <summary>
    ''' Sets selR.jinryoDbName and selR.jinryoDir for the caller through ByRef, then finds every
    ''' table in that schema whose name starts with "jr" plus the first four characters of selR.Sym.
    ''' For example, with Sym starting "2024" and tables jr202401 and jr202402, the result is "( …
    ''' jr202401 … ) UNION ALL ( … jr202402 … )". It returns "" when no table matches.
    ''' </summary>
    Private Function unionQuerySetting(ByRef selR As selectRecord, Saup As String, Optional Hanbang As Boolean = False) As String
        Dim strSql As String
        Dim jrTbl As String
        Dim dt As DataTable
        Dim retSql As String = ""

        If Hanbang Then
            selR.jinryoDbName = WSREC.MisDir & Saup
            selR.jinryoDir = "hjinryo"
        Else
            selR.jinryoDbName = WSREC.JinryoDir & Saup
            selR.jinryoDir = "jinryo"
        End If

        strSql = " SELECT table_name FROM tables
      WHERE table_schema = '" & SqlEscape(selR.jinryoDbName) & "'
      AND table_name LIKE 'jr" & SqlEscape(Strings.Left(selR.Sym, 4)) & "%'
      ORDER BY table_name ASC "

        ' Table names come from the information_schema database, so the query reads its tables
        ' view instead of the target schema.
        dt = My_SELECT(myCon, strSql, "information_schema")
        If dt.Rows.Count < 1 Then
            dt.Dispose()
            dt = Nothing
            Return ""
        Else
            For Each dRow As DataRow In dt.Rows
                jrTbl = Trim(dRow("table_name") & "")
                Dim tempSql As String = " ( " & sqlMaking(selR, jrTbl, Saup) & " ) "
                ' The first piece is taken as it is, and every later piece is prefixed with UNION
                ' ALL, so no leading UNION is ever produced.
                If Trim(retSql) = "" Then
                    retSql = tempSql
                Else
                    retSql &= " UNION ALL " & tempSql
                End If
            Next
            Return retSql
        End If

    End Function

    ''' <summary>
    ''' Produces one piece of the union for a single jr table. jr_jinchal is included only when the
    ''' saup's kSetup10 is "M" or its kSetup28 is "Y". Because of DISTINCT, including it splits a
    ''' visit into one row per jinchal value.
    ''' </summary>
    Private Function sqlMaking(ByRef selR As selectRecord, jrTbl As String, Saup As String) As String
        Dim strSql As String
        ' The column choice depends only on Saup, so every piece built in one unionQuerySetting
        ' call has the same columns, which UNION ALL requires.
        If UCase(Trim(WKSREC(Saup).kSetup10)) = "M" Or UCase(Trim(WKSREC(Saup).kSetup28)) = "Y" Then
            strSql = " SELECT DISTINCT jr_saup, jr_weibgu, jr_chart, jr_yuhyung, jr_jinchal, jr_ymd, jr_suname FROM " & jrTbl & " "
        Else
            strSql = " SELECT DISTINCT jr_saup, jr_weibgu, jr_chart, jr_yuhyung,  jr_ymd, jr_suname FROM " & jrTbl & " "
        End If

        strSql &= " WHERE jr_saup = '" & SqlEscape(Saup) & "' "
        ' Only rows with weibgu "2" and jr_dc other than "1" are read. The chart filter is added
        ' only when selR.Chart is non-blank after trimming, and otherwise all charts are included.
        strSql &= " AND jr_weibgu = '2' "
        strSql &= " AND jr_dc <> '1' "
        If Trim(selR.Chart) <> "" Then
            strSql &= " AND jr_chart = '" & SqlEscape(selR.Chart) & "' "
        End If

        strSql &= " ORDER BY jr_chart ASC, jr_yuhyung ASC, jr_dd ASC "

        Return strSql


    End Function

#End Region
End Class
