Namespace pelnodexModels.Cs2002

    ''' <summary>
    ''' A row of cs2002.member (user_*): a user of the program.
    ''' </summary>
    Public Class Member
        Public Property Id As String
        Public Property Name As String
    End Class

End Namespace
