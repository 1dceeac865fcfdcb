Imports pelnodexModCommon

''' <summary>
''' Reads rows matching a Saup value, a Weibgu value and a date range from two joined tables, and
''' appends one targerChartRecord per chart to a list the caller owns. The single shared method
''' builds the query, runs it through modCommon.My_Reader, and copies each row's fields into a new
''' record.
''' </summary>
Public Class JyJrRepository


    ''' <summary>
    ''' 환자의 수진정보를 배열에 추가한다.
    ''' </summary>
    Public Shared Function AddJoinedData(tcList As List(Of targerChartRecord), Saup As String, Fymd As String, Lymd As String, Weibgu As String, jrTbl As String, jyTbl As String, jinryoDatabase As String) As Boolean
        Dim sql As String

        ' Only the first five characters of jk_ycode are compared with the three codes, and GROUP
        ' BY gives one row per chart. The dates are compared as strings, so Fymd and Lymd must use
        ' jr_ymd's format; appending "" turns Nothing into an empty string before escaping.
        sql = String.Format(" Select jr_chart, jr_jinchal, jr_suname, jr_sex, jr_birthday, jk_ycode FROM {0} As jr, {1} As jy, {2}.yj " & vbCrLf &
            "WHERE jr_auto = jy_jrauto " & vbCrLf &
            "AND jr_chart = jy_chart " & vbCrLf &
            "AND jr_ymd = jy_ymd " & vbCrLf &
            "AND jy_yscode = ys_code " & vbCrLf &
            "AND jr_saup = '{3}' " & vbCrLf &
            "AND jr_weibgu = '{4}' " & vbCrLf &
            "AND jr_ymd >= '{5}' " & vbCrLf &
            "AND jr_ymd <= '{6}' " & vbCrLf &
            "AND LEFT(jk_ycode, 5) IN ( 'O7020', 'O9992', 'O9993' ) " & vbCrLf &
            "AND jr_dc <> '1' " & vbCrLf &
            "AND jy_dc <> '1' " & vbCrLf &
            "GROUP BY jr_chart " & vbCrLf &
            "ORDER BY jr_chart ASC ", jrTbl, jyTbl, modCommon.WSREC.DBDir,
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(Saup & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(Weibgu & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(Fymd & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(Lymd & ""))

        Using drd As MySql.Data.MySqlClient.MySqlDataReader = pelnodexModCommon.modCommon.My_Reader(pelnodexModCommon.modCommon.myCon, sql, jinryoDatabase)
            ' No rows returns False and leaves tcList unchanged.
            If drd.HasRows = False Then Return False
            Do While drd.Read
                Dim tc As New targerChartRecord
                ' Saup and Weibgu come from the arguments, not from the row.
                tc.Saup = Trim(Saup)
                tc.Weibgu = Trim(Weibgu)
                ' Appending "" turns a DBNull column into an empty string so that Trim is safe.
                tc.Chart = Trim(drd!jr_chart & "")
                tc.Suname = Trim(drd!jr_suname & "")
                tc.Sex = Trim(drd!jr_sex & "")
                tc.birthDay = Trim(drd!jr_birthday & "")
                tc.Jinchal = Trim(drd!jr_jinchal & "")

                ' A chart already in tcList keeps its existing entry, and the new one is dropped.
                If tcList.Any(Function(x) x.Chart = tc.Chart) = False Then
                    tcList.Add(tc)
                End If
            Loop
        End Using
        ' This is True whenever the query returned rows, even if each chart was already in tcList.
        Return True
    End Function

End Class
