Imports pelnodexVarSetup.clsVarSetup

''' <summary>The insurer's surveys (건강보험 진료비 실태조사, 의료비용 조사, 환자 조사표).</summary>
Partial Public Class clsBojo

    ''' <summary>건강보험 진료비 실태조사 for the signed-in user.</summary>
    Public Sub ShowNhicList(user As userRecord)
        Dim frm As New frmNhicList
        frm.busrR = user
        frm.firstSetting()
        frm.Show()
    End Sub

    ''' <summary>건강보험공단 의료비용 조사 for the signed-in user.</summary>
    Public Sub ShowNhicCostSurvey(user As userRecord)
        Dim frm As New frmNhicCostSurvey
        frm.busrR = user
        frm.firstSetting()
        frm.Show()
    End Sub

    ''' <summary>건강보험 환자 조사표 for the signed-in user.</summary>
    Public Sub ShowNhicPatientList(user As userRecord)
        Dim frm As New frmNhicPatientList
        frm.busrR = user
        frm.firstSetting()
        frm.Show()
    End Sub

End Class
