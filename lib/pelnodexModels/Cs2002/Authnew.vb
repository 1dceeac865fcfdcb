Namespace pelnodexModels.Cs2002

    ''' <summary>
    ''' A row of cs2002.authnew (auth_*): one program right of a user or department.
    ''' </summary>
    Public Class Authnew
        ''' <summary>
        ''' Each property is a String; ColumnMap.FindProperty fills it from the column of the same
        ''' name after the auth_ prefix, so auth_index goes to Index.
        ''' </summary>
        Public Property Index As String
        Public Property User As String
        Public Property Procode As String
        Public Property Promyung As String
        Public Property Gubun As String
        Public Property Proseq As String
        Public Property Auth As String
        ''' <summary>
        ''' Select is bracketed because it is a Visual Basic keyword; the property is still named
        ''' Select, so auth_select maps to it.
        ''' </summary>
        Public Property [Select] As String
        Public Property Insert As String
        Public Property Update As String
        Public Property Delete As String
        Public Property Print As String
        Public Property Inuser As String
        Public Property Etc1 As String
        Public Property Etc2 As String
        Public Property Etc3 As String
    End Class

End Namespace
