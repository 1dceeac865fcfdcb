' Builds a SELECT without running it. The query reads a caller-named chart table joined to yj and
' returns date, item code and check flag for category '05' rows in a date range.
Imports ConvenientLib.Common.Sqls
Imports ConvenientLib.Extensions.DataReaderEx
Imports pelnodexModels
Imports System.Linq
Imports MySql.Data.MySqlClient

Public Class ChyjRepository

    Public Shared Function QueryChstpaMaking(saup As String,
                                      chart As String,
                                      labCode As String,
                                      Fymd As String,
                                      Lymd As String,
                                      chTbl As String
                                      ) As String
        ' chTbl is placed verbatim as the table name, while the other values are escaped.
        ' Placeholders follow argument order, so labCode fills {5} even though it is the third
        ' parameter, and it matches the first five characters of jk_ycode. Fymd and Lymd compare
        ' as strings, so they need the same fixed width as ch_ymd. The value column always comes
        ' back as an empty string.
        Return String.Format("Select ch_ymd As ymd, ch_yscode As yscode, ch_chk As chk, '' AS value FROM {0}, yj 
        WHERE ch_yscode = ys_code 
        AND ch_saup = '{1}' 
        And ch_chart = '{2}' 
        AND ch_ymd >= '{3}' 
        And ch_ymd <= '{4}' 
        AND ch_gubun = '05' 
        And Left(jk_ycode, 5) = '{5}' 
        AND ch_dc <> '1' 
        ORDER BY ch_ymd ASC, ch_weibgu ASC, ch_yuhyung ASC, ch_yscode ASC ", chTbl,
                             MySqlHelper.EscapeString(If(saup, "")),
                             MySqlHelper.EscapeString(If(chart, "")),
                             MySqlHelper.EscapeString(If(Fymd, "")),
                             MySqlHelper.EscapeString(If(Lymd, "")),
                             MySqlHelper.EscapeString(If(labCode, "")))

    End Function


End Class
