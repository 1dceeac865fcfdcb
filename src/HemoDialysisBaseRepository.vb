''' <summary>
''' Reads and deletes rows of the hemodialysisbase table, scoped by site (hdb_saup), year and the
''' hdb_gubun category. The two read methods bind their values as query parameters and return typed
''' lists ordered by hdb_code. The delete builds its statement text from escaped values and runs it
''' against the database named in WSREC.DBDir.
''' </summary>
Public Class HemoDialysisBaseRepository

    Public Shared Function GetAllByType(saup As String, year As String, gubunQuery As String) As List(Of pelnodexModels.Cs2002.Hemodialysisbase)
        Dim sql As String = "
SELECT hdb_gubun, hdb_onlyday, hdb_day, hdb_workday, hdb_etc1 FROM hemodialysisbase 
WHERE hdb_saup = @saup 
AND hdb_year = @year 
AND hdb_gubun IN @gubunQuery 
ORDER BY hdb_gubun, hdb_code 
"
        ' gubunQuery is split on the three-character separator ',' so "A','B" becomes {"A","B"},
        ' and that array is what gets bound to the IN clause.
        Return pelnodexModCommon.modCommon.DpQuery(Of pelnodexModels.Cs2002.Hemodialysisbase)(pelnodexModCommon.modCommon.myCon, sql, New With {.saup = saup, .year = year, .gubunQuery = gubunQuery.Split({"','"}, StringSplitOptions.None)}, "cs2002").ToList()
    End Function
    Public Shared Function HdbListLoad(index As Integer, saup As String, year As String) As List(Of pelnodexModels.Cs2002.Hemodialysisbase)
        Dim sql As String
        sql = " Select * FROM hemodialysisbase " & vbCrLf
        sql += "WHERE hdb_saup = @saup " & vbCrLf
        sql += "And hdb_year = @year " & vbCrLf
        ' The integer index is the value compared with hdb_gubun.
        sql += "And hdb_gubun = @index " & vbCrLf
        sql += "ORDER BY hdb_code ASC "
        Return pelnodexModCommon.modCommon.DpQuery(Of pelnodexModels.Cs2002.Hemodialysisbase)(pelnodexModCommon.modCommon.myCon, sql, New With {.saup = saup, .year = year, .index = index}, "cs2002").ToList()
    End Function
    Public Shared Function HdbDelete(ohdbR As HemoDialysisBaseRecord) As Boolean
        Dim sql As String

        ' Each value is passed through EscapeString, and & "" first turns Nothing into an empty
        ' string; only rows matching all four keys are removed.
        sql = String.Format(" DELETE FROM hemodialysisbase " & vbCrLf &
            "WHERE hdb_gubun = '{0}' " & vbCrLf &
            "And hdb_saup = '{1}' " & vbCrLf &
            "And hdb_year = '{2}' " & vbCrLf &
            "And hdb_code = '{3}' ",
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(ohdbR.Gubun & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(ohdbR.Saup & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(ohdbR.Year & ""),
            MySql.Data.MySqlClient.MySqlHelper.EscapeString(ohdbR.Code & ""))

        pelnodexModCommon.modCommon.My_EXECUTE(pelnodexModCommon.modCommon.myCon, sql, pelnodexModCommon.modCommon.WSREC.DBDir)
        ' True is returned once the statement has been issued; the result of My_EXECUTE is not
        ' examined.
        Return True
    End Function

End Class
