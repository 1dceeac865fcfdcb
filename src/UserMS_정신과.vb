' Psychiatry settings panel: Load_Data copies stored values into its option controls, and
' Save_Data writes them back, mostly under the "정신과" section. The bulk-registration flag is kept
' under "개인정신치료" instead.
Imports pelnodexModCommon

Public Class UserMS_정신과
    Implements IMasterSetting
    Const GUBUN As String = "정신과"
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        TextView1.EventControls(Me)
    End Sub
    ''' <summary>
    ''' Puts the text TextInjecter1 returns for the given control into TextView1.
    ''' </summary>
    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter
        Dim multiText As String = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = multiText
    End Sub
    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        rgNotAutoProg.EditValue = BaseListR.정신과.notUseAutoProgress
        If BaseListR.정신과.모니터링간호기록전송 = True Then
            chkNSsendY.Checked = True
        Else
            chkNSsendN.Checked = True
        End If
        ' Any value other than "2", including a missing one, selects chkGubunP.
        If BaseListR.정신과.입력구분 = "2" Then
            chkGubunA.Checked = True
        Else
            chkGubunP.Checked = True
        End If

        chkSetting_일괄등록사용안함.Checked = clsBaseList.Exists("개인정신치료", "일괄등록사용안함")
        chk_진료실의사지시기록정신치료내역자동입력.Checked = BaseListR.정신과.의사지시기록정신치료자동입력

    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        Dim value As Integer

        value = CInt(rgNotAutoProg.EditValue)
        ' Only 1, 2 or 3 is stored; any other value, such as 0, deletes the key instead.
        If value = 1 OrElse value = 2 OrElse value = 3 Then
            clsBaseList.Replace2(GUBUN, "notUseAutoProgress", CStr(value))
        Else
            clsBaseList.Delete(GUBUN, "notUseAutoProgress")
        End If

        If chkNSsendY.Checked = True Then
            clsBaseList.Replace(GUBUN, "모니터링간호기록전송", "Y")
        Else
            clsBaseList.Replace(GUBUN, "모니터링간호기록전송", "N")
        End If

        ' Writes "1" or "2", which Load_Data reads back to choose between chkGubunP and chkGubunA.
        If chkGubunP.Checked = True Then
            clsBaseList.Replace(GUBUN, "입력구분", "1")     '간호문제
        Else
            clsBaseList.Replace(GUBUN, "입력구분", "2")     '간호활동
        End If


        MSLib.SaveCheckBox(chkSetting_일괄등록사용안함, "개인정신치료", "일괄등록사용안함")

        ' Stored as "Y"/"N", like the nursing-record transfer option above.
        If chk_진료실의사지시기록정신치료내역자동입력.Checked = True Then
            clsBaseList.Replace(GUBUN, "의사지시기록정신치료자동입력", "Y")
        Else
            clsBaseList.Replace(GUBUN, "의사지시기록정신치료자동입력", "N")
        End If
    End Sub


End Class
