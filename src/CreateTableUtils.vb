Imports pelnodexModCommon

''' <summary>Tables that a setting switches on, made when missing.</summary>
Public Class CreateTableUtils

    ''' <summary>With 검진사용 on (지원실 › 검진실), the health-check table of the main database.</summary>
    Public Shared Sub AddTableCreateGumjin()
        If BaseListR.검진실.검진사용 Then
            TableCreate(myCon, "", WSREC.DBDir, "gumjin")
        End If
    End Sub

End Class
