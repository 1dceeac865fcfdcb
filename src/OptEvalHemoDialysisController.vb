' Runs a hemodialysis evaluation for the business and year chosen in the view and pushes the
' results back to it. ListLoad checks the selection and derives the January-to-June period, then
' HemoDialysisEvaluation fills one HemoDialysisRecord in order: doctor rows, nurse rows, base rows
' and repository data. HemoDialysisDisplay then turns the totals into ratios and 1-to-5 scores and
' copies them onto the view. Every step reads and writes the same record, and the doctor and nurse
' steps must succeed before later steps run.
Imports elveNix.ModOptEvaluation
Imports pelnodexModCommon.modCommon
Imports pelnodexVarSetup.clsVarSetup

Public Class OptEvalHemoDialysisController
    Private ReadOnly _view As IOptEvalHemoDialysis
    Private ReadOnly _mUsrR As userRecord
    ''' <summary>
    ''' Builds one table-creation record for each of the two tables, both in WSREC.DBDir, and hands
    ''' them to TableCreate over the shared connection myCon.
    ''' </summary>
    Private Sub CreateBaseTables()
        Dim ctList = New List(Of CreateTableRecord)
        ctList.Add(New CreateTableRecord With {
            .Database = WSREC.DBDir,
               .TableName = "hemodialysislist"
            })

        ctList.Add(New CreateTableRecord With {
            .Database = WSREC.DBDir,
                .TableName = "hemodialysisbase"
            })

        TableCreate(myCon, ctList)
    End Sub
    ''' <summary>
    ''' Tables are prepared before the view is stored, and SetController runs last so the view gets
    ''' a controller whose fields are already set.
    ''' </summary>
    Public Sub New(view As IOptEvalHemoDialysis, mUsrR As userRecord)
        CreateBaseTables()
        _view = view
        _mUsrR = mUsrR
        _view.SetController(Me)
    End Sub
    ''' <summary>
    ''' Returns False only when a selection is missing. Once both checks pass it returns True,
    ''' whether or not the evaluation succeeds.
    ''' </summary>
    Function ListLoad() As Boolean
        Dim HdR = New HemoDialysisRecord
        HdR.Clear()
        HdR.Saup = _view.Saup
        ' Val yields 0 for blank or non-numeric text, so those selections also fail this check.
        If Val(HdR.Saup) < 1 Then
            Msg("사업자를 선택하세요.!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If
        HdR.Year = _view.Year
        If Val(HdR.Year) < 1 Then
            Msg("해당년도를 선택하세요.!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        ' The period is always 1 January to 30 June of the chosen year.
        HdR.Symd = HdR.Year & "0101"
        HdR.Eymd = HdR.Year & "0630"
        ' DateDiff does not count the first day, so adding 1 makes the count inclusive. For 2024
        ' this gives 182 days, and for 2023 it gives 181.
        Dim days As Integer = DateDiff(DateInterval.Day,
            DateTime.ParseExact(HdR.Symd, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture),
             DateTime.ParseExact(HdR.Eymd, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)) + 1
        HdR.Days = days
        HdR.sunDays = weekDaysSeek(HdR.Symd, HdR.Eymd, 1)
        ' weekDays is sunDays plus the weekDaysSeek result for 7 over the same period.
        HdR.weekDays = HdR.sunDays + weekDaysSeek(HdR.Symd, HdR.Eymd, 7)
        If HemoDialysisEvaluation(HdR) = True Then
            HemoDialysisDisplay(HdR)
        End If

        Return True
    End Function

    ''' <summary>
    ''' The controller is built before FirstSetting. If FirstSetting returns False, the form is
    ''' disposed instead of shown.
    ''' </summary>
    Public Sub HemoBaseShow(saup As String, year As String)
        Dim frm = New frmOptEvalHemoBase
        Dim cont = New OptEvalHemoBaseController(frm, _mUsrR)
        If frm.FirstSetting(saup, year) Then
            frm.Show()
        Else
            frm.Dispose()
        End If
    End Sub

    Public Sub HemoPatientShow(saup As String, year As String)
        Dim frm = New frmOptEvalHemoPatient
        Dim cont = New OptEvalHemoPatientController(frm, _mUsrR)
        If frm.FirstSetting(saup, year) Then
            frm.Show()
        Else
            frm.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' The steps run in order and stop at the first failure, so a missing doctor list stops the
    ''' nurse query. HemoBaseRecordSetting's result is not checked, so evaluation continues even
    ''' when no type 2 or 3 rows exist.
    ''' </summary>
    Private Function HemoDialysisEvaluation(hdR As HemoDialysisRecord) As Boolean
        If DocRecordSetting(hdR) = False Then Return False
        If NurRecordSetting(hdR) = False Then Return False
        HemoBaseRecordSetting(hdR)
        If HcRecordSetting(hdR) = False Then Return False
        Return True
    End Function
    Private Function HcRecordSetting(hdR As HemoDialysisRecord) As Boolean
        Return HemodialysislistRepository.HcRecordSetting(hdR)
    End Function

    Public Function GetAllByType(saup As String,
                                 year As String,
                                 type As HemoDialysisType) As List(Of pelnodexModels.Cs2002.Hemodialysisbase)
        ' The type maps to Gubun codes: Doctor is "0", Nurse is "1", and anything else is both "2"
        ' and "3".
        Dim gubunList = New List(Of String)
        Dim gubunValues As String
        Select Case type
            Case HemoDialysisType.Doctor
                gubunList.Add("0")
            Case HemoDialysisType.Nurse
                gubunList.Add("1")

            Case Else
                gubunList.AddRange(New String() {"2", "3"})
        End Select
        ' Several codes are joined with "','", so {"2","3"} becomes "2','3". A single code passes
        ' unchanged.
        gubunValues = String.Join("','", gubunList)

        Return HemoDialysisBaseRepository.GetAllByType(saup, year, gubunValues)
    End Function
    ''' <summary>
    ''' Adds to whatever hdR.DocR already holds, so it expects a freshly cleared record. Each row
    ''' counts as one doctor. A row with Onlyday above zero also counts toward OnlyDocCount.
    ''' </summary>
    Private Function DocRecordSetting(hdR As HemoDialysisRecord) As Boolean
        Dim list = GetAllByType(_view.Saup, _view.Year, HemoDialysisType.Doctor)

        If list.Count = 0 Then
            Msg(hdR.Year & "년의 의사정보가 없습니다.!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If
        For Each rec In list
            With hdR.DocR
                .DocCount += 1
                If rec.Onlyday > 0 Then .OnlyDocCount += 1
                .DocInDay += rec.Day
                .OnlyDocInDay += rec.Onlyday
                .DocWorkDay += rec.Workday
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Works like DocRecordSetting for the nurse rows. LongNurCount counts rows whose Onlyday is
    ''' positive, and those Onlyday values sum into NurLongInDay.
    ''' </summary>
    Private Function NurRecordSetting(hdR As HemoDialysisRecord) As Boolean
        Dim list = GetAllByType(_view.Saup, _view.Year, HemoDialysisType.Nurse)

        If list.Count = 0 Then
            Msg(hdR.Year & "년의 간호사정보가 없습니다.!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If
        For Each rec In list
            With hdR.NurR
                .NurCount += 1
                If rec.Onlyday > 0 Then .LongNurCount += 1
                .NurInDay += rec.Day
                .NurWorkDay += rec.Workday
                .NurLongInDay += rec.Onlyday
            End With
        Next

        Return True
    End Function
    Private Function HemoBaseRecordSetting(hdR As HemoDialysisRecord) As Boolean
        Dim list = GetAllByType(_view.Saup, _view.Year, HemoDialysisType.Hemo)

        If list.Count = 0 Then Return False

        ' If several rows share a Gubun, the last one overwrites the earlier values. Other codes
        ' are ignored.
        For Each r In list
            Select Case r.Gubun
                Case "2"
                    hdR.혈액투석기대수 = r.Day
                    hdR.B형감명환자격리용투석기대수 = r.Workday
                    hdR.B형감염환자수 = r.Onlyday
                    hdR.응급장비보유항목 = r.Etc1
                Case "3"
                    hdR.주간투석일수 = r.Day
                    hdR.야간투석일수 = r.Workday
                    hdR.수질검사실시항목 = r.Etc1
                Case Else
            End Select
        Next

        Return True
    End Function
    ''' <summary>
    ''' Each ratio is computed only when its denominator is positive. Otherwise the ratio and its
    ''' score keep the record's existing values.
    ''' </summary>
    Private Sub HemoDialysisDisplay(hdR As HemoDialysisRecord)
        If hdR.DocR.DocInDay > 0 Then
            ' For example, OnlyDocInDay 30 and DocInDay 80 give 37.5, which scores 3.
            hdR.혈액투석전문의사비율 = RoundD(hdR.DocR.OnlyDocInDay / hdR.DocR.DocInDay * 100, 2, False, "")
            hdR.혈액투석전문의사비율점수 = 혈액투석전문의사비율점수(hdR.혈액투석전문의사비율)
        End If
        If hdR.DocR.DocWorkDay > 0 Then
            ' Here a lower average scores higher. For example, 1200 dialyses over 40 work days
            ' average 30.0, which scores 4.
            hdR.의사평균투석건수 = RoundD(hdR.총투석건수 / hdR.DocR.DocWorkDay, 1, False, "")
            hdR.의사평균투석건수점수 = 의사평균투석건수점수(hdR.의사평균투석건수)
        End If
        If hdR.NurR.NurInDay > 0 Then
            hdR.경력간호사비율 = RoundD(hdR.NurR.NurLongInDay / hdR.NurR.NurInDay * 100, 2, False, "")
            hdR.경력간호사비율점수 = 경력간호사비율점수(hdR.경력간호사비율)
        End If
        If hdR.NurR.NurWorkDay > 0 Then
            hdR.간호사평균투석건수 = RoundD(hdR.총투석건수 / hdR.NurR.NurWorkDay, 1, False, "")
            hdR.간호사평균투석건수점수 = 간호사평균투석건수점수(hdR.간호사평균투석건수)
        End If
        If hdR.평가대상환자수 > 0 Then
            hdR.정기검사충족률 = RoundD(hdR.정기검사충족환자수 / hdR.평가대상환자수 * 100, 2, False, "")
            hdR.정기검사충족률점수 = 정기검사충족률점수(hdR.정기검사충족률)
        End If
        If hdR.평가대상환자수 > 0 Then
            hdR.적절도충족률 = RoundD(hdR.적절도충족환자수 / hdR.평가대상환자수 * 100, 2, False, "")
            hdR.적절도충족률점수 = 적절도충족률점수(hdR.적절도충족률)
        End If
        If hdR.검사1회이상실시환자수 > 0 Then
            hdR.칼슘인충족률 = RoundD(hdR.칼슘인충족환자수 / hdR.검사1회이상실시환자수 * 100, 2, False, "")
            hdR.칼슘인충족률점수 = 칼슘인충족률점수(hdR.칼슘인충족률)
        End If

        If hdR.조혈제투여환자수 > 0 Then
            hdR.HB10미만환자비율 = RoundD(hdR.HB10미만환자수 / hdR.조혈제투여환자수 * 100, 2, False, "")
        End If
        ' When 야간투석일수 is not negative, requiring 주간투석일수 above zero keeps the divisor at 2 or more.
        If hdR.주간투석일수 > 0 Then
            hdR.최소보유대수 = hdR.B형감염환자수 / (3 * hdR.야간투석일수 + 2 * hdR.주간투석일수) / 3
            hdR.격리투석기충족여부 = hdR.B형감명환자격리용투석기대수 >= hdR.최소보유대수
        End If

        ' Only an exact "11111" after trimming sets this flag. Nothing here sets it back to False.
        If Trim(hdR.응급장비보유항목) = "11111" Then hdR.응급장비보유여부 = True

        If Trim(hdR.수질검사실시항목) = "111" Then
            hdR.수질검사충족여부 = True
            hdR.수질검사충족 = 3
        Else
            hdR.수질검사충족여부 = False
            ' Counts the "1" characters in the first three positions, so "101" gives 2. Shorter
            ' strings count only the positions they have.
            hdR.수질검사충족 = If(Mid(hdR.수질검사실시항목, 1, 1) = "1", 1, 0) + If(Mid(hdR.수질검사실시항목, 2, 1) = "1", 1, 0) + If(Mid(hdR.수질검사실시항목, 3, 1) = "1", 1, 0)
        End If
        ' Maps 3, 2 and 1 met items to 5, 4 and 3. Zero met items scores 1, so no count scores 2.
        hdR.수질검사충족점수 = 수질검사충족률점수(hdR.수질검사충족)
        _view.DocCount = hdR.DocR.DocCount
        _view.DocInDay = hdR.DocR.DocInDay
        _view.DocWorkDay = hdR.DocR.DocWorkDay
        _view.OnlyDocCount = hdR.DocR.OnlyDocCount
        _view.OnlyDocInDay = hdR.DocR.OnlyDocInDay

        _view.NurCount = hdR.NurR.NurCount
        _view.NurInDay = hdR.NurR.NurInDay
        _view.NurWorkDay = hdR.NurR.NurWorkDay
        _view.LongNurCount = hdR.NurR.LongNurCount
        _view.NurLongInDay = hdR.NurR.NurLongInDay

        _view.총투석건수 = hdR.총투석건수
        _view.총투석인원수 = hdR.평가대상환자수

        _view.DisplayHemoDialtsisSpread(hdR)

    End Sub
    ''' <summary>
    ''' Cases are checked from the top and the first match wins, so thresholds must stay in
    ''' descending order. Exactly 75 scores 5, and 14.99 scores 1.
    ''' </summary>
    Private Function 혈액투석전문의사비율점수(혈액투석전문의사비율 As Double) As Integer
        Select Case 혈액투석전문의사비율
            Case >= 75
                Return 5
            Case >= 50
                Return 4
            Case >= 25
                Return 3
            Case >= 15
                Return 2
            Case Else
                Return 1
        End Select
    End Function
    ''' <summary>
    ''' Ascending upper bounds where lower is better. 23 scores 5, 23.1 scores 4, and anything above
    ''' 63 scores 1.
    ''' </summary>
    Private Function 의사평균투석건수점수(의사평균투석건수 As Double) As Integer
        Select Case 의사평균투석건수
            Case <= 23
                Return 5
            Case <= 36
                Return 4
            Case <= 50
                Return 3
            Case <= 63
                Return 2
            Case Else
                Return 1
        End Select
    End Function
    Private Function 경력간호사비율점수(경력간호사비율 As Double) As Integer
        Select Case 경력간호사비율
            Case >= 60
                Return 5
            Case >= 50
                Return 4
            Case >= 40
                Return 3
            Case >= 30
                Return 2
            Case Else
                Return 1
        End Select
    End Function
    ''' <summary>
    ''' The same lower-is-better pattern with half-step bounds. 5.2 scores 4, and 6.6 scores 1.
    ''' </summary>
    Private Function 간호사평균투석건수점수(간호사평균투석건수 As Double) As Integer
        Select Case 간호사평균투석건수
            Case <= 5
                Return 5
            Case <= 5.5
                Return 4
            Case <= 6
                Return 3
            Case <= 6.5
                Return 2
            Case Else
                Return 1
        End Select
    End Function
    ''' <summary>
    ''' A rate of 95 passes the 99 check, meets 89 and scores 4. Below 10 scores 1.
    ''' </summary>
    Private Function 정기검사충족률점수(정기검사충족률 As Double) As Integer

        Select Case 정기검사충족률
            Case >= 99
                Return 5
            Case >= 89
                Return 4
            Case >= 45
                Return 3
            Case >= 10
                Return 2
            Case Else
                Return 1
        End Select
    End Function
    ''' <summary>
    ''' Strict greater-than bounds: exactly 2 scores 4, exactly 0 scores 3, and -4 or less scores 1.
    ''' Rates from the display step are never below zero, so shown input scores at least 3.
    ''' </summary>
    Private Function 적절도충족률점수(적절도충족률 As Double) As Integer

        Select Case 적절도충족률
            Case > 2
                Return 5
            Case > 0
                Return 4
            Case > -2
                Return 3
            Case > -4
                Return 2
            Case Else
                Return 1
        End Select
    End Function
    ''' <summary>
    ''' Uses the same bounds as 적절도충족률점수, so 0 scores 3 and any positive rate up to 2 scores 4.
    ''' </summary>
    Private Function 칼슘인충족률점수(칼슘인충족률 As Double) As Integer

        Select Case 칼슘인충족률
            Case > 2
                Return 5
            Case > 0
                Return 4
            Case > -2
                Return 3
            Case > -4
                Return 2
            Case Else
                Return 1
        End Select
    End Function
    ''' <summary>
    ''' The Double is matched against whole numbers, so a fractional value falls through to 1.
    ''' </summary>
    Private Function 수질검사충족률점수(수질검사충항목 As Double) As Integer
        Select Case 수질검사충항목
            Case 3
                Return 5
            Case 2
                Return 4
            Case 1
                Return 3
            Case Else
                Return 1
        End Select
    End Function

End Class
