' Stand-in for the hospital program's drug-shopping prevention (PDS) module
' pelnodexPreventDrugShopping.dll, which the 연동관련 settings page (userMS_연동관련.Save.vb) loads by file
' name and calls late-bound on 저장. It keeps the user's PDS flags in the table pdsuser of the main
' database (db/04_modules.sql): pu_nouse "1" when PDS is switched off, pu_test "1" in test mode.
'   PDSNoUseStatus(userId): reads the user's row and sets the no-use flag; True when it changed.
'   PDSTestChkStatus(userId, noUseAll, flag): reads the row and sets the no-use flag to noUseAll and
'     the test flag to flag ("1" or ""); True when either changed.
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon.modCommon

Public Class clsPDS

    Public Function PDSNoUseStatus(userId As String) As Boolean
        Dim now = Flags(userId)
        SetFlags(userId, "1", now.Item2)
        Return now.Item1 <> "1"
    End Function

    Public Function PDSTestChkStatus(userId As String, noUseAll As String, flag As String) As Boolean
        Dim now = Flags(userId)
        SetFlags(userId, Trim(noUseAll & ""), Trim(flag & ""))
        Return now.Item1 <> Trim(noUseAll & "") OrElse now.Item2 <> Trim(flag & "")
    End Function

    ''' <summary>The user's (no-use, test) flags; ("", "") without a row.</summary>
    Private Shared Function Flags(userId As String) As Tuple(Of String, String)
        Using cmd As New MySqlCommand("SELECT pu_nouse, pu_test FROM `" & WSREC.DBDir & "`.pdsuser WHERE pu_userid = @id", myCon)
            cmd.Parameters.AddWithValue("@id", userId)
            Using dr = cmd.ExecuteReader()
                If Not dr.Read() Then Return Tuple.Create("", "")
                Return Tuple.Create(dr.GetString(0), dr.GetString(1))
            End Using
        End Using
    End Function

    Private Shared Sub SetFlags(userId As String, noUse As String, test As String)
        Using cmd As New MySqlCommand("REPLACE INTO `" & WSREC.DBDir & "`.pdsuser (pu_userid, pu_nouse, pu_test, pu_update) " &
                                      "VALUES (@id, @nouse, @test, DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'))", myCon)
            cmd.Parameters.AddWithValue("@id", userId)
            cmd.Parameters.AddWithValue("@nouse", noUse)
            cmd.Parameters.AddWithValue("@test", test)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
