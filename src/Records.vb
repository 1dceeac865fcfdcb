' Holds three plain record classes: lab results tied to a chart, doctor consultation counters, and
' hemodialysis base settings. Each one exposes public auto-properties and a Clear method that sets
' values back to empty strings, zero or False, so one instance can be refilled instead of built
' again. Of the three, only the hemodialysis base record has a constructor that takes an
' IDataReader.
Imports ConvenientLib.Common.Sqls
#Region "혈액투석 입원환자외래환자 혈색소 혈청액 검사"
Public Class HemoChartRecord
    Public Property Chart As String
    Public Property Suname As String
    Public Property Ymd As String
    Public Property BirthDay As String
    Public Property Age As Integer
    Public Property Count As Long
    Public Property RoutineLabCount As Long
    Public Property RoutineLabSatisfy As Boolean
    Public Property CapValue As Double
    Public Property CaPSatisfy As Boolean
    Public Property HbValue As Double
    Public Property HbSatisfy As Boolean
    Public Property LabExist As Boolean

    Public Sub New()
    End Sub
    ''' <summary>
    ''' Strings are reset to "" rather than Nothing, so later string handling sees empty values
    ''' instead of null references.
    ''' </summary>
    Public Sub Clear()
        Chart = ""
        Suname = ""
        Ymd = ""
        BirthDay = ""
        Age = 0
        RoutineLabCount = 0
        RoutineLabSatisfy = False
        CapValue = 0
        CaPSatisfy = False
        HbValue = 0
        HbSatisfy = False
        LabExist = False
    End Sub
End Class

#End Region

#Region "내과 진찰 상담료"
Public Class DoctorRecord
    Public Property DocCount As Integer
    Public Property OnlyDocCount As Integer
    Public Property DocInDay As Integer
    Public Property OnlyDocInDay As Integer
    Public Property DocWorkDay As Integer

    Public Sub New()
    End Sub
    ''' <summary>
    ''' Sets all five counters back to zero so counting can start over.
    ''' </summary>
    Public Sub Clear()
        DocCount = 0
        OnlyDocCount = 0
        DocInDay = 0
        OnlyDocInDay = 0
        DocWorkDay = 0
    End Sub
End Class
#End Region

#Region "혈액투석관리 통합 교육상담"

Public Class HemoDialysisBaseRecord
    Public Property Saup As String
    Public Property Year As String
    Public Property Gubun As String
    Public Property Code As String
    Public Property Name As String
    Public Property Day As Double
    Public Property workDay As Double
    Public Property Only As String
    Public Property onlyDay As Double
    Public Property Etc1 As String
    Public Property Etc2 As String
    Public Property Etc3 As String
    Public Property Etc4 As String
    Public Property Etc5 As String
    Public Property Symd As String
    Public Property Eymd As String


    Sub New()
    End Sub
    ''' <summary>
    ''' Passes this instance and the reader to DataReaderEx.SetProperties; the parameterless
    ''' constructor instead leaves every property at its type default.
    ''' </summary>
    Public Sub New(dr As IDataReader)
        DataReaderEx.SetProperties(Me, dr)
    End Sub

    ''' <summary>
    ''' Resets all sixteen properties, using "" for strings and 0 for the Double fields.
    ''' </summary>
    Public Sub Clear()
        Saup = ""
        Year = ""
        Gubun = ""
        Code = ""
        Name = ""
        Day = 0
        workDay = 0
        Only = ""
        onlyDay = 0
        Etc1 = ""
        Etc2 = ""
        Etc3 = ""
        Etc4 = ""
        Etc5 = ""
        Symd = ""
        Eymd = ""
    End Sub
End Class

#End Region
