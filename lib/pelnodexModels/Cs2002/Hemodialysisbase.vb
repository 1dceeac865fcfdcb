Namespace pelnodexModels.Cs2002

    ''' <summary>
    ''' A row of cs2002.hemodialysisbase (hdb_*): the yearly facility base data of the dialysis evaluation.
    ''' </summary>
    Public Class Hemodialysisbase
        Public Property Gubun As String
        Public Property Saup As String
        Public Property Year As String
        Public Property Code As String
        Public Property Name As String
        Public Property Day As Double
        Public Property Workday As Double
        Public Property Onlyday As Double
        Public Property Etc1 As String
    End Class

End Namespace
