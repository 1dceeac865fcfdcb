' Backs a settings panel for look-up periods: Load_Data fills the spinners and radio options from
' BaseListR, and Save_Data writes the current control state back through clsBaseList, replacing or
' deleting each entry. Hovering a control registered by TextView1.EventControls shows that
' control's text from TextInjecter1 in TextView1.
Imports pelnodexModCommon

Public Class UserMS_기간설정 : Implements IMasterSetting
    Private Const GUBUN As String = "EMR뷰어"
    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        TextView1.EventControls(Me)
    End Sub
    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter
        Dim S = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = S
    End Sub

    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        ii치매검사결과개월.Value = BaseListR.기간.치매검사결과_개월
        ii퇴원후조회기간.Value = BaseListR.기간.퇴원후기간_일
        ' A stored 0 is shown as 3.
        ii서식리스트조회년도.Value = If(BaseListR.EMR서식.서식리스트조회년도 = 0, 3, BaseListR.EMR서식.서식리스트조회년도)
        Select Case BaseListR.EMR뷰어.기본조회기간_외래
            Case "최초내원일" : optViewer외래_최초내원일.Checked = True
            ' The day count is loaded only in "일수" mode, so otherwise the spinner keeps its
            ' designer value.
            Case "일수" : optWeDays.Checked = True : seWeDays.Value = BaseListR.EMR뷰어.WeDays
            ' Any other value, including an absent one, selects the one-month option.
            Case Else : optViewer외래_1개월.Checked = True
        End Select
        Select Case BaseListR.EMR뷰어.기본조회기간_입원
            Case "입원일" : optViewer입원_입원일.Checked = True
            Case "일수" : optIbDays.Checked = True : seIbDays.Value = BaseListR.EMR뷰어.IbDays
            Case Else : optViewer입원_1개월.Checked = True
        End Select
    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        clsBaseList.Replace("기간설정", "치매검사결과_개월", ii치매검사결과개월.Value)
        clsBaseList.Replace("기간설정", "퇴원후기간_일", ii퇴원후조회기간.Value)
        ' A 0 deletes the entry rather than storing 0.
        Select Case ii서식리스트조회년도.Value
            Case 0
                clsBaseList.Delete("EMR서식", "서식리스트조회년도")
            Case Else
                clsBaseList.Replace("EMR서식", "서식리스트조회년도", ii서식리스트조회년도.Value)
        End Select

        Dim tit As String = "기본조회기간(외래)"
        ' Select Case True takes the first checked option, and the one-month option is saved by
        ' deleting the entry, which Load_Data's Case Else reads back as one month.
        Select Case True
            Case optViewer외래_최초내원일.Checked
                clsBaseList.Replace(GUBUN, tit, "최초내원일")
            Case optWeDays.Checked
                clsBaseList.Replace(GUBUN, tit, "일수", seWeDays.Value)
            Case Else
                clsBaseList.Delete(GUBUN, tit)
        End Select

        tit = "기본조회기간(입원)"
        Select Case True
            Case optViewer입원_입원일.Checked
                clsBaseList.Replace(GUBUN, tit, "입원일")
            Case optIbDays.Checked
                clsBaseList.Replace(GUBUN, tit, "일수", seIbDays.Value)
            Case Else
                clsBaseList.Delete(GUBUN, tit)
        End Select
    End Sub

End Class
