Imports MySql.Data.MySqlClient
Imports pelnodexVarSetup.clsVarSetup

Namespace pelnodexModCommon

    ''' <summary>The baselist table: settings rows keyed by (bl_gubun, bl_code). Every change is also written
    ''' to cs2002log.baselistlog with the user in _mUsrR and this computer.</summary>
    Public Class clsBaseList

        ''' <summary>The user changing the settings (set by the master-setting screen).</summary>
        Public Shared _mUsrR As userRecord

        Private Shared Function Exec(sql As String, ParamArray nameValues As Object()) As Integer
            Using cmd As New MySqlCommand(sql, myCon)
                For i = 0 To nameValues.Length - 1 Step 2
                    cmd.Parameters.AddWithValue(CStr(nameValues(i)), If(nameValues(i + 1), DBNull.Value))
                Next
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Private Shared Function Text(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return CStr(value)
        End Function

        Private Shared Sub Log(logGubun As String, where As String, ParamArray nameValues As Object())
            Dim args As New List(Of Object)(nameValues)
            args.AddRange({"@lg", logGubun, "@lu", If(_mUsrR.ID, ""), "@lc", COMNAME})
            Exec("INSERT INTO cs2002log.baselistlog (bl_logdatetime, bl_loggubun, bl_loguser, bl_logcomputer, bl_gubun, bl_code, bl_myung, bl_user,
                    bl_etc1, bl_etc2, bl_etc3, bl_etc4, bl_etc5, bl_encdata, bl_blob)
                  SELECT DATE_FORMAT(NOW(), '%Y-%m-%d %H:%i:%s'), @lg, @lu, @lc, bl_gubun, bl_code, bl_myung, bl_user,
                    bl_etc1, bl_etc2, bl_etc3, bl_etc4, bl_etc5, bl_encdata, bl_blob FROM cs2002.baselist WHERE " & where, args.ToArray())
        End Sub

        ''' <summary>Writes the row (gubun, code) with the given values, replacing the one there.</summary>
        Public Shared Sub Replace(gubun As String, Optional code As String = "", Optional myung As Object = "", Optional etc1 As Object = "",
                                  Optional etc2 As Object = "", Optional etc3 As Object = "", Optional etc4 As Object = "",
                                  Optional etc5 As Object = "", Optional blob As Byte() = Nothing)
            Write(gubun, code, myung, etc1, etc2, etc3, etc4, etc5, Nothing, blob)
        End Sub

        ''' <summary>As Replace, with a secret (a password) stored encrypted in bl_encdata (read back with GetEncData).</summary>
        Public Shared Sub Replace2(gubun As String, Optional code As String = "", Optional myung As Object = "", Optional etc1 As Object = "",
                                   Optional etc2 As Object = "", Optional etc3 As Object = "", Optional etc4 As Object = "",
                                   Optional etc5 As Object = "", Optional encData As String = "")
            Write(gubun, code, myung, etc1, etc2, etc3, etc4, etc5, EncryptValue(encData), Nothing)
        End Sub

        Private Shared Sub Write(gubun As String, code As String, myung As Object, etc1 As Object, etc2 As Object, etc3 As Object,
                                 etc4 As Object, etc5 As Object, encData As String, blob As Byte())
            ' REPLACE counts 2 rows when it replaced one (logged as a change), 1 when the row is new.
            Dim replaced = Exec("REPLACE INTO cs2002.baselist (bl_gubun, bl_code, bl_myung, bl_user, bl_etc1, bl_etc2, bl_etc3, bl_etc4, bl_etc5, bl_encdata, bl_blob)
                  VALUES (@g, @c, @m, @u, @e1, @e2, @e3, @e4, @e5, @enc, @blob)",
                 "@g", Text(gubun), "@c", Text(code), "@m", Text(myung), "@u", If(_mUsrR.ID, ""), "@e1", Text(etc1), "@e2", Text(etc2),
                 "@e3", Text(etc3), "@e4", Text(etc4), "@e5", Text(etc5), "@enc", If(encData, ""), "@blob", blob)
            Log(If(replaced > 1, "U", "A"), "bl_gubun = @g AND bl_code = @c", "@g", Text(gubun), "@c", Text(code))
        End Sub

        ''' <summary>Deletes the rows of gubun; with code only that row; with myung only when its bl_myung matches.</summary>
        Public Shared Sub Delete(gubun As String, Optional code As String = Nothing, Optional myung As String = Nothing)
            Dim where = "bl_gubun = @g"
            If code IsNot Nothing Then where &= " AND bl_code = @c"
            If myung IsNot Nothing Then where &= " AND bl_myung = @m"
            Dim args = {"@g", CObj(gubun), "@c", code, "@m", myung}
            Log("D", where, args)
            Exec("DELETE FROM cs2002.baselist WHERE " & where, args)
        End Sub

        Public Shared Function Exists(gubun As String, code As String) As Boolean
            Return DpQueryFirst(Of Integer)(myCon, "SELECT COUNT(*) FROM cs2002.baselist WHERE bl_gubun = @gubun AND bl_code = @code", New With {gubun, code}) > 0
        End Function

        ''' <summary>One column (bl_myung, bl_etc1 …) of the row; "" when there is none.</summary>
        Public Shared Function Seeks(gubun As String, code As String, column As String) As String
            Dim dt = Get_DataTable(gubun, code, column)
            If dt.Rows.Count = 0 Then Return ""
            Return Text(dt.Rows(0)(0))
        End Function

        ''' <summary>The named columns of the row (gubun, code); all columns when none is named.</summary>
        Public Shared Function Get_DataTable(gubun As String, code As String, ParamArray columns As String()) As DataTable
            Dim cols = If(columns Is Nothing OrElse columns.Length = 0, "*", String.Join(", ", columns.Select(Function(c) "`" & c.Replace("`", "") & "`")))
            Dim dt As New DataTable
            Using cmd As New MySqlCommand("SELECT " & cols & " FROM cs2002.baselist WHERE bl_gubun = @g AND bl_code = @c", myCon)
                cmd.Parameters.AddWithValue("@g", If(gubun, ""))
                cmd.Parameters.AddWithValue("@c", If(code, ""))
                Using da As New MySqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
            End Using
            Return dt
        End Function

        ''' <summary>The secret stored by Replace2, decrypted.</summary>
        Public Shared Function GetEncData(gubun As String, code As String) As String
            Return DecryptValue(Seeks(gubun, code, "bl_encdata"), "1")
        End Function

    End Class

End Namespace
