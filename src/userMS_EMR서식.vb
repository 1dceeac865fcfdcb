' Loads the EMR form settings from BaseListR into the panel's controls and writes them back with
' clsBaseList and MSLib, through the IMasterSetting Load_Data and Save_Data pair. Hovering a
' control shows that control's injected multi-line text in TextView1.
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Public Class userMS_EMR서식
    Implements IMasterSetting

    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

        TextView1.EventControls(Me)
    End Sub

    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter
        ' The text is looked up per control, so each hover replaces what TextView1 showed before.
        Dim multitext As String = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = multitext
    End Sub
    Sub Load_Data() Implements IMasterSetting.Load_Data
        Dim v As Double = BaseListR.EMR서식.new클릭변환높이비율
        ' A stored 0 counts as unset and is shown as 1; 1.5 stays 1.5.
        diNew클릭변환높이비율.Value = If(v = 0, 1, v)
        chkTabletPC.Checked = BaseListR.EMR서식.tabletPC사용
        chk서식등록출력시저장.Checked = BaseListR.EMR서식.서식등록출력시저장
        chk작성일자표시.Checked = BaseListR.EMR서식.작성일시표시
        chkWeb연동동의서서명사용연동.Checked = BaseListR.EMR서식.Web연동동의서서명사용연동
    End Sub

    Sub Save_Data() Implements IMasterSetting.Save_Data
        Dim saveValue As Double = diNew클릭변환높이비율.Value
        ' A zero ratio deletes the key instead of storing "0", so the next load shows 1 again.
        If saveValue = 0 Then
            clsBaseList.Delete("EMR서식", "new클릭변환높이비율")
        Else
            clsBaseList.Replace("EMR서식", "new클릭변환높이비율", CStr(saveValue))
        End If
        MSLib.SaveCheckBox(chk서식등록출력시저장, "EMR서식", "서식등록출력시저장")
        MSLib.SaveCheckBox(chk작성일자표시, "EMR서식", "작성일자표시")
        MSLib.SaveCheckBox(chkTabletPC, "EMR서식", "TabletPC사용")
        MSLib.SaveCheckBox(chkWeb연동동의서서명사용연동, "EMR서식", "web연동동의서서명사용연동")
    End Sub

End Class
