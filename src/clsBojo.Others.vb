Imports pelnodexModCommon.modCommon
Imports pelnodexVarSetup.clsVarSetup

''' <summary>Notes and others: 쪽지, 처방 변경내역 조회, Data Export, 인적사항출력.</summary>
Partial Public Class clsBojo

    ''' <summary>쪽지 (frmMessage): the signed-in user's notes and those of this workstation.</summary>
    Public Sub ShowMessage(user As userRecord)
        modBojo.bUsrR = user

        Dim frm As New frmMessage
        frm.UserID = user.ID
        frm.Show()
    End Sub

    ''' <summary>처방 변경내역 조회 (frmOrderChang), filtered by the user's department and ward.</summary>
    Public Sub ShowOrderChang(user As userRecord)
        modBojo.bUsrR = user

        ' No loading window is open here, so LoadingHwnd stays 0 and closing sends nothing.
        Dim frm As New frmOrderChang
        frm.Bu = user.Bu
        frm.Jinchal = user.Jinchal
        frm.Show()
    End Sub

    ''' <summary>Data Export (frmDataExport); its close logs the program out.</summary>
    Public Sub ShowDataExport(user As userRecord)
        modBojo.bUsrR = user

        Dim frm As New frmDataExport
        frm.LogAuto = LoginLogInsert(user, frm.PGNAME)
        frm.Show()
    End Sub

    ''' <summary>인적사항출력 (FrmPersonaloutput); the form logs its own open and close.</summary>
    Public Sub ShowPersonaloutput(user As userRecord)
        modBojo.bUsrR = user

        Dim frm As New FrmPersonaloutput
        frm.bUsrR = user
        frm.Show()
    End Sub

End Class
