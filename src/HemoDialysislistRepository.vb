''' <summary>
''' Reads the hemodialysislist patient survey table and skips rows whose hdl_dc is '1', the mark
''' that OptEvalucationRepository.HdlDelete sets. HcRecordSetting totals a whole site-year into
''' counters on the record it receives. HemoListLoad returns one targerChartRecord per row for a
''' site, year and hdl_weibgu, ordered by chart and then hdl_ibymd.
''' </summary>
Public Class HemodialysislistRepository


    Public Shared Function HcRecordSetting(hdR As HemoDialysisRecord) As Boolean
        Dim sql As String
        sql = " SELECT * FROM hemodialysislist " & vbCrLf
        sql += "                   WHERE hdl_saup = @Saup " & vbCrLf
        sql += "                   AND hdl_year = @Year " & vbCrLf
        sql += "                   AND hdl_dc <> '1' " & vbCrLf
        sql += "                   ORDER BY hdl_chart ASC, hdl_weibgu ASC " & vbCrLf

        Dim olist As List(Of pelnodexModels.Cs2002.Hemodialysislist) = pelnodexModCommon.modCommon.DpQuery(Of pelnodexModels.Cs2002.Hemodialysislist)(pelnodexModCommon.modCommon.myCon, sql, New With {.Saup = hdR.Saup, .Year = hdR.Year}, "cs2002").ToList()

        ' With no rows, a message naming the year is shown, False is returned and the counters
        ' stay unchanged.
        If olist.Count <= 0 Then
            pelnodexModCommon.modCommon.Msg(hdR.Year & "년에 등록된 환자조사표가 없습니다.!!")
            Return False
        End If

        For Each row In olist

            ' Each row counts as one evaluated patient and adds its Count to the dialysis total;
            ' the counters accumulate, so they must start at zero.
            hdR.평가대상환자수 += 1
            hdR.총투석건수 += row.Count
            ' Labsatisfy is added as a number. Each remaining field adds one only when its trimmed
            ' value is exactly "1", so any other value, blank included, adds nothing.
            hdR.정기검사충족환자수 += row.Labsatisfy
            If Trim(row.Apsatisfy) = "1" Then
                hdR.적절도충족환자수 += 1
            End If

            If Trim(row.Capsatisfy) = "1" Then
                hdR.칼슘인충족환자수 += 1
            End If

            If Trim(row.Labimplement) = "1" Then
                hdR.검사1회이상실시환자수 += 1
            End If

            If Trim(row.Hbsatisfy) = "1" Then
                hdR.HB10미만환자수 += 1
            End If

            If Trim(row.Hdrugsatisfy) = "1" Then
                hdR.조혈제투여환자수 += 1
            End If

        Next
        Return True
    End Function

    Public Shared Function HemoListLoad(Saup As String, Year As String, weibgu As String) As List(Of targerChartRecord)

        ' The values are escaped and spliced into the text because the statement goes to My_Reader
        ' as raw SQL without bound parameters.
        Dim sql As String = String.Format(" SELECT * FROM hemodialysislist " & vbCrLf &
                    "WHERE hdl_saup = '{0}' " & vbCrLf &
                    "And hdl_year = '{1}' " & vbCrLf &
                    "And hdl_weibgu = '{2}' " & vbCrLf &
                    "And hdl_dc <> '1' " & vbCrLf &
                    "ORDER BY hdl_chart ASC, hdl_ibymd ASC ",
                    MySql.Data.MySqlClient.MySqlHelper.EscapeString(Saup & ""),
                    MySql.Data.MySqlClient.MySqlHelper.EscapeString(Year & ""),
                    MySql.Data.MySqlClient.MySqlHelper.EscapeString(weibgu & ""))

        Using drd As MySql.Data.MySqlClient.MySqlDataReader = pelnodexModCommon.modCommon.My_Reader(pelnodexModCommon.modCommon.myCon, sql, pelnodexModCommon.modCommon.WSREC.DBDir)
            Dim list As New List(Of targerChartRecord)
            While drd.Read
                Dim tc As New targerChartRecord
                ' hdl_auto is copied as it is; the text columns get & "" so that DBNull becomes an
                ' empty string before Trim.
                tc.hdlAuto = drd!hdl_auto
                ' Saup and Weibgu come from the arguments, trimmed, rather than from the row; the
                ' WHERE clause already makes them equal to the filter.
                tc.Saup = Trim(Saup)
                tc.Weibgu = Trim(weibgu)
                tc.Chart = Trim(drd!hdl_chart & "")
                tc.Jinchal = Trim(drd!hdl_jinchal & "")
                tc.docName = Trim(drd!hdl_docname & "")
                tc.docMeonheo = Trim(drd!hdl_docmeonheo & "")
                tc.Suname = Trim(drd!hdl_suname & "")
                tc.Sex = Trim(drd!hdl_sex & "")
                tc.birthDay = Trim(drd!hdl_birthday & "")
                tc.Ibymd = Trim(drd!hdl_ibymd & "")

                list.Add(tc)
            End While
            ' The list is assigned inside Using, so the reader is disposed before the method
            ' returns; with no rows the result is an empty list.
            HemoListLoad = list
        End Using
    End Function
End Class
