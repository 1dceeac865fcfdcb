' Writes authority log rows to the authlog table with one multi-row INSERT built from value tuples
' the caller supplies.
Imports ConvenientLib.Extensions.DataReaderEx
Imports pelnodexModels
Imports System.Linq
Imports pelnodexModCommon.modCommon

Public Class AuthLogRepository

    Public Shared Sub authLogTableInsertE(log As List(Of String))
        ' Each list item must be a ready-made parenthesized tuple in this 17-column order. The
        ' list must not be empty.
        Dim q = " INSERT INTO authlog   
     ( 
     auth_date, auth_user, auth_pro, auth_promyung, auth_type, auth_proseq, auth_gubun, auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print, 
     auth_inuser,  auth_etc1, auth_etc2, auth_etc3
     )
    VALUES " & Join(log.ToArray, ", ")

        My_EXECUTE(myCon, q, WSREC.DBDir)
    End Sub


End Class
