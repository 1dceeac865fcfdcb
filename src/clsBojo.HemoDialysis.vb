Imports pelnodexVarSetup.clsVarSetup

''' <summary>Dialysis adequacy evaluation (혈액투석 적정성 평가).</summary>
Partial Public Class clsBojo

    ''' <summary>
    ''' 혈액투석 적정성 평가 for the signed-in user: the summary screen with its controller, which opens the
    ''' facility data and patient survey screens.
    ''' </summary>
    Public Sub ShowOptEvalHemoDialysis(user As userRecord)
        Dim frm As New frmOptEvalHemoDialysis
        Dim cont As New OptEvalHemoDialysisController(frm, user)
        frm.Show()
    End Sub

End Class
