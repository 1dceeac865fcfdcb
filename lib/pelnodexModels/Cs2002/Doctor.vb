Namespace pelnodexModels.Cs2002

    ''' <summary>
    ''' A row of cs2002.doctor (doctor_*): a doctor's licence and working period.
    ''' </summary>
    Public Class Doctor
        Public Property Code As String
        Public Property Name As String
        Public Property Meonheo As String
        Public Property Ymd As String
        Public Property Jungji As String
        Public Property Etc14 As String
    End Class

End Namespace
