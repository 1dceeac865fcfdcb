''' <summary>
''' Collects the js_skcode values of one patient, with js_etc4 as their names, from a js table and
''' database chosen by the caller. Codes not already present are appended to the parallel skCodes
''' and skNames arrays on the record.
''' </summary>
Public Class JsRepository


    Public Shared Function JinryoSkData(ohdlR As HemoDialysisListRecord, jsTbl As String, jinryoDatabase As String)
        Dim sql As String

        ' A table name cannot be bound as a parameter, so jsTbl is formatted into the text, while
        ' site, chart and weibgu are bound.
        sql = String.Format(" Select js_skcode, js_etc4 FROM  {0}   " & vbCrLf &
                "WHERE js_saup = @Saup " & vbCrLf &
                "AND js_chart = @Chart" & vbCrLf &
                "AND js_weibgu = @Weibgu " & vbCrLf &
                "GROUP BY js_skcode ASC " & vbCrLf &
                "ORDER BY js_ymd ASC, js_dup ASC ", jsTbl)


        Dim jsOlist As List(Of pelnodexModels.Jinryo.Js) = pelnodexModCommon.modCommon.DpQuery(Of pelnodexModels.Jinryo.Js)(pelnodexModCommon.modCommon.myCon, sql, New With {.Saup = ohdlR.Saup, .Chart = ohdlR.Chart, .Weibgu = ohdlR.Weibgu}, jinryoDatabase).ToList()

        ' With no rows the method returns False and leaves the arrays untouched.
        If Not jsOlist.Any Then Return False
        ' Growth starts from the current upper bound, so skCodes must already be allocated. For
        ' example, with an upper bound of 2 a new code makes cnt 3, and both arrays grow to four
        ' slots so they stay the same length.
        Dim cnt As Integer = UBound(ohdlR.skCodes)

        For Each js In jsOlist
            Dim skCode As String = js.Skcode
            Dim skName As String = js.Etc4

            If SkExist(ohdlR.skCodes, js.Skcode) = False Then
                cnt = cnt + 1
                ReDim Preserve ohdlR.skCodes(cnt)
                ReDim Preserve ohdlR.skNames(cnt)
                ohdlR.skCodes(cnt) = skCode
                ohdlR.skNames(cnt) = skName
            End If
        Next
        Return True
    End Function

End Class
