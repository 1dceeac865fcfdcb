Imports pelnodexModCommon.modCommon
Imports pelnodexVarSetup.clsVarSetup

''' <summary>Users and rights: 사용자관리 and the password-change history.</summary>
Partial Public Class clsBojo

    ''' <summary>사용자관리 (frmUser) for the signed-in user.</summary>
    Public Sub ShowUser(user As userRecord)
        modBojo.bUsrR = user

        Dim frm As New frmUser
        frm._mUsrR = user
        frm.LogAuto = LoginLogInsert(user, frm.PGNAME)
        frm.Show()
    End Sub

    ''' <summary>비밀번호 변경 이력: the members' password changes and resets, newest first.</summary>
    Public Sub ShowPwdChgHis(user As userRecord)
        modBojo.bUsrR = user

        Dim frm As New frmPwdChgHis
        Dim presenter As New PwdChgHisPresenter(frm)
        frm.Show()
    End Sub

End Class
