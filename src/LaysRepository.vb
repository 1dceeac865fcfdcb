''' <summary>
''' Builds, without running it, the SQL that reads one patient's lab results over a date range. When
''' WSREC.Setup75 is "Y" in any case, the query reads the caller's la table, where site, chart and
''' date are packed into la_key; otherwise it reads the ch table, which has separate columns. Both
''' shapes alias ymd, yscode, chk and value and join yj, so a caller reads either result the same
''' way.
''' </summary>
Public Class LaysRepository

    Public Shared Function QueryMaking(saup As String, chart As String, labCode As String, labName As String,
                                       Fymd As String, Lymd As String, chTbl As String, laTbl As String) As String
        Dim sql As String

        If UCase(pelnodexModCommon.modCommon.WSREC.Setup75) = "Y" Then ' 진료데이터를 사용하는가 ?
            ' MID is 1-based: la_key characters 1-2 are compared with saup, 6-13 with chart, and
            ' 21-28 hold the date used for both the range and the sort.
            sql = String.Format("SELECT MID(la_key, 21, 8) AS ymd, la_yscode AS yscode, la_chk AS chk, la_values AS value FROM {0}, yj 
          WHERE la_yscode = ys_code 
          And LEFT(la_key, 2) = '{1}' 
          And MID(la_key, 6, 8) = '{2}' 
          And MID(la_key, 21, 8) >= '{3}' 
          And MID(la_key, 21, 8) <= '{4}' ", laTbl,
                MySql.Data.MySqlClient.MySqlHelper.EscapeString(saup & ""),
                MySql.Data.MySqlClient.MySqlHelper.EscapeString(chart & ""),
                MySql.Data.MySqlClient.MySqlHelper.EscapeString(Fymd & ""),
                MySql.Data.MySqlClient.MySqlHelper.EscapeString(Lymd & ""))
            ' Both branches pick the code filter the same way. A labName of "CAP" in any case
            ' matches a comma list of codes on 7 characters. Otherwise a labCode longer than five
            ' characters matches on its first 7, so ABCDEFGH becomes 'ABCDEFG', and a shorter code
            ' matches on its first 5.
            If UCase(labName) = "CAP" Then ' 검사항목이 "Cap" 이면
                sql = String.Format("{0} AND LEFT(jk_ycode, 7) IN ( {1} ) ", sql, QuotedCodeList(labCode))
            ElseIf Len(labCode) > 5 Then
                sql += String.Format("AND LEFT(jk_ycode, 7) = '{0}' ", MySql.Data.MySqlClient.MySqlHelper.EscapeString(Left(labCode, 7)))
            Else
                sql += String.Format("AND LEFT(jk_ycode, 5) = '{0}' ", MySql.Data.MySqlClient.MySqlHelper.EscapeString(Left(labCode, 5)))
            End If
            sql += " AND la_dc <> '1' "
            ' Rows come back by date and then by result code.
            sql += " ORDER BY MID(la_key, 21, 8)  ASC, la_yscode ASC  "
        Else
            sql = String.Format(" SELECT ch_ymd AS ymd, ch_yscode AS yscode, ch_chk AS chk, ch_values AS value FROM {0}, yj 
          WHERE ch_yscode = ys_code 
          AND ch_saup = '{1}' 
          And ch_chart = '{2}' 
          And ch_ymd >= '{3}' 
          And ch_ymd <= '{4}' ", chTbl,
                MySql.Data.MySqlClient.MySqlHelper.EscapeString(saup & ""),
                MySql.Data.MySqlClient.MySqlHelper.EscapeString(chart & ""),
                MySql.Data.MySqlClient.MySqlHelper.EscapeString(Fymd & ""),
                MySql.Data.MySqlClient.MySqlHelper.EscapeString(Lymd & ""))
            If UCase(labName) = "CAP" Then ' 검사항목이 "Cap" 이면
                sql += String.Format(" AND LEFT(jk_ycode, 7) IN ( {0} ) ", QuotedCodeList(labCode))
            ElseIf Len(labCode) > 5 Then
                sql += String.Format(" AND LEFT(jk_ycode, 7) = '{0}' ", MySql.Data.MySqlClient.MySqlHelper.EscapeString(Left(labCode, 7)))
            Else
                sql += String.Format(" AND LEFT(jk_ycode, 5) = '{0}' ", MySql.Data.MySqlClient.MySqlHelper.EscapeString(Left(labCode, 5)))
            End If
            sql += " AND ch_dc <> '1' "
            ' Within a date, this branch also orders by ch_weibgu and ch_yuhyung before the result
            ' code.
            sql += " ORDER BY ch_ymd ASC, ch_weibgu ASC, ch_yuhyung ASC, ch_yscode ASC  "
        End If
        Return sql

    End Function

    ''' <summary>
    ''' Applies the same quote stripping, escaping and re-quoting as the helper in Jyyjrepository,
    ''' so both classes build identical IN lists.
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
