Namespace pelnodexModels.Cs2002

    ''' <summary>
    ''' A row of cs2002.employee (emp_*): a staff member and working period.
    ''' </summary>
    Public Class Employee
        Public Property Code As String
        Public Property Name As String
        Public Property Ymd As String
        Public Property Eymd As String
        Public Property Etc1 As String
    End Class

End Namespace
