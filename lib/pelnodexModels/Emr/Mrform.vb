Namespace pelnodexModels.Emr

    ''' <summary>
    ''' A row of emr.mrform (mrf_*): an EMR form and the day it stops being valid.
    ''' </summary>
    Public Class Mrform
        Public Property Code As String
        Public Property Name As String
        Public Property Eymd As String
    End Class

End Namespace
