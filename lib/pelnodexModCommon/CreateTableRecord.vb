Namespace pelnodexModCommon

    ''' <summary>A table that TableCreate makes from its template when it is missing.</summary>
    Public Class CreateTableRecord
        Public Property Database As String
        Public Property TableName As String
        ''' <summary>The template set ("" for the main database's tables, "jinryo"/"hjinryo" for visit tables).</summary>
        Public Property DataDir As String = ""
    End Class

End Namespace
