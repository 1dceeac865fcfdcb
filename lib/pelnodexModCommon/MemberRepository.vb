Namespace pelnodexModCommon

    ''' <summary>A logged change of a user's password (a cs2002log.cslog row of the member table).</summary>
    Public Class MemberLogModel
        Public Property Id As String
        Public Property Logdatetime As String
        Public Property Loggubun As String
        Public Property Loguser As String
        Public Property Logcomputer As String
        Public Property Memo As String
    End Class

    Public Class MemberRepository
        ''' <summary>Every user's ID and name, by ID.</summary>
        Public Shared Function GetIdAndNames() As List(Of (id As String, 이름 As String))
            Return My_SELECT(myCon, "SELECT user_id, user_name FROM member ORDER BY user_id", WSREC.DBDir).Rows.Cast(Of DataRow).
                Select(Function(r) (r("user_id").ToString(), r("user_name").ToString())).ToList()
        End Function
    End Class

    Public Class MemberLogRepository
        ''' <summary>The password changes and resets of all users (CsLog kinds PasswordChange/PasswordInit), newest first.</summary>
        Public Shared Function GetChangeAndInitLogs() As List(Of MemberLogModel)
            Return DpQuery(Of MemberLogModel)(myCon, "SELECT cl_key AS Id, cl_datetime AS Logdatetime, cl_kind AS Loggubun, cl_user AS Loguser, cl_computer AS Logcomputer, cl_memo AS Memo
                FROM cs2002log.cslog WHERE cl_table = 'member' AND cl_kind IN (@change, @init) ORDER BY cl_datetime DESC",
                New With {.change = SaveLogKind.PasswordChange.ToString(), .init = SaveLogKind.PasswordInit.ToString()}).ToList()
        End Function
    End Class

End Namespace
