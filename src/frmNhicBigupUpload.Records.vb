' Declares two private mutable structures for this form, one mixing string settings with Boolean
' flags and one holding a wide row of string, integer and double fields. Each has an Initialize
' method that resets every field, so one instance can be reused without carrying values over from
' earlier use.
Partial Public Class frmNhicBigupUpload
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    Private Structure selectRecord
        Public Saup As String
        Public Ym As String
        Public isYH As Boolean
        Public dataDir As String
        Public jinryoDb As String
        Public jrTbl As String
        Public jyTbl As String
        Public Symd As String
        Public Eymd As String

        ''' <summary>
        ''' These three flags are independent Booleans, so nothing here stops onlyYangbang and
        ''' onlyHanbang from both being True at once.
        ''' </summary>
        Public onlyYangbang As Boolean
        Public onlyHanbang As Boolean
        Public reMapping As Boolean
        ''' <summary>
        ''' A new structure leaves its strings as Nothing, so calling this first gives every string
        ''' field an empty value that string methods can safely be called on.
        ''' </summary>
        Public Sub Initialize()
            Saup = ""
            Ym = ""
            isYH = False
            dataDir = ""
            jinryoDb = ""
            jrTbl = ""
            jyTbl = ""
            Symd = ""
            Eymd = ""

            onlyYangbang = False
            onlyHanbang = False
            reMapping = False

        End Sub
    End Structure

    ''' <summary>
    ''' As a value type, assigning an opRecord copies every field, so edits to the copy never reach
    ''' the original.
    ''' </summary>
    Private Structure opRecord
        Public Saup As String
        Public Weibgu As String
        Public Yuhyung As String
        Public Ymd As String
        Public Chojae As String
        Public Age As Integer
        Public highRisk As String
        Public Region As String
        Public Kwamok As String
        Public Nai As Integer
        Public Baby As String
        Public ysCode As String
        Public yCode As String
        Public ysName As String
        Public Gu As String
        Public Yongbup As String
        Public Ilto As Double
        Public Danga As Double
        Public gonghyuDay As String
        Public Stat As String
        Public Gonghyu As String
        Public Simya As String
        Public hCode As String
        Public mCode As String
        ''' <summary>
        ''' Sets Age and Nai to 0, Ilto and Danga to 0.0, and each string field to an empty string.
        ''' </summary>
        Public Sub Initialize()
            Saup = ""
            Weibgu = ""
            Yuhyung = ""
            Ymd = ""
            Chojae = ""
            Age = 0
            highRisk = ""
            Region = ""
            Kwamok = ""
            Nai = 0
            Baby = ""
            ysCode = ""
            yCode = ""
            ysName = ""
            Gu = ""
            Yongbup = ""
            Ilto = 0.0
            Danga = 0.0
            gonghyuDay = ""
            Stat = ""
            Gonghyu = ""
            Simya = ""
            hCode = ""
            mCode = ""
        End Sub
    End Structure

End Class
