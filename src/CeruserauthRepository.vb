' Checks whether a user has any ceruserauth row not flagged cua_dc '1'. It returns at most one
' cua_id row, and a null user is searched as empty.
Imports ConvenientLib.Common.Sqls
Imports ConvenientLib.Extensions.DataReaderEx
Imports pelnodexModels
Imports System.Linq
Imports pelnodexModCommon.modCommon
Imports MySql.Data.MySqlClient

Public Class CeruserauthRepository

    Public Shared Function CerUserFormsExist(tuser As String)
        Dim q = " SELECT cua_id FROM ceruserauth 
    WHERE cua_id = '" & MySqlHelper.EscapeString(If(tuser, "")) & "' 
    AND cua_dc <> '1' 
    LIMIT 1 "

        Return My_SELECT(myCon, q, WSREC.DBDir)
    End Function

End Class
