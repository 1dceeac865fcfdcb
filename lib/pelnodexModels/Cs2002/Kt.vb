Namespace pelnodexModels.Cs2002

    ''' <summary>
    ''' A row of cs2002.kt (kt_*): a code and its name.
    ''' </summary>
    Public Class Kt
        Public Property Code As String
        Public Property Myung As String
    End Class

End Namespace
