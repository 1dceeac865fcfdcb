Imports pelnodexModCommon

Partial Public Class clsBojo

    ''' <summary>관리자설정: the site-wide settings screen with its pages, opened for the signed-in user.</summary>
    Public Sub ShowMasterSetting(user As pelnodexVarSetup.clsVarSetup.userRecord)
        Dim frm As New frmMasterSetting(user, Nothing)
        frm.LogAuto = LoginLogInsert(user, frm.PGNAME)
        frm.Show()
    End Sub

    ''' <summary>관리자설정로그: the baselist change log (frmMasterSetting's Ctrl+Shift+A, late-bound, no argument).</summary>
    Public Sub ShowMasterSettingLog()
        Dim frm As New FrmMasterSettingLog
        frm.Show()
    End Sub

End Class
