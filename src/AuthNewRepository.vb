' Maintains per-user permission rows in the authnew table and reads them back. Writes build SQL
' text with escaped literals and run it through My_EXECUTE. Reads bind values from anonymous
' objects through DpQuery and map auth_index '1' rows to userAuthRecord. authNewTableInsertE must
' delete before it writes, so that the user's 'E' rows end up matching the supplied list exactly.
Imports ConvenientLib.Extensions.DataReaderEx
Imports pelnodexModels
Imports pelnodexModels.Cs2002
Imports System.Linq
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports ConvenientLib.Common.Sqls
Imports MySql.Data.MySqlClient


Public Class AuthNewRepository

    Public Shared Sub authNewTableInsertE(auth As List(Of String), uID As String)
        ' Every existing 'E' row for the user is removed first, so a program left out of the new
        ' list loses its row. A null uID is searched as an empty string.
        Dim q = String.Format(" DELETE FROM authnew 
		 WHERE auth_user = '{0}' 
	   And auth_gubun = 'E'", MySqlHelper.EscapeString(If(uID, "")))
        My_EXECUTE(myCon, q, WSREC.DBDir)
        ' With an empty list the user simply ends with no 'E' rows, and the REPLACE is skipped
        ' because it would have no VALUES.
        If auth.Count = 0 Then Exit Sub
        ' Items are pre-built tuples in this 16-column order. REPLACE overwrites a row that
        ' collides on a unique key instead of failing.
        q = " REPLACE INTO authnew 
     (
     auth_index, auth_user, auth_procode, auth_promyung, auth_gubun, auth_proseq,
     auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print,
     auth_inuser, auth_etc1, auth_etc2, auth_etc3
     ) 
     VALUES " & Join(auth.ToArray, ", ")

        My_EXECUTE(myCon, q, WSREC.DBDir)

    End Sub

    ''' <summary>
    ''' Removes only auth_index '0' rows for the given user code and category. Index '1' rows stay.
    ''' </summary>
    Public Shared Sub DeleteData(bucode As String, gubun As String)
        Dim q = String.Format(" DELETE FROM authnew 
     WHERE auth_index = '0' 
     AND auth_user = '{0}' 
     AND auth_gubun = '{1}'", MySqlHelper.EscapeString(If(bucode, "")), MySqlHelper.EscapeString(If(gubun, "")))
        My_EXECUTE(myCon, q, WSREC.DBDir)
    End Sub

    'Many
    Public Shared Function GetauthNewDelete(uid As String, Optional gubun As String = "")
        ' Returns the user's index '1' rows for one category. The default empty gubun matches only
        ' rows whose auth_gubun is empty.
        Const q = "
        SELECT * From authNew
        WHERE auth_index = '1' 
        AND auth_user = @Uid
        AND auth_gubun = @Gubun"

        Dim items = DpQuery(Of Authnew)(myCon, q, New With {.uid = uid, .gubun = gubun}, "cs2002").ToList
        Return If(items Is Nothing, Nothing, AutoMapperConfig.MapEnumerable(Of Authnew, userAuthRecord)(items))
    End Function


    Public Shared Function GetauthNewBatchDelete(uid As String, procode As List(Of String),
optional gubun as string="")
        ' Same filter as GetauthNewDelete, further limited to the program codes bound to IN
        ' @Procodes.
        Const q = "
        SELECT * From authNew
        WHERE auth_index = '1' 
        AND auth_user = @Uid
        AND auth_procode IN @Procodes
        AND auth_gubun = @Gubun "

        Dim items = DpQuery(Of Authnew)(myCon, q, New With {.uid = uid, .Procodes = procode, .gubun = gubun}, "cs2002").ToList
        Return If(items Is Nothing, Nothing, AutoMapperConfig.MapEnumerable(Of Authnew, userAuthRecord)(items))
    End Function

    Public Shared Function Exists(uid As String, procode As String, gubun As String) As Boolean
        Const q = "
        SELECT 1 FROM authNew 
        WHERE auth_index = '1' 
        AND auth_user = @Uid 
        AND auth_procode = @Procode 
        AND auth_gubun = @Gubun"

        ' SELECT 1 yields a row per match, and the first row is read as a Boolean.
        Return DpQueryFirst(Of Boolean)(myCon, q, New With {.uid = uid, .procode = procode, .gubun = gubun}, "cs2002")
    End Function

End Class
