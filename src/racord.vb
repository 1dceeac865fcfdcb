''' <summary>
''' Holds data-only records for a hemodialysis evaluation: one aggregate record with counts, ratios,
''' integer scores and pass flags, plus lab-result, chart and sk rows kept as string properties.
''' Each aggregate record creates its own DoctorRecord, NurseRecord and HemoChartRecord array. Its
''' Clear lets one instance be reused between runs. None of these types computes anything, so other
''' code fills and reads the values.
''' </summary>
Public Class HemoDialysisRecord
    Public Property Saup As String
    Public Property Year As String
    Public Property Symd As String
    Public Property Eymd As String
    Public Property Days As Long
    Public Property sunDays As Long
    Public Property weekDays As Long
    Public Property routineLabCount As Long
    Public Property CaPCount As Long
    Public Property HbCount As Long
    Public Property 평가대상환자수 As Long
    Public Property 총투석건수 As Long
    Public Property 혈액투석기대수 As Integer
    Public Property B형감명환자격리용투석기대수 As Integer
    Public Property B형감염환자수 As Integer
    Public Property 응급장비보유항목 As String
    Public Property 주간투석일수 As Integer
    Public Property 야간투석일수 As Integer
    Public Property 수질검사실시항목 As String
    Public Property tmpTable As String
    Public Property 혈액투석전문의사비율 As Double
    Public Property 혈액투석전문의사비율점수 As Integer
    Public Property 의사평균투석건수 As Double
    Public Property 의사평균투석건수점수 As Integer
    Public Property 경력간호사비율 As Double
    Public Property 경력간호사비율점수 As Integer
    Public Property 간호사평균투석건수 As Double
    Public Property 간호사평균투석건수점수 As Integer
    Public Property 정기검사충족환자수 As Double
    Public Property 정기검사충족률 As Double
    Public Property 정기검사충족률점수 As Integer
    Public Property 적절도충족환자수 As Double
    Public Property 적절도충족률 As Double
    Public Property 적절도충족률점수 As Integer
    Public Property 칼슘인충족환자수 As Long
    Public Property 검사1회이상실시환자수 As Long
    Public Property 칼슘인충족률 As Double
    Public Property 칼슘인충족률점수 As Integer
    Public Property HB10미만환자수 As Long
    Public Property 조혈제투여환자수 As Long
    Public Property HB10미만환자비율 As Double
    Public Property HB10미만환자비율점수 As Integer
    Public Property 최소보유대수 As Double
    Public Property 격리투석기충족여부 As Boolean
    Public Property 응급장비보유여부 As Boolean
    Public Property 수질검사충족여부 As Boolean
    Public Property 수질검사충족 As Double
    Public Property 수질검사충족점수 As Integer

    Public Property DocR As New DoctorRecord
    Public Property NurR As New NurseRecord
    ''' <summary>
    ''' New HemoChartRecord(0) {} makes a one-slot array whose single element is Nothing, not an
    ''' empty array, so readers of HcR must check that element before using it.
    ''' </summary>
    Public Property HcR As HemoChartRecord() = New HemoChartRecord(0) {}
    ''' <summary>
    ''' Sets counts, ratios and scores to 0, text to "" and flags to False. It leaves Saup, Year,
    ''' Symd, Eymd, DocR, NurR and HcR as they are, so period fields and nested records survive a
    ''' reset.
    ''' </summary>
    Public Sub Clear()
        Days = 0
        sunDays = 0
        weekDays = 0
        routineLabCount = 0
        CaPCount = 0
        HbCount = 0
        평가대상환자수 = 0
        총투석건수 = 0
        혈액투석기대수 = 0
        B형감명환자격리용투석기대수 = 0
        B형감염환자수 = 0
        응급장비보유항목 = ""
        주간투석일수 = 0
        야간투석일수 = 0
        수질검사실시항목 = ""
        정기검사충족환자수 = 0
        칼슘인충족환자수 = 0
        HB10미만환자수 = 0
        검사1회이상실시환자수 = 0
        조혈제투여환자수 = 0
        tmpTable = ""
        혈액투석전문의사비율 = 0
        혈액투석전문의사비율점수 = 0
        의사평균투석건수 = 0
        의사평균투석건수점수 = 0
        경력간호사비율 = 0
        경력간호사비율점수 = 0
        간호사평균투석건수 = 0
        간호사평균투석건수점수 = 0
        정기검사충족률 = 0
        정기검사충족률점수 = 0
        적절도충족환자수 = 0
        적절도충족률 = 0
        적절도충족률점수 = 0
        칼슘인충족률 = 0
        칼슘인충족률점수 = 0
        HB10미만환자비율 = 0
        HB10미만환자비율점수 = 0
        최소보유대수 = 0
        격리투석기충족여부 = False
        응급장비보유여부 = False
        수질검사충족여부 = False
        수질검사충족 = 0
        수질검사충족점수 = 0
    End Sub
End Class

''' <summary>
''' Keeps two date, check and value groups side by side (Ymd/Chk/Values and Ymd2/Chk2/Values2), all
''' as unparsed strings.
''' </summary>
Public Class LabResultRecord
    Public Property labCode As String
    Public Property labName As String
    Public Property ysCode As String
    Public Property Ymd As String
    Public Property Chk As String
    Public Property Values As String
    Public Property Ymd2 As String
    Public Property Chk2 As String
    Public Property Values2 As String
    Public Property reultValue As String
End Class

''' <summary>
''' hdlAuto is the only numeric field here, and it is a Double. Every other field is text.
''' </summary>
Public Class targerChartRecord
    Public Property hdlAuto As Double
    Public Property Saup As String
    Public Property Weibgu As String
    Public Property Chart As String
    Public Property Jinchal As String
    Public Property docName As String
    Public Property docMeonheo As String
    Public Property Suname As String
    Public Property Sex As String
    Public Property birthDay As String
    Public Property Ibymd As String
End Class

Public Class targetSkRecord
    Public Property skCode As String
    Public Property skName As String
    Public Property Symd As String
    ''' <summary>
    ''' Resets all three fields to "" rather than Nothing, so callers can test for "" after a reset.
    ''' </summary>
    Public Sub Clear()
        skCode = ""
        skName = ""
        Symd = ""
    End Sub
End Class
