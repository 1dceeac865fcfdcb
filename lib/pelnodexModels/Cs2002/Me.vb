Namespace pelnodexModels.Cs2002

    ''' <summary>
    ''' A row of cs2002.me (me_*): a message sent to a workstation.
    ''' </summary>
    Public Class [Me]
        Public Property Ymd As String
        Public Property Songsin As String
        Public Property Neyong As String
        Public Property Time As String
    End Class

End Namespace
