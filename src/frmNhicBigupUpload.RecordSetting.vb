' Builds one non-covered item list record for upload from a treatment record, a code record and
' the current selection, then enriches it from the month tables. nblRecordSetting copies the
' inputs, sends blank codes to the error table, and derives the inpatient or outpatient date
' ranges. It then prices the item and fills two disease codes and, except for Hanbang records, one
' operation code. diseaseCheck walks month by month through monthDiseaseSeek until two disease
' codes are found. opCheck scans the month's operation rows, and opRecordSetting prices each one
' so the highest-priced row can be kept. The code shares the nlogR counters, the myCon connection
' and the WSREC settings.
Imports System.Windows.Forms
Imports FarPoint.Win.Spread

Imports pelnodexModels.modCommonStructure
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports pelnodexCalculateStructure

Imports pelnodexModels.modFormState
Imports pelnodexModels.modBaseInterfaces
Imports FarPoint.Excel

Imports MySql.Data.MySqlClient
Imports System.Drawing

Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.FluentDesignSystem

Partial Public Class frmNhicBigupUpload
    Inherits FluentDesignForm

    ''' <summary>
    ''' Fills onblR in place. Returns False when the item code is blank or ibwonCheck fails, and
    ''' True once all fields are set.
    ''' </summary>
    Private Function nblRecordSetting(ojrR As clsCalculateStructure.jrRecord, obcR As modNhicBigupStructure.bigupCodeRecord, oselR As selectRecord, ByRef onblR As modNhicBigupStructure.nhicBigupListRecord, Optional tHanbang As Boolean = False) As Boolean
        onblR.Initialize()

        onblR.Ym = oselR.Ym
        onblR.Saup = Trim(ojrR.Saup)
        onblR.yoyangKiho = WKSREC(onblR.Saup).Yoyangno
        onblR.seqNumber = 0

        onblR.Chart = Trim(ojrR.Chart)
        onblR.Yuhyung = Trim(ojrR.Yuhyung)
        onblR.Ymd = Trim(ojrR.Ymd)
        onblR.Chojae = Trim(ojrR.Chojae)

        onblR.Suname = Trim(ojrR.Suname)

        onblR.Jumin = Trim(ojrR.Jumin)
        ' Joins the first four characters of the birthDaySeek result with the seventh character of
        ' Jumin.
        onblR.birthDay = Strings.Left(birthDaySeek(onblR.Jumin), 4) & Mid(onblR.Jumin, 7, 1)
        onblR.nhicYuhyung = nhicYuhyungSeek(onblR.Yuhyung)

        onblR.Kwamok = Trim(ojrR.Kwamok)
        onblR.Dept = nhicDeptSeek(onblR.Kwamok)

        onblR.Weibgu = Trim(ojrR.Weibgu)
        onblR.Age = ojrR.Age
        onblR.ibDays = 0

        ' "H" for Hanbang and "Y" otherwise; nblCodeExist later uses this value as part of its
        ' key.
        onblR.YH = CStr(IIf(tHanbang, "H", "Y"))

        onblR.Code = Trim(obcR.Code)
        onblR.Name = Trim(obcR.Name)

        onblR.Subject = Trim(obcR.Subject)
        onblR.subjectName = Trim(obcR.subjectName)

        onblR.ysCode = Trim(obcR.ysCode)
        onblR.yCode = Trim(obcR.yCode)
        onblR.ysName = Trim(obcR.ysName)

        onblR.Yakgu = Trim(obcR.Yakgu)
        onblR.notJumsu = Trim(obcR.notJumsu)
        onblR.hmCode = Trim(obcR.hmCode)

        onblR.Gubun = Trim(obcR.Gubun)
        onblR.gubunName = Trim(obcR.gubunName)


        onblR.Danga = obcR.Danga
        onblR.Quantity = obcR.Quantity
        onblR.Kumak = 0

        '질병비급여입력에서는 질병코드가 입력안됨
        onblR.skCode1 = ""
        onblR.skName1 = ""
        onblR.skCode2 = ""
        onblR.skName2 = ""

        ' The operation fields start blank; Hanbang records skip opCheck, so their opCode stays ""
        ' rather than "ZZZ".
        onblR.opCode = ""
        onblR.opName = ""

        ' A blank code always raises errorCount, but errorCountAdding and errorCodeCount only run
        ' when the error row is inserted. The log is written and False returned before any date or
        ' price work.
        If Trim(onblR.Code) = "" Then
            Dim oberrR As modNhicBigupStructure.bigupCodeRecord = belRecordSetting(onblR, tHanbang)
            nlogR.errorCount += 1
            If errorTableInsert(oberrR, errorTable) = True Then
                errorCountAdding()
                nlogR.errorCodeCount += 1
            End If
            nlogTableUpdate(nlogR, False)

            Return False
        End If

        ' Inpatient path: everything after this reads the admission, discharge and limit dates
        ' that are passed to ibwonCheck here.
        If Trim(onblR.Weibgu) = "1" Then
            If ibwonCheck(onblR.Chart, onblR.Ymd, onblR.Ibymd, onblR.Teymd, onblR.Startymd, onblR.Endymd, onblR.highRisk, tHanbang) = False Then
                Return False
            End If

            ' Both sides are yyyymmdd strings, so comparing them as text orders them as dates. For
            ' example, Ym 202303 with Ibymd 20230310 gives Symd 20230310.
            onblR.Symd = Trim(oselR.Ym) & "01"
            If Trim(onblR.Symd) < Trim(onblR.Ibymd) Then onblR.Symd = onblR.Ibymd

            '2023.3.22 excel자료로 만들때 입원자격취득한달의 비급여만
            onblR.Eymd = Trim(oselR.Ym) & Trim(NalsuGaesan2(Val(Strings.Left(oselR.Ym, 4)), Val(Mid(oselR.Ym, 5, 2))))
            ' An empty discharge date leaves the month-end value in place. Otherwise an earlier
            ' discharge caps the range: 20230331 becomes 20230320 when Teymd is 20230320.
            If Trim(onblR.Teymd) <> "" And Trim(onblR.Eymd) > Trim(onblR.Teymd) Then
                onblR.Eymd = onblR.Teymd
            End If

            '2018.9.20  비급여한도시작일의 설정 WSREC.SETUP42가 Y면 입원일자로 설정
            If UCase(Strings.Left(Trim(WSREC.Setup42), 1)) = "Y" Then
                onblR.sSymd = onblR.Startymd
            Else
                onblR.sSymd = onblR.Ibymd
            End If

            onblR.sEymd = onblR.Endymd

            ' Falls back to the visit date whenever the range end is still blank.
            If Trim(onblR.Eymd) = "" Then
                onblR.Eymd = onblR.Ymd
            End If

            ' Format(Val("20230310"), "0000-00-00") gives "2023-03-10" for DateDiff. A discharge
            ' in the selected month gives an inclusive count, e.g. 20230225 to 20230302 gives 6.
            ' With no discharge in the month, the result is 9999 if admission was in the month and
            ' 8888 if it was not.
            If Strings.Left(onblR.Ibymd, 6) = Trim(oselR.Ym) Then
                If Strings.Left(onblR.Teymd, 6) = Trim(oselR.Ym) Then
                    onblR.ibDays = DateDiff("d", Format(Val(onblR.Ibymd), "0000-00-00"), Format(Val(onblR.Teymd), "0000-00-00")) + 1
                Else
                    onblR.ibDays = 9999
                End If
            Else
                If Strings.Left(onblR.Teymd, 6) = Trim(oselR.Ym) Then
                    onblR.ibDays = DateDiff("d", Format(Val(onblR.Ibymd), "0000-00-00"), Format(Val(onblR.Teymd), "0000-00-00")) + 1
                Else
                    onblR.ibDays = 8888
                End If
            End If

            onblR.Inymd = onblR.Ibymd
        Else
            ' Outpatient path: every range collapses to the single visit date.
            onblR.Symd = onblR.Ymd
            onblR.Eymd = onblR.Ymd
            onblR.sSymd = onblR.Ymd
            onblR.sEymd = onblR.Ymd
            onblR.ibDays = 0
            onblR.Inymd = onblR.Ymd
        End If

        ' Counts each code not yet listed for this month, institution, YH value and ysCode.
        If nblCodeExist(onblR.Ym, onblR.yoyangKiho, onblR.YH, onblR.ysCode) = False Then
            codeCountAdding()
            nlogR.bigupCodeCount += 1
        End If

        '비급여단가계산
        onblR.Danga = codeDangaCalculate(onblR.Saup, onblR.ysCode, onblR.Ymd, onblR.Yakgu, onblR.notJumsu, onblR.Danga, onblR.Yuhyung, "2", tHanbang)
        ' Uses the Danga just recalculated, not the one copied from the code record, so the amount
        ' follows codeDangaCalculate.
        onblR.Kumak = RoundD(onblR.Danga * onblR.Quantity, 1, True, "")

        '상병명찾기
        diseaseCheck(oselR, onblR)

        '질병코드가 있음
        If Trim(onblR.skCode1) <> "" Then
            '급여 skcode 존재하면 clear
            If nhicExSkCheck(onblR.skCode1) = True Then onblR.skCode1 = ""
        Else
            onblR.skCode1 = "ZZZ"
        End If

        '질병코드가 있음
        If Trim(onblR.skCode2) <> "" Then
            '급여 skcode 존재하면 clear
            If nhicExSkCheck(onblR.skCode2) = True Then onblR.skCode2 = ""
        Else
            onblR.skCode2 = "ZZZ"
        End If


        If tHanbang = False Then
            '수술코드찾기
            opCheck(oselR, onblR)

            If Trim(onblR.opCode) = "" Then
                onblR.opCode = "ZZZ"
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Visits each yyyymm from sSymd's month to sEymd's month as a text comparison, and
    ''' monthTermSeek sets that month's date window. Only js tables that exist are queried. Month 12
    ''' rolls over, so 202312 is followed by 202401. The walk stops early once monthDiseaseSeek
    ''' reports that both codes are filled.
    ''' </summary>
    Private Sub diseaseCheck(oselR As selectRecord, ByRef onblR As modNhicBigupStructure.nhicBigupListRecord)
        Dim sym As String = ""
        Dim eym As String = ""
        Dim tym As String
        Dim tYy As Integer
        Dim tMm As Integer

        tym = Strings.Left(onblR.sSymd, 6)
        tYy = Val(Strings.Left(tym, 4))
        tMm = Val(Mid(tym, 5, 2))
        Do While Trim(tym) <= Strings.Left(onblR.sEymd, 6)
            clsCalcModule.monthTermSeek(tym, onblR.Symd, onblR.sEymd, sym, eym)
            Dim jsTbl As String = "js" & tym

            If TableExist(myCon, oselR.dataDir, oselR.jinryoDb, jsTbl, False) = True Then
                jsTbl = oselR.jinryoDb & "." & jsTbl

                If monthDiseaseSeek(onblR, jsTbl, sym, eym) = True Then Exit Do
            End If

            tMm = tMm + 1
            If tMm > 12 Then
                tYy = tYy + 1
                tMm = 1
            End If

            tym = Format(tYy, "0000") & Format(tMm, "00")
        Loop
    End Sub

    ''' <summary>
    ''' Reads at most two diagnosis rows for the same institution, inpatient flag, chart and type
    ''' within the window, earliest date first with js_dup as the tiebreak. Each value is escaped
    ''' before being placed in the SQL text.
    ''' </summary>
    Private Function monthDiseaseSeek(ByRef onblR As modNhicBigupStructure.nhicBigupListRecord, jsTbl As String, Fymd As String, Lymd As String) As Boolean
        Dim Query As String
        Dim oDS As DataTable
        Query = " Select js_skcode, js_etc4 FROM " & jsTbl & " "
        Query = Query & vbLf & " WHERE js_saup = '" & MySqlHelper.EscapeString(If(onblR.Saup, "")) & "' "
        Query = Query & vbLf & " AND js_weibgu = '" & MySqlHelper.EscapeString(If(onblR.Weibgu, "")) & "' "
        Query = Query & vbLf & " AND js_chart = '" & MySqlHelper.EscapeString(If(onblR.Chart, "")) & "' "
        Query = Query & vbLf & " AND js_yuhyung = '" & MySqlHelper.EscapeString(If(onblR.Yuhyung, "")) & "' "
        Query = Query & vbLf & " AND js_ymd >= '" & MySqlHelper.EscapeString(If(Fymd, "")) & "' "
        Query = Query & vbLf & " AND js_ymd <= '" & MySqlHelper.EscapeString(If(Lymd, "")) & "' "

        Query = Query & vbLf & " ORDER BY js_ymd, js_dup "
        Query = Query & vbLf & " LIMIT 2 "
        oDS = My_SELECT(myCon, Query, WSREC.DBDir)
        If oDS.Rows.Count < 1 Then
            oDS.Dispose()
            oDS = Nothing
            Return False
        End If

        ' Fills the first empty code slot, so results from earlier months are kept. Once skCode2
        ' is set, later rows are ignored.
        For Each nRow As DataRow In oDS.Rows
            If Trim(onblR.skCode1) = "" Then
                onblR.skCode1 = Trim(nRow("js_skcode") & "")
                onblR.skName1 = Trim(nRow("js_etc4") & "")

            ElseIf Trim(onblR.skCode2) = "" Then
                onblR.skCode2 = Trim(nRow("js_skcode") & "")
                onblR.skName2 = Trim(nRow("js_etc4") & "")

                Exit For
            Else
                Exit For
            End If
        Next


        oDS.Dispose()
        oDS = Nothing

        ' True only when the second code is present; one code alone lets diseaseCheck go on to the
        ' next month.
        Return IIf(Trim(onblR.skCode2) <> "", True, False)
    End Function

    ''' <summary>
    ''' Reads only the selected month's jy table, whatever month Symd falls in, and keeps rows with
    ''' hcode 08 and the listed mcode values. Rows that opRecordSetting rejects are skipped.
    ''' </summary>
    Private Sub opCheck(oselR As selectRecord, ByRef onblR As modNhicBigupStructure.nhicBigupListRecord)
        Dim jyTbl As String
        Dim Query As String
        Dim oDS As DataTable

        Dim opR As New opRecord
        Dim papay As Double

        jyTbl = "jy" & oselR.Ym
        Query = " SELECT * FROM " & jyTbl & " "
        Query = Query & vbLf & " WHERE jy_saup = '" & MySqlHelper.EscapeString(If(onblR.Saup, "")) & "' "
        Query = Query & vbLf & " AND jy_weibgu = '" & MySqlHelper.EscapeString(If(onblR.Weibgu, "")) & "' "
        Query = Query & vbLf & " AND jy_chart = '" & MySqlHelper.EscapeString(If(onblR.Chart, "")) & "' "
        Query = Query & vbLf & " AND jy_yuhyung = '" & MySqlHelper.EscapeString(If(onblR.Yuhyung, "")) & "' "
        Query = Query & vbLf & " AND jy_ymd >= '" & MySqlHelper.EscapeString(If(onblR.Symd, "")) & "' "
        Query = Query & vbLf & " AND jy_ymd <= '" & MySqlHelper.EscapeString(If(onblR.Eymd, "")) & "' "
        Query = Query & vbLf & " AND jy_hcode = '08' "
        Query = Query & vbLf & " AND jy_mcode IN ( '21', '22', '25', '26', '28', '29' ) "

        Query = Query & vbLf & " ORDER BY jy_yscode, jy_ymd "

        oDS = My_SELECT(myCon, Query, oselR.jinryoDb)
        If oDS.Rows.Count < 1 Then
            oDS.Dispose()
            oDS = Nothing
            Exit Sub
        End If

        ' The comparison is strict, so rows priced 0 or below are never chosen, and on a tie the
        ' earlier row in yscode and date order is kept.
        papay = 0
        For Each nRow As DataRow In oDS.Rows
            If opRecordSetting(nRow, opR, onblR) = True Then
                If papay < opR.Danga Then
                    onblR.opCode = opR.yCode
                    onblR.opName = opR.ysName
                    papay = opR.Danga
                End If
            End If
        Next

        oDS.Dispose()
        oDS = Nothing
    End Sub

    ''' <summary>
    ''' Builds an opRecord from the row plus the list record and prices it through ysReadFromCode.
    ''' Returns False whenever that lookup reports anything in ReadResult.
    ''' </summary>
    Private Function opRecordSetting(dR As DataRow, ByRef oopR As opRecord, onblR As modNhicBigupStructure.nhicBigupListRecord) As Boolean
        Dim [oR] As clsCalculateStructure.wysRecord = New clsCalculateStructure.wysRecord
        Dim ostat As String

        ostat = Trim(dR("jy_etc4") & "")
        oopR.Saup = onblR.Saup
        oopR.Weibgu = onblR.Weibgu
        oopR.Yuhyung = onblR.Yuhyung
        oopR.Ymd = Trim(dR("jy_ymd") & "")
        oopR.Chojae = onblR.Chojae
        oopR.Age = onblR.Age
        oopR.highRisk = onblR.highRisk

        oopR.Region = regionSeek(oopR.Saup, oopR.Ymd)
        oopR.Kwamok = onblR.Kwamok
        oopR.Nai = naiCalculate(onblR.Jumin, oopR.Ymd, oopR.Baby)

        oopR.ysCode = Trim(dR("jy_yscode") & "")
        oopR.ysName = Trim(dR("jy_myung") & "")

        oopR.gonghyuDay = clsCommon.GonghyuCheck(oopR.Ymd)

        oopR.Ilto = dR("jy_ilto")
        oopR.Gu = Trim(dR("jy_gu") & "")
        oopR.Yongbup = Trim(dR("jy_yongbup") & "")

        '통계분석 - stat(1Byte) + gonghyu(1Byte) Z25
        oopR.Stat = Strings.Left(ostat, 1)
        oopR.Gonghyu = Mid(ostat, 2, 1)

        oopR.Simya = Trim(dR("jy_simya") & "")

        [oR] = ysReadFromCode(oopR.ysCode, oopR.Ymd, onblR.Yuhyung, oopR.Gu)
        If Trim([oR].ReadResult) <> "" Then
            Return False
        End If

        oopR.Danga = [oR].Danga
        oopR.hCode = [oR].hCode
        oopR.mCode = [oR].mCode
        oopR.yCode = [oR].yCode

        ' The text comparison with "1" also catches a blank or "0" code-master Gu. A rowGu of 2, 8
        ' or 9 always excludes susulGasanCheck.
        If (Trim([oR].Gu) < "1" Or UCase([oR].Gu) = "A" Or UCase([oR].Gu) = "B" Or UCase([oR].Gu) = "D" Or UCase([oR].Gu) = "E") And
             Trim(oopR.Gu) <> "2" And Trim(oopR.Gu) <> "8" And Trim(oopR.Gu) <> "9" Then
            susulGasanCheck(oopR, [oR])
        End If

        Return True
    End Function


End Class
