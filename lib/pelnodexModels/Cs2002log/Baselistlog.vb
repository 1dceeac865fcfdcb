Namespace pelnodexModels.Cs2002log

    ''' <summary>
    ''' A row of cs2002log.baselistlog (bl_*): one change of the baselist settings.
    ''' </summary>
    Public Class Baselistlog
        Public Property LogDateTime As String
        Public Property LogGubun As String
        Public Property LogUser As String
        Public Property LogComputer As String
        Public Property Gubun As String
        Public Property Code As String
        Public Property Myung As String
        Public Property User As String
    End Class

End Namespace
