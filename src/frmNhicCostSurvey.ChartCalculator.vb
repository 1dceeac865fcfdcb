Partial Public Class frmNhicCostSurvey
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Computes one admission (admission day to discharge day) through the billing module and stores
    ''' its header and code lines. Returns True when a row was written.
    ''' </summary>
    Private Function ibwonChartCalculate(selR As selectRecord, Saup As String, Weibgu As String, Chart As String, Yuhyung As String, Ibymd As String, Teymd As String, Jinchal As String, Drgcode As String, Sanggubun As String) As Boolean
        Return chartCalculate(selR, Saup, Weibgu, Chart, Yuhyung, Ibymd, Teymd, Jinchal, Drgcode, False)
    End Function

    ''' <summary>
    ''' Computes one outpatient visit (its day only) through the billing module and stores it. Returns
    ''' True when a row was written.
    ''' </summary>
    Private Function wereChartCalculate(selR As selectRecord, Saup As String, Weibgu As String, Chart As String, Yuhyung As String, Ymd As String, Jinchal As String, Hanbang As Boolean) As Boolean
        Return chartCalculate(selR, Saup, Weibgu, Chart, Yuhyung, Ymd, Ymd, Jinchal, "", Hanbang)
    End Function

    Private Function chartCalculate(selR As selectRecord, Saup As String, Weibgu As String, Chart As String, Yuhyung As String, Symd As String, Eymd As String, Jinchal As String, Drgcode As String, Hanbang As Boolean) As Boolean
        Dim snLine As String = ""
        Dim stLine As String = ""
        Dim slLine As String = ""
        Dim nlR As nhicCostRecord = New nhicCostRecord
        nlR.Initialize()

        ' The summary line and the code lines of the claim; the survey keeps no category amounts.
        If selR.clsYongsu.billNhicCalculate(Saup, Weibgu, Chart, Yuhyung, Symd, Eymd, Jinchal, Hanbang, Drgcode, snLine, stLine, slLine) = False Then Return False
        If snLineToType(nlR, snLine) = False Then Return False
        slLineToType(nlR.nclR, slLine, selR.yoyangGubun)

        nlR.Yoyangkiho = selR.yoyangKiho
        nlR.yoyangGubun = selR.yoyangGubun
        nlR.Saup = Saup
        nlR.Weibgu = Weibgu
        nlR.Chart = Chart
        nlR.Yuhyung = Yuhyung
        nlR.Ymd = Symd
        nlR.Teymd = Eymd
        nlR.Suname = wjSunameSeek(Chart, nlR.Jumin)
        nlR.jakYuhyung = nhicYuhyungSeek(Yuhyung, nlR.Jongbl)
        nlR.SusulCode = SusulCodeSeek(nlR.nclR)
        nlR.nhicText = snLine
        nlR.nhicSubText = slLine

        Call TableInsert(nlR)
        Return True
    End Function

End Class
