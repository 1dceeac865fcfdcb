' Gathers visit data into a per-item code table and outputs the form's result grid. wereStart runs
' wereCalculate once per doctor_saup. wereCalculate queries the monthly jr tables through
' unionQuerySetting and sqlMaking and hands each distinct row to wereChartCalculate. IbwonStart
' does the same for it/ich rows through ibwonChartCalculate. nhicSubTableInsert merges an
' nhicListRecord's item lines into nhicCodeTable, with maxCodeDupSeek and nhicCodeExist supplying
' dup numbers. nhicPrint picks a sheet of sprNhicList and routes it to paper, Excel or text
' output, and all of these share myCon, WSREC, WKSREC and the barMain/lblInfo progress controls.
Option Explicit On
Imports FarPoint.Excel
Imports FarPoint.Win.Spread
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon
Imports pelnodexCalculateStructure.modTypeStructure
Imports pelnodexModels.models.ModelCommon

#Disable Warning CA1416 ' 플랫폼 호환성 유효성 검사
#Disable Warning BC42105, BC42105
Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Appending "" turns Nothing into an empty string before MySqlHelper.EscapeString runs. Every
    ''' string value spliced into SQL in this file passes through here, while numeric fields are
    ''' concatenated directly.
    ''' </summary>
    Private Function sqlEscape(value As String) As String
        sqlEscape = MySqlHelper.EscapeString(value & "")
    End Function

#Region "==[ 국민건강보험공단 처방전전송파일 서브테이블 입력 ]==================================================================="
    ''' <summary>
    ''' Merges each item line of nlR.nclR into nhicCodeTable. The six record key columns plus the
    ''' line's inKey decide the action: a matching row gets the line's amounts added to it, and
    ''' otherwise a new row is inserted under a fresh ncl_dup number.
    ''' </summary>
    Private Sub nhicSubTableInsert(nlR As nhicListRecord)
        Dim i As Long = 0
        Dim nSql As String = ""
        ' Read once before the loop and raised locally on each insert, so new lines in one call
        ' get consecutive numbers. For example, a stored maximum of 3 makes two new lines dup 4
        ' and 5.
        Dim nclDupSeek As Long = maxCodeDupSeek(nlR)
        Dim nclDupChk As Integer

        With nlR
            ' Starts at index 1, so element 0 of nclR is never written. When UBound is 0, the
            ' range 1 To 0 runs no iterations.
            For i = 1 To UBound(.nclR)
                With .nclR(i)
                    ' ByRef nclDupChk receives the ncl_dup of the matched row. The UPDATE below
                    ' filters on that dup instead of inKey, so only that one row's amounts grow.
                    If nhicCodeExist(nlR.Saup, nlR.Weibgu, nlR.Chart, nlR.Yuhyung, nlR.Ymd, nlR.Ilyun, .inKey, nclDupChk) = True Then
                        nSql = " UPDATE " & nhicCodeTable & " SET "
                        ' Only the seven amount columns accumulate. For example, Kumak 1000 stored
                        ' plus a repeat line with Kumak 500 leaves ncl_kumak at 1500, while Danga,
                        ' Ilto, Haesu and the code columns keep the first line's values.
                        nSql = nSql & " ncl_chongto = ncl_chongto + " & .Chongto & ", "
                        nSql = nSql & " ncl_kumak = ncl_kumak + " & .Kumak & ", "
                        nSql = nSql & " ncl_bonkumak = ncl_bonkumak + " & .bonKumak & ", "
                        nSql = nSql & " ncl_chungkumak = ncl_chungkumak + " & .chungKumak & ", "
                        nSql = nSql & " ncl_allkumak = ncl_allkumak + " & .allKumak & ", "
                        nSql = nSql & " ncl_selectkumak = ncl_selectkumak + " & .selectKumak & ", "
                        nSql = nSql & " ncl_bigupkumak = ncl_bigupkumak + " & .bigupKumak & " "
                        nSql = nSql & " WHERE ncl_saup = '" & sqlEscape(nlR.Saup) & "' "
                        nSql = nSql & " AND ncl_weibgu = '" & sqlEscape(nlR.Weibgu) & "' "
                        nSql = nSql & " AND ncl_chart = '" & sqlEscape(nlR.Chart) & "' "
                        nSql = nSql & " AND ncl_yuhyung = '" & sqlEscape(nlR.Yuhyung) & "' "
                        nSql = nSql & " AND ncl_ymd = '" & sqlEscape(nlR.Ymd) & "' "
                        nSql = nSql & " AND ncl_ilyun = " & nlR.Ilyun & " "
                        nSql = nSql & " AND ncl_dup = " & nclDupChk & ""
                        My_EXECUTE(myCon, nSql, "test")
                    Else
                        ' Incremented before use, so the first row inserted for a key with no rows
                        ' yet gets dup 1 (maximum 0 plus 1).
                        nclDupSeek = nclDupSeek + 1

                        ' MySQL REPLACE INTO deletes any row that collides on a primary or unique
                        ' key and then inserts. A collision therefore overwrites the old row
                        ' instead of raising an error.
                        nSql = " REPLACE INTO " & nhicCodeTable & " "
                        nSql = nSql & " ( ncl_saup, ncl_weibgu, ncl_chart, ncl_yuhyung, ncl_ymd, ncl_ilyun, ncl_dup, ncl_inkey, ncl_yscode, ncl_ycode, ncl_ysmyung, ncl_hcode, ncl_mcode, ncl_ohcode, ncl_omcode, ncl_hmcode, "
                        nSql = nSql & " ncl_wecode, ncl_gu, ncl_yakgu, ncl_gasan, ncl_ilto, ncl_haesu, ncl_htoyak, ncl_chongto, ncl_danga, ncl_kumak, ncl_bonkumak, ncl_chungkumak, ncl_allkumak, ncl_selectkumak, "
                        nSql = nSql & " ncl_bigupkumak, ncl_hanbang ) "
                        nSql = nSql & " VALUES ( "
                        nSql = nSql & " '" & sqlEscape(nlR.Saup) & "', '" & sqlEscape(nlR.Weibgu) & "', '" & sqlEscape(nlR.Chart) & "', '" & sqlEscape(nlR.Yuhyung) & "', '" & sqlEscape(nlR.Ymd) & "', " & nlR.Ilyun & ", " & nclDupSeek & ", '" & sqlEscape(.inKey) & "', '" & sqlEscape(.ysCode) & "', "
                        nSql = nSql & " '" & sqlEscape(.yCode) & "', '" & sqlEscape(.ysMyung) & "', '" & sqlEscape(.hCode) & "', '" & sqlEscape(.mCode) & "', '" & sqlEscape(.ohCode) & "', '" & sqlEscape(.omCode) & "', '" & sqlEscape(.hmCode) & "', '" & sqlEscape(.weCode) & "', '" & sqlEscape(.Gu) & "', '" & sqlEscape(.Yakgu) & "', "
                        nSql = nSql & " '" & sqlEscape(.Gasan) & "', " & .Ilto & ", " & .Haesu & ", " & .hToyak & ", " & .Chongto & ", " & .Danga & ", " & .Kumak & ", " & .bonKumak & ", " & .chungKumak & ", " & .allKumak & ", "
                        nSql = nSql & " " & .selectKumak & ", " & .bigupKumak & ", '" & sqlEscape(.Habang) & "' ) "
                        My_EXECUTE(myCon, nSql, "test")
                    End If
                End With
            Next i
        End With

    End Sub
    ''' <summary>
    ''' Returns the highest ncl_dup among rows sharing the record's six key columns, or 0 when there
    ''' are none. IFNULL turns the NULL that MAX gives over zero rows into 0, and the IsDBNull
    ''' branch covers the same case again. The alias dup is read as "Dup" because DataRow falls back
    ''' to a case-insensitive column match.
    ''' </summary>
    Private Function maxCodeDupSeek(nlR As nhicListRecord) As Long
        Dim nSql As String = ""
        Dim temp As DataTable

        nSql = " SELECT IFNULL(MAX(ncl_dup), 0) AS dup FROM " & nhicCodeTable & " "
        nSql = nSql & " WHERE ncl_saup = '" & sqlEscape(nlR.Saup) & "' "
        nSql = nSql & " AND ncl_weibgu = '" & sqlEscape(nlR.Weibgu) & "' "
        nSql = nSql & " AND ncl_chart = '" & sqlEscape(nlR.Chart) & "' "
        nSql = nSql & " AND ncl_yuhyung = '" & sqlEscape(nlR.Yuhyung) & "' "
        nSql = nSql & " AND ncl_ymd = '" & sqlEscape(nlR.Ymd) & "' "
        nSql = nSql & " AND ncl_ilyun = " & nlR.Ilyun & " "
        temp = My_SELECT(myCon, nSql, "test")
        If temp.Rows.Count < 1 Then
            maxCodeDupSeek = 0
        Else
            If IsDBNull(temp.Rows(0)("Dup")) Then
                maxCodeDupSeek = 0
            Else
                maxCodeDupSeek = CLng(temp.Rows(0)("Dup"))
            End If
        End If
        ' The DataTable is disposed on every path. No early exit sits between the SELECT and this
        ' point.
        temp.Dispose()
        temp = Nothing
    End Function
    ''' <summary>
    ''' Returns True when a row exists for the six key columns plus inKey, and sets nclDup to that
    ''' row's ncl_dup (0 when none). The query has no ORDER BY, so if several rows match, which
    ''' one's dup comes back is not fixed. nclDup is Optional ByRef so callers that only need the
    ''' Boolean can omit it.
    ''' </summary>
    Private Function nhicCodeExist(Saup As String, Weibgu As String, Chart As String, Yuhyung As String, Ymd As String, Ilyun As Long, inKey As String, Optional ByRef nclDup As Integer = 0) As Boolean
        Dim nSql As String = ""
        Dim temp As DataTable

        nSql = " SELECT * FROM " & nhicCodeTable & " "
        nSql = nSql & " WHERE ncl_saup = '" & sqlEscape(Saup) & "' "
        nSql = nSql & " AND ncl_weibgu = '" & sqlEscape(Weibgu) & "' "
        nSql = nSql & " AND ncl_chart = '" & sqlEscape(Chart) & "' "
        nSql = nSql & " AND ncl_yuhyung = '" & sqlEscape(Yuhyung) & "' "
        nSql = nSql & " AND ncl_ymd = '" & sqlEscape(Ymd) & "' "
        nSql = nSql & " AND ncl_ilyun = " & Ilyun & " "
        nSql = nSql & " AND ncl_inkey = '" & sqlEscape(inKey) & "' "
        temp = My_SELECT(myCon, nSql, "test")
        If temp.Rows.Count < 1 Then
            nhicCodeExist = False
            nclDup = 0
        Else
            nclDup = CInt(temp.Rows(0)("ncl_dup"))
            nhicCodeExist = True
        End If
        temp.Dispose()
        temp = Nothing
    End Function
