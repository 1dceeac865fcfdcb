Imports MySql.Data.MySqlClient

Namespace pelnodexModCommon

    ''' <summary>A note (table me): sent by songsin to susin; gubun "1" = between user IDs, else workstations.</summary>
    Public Class MeModel
        Public Property ymd As String
        Public Property gubun As String
        Public Property songsin As String
        Public Property susin As String
        Public Property time As String
        Public Property neyong As String
        Public Property chk As String

        Public Sub New()
        End Sub

        ''' <summary>From a row of me (me_* columns).</summary>
        Public Sub New(row As DataRow)
            Dim v = Function(c As String) If(row.Table.Columns.Contains(c), row(c).ToString(), "")
            ymd = v("me_ymd") : gubun = v("me_gubun") : songsin = v("me_songsin") : susin = v("me_susin")
            time = v("me_time") : neyong = v("me_neyong") : chk = v("me_chk")
        End Sub
    End Class

    ''' <summary>The notes table me of the main database.</summary>
    Public Class MeData
        Public Shared Sub Insert(m As MeModel)
            Using cmd As New MySqlCommand("INSERT INTO me (me_ymd, me_gubun, me_songsin, me_susin, me_time, me_neyong, me_chk) VALUES (@ymd, @gubun, @songsin, @susin, @time, @neyong, @chk)", myCon)
                cmd.Parameters.AddWithValue("@ymd", If(m.ymd, ""))
                cmd.Parameters.AddWithValue("@gubun", If(m.gubun, ""))
                cmd.Parameters.AddWithValue("@songsin", If(m.songsin, ""))
                cmd.Parameters.AddWithValue("@susin", If(m.susin, ""))
                cmd.Parameters.AddWithValue("@time", If(m.time, ""))
                cmd.Parameters.AddWithValue("@neyong", If(m.neyong, ""))
                cmd.Parameters.AddWithValue("@chk", If(m.chk, ""))
                If myCon.Database <> WSREC.DBDir Then myCon.ChangeDatabase(WSREC.DBDir)
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class

    ''' <summary>A member row as MemberData.GetModel returns it (the columns not selected stay Nothing).</summary>
    Public Class MemberModel
        Public Property id As String
        Public Property name As String
        Public Property bu As String
        Public Property part As String
    End Class

    ''' <summary>The member table of the main database.</summary>
    Public Class MemberData
        ''' <summary>The member with that ID, with the named columns; an empty model when there is none.</summary>
        Public Shared Function GetModel(id As String, columns As String, whereTail As String) As MemberModel
            Return If(DpQuery(Of MemberModel)(myCon, "SELECT " & columns & " FROM member WHERE user_id = @id " & whereTail, New With {id}, WSREC.DBDir).FirstOrDefault(), New MemberModel)
        End Function
    End Class

    ''' <summary>A doctor row as DoctorData.GetList returns it.</summary>
    Public Class DoctorModel
        Public Property code As String
        Public Property myung As String
    End Class

    ''' <summary>The doctor table of the main database.</summary>
    Public Class DoctorData
        ''' <summary>WHERE part (starting with AND) for doctors in office on ymd (from doctor_ymd to doctor_jungji).</summary>
        Public Shared Function GetWhereSql_InDoctor(ymd As String, saup As String) As String
            Dim d = MySqlHelper.EscapeString(ymd & "")
            Dim w = $" AND doctor_ymd <= '{d}' AND (doctor_jungji = '' OR doctor_jungji >= '{d}') "
            If saup <> "" Then w &= $" AND doctor_saup = '{MySqlHelper.EscapeString(saup)}' "
            Return w
        End Function

        Public Shared Function GetList(columns As String, whereTail As String) As List(Of DoctorModel)
            Return DpQuery(Of DoctorModel)(myCon, "SELECT " & columns & " FROM doctor WHERE 1 = 1 " & whereTail, Nothing, WSREC.DBDir).ToList()
        End Function
    End Class

End Namespace
