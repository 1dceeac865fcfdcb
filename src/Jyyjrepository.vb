''' <summary>
''' Counts the distinct days in a date range on which one patient has orders whose code prefix
''' matches the given lab codes. It reads the monthly jy table joined to yj in the WSREC.DBDir
''' database and wraps the count in a LabResultRecord.
''' </summary>
Public Class Jyyjrepository

    Public Shared Function HemoCountLoad(saup As String, Weibgu As String, Chart As String, ym As String, labCode As String, labName As String, Fymd As String, Lymd As String) As LabResultRecord
        Dim Db As String
        Dim Tbl As String
        Dim sql As String

        Db = pelnodexModCommon.modCommon.GetJinDBNameBySaup(saup)
        ' The database comes from GetJinDBNameBySaup, and the table is jy with ym appended, so one
        ' call only sees that month's table.
        Tbl = Db & ".jy" & ym
        ' Dashes are removed from Fymd and Lymd so that yyyy-MM-dd input compares with the
        ' eight-digit jy_ymd, and each lab code is matched against the first five characters of
        ' jk_ycode.
        sql = String.Format(" SELECT COUNT(DISTINCT jy_ymd) AS cnt FROM  {0} AS jy, {1}.yj
    WHERE jy_yscode = ys_code 
    And jy_saup = '{2}' 
    And jy_weibgu = '{3}' 
    And jy_chart = '{4}' 
    And jy_ymd >= '{5}' 
    And jy_ymd <= '{6}' 
    And LEFT(jk_ycode, 5) IN ( {7} ) 
    And jy_dc <> '1' 
    GROUP by jy_chart ", Tbl, pelnodexModCommon.modCommon.WSREC.DBDir,
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(saup & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(Weibgu & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(Chart & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(Replace(Fymd, "-", "") & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(Replace(Lymd, "-", "") & ""),
            QuotedCodeList(labCode))

        Dim labResult = New LabResultRecord

        Using drd As MySql.Data.MySqlClient.MySqlDataReader = pelnodexModCommon.modCommon.My_Reader(pelnodexModCommon.modCommon.myCon, sql, Db)
            ' GROUP BY jy_chart produces no row when nothing matches, so the caller gets Nothing
            ' rather than a zero count.
            If drd.Read Then
                labResult.labCode = labCode
                labResult.labName = labName
                labResult.ysCode = ""
                labResult.Chk = ""
                labResult.Ymd = ym
                labResult.Values = drd!cnt
                Return labResult
            End If
        End Using
        Return Nothing
    End Function

    ''' <summary>
    ''' Splits a comma list, trims each item, strips one matching pair of single or double quotes,
    ''' escapes the item and wraps it in single quotes: 'A', "B" ,C gives 'A', 'B', 'C'.
    ''' </summary>
    Private Shared Function QuotedCodeList(codes As String) As String
        Dim items As New List(Of String)
        For Each item As String In (codes & "").Split(","c)
            Dim code As String = item.Trim()
            If code.Length >= 2 AndAlso ((code.StartsWith("'") AndAlso code.EndsWith("'")) OrElse (code.StartsWith("""") AndAlso code.EndsWith(""""))) Then
                code = code.Substring(1, code.Length - 2)
            End If
            items.Add("'" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(code) & "'")
        Next
        Return String.Join(", ", items)
    End Function
End Class