#End Region
    ''' <summary>
    ''' Lists distinct doctor_saup values and runs wereCalculate for each one. When Hanbang is set
    ''' it takes doctor_kwamok &gt;= '80', and otherwise below it. The comparison is between
    ''' strings, not numbers. Returns False when no doctor rows match, and otherwise True if any
    ''' single wereCalculate call returned True.
    ''' </summary>
    Private Function wereStart(selR As selectRecord, Optional Hanbang As Boolean = False) As Boolean
        Dim nSql As String = ""
        Dim iSql As String = ""
        Dim Were As Boolean = False
        Dim temp As DataTable
        Dim Item As DataRow
        Dim nSaup As String

        nSql = " SELECT DISTINCT doctor_saup FROM doctor "
        If Hanbang = True Then
            nSql = nSql & " WHERE doctor_kwamok >= '80' "
        Else
            nSql = nSql & " WHERE doctor_kwamok < '80' "
        End If
        nSql = nSql & " ORDER BY doctor_saup ASC "
        temp = My_SELECT(myCon, nSql, WSREC.DBDir)
        If temp.Rows.Count < 1 Then
            temp.Dispose()
            temp = Nothing
            wereStart = False
            Exit Function
        End If

        For Each Item In temp.Rows
            ' DoEvents lets the form repaint progress and handle input between Saup runs, since
            ' the whole loop runs on the UI thread.
            Application.DoEvents()
            nSaup = Trim(Item("doctor_saup") & "")
            ' No early exit, so every Saup is processed even after one has already produced data.
            If wereCalculate(selR, nSaup, Hanbang) = True Then
                Were = True
            End If
        Next Item

        temp.Dispose()
        temp = Nothing

        wereStart = Were
    End Function

    ''' <summary>
    ''' Points selR.jinryoDbName and jinryoDir at the Hanbang or regular database for this Saup.
    ''' selR is ByRef so the caller sees them, and wereCalculate later queries that database. Builds
    ''' a query over tables jr+Sym and jr+Eym, skipping any that does not exist. For example, Sym
    ''' 202401 and Eym 202402 yield two parenthesised SELECTs joined by UNION. Returns "" when
    ''' neither table exists.
    ''' </summary>
    Private Function unionQuerySetting(ByRef selR As selectRecord, Saup As String, Optional Hanbang As Boolean = False) As String
        Dim nSql As String = ""
        Dim Sql1 As String = ""
        Dim Sql2 As String = ""
        Dim jrTbl1 As String = ""
        Dim jrTbl2 As String = ""
        Dim Resu As String = ""

        If Hanbang = True Then
            selR.jinryoDbName = WSREC.MisDir & Saup
            selR.jinryoDir = "hjinryo"
        Else
            selR.jinryoDbName = WSREC.JinryoDir & Saup
            selR.jinryoDir = "jinryo"
        End If

        jrTbl1 = "jr" & selR.Sym
        jrTbl2 = "jr" & selR.Eym

        If TableExist(myCon, selR.jinryoDir, selR.jinryoDbName, jrTbl1, False) = True Then
            Resu = " ( " & sqlMaking(selR, jrTbl1, Saup, selR.Sym) & " ) "
        End If

        If TableExist(myCon, selR.jinryoDir, selR.jinryoDbName, jrTbl2, False) = True Then
            If Trim(Resu) = "" Then
                Resu = " ( " & sqlMaking(selR, jrTbl2, Saup, selR.Eym) & " ) "
            Else
                ' UNION without ALL removes duplicate rows, so when Sym equals Eym the same table
                ' queried twice contributes each row once.
                Resu = Resu & " UNION  ( " & sqlMaking(selR, jrTbl2, Saup, selR.Eym) & " ) "
            End If

        End If

        unionQuerySetting = Resu

    End Function
    ''' <summary>
    ''' Builds one month's SELECT. The range runs from Ym plus "01" to Ym plus NalsuGaesan2's result
    ''' for the year (first four characters) and month (characters five and six). It keeps jr_weibgu
    ''' '2', excludes jr_dc '1', and narrows to selR.Chart when one is given.
    ''' </summary>
    Private Function sqlMaking(ByRef selR As selectRecord, jrTbl As String, Saup As String, Ym As String) As String
        Dim nSql As String = ""
        Dim sYmd As String = Ym & "01"
        Dim eYmd As String = Ym & NalsuGaesan2(Val(Strings.Left(Ym, 4)), Val(Mid$(Ym, 5, 2)))

        ' jr_jinchal is selected only under this kSetup10/kSetup28 condition. wereCalculate reads
        ' that column under the identical test, so both tests must change together or the row read
        ' fails on a missing column.
        If UCase(Trim(WKSREC(Saup).kSetup10)) = "M" Or UCase(Trim(WKSREC(Saup).kSetup28)) = "Y" Then
            nSql = " SELECT DISTINCT jr_saup, jr_weibgu, jr_chart, jr_yuhyung, jr_jinchal, jr_ymd, jr_suname FROM " & jrTbl & " "
        Else
            nSql = " SELECT DISTINCT jr_saup, jr_weibgu, jr_chart, jr_yuhyung,  jr_ymd, jr_suname FROM " & jrTbl & " "
        End If

        nSql = nSql & " WHERE jr_saup = '" & sqlEscape(Saup) & "' "
        nSql = nSql & " AND jr_weibgu = '2' "
        nSql = nSql & " AND jr_ymd >= '" & sqlEscape(sYmd) & "' "
        nSql = nSql & " AND jr_ymd <= '" & sqlEscape(eYmd) & "' "
        nSql = nSql & " AND jr_dc <> '1' "
        If Trim(selR.Chart) <> "" Then
            nSql = nSql & " AND jr_chart = '" & sqlEscape(selR.Chart) & "' "
        End If
        nSql = nSql & " ORDER BY jr_chart ASC, jr_yuhyung ASC, jr_dd ASC "
        sqlMaking = nSql
    End Function

    ''' <summary>
    ''' Runs the union query for one Saup and calls wereChartCalculate for each distinct row,
    ''' updating lblInfo and barMain as it goes. Returns False when the query is empty or returns no
    ''' rows, and otherwise True if any row's calculation returned True.
    ''' </summary>
    Private Function wereCalculate(selR As selectRecord, Saup As String, Optional Hanbang As Boolean = False) As Boolean
        Dim Were As Boolean = False
        Dim nSql As String = ""
        Dim temp As DataTable
        Dim Item As DataRow
        Dim curRec As Integer
        Dim totRec As Integer

        Dim nWeibgu As String
        Dim nChart As String
        Dim nYuhyung As String
        Dim nJinchal As String
        Dim nYmd As String
        Dim Suname As String

        ' Must run before the SELECT, because it sets the selR.jinryoDbName used as the database
        ' argument below.
        nSql = unionQuerySetting(selR, Saup, Hanbang)
        If Trim(nSql) = "" Then
            wereCalculate = False
            Exit Function
        End If

        barMain.Value = 0
        barMain.Text = ""
        totRec = 0

        temp = My_SELECT(myCon, nSql, selR.jinryoDbName)
        If temp.Rows.Count < 1 Then
            temp.Dispose()
            temp = Nothing
            wereCalculate = False
            Exit Function
        End If
        ' totRec is at least 1 here, since empty results exit above, so the percentage division
        ' below cannot divide by zero.
        totRec = temp.Rows.Count
        curRec = 0
        For Each Item In temp.Rows
            Application.DoEvents()
            curRec = curRec + 1
            nWeibgu = Trim(Item("jr_weibgu") & "")
            nChart = Trim(Item("jr_chart") & "")
            nYuhyung = Trim(Item("jr_yuhyung") & "")
            nJinchal = ""
            ' Same condition as in sqlMaking. Outside it nJinchal stays "" and the column is never
            ' read.
            If UCase(Trim(WKSREC(Saup).kSetup10)) = "M" Or UCase(Trim(WKSREC(Saup).kSetup28)) = "Y" Then
                nJinchal = Trim(Item("jr_jinchal") & "")
            End If
            nYmd = Trim(Item("jr_ymd") & "")
            Suname = Trim(Item("jr_suname") & "")

            lblInfo.Text = "외래데이터 집계중(" & curRec & "/" & totRec & ") 차트번호:" & nChart & " 수진자명:" & Suname & " 진료일자:" & Format(Val(nYmd), "0000년 00월 00일")
            If wereChartCalculate(selR, Saup, nWeibgu, nChart, nYuhyung, nYmd, nJinchal, Hanbang) = True Then Were = True
            ' Progress is the share of rows done. For example, row 3 of 8 gives 37.5.
            barMain.Value = curRec / totRec * 100
            barMain.Text = barMain.Value & " %"
        Next Item
        temp.Dispose()
        temp = Nothing
        wereCalculate = Were
    End Function

    ''' <summary>
    ''' Reads distinct admissions by joining it and ich on chart and ibymd, with ch_gubun '2' and
    ''' ch_jabo below '1'. It keeps those whose discharge month, the first six characters of
    ''' it_teymd, equals Sym or Eym. When WSREC.HanbangYn is True no ch_saup filter applies, so each
    ''' row's own ch_saup is passed on rather than selR.Saup.
    ''' </summary>
    Private Function IbwonStart(selR As selectRecord) As Boolean
        Dim Were As Boolean = False
        Dim nSql As String = ""
        Dim temp As DataTable
        Dim Item As DataRow
        Dim curRec As Long
        Dim totRec As Long

        Dim nSaup As String
        Dim nWeibgu As String
        Dim nChart As String
        Dim nYuhyung As String
        Dim nJinchal As String
        Dim nSanggubun As String
        Dim nIbymd As String
        Dim nTeymd As String
        Dim Drgcode As String
        Dim Suname As String

        barMain.Value = 0
        barMain.Text = ""

        nSql = " SELECT DISTINCT it_chart, it_suname, it_ibymd, it_teymd, it_drgcode, ch_yuhyung, it_sanggubun, it_jinchal, ch_saup FROM it, ich "
        nSql = nSql & " WHERE it_chart = ch_chart "
        nSql = nSql & " AND it_ibymd = ch_ibymd "
        nSql = nSql & " AND ch_gubun = '2' "
        If WSREC.HanbangYn = False Then
            nSql = nSql & " AND ch_saup = '" & sqlEscape(selR.Saup) & "' "
        End If
        nSql = nSql & " AND ch_jabo < '1' "
        nSql = nSql & " AND  LEFT(it_teymd, 6) IN ( '" & sqlEscape(selR.Sym) & "', '" & sqlEscape(selR.Eym) & "' ) "
        If Trim(selR.Chart) <> "" Then
            nSql = nSql & " AND it_chart = '" & sqlEscape(selR.Chart) & "' "
        End If
        nSql = nSql & " ORDER BY it_chart ASC, ch_yuhyung ASC, it_ibymd ASC "
        temp = My_SELECT(myCon, nSql, WSREC.DBDir)
        If temp.Rows.Count < 1 Then
            temp.Dispose()
            temp = Nothing
            IbwonStart = False
            Exit Function
        End If

        totRec = temp.Rows.Count
        curRec = 0
        For Each Item In temp.Rows
            Application.DoEvents()
            curRec = curRec + 1

            nSaup = Trim(Item("ch_saup") & "")
            ' Admissions always go on with Weibgu "1", whereas the visit query keeps only
            ' jr_weibgu '2'.
            nWeibgu = "1"
            nChart = Trim(Item("it_chart") & "")
            nYuhyung = Trim(Item("ch_yuhyung") & "")
            nIbymd = Format(Item("it_ibymd") & "", "")
            nTeymd = Format(Item("it_teymd") & "", "")
            Drgcode = Trim(Item("it_drgcode") & "")
            Suname = Trim(Item("it_suname") & "")
            nSanggubun = Trim(Item("it_sanggubun") & "")
            nJinchal = Trim(Item("it_jinchal") & "")

            lblInfo.Text = "입원데이터 집계중(" & curRec & "/" & totRec & ")   차트번호:" & nChart & "   수진자명:" & Suname & "   입원일자:" & Format(Val(nIbymd), "0000년 00월 00일") & "   퇴원일자:" & Format(Val(nTeymd), "0000년 00월 00일")
            If ibwonChartCalculate(selR, nSaup, nWeibgu, nChart, nYuhyung, nIbymd, nTeymd, nJinchal, Drgcode, nSanggubun) = True Then
                Were = True
            End If

            barMain.Value = curRec / totRec * 100
            barMain.Text = barMain.Value & " %"
        Next Item
        temp.Dispose()
        temp = Nothing

        IbwonStart = Were
    End Function
    ''' <summary>
    ''' Makes sure the nhiclist folder exists under the startup path before any output runs.
    ''' </summary>
    Private Sub directoryCheck()
        Dim strDir As String = Application.StartupPath & "\nhiclist"

        If IO.Directory.Exists(strDir) = False Then
            IO.Directory.CreateDirectory(strDir)
        End If
    End Sub

    ''' <summary>
    ''' Chooses the sheet from the trimmed first two characters of cmbHosp.Text. For example, "3 …"
    ''' gives "3 ", trimmed to "3", selecting sheet 0, while "28…" gives "28" for sheet 0 and "6" or
    ''' "7" give sheet 1. Anything else shows a prompt and stops. The paper or Excel option decides
    ''' the output, and any other choice falls through to textPrint.
    ''' </summary>
    Private Sub nhicPrint()
        Dim nSheet As Integer = 0

        Dim Hosp As String = Trim(Strings.Left(cmbHosp.Text, 2))
        Select Case Hosp
            Case "2", "28", "3"     '  종합병원, 병원, 요양병원
                nSheet = 0

            Case "6", "7"           '  의원
                nSheet = 1

            Case Else
                MsgBox("병원종별구분을 선택하세요.!!", MsgBoxStyle.Information, "예 시 정 보 (주)")
                Exit Sub

        End Select

        directoryCheck()

        If optPaper.Checked = True Then
            paperPrint(nSheet)
            Exit Sub
        ElseIf optExcel.Checked = True Then
            excelPrint(nSheet)
            Exit Sub
        Else
            textPrint(nSheet)
            Exit Sub
        End If

    End Sub
    Private Sub paperPrint(nSheet As Integer)
        ' GetLastNonEmptyRow returns a negative value when the sheet holds no data cells, meaning
        ' nothing has been queried yet.
        If sprNhicList.Sheets(nSheet).GetLastNonEmptyRow(NonEmptyItemFlag.Data) < 0 Then
            MsgBox("조회후 작업하세요.!!", MsgBoxStyle.Information, "예 시 정 보 (주)")
            Exit Sub
        End If

        yoyangKihoSeek()

        If paperPrintFromSrpead(nSheet) = False Then
            MsgBox("출력 작업이 실패하였습니다.!!", MsgBoxStyle.Information, "예 시 정 보 (주)")
            Exit Sub
        End If

        MsgBox("출력 작업을 완료하였습니다.!!", MsgBoxStyle.Information, "예 시 정 보 (주)")
    End Sub
    ''' <summary>
    ''' Attaches the chosen sheet of sprNhicList to a new FpSpread and configures its PrintInfo
    ''' there. The header joins a large title line with a left-aligned print date and right-aligned
    ''' page/page-count codes. SmartPrint fits the sheet to 1 page wide, with up to 1000 pages tall.
    ''' </summary>
    Private Function paperPrintFromSrpead(nSheet As Integer) As Boolean
        Dim Font As String = "/fn""돋움""/fz""16""/fb1/fi0/fu1/fk0/fs1"
        Dim nDate As String
        Dim fheader As String
        Dim header As String
        Dim myNewSpread As FpSpread
        Dim newSheet As SheetView
        Dim printInfo As PrintInfo
        Dim nRule As SmartPrintRulesCollection

        nDate = Format(Now(), "yyyy-MM-dd")

        fheader = Font & "/f1/c진료비실태조사/n /n"
        header = "/f2/l/n/f2/l출력일자 : " & nDate & "/rPage: /p///pc /n"

        myNewSpread = New FpSpread()
        newSheet = New SheetView()

        newSheet = sprNhicList.Sheets(nSheet)
        myNewSpread.Sheets.Add(newSheet)

        printInfo = myNewSpread.Sheets(0).PrintInfo

        printInfo.Orientation = PrintOrientation.Landscape
        printInfo.ShowGrid = True
        printInfo.ShowColumnHeader = PrintHeader.Inherit
        printInfo.ShowRowHeader = PrintHeader.Inherit

        printInfo.ShowColor = True
        printInfo.ShowBorder = True
        printInfo.ShowShadows = False
        printInfo.Margin.Top = 40
        printInfo.PrintType = PrintType.All

        nRule = New SmartPrintRulesCollection()

        nRule.Add(New LandscapeRule(ResetOption.None))
        ' ScaleRule tries scale factors between 1.0 and 2.0 in 0.01 steps. Together with
        ' LandscapeRule it feeds the SmartPrint fitting.
        nRule.Add(New ScaleRule(ResetOption.All, 1.0F, 2.0F, 0.01F))

        printInfo.SmartPrintRules = nRule

        printInfo.SmartPrintPagesWide = 1
        printInfo.SmartPrintPagesTall = 1000
        printInfo.UseSmartPrint = True

        printInfo.Centering = Centering.Horizontal

        printInfo.Header = fheader & header

        ' The new spread holds only the attached sheet, so index 0 is the sheet chosen in
        ' nhicPrint.
        myNewSpread.SafePrint(0)

        Return True
    End Function
    ''' <summary>
    ''' Proposes the file name from yoyangKihoSeek plus ".xls". exFile comes back ByRef with the
    ''' user's chosen path, which the completion message then shows.
    ''' </summary>
    Private Sub excelPrint(nSheet As Integer)
        Dim C1Save As New SaveFileDialog

        If sprNhicList.Sheets(nSheet).GetLastNonEmptyRow(NonEmptyItemFlag.Data) < 0 Then
            MsgBox("조회후 작업하세요.!!", MsgBoxStyle.Information, "예 시 정 보 (주)")
            Exit Sub
        End If

        Dim exFile As String = yoyangKihoSeek() & ".xls"

        If excelPrintFromSpread(nSheet, exFile) = False Then
            MsgBox("엑셀저장 작업이 실패하였습니다.!!", MsgBoxStyle.Information, "예 시 정 보 (주)")
            Exit Sub
        End If

        MsgBox("엑셀저장 작업을 완료하였습니다.!!" & vbCrLf & vbCrLf & "저장위치:" & exFile, MsgBoxStyle.Information, "예 시 정 보 (주)")
    End Sub
    ''' <summary>
    ''' Returns False when the dialog is not confirmed with OK or when saving throws. SaveExcel
    ''' writes all of sprNhicList with ExcelSaveFlags.SaveAsViewed, so cells are written as they are
    ''' displayed.
    ''' </summary>
    Private Function excelPrintFromSpread(nSheet As String, ByRef exFile As String) As Boolean
        Dim C1Save As New SaveFileDialog

        Try
            With C1Save
                .Filter = "Microsoft Excel 통합문서 (*.xls)|*.xls|(*.csv)|*.csv"
                .FileName = exFile
                If C1Save.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
                    excelPrintFromSpread = False
                    Exit Function
                End If
                exFile = .FileName
            End With
            sprNhicList.SaveExcel(exFile, ExcelSaveFlags.SaveAsViewed)
            excelPrintFromSpread = True
        Catch ex As Exception
            excelPrintFromSpread = False
        End Try

    End Function
    ''' <summary>
    ''' Uses the first two characters of cmbSaup.Text as the WKSREC key and returns its Yoyangno.
    ''' For example, "01 …" gives "01", Val 1, then WKSREC("01").Yoyangno. When Val gives 0, as with
    ''' empty or non-numeric text, it shows a prompt and returns "".
    ''' </summary>
    Private Function yoyangKihoSeek() As String
        Dim Saup As String = Strings.Left(cmbSaup.Text, 2)

        If Val(Saup) = 0 Then
            MsgBox("사업자가 없습니다.!!", MsgBoxStyle.Information, "예 시 정 보 (주)")
            yoyangKihoSeek = ""
        Else
            yoyangKihoSeek = WKSREC(Saup).Yoyangno
        End If
    End Function
End Class
#Enable Warning CA1416 ' 플랫폼 호환성 유효성 검사
#Enable Warning BC42105, BC42105
