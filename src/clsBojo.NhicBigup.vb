Partial Public Class clsBojo

    ''' <summary>
    ''' Opens the non-covered item report (건강보험공단 비급여보고) for the signed-in user: the form
    ''' logs busrR.ID with each run, and firstSetting fills the business combo and the report month.
    ''' </summary>
    Public Sub ShowNhicBigupUpload(user As pelnodexVarSetup.clsVarSetup.userRecord)
        Dim frm As New frmNhicBigupUpload
        frm.busrR = user
        If frm.firstSetting() = False Then
            frm.Dispose()
            Exit Sub
        End If
        frm.Show()
    End Sub

End Class
