' Provides standalone helpers: string extensions that turn booleans, date strings and text into
' fixed forms, date arithmetic on 8-character yyyyMMdd strings, and MySQL lookups of doctors valid
' within a period. The date helpers compare yyyyMMdd strings as text, which matches date order
' only while every value keeps that fixed width. The two doctor lookups use the same validity
' rule: registered by the end date and either never stopped or stopped no earlier than the start
' date. No member keeps state between calls.
Imports elveNix.ModOptEvaluation
Imports pelnodexCalculateStructure
Imports pelnodexControls
Imports pelnodexModCommon
Imports pelnodexModels
Imports pelnodexModels.EForm
Imports pelnodexModels.EForm.Views
Imports pelnodexVarSetup.VarSetup
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports Farpoint.Win.Spread
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports System.Globalization
Imports System.Runtime.CompilerServices

Public Module ModOptEvaluation
    ''' <summary>
    ''' 불린형을 '0', '1'로 변환
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    <Extension>
    Public Function BoolToString(value As Boolean) As String
        If value = False Then
            Return "0"
        Else
            Return If(value, "1", "0")
        End If
    End Function

    <Extension>
    Public Function DateStringToYmd(value As String) As String
        ' For a String, comparing with Nothing is also true for an empty string, so empty input
        ' returns Nothing as well.
        If value = Nothing Then
            Return Nothing
        Else
            ' Removes dash, dot and slash separators, so yyyy-MM-dd, yyyy.MM.dd and yyyy/MM/dd all
            ' become yyyyMMdd.
            Return value.Replace("-", "").Replace(".", "").Replace("/", "")
        End If
    End Function

    Public Function SkExist(skCodes() As String, skCode As String) As Boolean
        Dim rtnVal As Boolean = False
        Dim i As Integer
        For i = 1 To UBound(skCodes)
            ' The comparison ignores case, and the loop stops at the first match.
            If UCase(skCodes(i)) = UCase(skCode) Then
                rtnVal = True
                Exit For
            End If
        Next
        Return rtnVal
    End Function

    <Extension>
    Public Function fixStringMake(ostrText As String, textLen As Integer) As String
        Dim lenstrText As Integer
        Dim rtnVal As String

        lenstrText = Len(ostrText)
        rtnVal = ostrText
        ' Only pads on the right with spaces; text already at or over textLen comes back
        ' unchanged, not cut.
        If lenstrText < textLen Then
            rtnVal = ostrText & Space(textLen - lenstrText)
        End If
        Return rtnVal
    End Function

    <Extension>
    Public Sub YearComboSet(cmbObj As ComboBoxEdit)
        Dim curYear As Integer = Date.Now.Year
        ' Lists every year from 2010 through two years after the current one; the value is the
        ' bare year and the display text adds the 년 suffix.
        For i As Integer = 2010 To curYear + 2
            cmbObj.AddItem(CStr(i), $"{i}년")
        Next
        cmbObj.SetValue(CStr(curYear))
    End Sub

    '''=========================================================================================================================================================
    '''함수명       : weekDaysSeek()
    '''용도     : 기간내 주단위 행수 계산
    '''인수     : Symd(String)      시작일자
    '''       : Eymd(String)      종료일자
    '''       : firstDayOfWeek    주의 첫번째 날짜(일요일:1, 월요일:2~토요일:7)
    '''리턴     : 기간내 주단위 날짜에대응하는 행수
    '''조건       : 1. '일요일'부터 시작
    '''=========================================================================================================================================================
    Public Function weekDaysSeek(Symd As String, Eymd As String, firstDayOfWeek As Integer) As Long
        Dim weekDayNo As Integer = Weekday(DateTime.ParseExact(Symd, "yyyyMMdd", CultureInfo.InvariantCulture), Microsoft.VisualBasic.FirstDayOfWeek.Sunday)
        Dim rowNo As Integer = 0
        Dim mWeeks As Integer
        Dim fDate As String
        Dim dfDate As DateTime

        ' The count starts from the first day on or after Symd that falls on firstDayOfWeek; Symd
        ' itself is used when it already does.
        If weekDayNo = firstDayOfWeek Then
            fDate = Symd
        Else
            If weekDayNo > firstDayOfWeek Then
                ' Days to move forward: start weekday 5 with first day 2 gives 7 - (5 - 2) = 4,
                ' and start weekday 1 with first day 2 gives 2 - 1 = 1.
                mWeeks = 7 - (weekDayNo - firstDayOfWeek)
            Else
                mWeeks = firstDayOfWeek - weekDayNo
            End If
            dfDate = DateTime.ParseExact(Symd, "yyyyMMdd", CultureInfo.InvariantCulture)
            dfDate = dfDate.AddDays(mWeeks)
            fDate = dfDate.ToString("yyyyMMdd")
        End If
        ' If that first matching day is already after Eymd, the result stays 0; otherwise each
        ' further 7-day step that stays on or before Eymd adds one.
        If Trim(fDate) <= Trim(Eymd) Then
            rowNo = 1
            Do
                dfDate = DateTime.ParseExact(fDate, "yyyyMMdd", CultureInfo.InvariantCulture)
                dfDate = dfDate.AddDays(7)
                fDate = dfDate.ToString("yyyyMMdd")
                If Trim(fDate) > Trim(Eymd) Then
                    Exit Do
                End If
                rowNo += 1
            Loop
        End If
        Return rowNo
    End Function

    Public Sub monthTermSeek(Ym As String, Symd As String, Eymd As String, ByRef Fymd As String, ByRef Lymd As String)
        Dim dfdate As Date
        ' Clips month Ym to the period: Fymd is Symd in Symd's own month and the 1st otherwise,
        ' and Lymd is Eymd in Eymd's own month.
        If Trim(Ym) = Microsoft.VisualBasic.Left(Symd, 6) Then
            Fymd = Symd
            dfdate = DateTime.ParseExact(Ym & "01", "yyyyMMdd", CultureInfo.InvariantCulture)
            If Trim(Ym) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                Lymd = Eymd
            Else
                ' In every other case Lymd is Ym followed by what modCommon.NalsuGaesan returns
                ' for the 1st of that month; both such branches build that same first-day date.
                Lymd = Trim(Ym) & modCommon.NalsuGaesan(dfdate)
            End If
        Else
            If Trim(Ym) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                Fymd = Ym & "01"
                Lymd = Eymd
            Else
                Fymd = Ym & "01"
                Lymd = Trim(Ym) & NalsuGaesan(DateTime.ParseExact(Microsoft.VisualBasic.Left(Ym, 4) & Mid(Ym, 5, 2) & "01", "yyyyMMdd", CultureInfo.InvariantCulture))
            End If
        End If
    End Sub

    '''===============================================================================================================================================
    '''함수명       : doctorNameSeek(진찰코드, 시작일자, 종료일자, doctor_meonheo)
    ''' 용도     : 기간내 유효한 담당의사 성명 및 면허번호 반환
    ''' =============================================================================================================================================
    Public Function doctorNameSeek(Jinchal As String, Symd As String, Optional Eymd As String = "", Optional ByRef docMeonheo As String = "") As String
        Dim rtnVal As String
        ' With no end date, the period is the single day Symd.
        If Trim(Eymd) = "" Then Eymd = Symd

        Dim SQL As String = " SELECT doctor_name, doctor_meonheo FROM doctor "
        SQL += String.Format(" WHERE doctor_code = '{0}' ", MySqlHelper.EscapeString(If(Jinchal, "")))
        SQL += String.Format(" AND doctor_ymd <= '{0}' ", MySqlHelper.EscapeString(If(Eymd, "")))
        SQL += String.Format(" AND ( doctor_jungji = '' OR ( doctor_jungji <> '' AND doctor_jungji >= '{0}' )) ", MySqlHelper.EscapeString(If(Symd, "")))
        ' The newest doctor_ymd row comes first, so when several rows match, the name and license
        ' come from the latest registration.
        SQL += " ORDER BY doctor_ymd DESC "

        Using wRs = modCommon.My_Reader(modCommon.myCon, SQL, modCommon.WSREC.DBDir)
            If wRs.Read <> True Then
                docMeonheo = ""
                rtnVal = ""
            Else
                ' Appending an empty string turns a database null into an empty string before
                ' trimming; when no row matches, both outputs are empty.
                docMeonheo = Trim(CStr((wRs!doctor_meonheo & "")))
                rtnVal = Trim(CStr((wRs!doctor_name & "")))
            End If
        End Using
        Return rtnVal
    End Function

    ''' <summary>
    ''' 조건에 맞는 담당의사 콤보박스 아이템 구성
    ''' </summary>
    ''' <param name="cmbObj">의사 콤보박스</param>
    ''' <param name="Saup">사업장 코드</param>
    ''' <param name="Symd">시작일</param>
    ''' <param name="Eymd">종료일</param>
    ''' <param name="buBCode">사업부코드</param>
    <Extension>
    Public Sub jinchalComboSet(cmbObj As ComboBoxEdit, Saup As String, Symd As String, Optional Eymd As String = "", Optional buBCode As String = "")
        ' Keeps the typed text while the items and the selected value are cleared, then puts it
        ' back.
        Dim cmbText As String = cmbObj.Text
        cmbObj.Properties.Items.Clear()
        cmbObj.EditValue = Nothing
        cmbObj.Text = cmbText
        If Trim(Eymd) = "" Then Eymd = Symd
        Dim sql As String = " SELECT doctor_code, doctor_name FROM doctor "
        sql += " WHERE doctor_ymd <= @Eymd "
        ' Here a stop date equal to Symd excludes the doctor, unlike the >= test in
        ' doctorNameSeek.
        sql += " AND ( doctor_jungji = '' OR ( doctor_jungji <> '' AND doctor_jungji > @Symd )) "
        If Trim(buBCode) <> "" Then
            sql += " AND doctor_bubcode = @buBCode "
        End If
        ' Grouping by doctor_code gives one item per doctor code.
        sql += " GROUP BY doctor_code "
        sql += " ORDER BY doctor_code ASC, doctor_ymd DESC "

        ' The anonymous object's member names match the @Eymd, @Symd and @buBCode placeholders;
        ' buBCode is sent even when the filter is left out.
        Dim rs = DpQuery(Of Cs2002.Doctor)(myCon, sql, New With {Eymd, Symd, buBCode}, "cs2002").ToList()
        rs?.ForEach(Sub(doc) cmbObj.Properties.Items.Add($"{doc.Code} {doc.Name}"))
    End Sub

End Module
