''' <summary>
''' Looks up kt rows by an escaped kt_code and returns whatever My_SELECT yields from the
''' WSREC.DBDir database.
''' </summary>
Public Class KtRepository

    Public Shared Function CheckCodeSeek(Code As String)
        Dim qry As String = String.Format(" SELECT * FROM kt 
    WHERE kt_code = '{0}' ", MySql.Data.MySqlClient.MySqlHelper.EscapeString(Code & ""))
        Return pelnodexModCommon.modCommon.My_SELECT(pelnodexModCommon.modCommon.myCon, qry, pelnodexModCommon.modCommon.WSREC.DBDir)
    End Function

End Class
