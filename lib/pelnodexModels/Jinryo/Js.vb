Namespace pelnodexModels.Jinryo

    ''' <summary>
    ''' A row of a monthly jinryo js table (js_*): a diagnosis of a visit.
    ''' </summary>
    Public Class Js
        Public Property Skcode As String
        Public Property Etc4 As String
    End Class

End Namespace
