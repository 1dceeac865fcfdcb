Namespace pelnodexModels.Cs2002

    ''' <summary>
    ''' A row of cs2002.hemodialysislist (hdl_*): one patient's dialysis evaluation survey.
    ''' </summary>
    Public Class Hemodialysislist
        Public Property Count As Integer
        Public Property Labsatisfy As Double
        Public Property Apsatisfy As String
        Public Property Capsatisfy As String
        Public Property Labimplement As String
        Public Property Hbsatisfy As String
        Public Property Hdrugsatisfy As String
    End Class

End Namespace
