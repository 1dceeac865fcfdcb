' Reads doctor rows with doctor_bubcode '20' to fill a combo box or to total one doctor's days
' within a period. DoctorIlsuCheck adds each matching registration's clipped span into Day,
' onlyDay and workDay on the record it receives, building on whatever values are already there.
Imports ConvenientLib.Common.Sqls
Imports ConvenientLib.Extensions.DataReaderEx
Imports pelnodexModels
Imports pelnodexModels.Cs2002
Imports System.Linq
Imports pelnodexModCommon.modCommon
Imports DevExpress.XtraEditors


Public Class DoctorRepository
    '의사 콤보 세팅
    Public Shared Sub DoctorComboSet(cmbObj As ComboBoxEdit, saup As String, year As String)
        ' The window runs from 0101 to 0630 of the given year. A doctor qualifies when registered
        ' by eYmd and either never stopped (empty jungji) or stopped after sYmd.
        Dim sYmd As String = year & "0101"
        Dim eYmd As String = year & "0630"

        Dim q As String = " SELECT doctor_meonheo, doctor_name FROM doctor 
WHERE doctor_bubcode = '20' 
AND doctor_ymd <= @eYmd 
AND (doctor_jungji = '' OR ( doctor_jungji <> '' AND doctor_jungji > @sYmd )) 
GROUP BY doctor_meonheo 
ORDER BY doctor_meonheo ASC "

        Dim dc = DpQuery(Of Doctor)(myCon, q, New With {.eYmd = eYmd, .sYmd = sYmd}, "cs2002").ToList
        ' When no doctor matches, the user is warned and the combo gets no items.
        If dc?.Count <= 0 Then
            Msg("투석실로 등록된 의사가 없습니다.!!" & vbCrLf & "처방전내용등록에서 등록하세요.")
            Exit Sub
        End If

        dc?.ForEach(Sub(doc)
                        ' Each item is the name padded by fixStringMake to width 20, then a space
                        ' and the Meonheo value. Existing items are not cleared.
                        cmbObj.Properties.Items.Add(fixStringMake(doc.Name, 20) & " " & doc.Meonheo)
                    End Sub)


    End Sub

    '해당 의사코드의 근무일수 확인
    Public Shared Function DoctorIlsuCheck(ohdbR As HemoDialysisBaseRecord) As Boolean

        Dim q As String = " SELECT * FROM doctor 
WHERE doctor_saup = @Saup
AND doctor_bubcode = '20' 
AND doctor_meonheo = @Code 
AND doctor_ymd <= @Eymd 
AND (doctor_jungji = '' OR ( doctor_jungji <> '' AND doctor_jungji >= @Symd ) ) 
ORDER BY doctor_meonheo ASC, doctor_code ASC, doctor_ymd ASC 
"
        ' The record itself is the parameter object, so its Saup, Code, Eymd and Symd properties
        ' bind the @ names.
        Dim dc = DpQuery(Of Doctor)(myCon, q, ohdbR, "cs2002").ToList
        If dc?.Count <= 0 Then
            Return False
        End If
        
        For Each doc As Doctor In dc

            Dim docSdate As String = Trim(doc.Ymd & "")

            ' Dates compare as fixed-width strings. A start before Symd is raised to Symd, and an
            ' empty or later end is capped at Eymd.
            If Trim(docSdate) < Trim(ohdbR.Symd) Then
                docSdate = ohdbR.Symd
            End If

            Dim docEdate As String = Trim(doc.Jungji & "")
            If Trim(docEdate) = "" Then
                docEdate = Trim(ohdbR.Eymd)
            End If

            Dim getSendTag As String = Trim(doc.Etc14 & "")    '보낸 태그(종결태그로 사용) 1

            If Trim(docEdate) > Trim(ohdbR.Eymd) Then
                docEdate = Trim(ohdbR.Eymd)
            End If


            Dim sDate As Date = sFormat(docSdate, "0000-00-00")
            Dim eDate As Date = sFormat(docEdate, "0000-00-00")

            ' The +1 makes the span inclusive: a clipped range from day 3 to day 10 gives a
            ' dayCount of 8.
            Dim dayCount As Double = DateDiff(DateInterval.Day, sDate, eDate) + 1   '달력상 일수
            Dim weekDaySum As Double = weekDaysSeek(docSdate, docEdate, 1)          '달력상 주일제외한 요일 계산
            ohdbR.Day += dayCount
            ' onlyDay grows only for rows whose Etc14 is '1'.
            If Trim(getSendTag) = "1" Then
                ohdbR.onlyDay += dayCount
            End If
            ohdbR.workDay += (dayCount - weekDaySum)

        Next
        ' True means at least one row matched, even if its spans added nothing.
        Return True


    End Function

End Class
