''' <summary>
''' Fills a nurse combo box and totals nurse working days for a hemodialysis base record. Both
''' methods read employee rows with emp_bcode '20' that are not marked with emp_dc '1' and whose
''' employment span overlaps a period. EmployeeComboSet fixes that period to the first half of the
''' given year and only reads. NurseIlsuCheck takes the period and the employee code from the record
''' it is given and adds its results into that record's day counters.
''' </summary>
Public Class EmployeeRepository

    ''' <summary>
    ''' 처리자 콤보에 기본설정 값 설정
    ''' </summary>
    Public Shared Sub EmployeeComboSet(cmbObj As DevExpress.XtraEditors.ComboBoxEdit, saup As String, year As String)
        ' Dates are eight-digit yyyyMMdd strings, so the period runs from January 1 to June 30 of
        ' year; the WHERE keeps anyone whose span starts by the period end and ends on or after
        ' its start.
        Dim Symd As String = year & "0101"
        Dim Eymd As String = year & "0630"
        Dim sql As String = " SELECT emp_code, emp_name FROM employee " & vbCrLf
        sql += "WHERE emp_bcode = '20' " & vbCrLf
        sql += "AND emp_ymd <= @Eymd " & vbCrLf
        sql += "AND emp_eymd >= @Symd" & vbCrLf
        sql += "AND emp_dc <> '1' " & vbCrLf
        sql += "GROUP BY emp_code" & vbCrLf
        sql += "ORDER BY emp_code ASC " & vbCrLf
        Dim ol As List(Of pelnodexModels.Cs2002.Employee) = pelnodexModCommon.modCommon.DpQuery(Of pelnodexModels.Cs2002.Employee)(pelnodexModCommon.modCommon.myCon, sql, New With {.Eymd = Eymd, .Symd = Symd}, "cs2002").ToList()
        ' When nobody qualifies, the user is told to register a nurse and the combo is left as it
        ' was.
        If ol?.Count <= 0 Then
            pelnodexModCommon.modCommon.Msg("투석실로 등록된 간호사가 없습니다.!!" & vbCrLf & "처리자등록에서 등록하세요.",, )
            Exit Sub
        End If
        ' Items are appended, not replaced. Each item ends with a space and the code, so the code
        ' can be read back from the end of the item text.
        ol?.ForEach(Sub(emp)
                        cmbObj.Properties.Items.Add(fixStringMake(emp.Name, 20) & " " & emp.Code)
                    End Sub)
    End Sub
    Public Shared Function NurseIlsuCheck(ohdbR As HemoDialysisBaseRecord) As Boolean
        Dim sql As String

        sql = " SELECT * FROM employee " & vbCrLf
        sql += "WHERE emp_bcode = '20' " & vbCrLf
        sql += "AND emp_code = @Code " & vbCrLf
        sql += "AND emp_ymd <= @Eymd " & vbCrLf
        sql += "AND emp_eymd >= @Symd " & vbCrLf
        sql += "AND emp_dc <> '1' " & vbCrLf
        sql += "ORDER BY emp_code ASC, emp_ymd ASC "
        Dim list = pelnodexModCommon.modCommon.DpQuery(Of pelnodexModels.Cs2002.Employee)(pelnodexModCommon.modCommon.myCon, sql, ohdbR, "cs2002").ToList()

        If list?.Count <= 0 Then
            Return False
        End If

        For Each emp In list
            Dim Ymd As String = Trim(emp.Ymd & "")
            ' Each span is clamped to the record's Symd..Eymd; plain string comparison orders them
            ' correctly because both are eight-digit yyyyMMdd.
            If Trim(Ymd) < Trim(ohdbR.Symd) Then Ymd = ohdbR.Symd
            Dim Eymd As String = Trim(emp.Eymd & "")
            ' An empty end date counts as still employed and is clamped to the period end.
            If Trim(Eymd) = "" Or Trim(Eymd) > Trim(ohdbR.Eymd) Then Eymd = ohdbR.Eymd
            Dim Etc1 As String = Trim(emp.Etc1 & "")

            Dim stDt As Date
            Dim edDt As Date

            stDt = pelnodexModCommon.modCommon.sFormat(Ymd, "0000-00-00")
            edDt = pelnodexModCommon.modCommon.sFormat(Eymd, "0000-00-00")

            Dim days As Double
            ' DateDiff counts day boundaries, so the + 1 makes the count inclusive: a span ending
            ' the day after it starts gives 2.
            days = DateDiff(DateInterval.Day, stDt, edDt) + 1

            Dim okDay As Double

            ' okDay is the sum of weekDaysSeek over the clamped span for arguments 1 and 7, and it
            ' is subtracted from days to get workDay.
            okDay = weekDaysSeek(Ymd, Eymd, 1) + weekDaysSeek(Ymd, Eymd, 7)

            ' The counters are added to, never reset, so the caller must zero them first; several
            ' rows for one code each add their own clamped span.
            ohdbR.Day += days

            If Trim(Etc1) = "1" Then
                ohdbR.onlyDay += days
            End If
            ohdbR.workDay += days - okDay
        Next
        Return True
    End Function
End Class
