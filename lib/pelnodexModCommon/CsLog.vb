Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json

Namespace pelnodexModCommon

    ''' <summary>
    ''' The kind is stored by name through ToString, so renaming a member changes the text written
    ''' to cl_kind for new entries.
    ''' </summary>
    Public Enum SaveLogKind
        UserInsert
        UserUpdate
        UserDelete
        PasswordChange
        PasswordInit
    End Enum

    ''' <summary>The data-change log (cs2002log.cslog): who changed which row of which table, when, from where,
    ''' with the row as it is after the change (JSON; empty when it is gone).</summary>
    Public Module CsLog
        Public Sub Save(dbName As String, tableName As String, kind As SaveLogKind, key As String, whereTail As String, memo As String)
            Dim rowJson = ""
            ' whereTail is added as raw SQL and should select the changed row. Only the first row
            ' found is logged, and when none is found cl_row stays empty, as after a delete.
            Dim dt = My_SELECT(myCon, "SELECT * FROM `" & dbName & "`.`" & tableName & "` WHERE 1 = 1 " & whereTail)
            If dt.Rows.Count > 0 Then
                ' Byte() columns are left out of the JSON. Every other column of the first row
                ' becomes a name/value pair.
                rowJson = JsonConvert.SerializeObject(dt.Columns.Cast(Of DataColumn).Where(Function(c) c.DataType IsNot GetType(Byte())).
                                                      ToDictionary(Function(c) c.ColumnName, Function(c) dt.Rows(0)(c)))
            End If
            ' cl_datetime comes from the database server clock as 14 digits in
            ' year-month-day-hour-minute-second order.
            Using cmd As New MySqlCommand("INSERT INTO cs2002log.cslog (cl_datetime, cl_db, cl_table, cl_kind, cl_key, cl_user, cl_computer, cl_memo, cl_row)
                                           VALUES (DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'), @db, @tb, @kind, @key, @user, @com, @memo, @row)", myCon)
                cmd.Parameters.AddWithValue("@db", dbName)
                cmd.Parameters.AddWithValue("@tb", tableName)
                cmd.Parameters.AddWithValue("@kind", kind.ToString())
                cmd.Parameters.AddWithValue("@key", If(key, ""))
                ' This falls back to USERNAME only when ID is Nothing; an empty ID is written as
                ' it is.
                cmd.Parameters.AddWithValue("@user", If(clsBaseList._mUsrR.ID, USERNAME))
                cmd.Parameters.AddWithValue("@com", COMNAME)
                cmd.Parameters.AddWithValue("@memo", If(memo, ""))
                cmd.Parameters.AddWithValue("@row", rowJson)
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Module

End Namespace
