''' <summary>
''' Reads the mrform list of forms from the emr database: forms still valid on a given day, and
''' whether a form code exists.
''' </summary>
Public Class MrformRepository

    ''' <summary>
    ''' 서식 목록 반환
    ''' </summary>
    ''' <param name="ymd">기준일</param>
    ''' <returns>유효한 서식 목록(mrf_eymd >= ymd)</returns>
    Public Shared Function Find(Optional ymd As String = "") As List(Of pelnodexModels.Emr.Mrform)
        ' A blank or Nothing argument means today, written as yyyyMMdd so it compares directly
        ' with the mrf_eymd strings.
        If String.IsNullOrWhiteSpace(ymd) Then
            ymd = Date.Now.ToString("yyyyMMdd")
        End If

        Dim sql As String =
            "
    SELECT mrf_code, mrf_name, mrf_eymd FROM mrform 
     WHERE mrf_eymd >= @Ymd
     ORDER BY mrf_code ASC"
        ' A form whose mrf_eymd equals ymd is still listed, because the comparison is >=.
        Return pelnodexModCommon.modCommon.DpQuery(Of pelnodexModels.Emr.Mrform)(pelnodexModCommon.modCommon.myCon, sql, New With {.Ymd = ymd}, "emr")
    End Function

    ''' <summary>
    ''' 서식 존재 확인
    ''' </summary>
    Public Shared Function Exists(mrfCode As String) As Boolean
        Dim sql As String = "SELECT 1 FROM mrform WHERE mrf_code = @MrfCode"
        ' The query returns 1 when a matching row exists, and that value is read as Boolean True.
        Return pelnodexModCommon.modCommon.DpQueryFirst(Of Boolean)(pelnodexModCommon.modCommon.myCon, sql, New With {.MrfCode = mrfCode}, "emr")
    End Function

End Class
