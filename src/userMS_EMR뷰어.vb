' Settings page for the EMR viewer's default lookup period, with one choice for outpatient and one
' for inpatient. Load_Data checks the matching options from BaseListR.EMR뷰어, and Save_Data writes
' the checked options back through clsBaseList under the EMR뷰어 group.
Imports pelnodexModCommon

Public Class userMS_EMR뷰어
    Implements IMasterSetting

    Private Const GUBUN As String = "EMR뷰어"

    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        Select Case BaseListR.EMR뷰어.기본조회기간_외래
            Case "최초내원일"
                optViewer외래_최초내원일.Checked = True
            Case "일수"
                optWeDays.Checked = True
                seWeDays.Value = BaseListR.EMR뷰어.WeDays
            ' Any other stored value, including an empty one, falls back to the one-month option.
            Case Else
                optViewer외래_1개월.Checked = True
        End Select

        Select Case BaseListR.EMR뷰어.기본조회기간_입원
            Case "입원일"
                optViewer입원_입원일.Checked = True
            Case "일수"
                optIbDays.Checked = True
                seIbDays.Value = BaseListR.EMR뷰어.IbDays
            Case Else
                optViewer입원_1개월.Checked = True
        End Select
    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        Dim fn As String
        fn = "기본조회기간(외래)"
        ' Select Case True runs the first branch whose Checked is True. The one-month option
        ' matches no branch and deletes the entry, so a missing entry stands for one month, as in
        ' Load_Data's Case Else.
        Select Case True
            Case optViewer외래_최초내원일.Checked
                clsBaseList.Replace(GUBUN, fn, "최초내원일")
            Case optWeDays.Checked
                ' The day count is saved only with the 일수 choice, and Load_Data fills the spin
                ' edit only in that case.
                clsBaseList.Replace(GUBUN, fn, "일수", seWeDays.Value)
            Case Else
                clsBaseList.Delete(GUBUN, fn)
        End Select

        fn = "기본조회기간(입원)"
        Select Case True
            Case optViewer입원_입원일.Checked
                clsBaseList.Replace(GUBUN, fn, "입원일")
            Case optIbDays.Checked
                clsBaseList.Replace(GUBUN, fn, "일수", seIbDays.Value)
            Case Else
                clsBaseList.Delete(GUBUN, fn)
        End Select
    End Sub
End Class
