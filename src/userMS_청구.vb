' A settings panel for billing and calculation options that loads stored flags into checkboxes and
' text boxes and writes them back. Load_Data fills the controls, and Save_Data stores them again,
' either as keys in clsBaseList or as properties on BaseListR and BaseListData. An on/off flag in
' clsBaseList is on when its key exists, so saving writes "Y" when checked and deletes the key
' when unchecked. The constructor and the mouse-enter handler make TextView1 show the text that
' TextInjecter1 holds for whichever control the pointer enters.
Imports pelnodexModCommon

Public Class userMS_청구
    Implements IMasterSetting

    Public Sub New()
        InitializeComponent()
        ' This must come after InitializeComponent, because TextView1 and the form's controls do
        ' not exist until then.
        TextView1.EventControls(Me)
    End Sub

    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter

        ' The text comes from TextInjecter1 for the exact control the pointer entered, so each
        ' control shows its own text.
        Dim MultiString As String = TextInjecter1.GetMultiText(control)

        TextView1.MultiText = MultiString

    End Sub

    Public Sub Load_Data() Implements IMasterSetting.Load_Data

        ' Some flags are read by key presence through clsBaseList.Exists and others from BaseListR
        ' or BaseListData properties; Save_Data must write each one back through the matching
        ' store.
        chkEClick.Checked = clsBaseList.Exists("청구", "LIC")
        chkMaxIlto.Checked = clsBaseList.Exists("계산", "최대일투")
        chk코로나19선별급여포함.Checked = clsBaseList.Exists("계산", "코로나19선별급여포함")
        chk코로나19비급여포함.Checked = clsBaseList.Exists("계산", "코로나19비급여포함")
        chk점점표작성기준.Checked = BaseListR.점검표작성기준.사용
        chk수액항목용법적용.Checked = BaseListR.수액항목용법적용.사용
        chk수납등록픽업비해제.Checked = clsBaseList.Exists("계산", "수납등록픽업비해제")
        chk수납마감사용여부.Checked = clsBaseList.Exists("수납마감", "사용")
        chk청구마감사용여부.Checked = clsBaseList.Exists("청구마감", "사용")
        chk마감사용여부.Checked = BaseListR.마감.사용
        chk외래수납마감사용여부.Checked = clsBaseList.Exists("외래수납마감", "사용")
        chk영수증기간.Checked = clsBaseList.Exists("영수증기간", "사용")
        chk영수증진료실설정.Checked = clsBaseList.Exists("영수증진료실설정", "사용")
        chk간식비완료환자체크.Checked = BaseListR.간식비.완료환자체크
        chk퇴원심사.Checked = BaseListR.퇴원심사.사용
        chk퇴원심사청구자료이동.Checked = BaseListR.퇴원심사.청구자료이동안함
        chk퇴원심사마감사용여부.Checked = BaseListR.퇴원심사.마감사용
        ' Setting Checked here raises CheckedChanged whenever the value changes, which also
        ' enables or disables the three API fields.
        chk산재API연동사용.Checked = BaseListData.산재API연동.사용
        ' When API linking is off, the test flag, PIN and key controls are not loaded and keep
        ' their current contents.
        If chk산재API연동사용.Checked = True Then
            chk산재API연동테스트여부.Checked = BaseListData.산재API연동.테스트여부
            txt산재API핀코드.Text = BaseListData.산재API연동.핀코드
            txt산재API인증키.Text = BaseListData.산재API연동.인증키
        End If

        chk보험100.Checked = BaseListData.약수가등록.보험100


        '계산 설정
        chk100수기료산정안함.Checked = BaseListData.계산.수기료산정안함_100


    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data

        ' Replace with "Y" when checked and Delete when unchecked, so that Exists in Load_Data
        ' sees the flag only while the key is present.
        If chkEClick.Checked = True Then
            clsBaseList.Replace("청구", "LIC", "Y")
        Else
            clsBaseList.Delete("청구", "LIC")
        End If
        If chkMaxIlto.Checked = True Then
            clsBaseList.Replace("계산", "최대일투", "Y")
        Else
            clsBaseList.Delete("계산", "최대일투")
        End If

        If chk코로나19선별급여포함.Checked = True Then
            clsBaseList.Replace("계산", "코로나19선별급여포함", "Y")
        Else
            clsBaseList.Delete("계산", "코로나19선별급여포함")
        End If

        If chk코로나19비급여포함.Checked = True Then
            clsBaseList.Replace("계산", "코로나19비급여포함", "Y")
        Else
            clsBaseList.Delete("계산", "코로나19비급여포함")
        End If

        If chk수액항목용법적용.Checked = True Then
            clsBaseList.Replace("계산", "수액항목용법적용", "Y")
        Else
            clsBaseList.Delete("계산", "수액항목용법적용")
        End If
        ' The in-memory BaseListR value is updated together with the stored key, so later reads of
        ' BaseListR match what was just saved.
        BaseListR.수액항목용법적용.사용 = chk수액항목용법적용.Checked

        If chk점점표작성기준.Checked = True Then
            clsBaseList.Replace("계산", "점검표작성기준", "Y")
        Else
            clsBaseList.Delete("계산", "점검표작성기준")
        End If
        BaseListR.점검표작성기준.사용 = chk점점표작성기준.Checked

        If chk수납등록픽업비해제.Checked = True Then
            clsBaseList.Replace("계산", "수납등록픽업비해제", "Y")
        Else
            clsBaseList.Delete("계산", "수납등록픽업비해제")
        End If
        BaseListR.수납등록픽업비해제.사용 = chk수납등록픽업비해제.Checked


        ' These checkboxes pass their section and key to MSLib.SaveCheckBox instead of using the
        ' inline Replace and Delete pattern above.
        MSLib.SaveCheckBox(chk마감사용여부, "마감", "사용")
        MSLib.SaveCheckBox(chk수납마감사용여부, "수납마감", "사용")
        MSLib.SaveCheckBox(chk청구마감사용여부, "청구마감", "사용")
        MSLib.SaveCheckBox(chk외래수납마감사용여부, "외래수납마감", "사용")
        MSLib.SaveCheckBox(chk영수증기간, "영수증기간", "사용")
        MSLib.SaveCheckBox(chk영수증진료실설정, "영수증진료실설정", "사용")
        MSLib.SaveCheckBox(chk간식비완료환자체크, "간식비", "완료환자체크")
        MSLib.SaveCheckBox(chk퇴원심사, "퇴원심사", "사용")
        MSLib.SaveCheckBox(chk퇴원심사청구자료이동, "퇴원심사", "청구자료이동안함")
        MSLib.SaveCheckBox(chk퇴원심사마감사용여부, "퇴원심사", "마감사용")

        BaseListData.약수가등록.보험100 = chk보험100.Checked

        '계산 설정
        BaseListData.계산.수기료산정안함_100 = chk100수기료산정안함.Checked

        ' Exit Sub here leaves the API settings below unsaved, so nothing of the API block is set
        ' unless the PIN and key are both entered. Keep steps that must always run above this block.
        If chk산재API연동사용.Checked = True Then
            ' Because of Trim, a PIN made only of spaces counts as blank and stops the save.
            If Trim(txt산재API핀코드.Text) = "" Then
                Msg("산재API연동시에는 핀코드를 입력하여야합니다.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
            If Trim(txt산재API인증키.Text) = "" Then
                Msg("산재API연동시에는 인증키를 입력하여야합니다.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
        End If

        BaseListData.산재API연동.사용 = chk산재API연동사용.Checked

        If BaseListData.산재API연동.사용 = True Then
            BaseListData.산재API연동.테스트여부 = chk산재API연동테스트여부.Checked
            ' Stored values are trimmed, so a PIN entered as " 123 " is saved as "123".
            BaseListData.산재API연동.핀코드 = Trim(txt산재API핀코드.Text)
            BaseListData.산재API연동.인증키 = Trim(txt산재API인증키.Text)
        Else
            ' When linking is off, the three keys are removed from clsBaseList rather than cleared
            ' through BaseListData.
            clsBaseList.Delete("산재API연동", "테스트여부")
            clsBaseList.Delete("산재API연동", "핀코드")
            clsBaseList.Delete("산재API연동", "인증키")
        End If


    End Sub

    Private Sub chk산재API연동사용_CheckedChanged(sender As Object, e As EventArgs) Handles chk산재API연동사용.CheckedChanged
        ' All three API inputs can be edited only while API linking is checked.
        chk산재API연동테스트여부.Enabled = chk산재API연동사용.Checked
        txt산재API핀코드.Enabled = chk산재API연동사용.Checked
        txt산재API인증키.Enabled = chk산재API연동사용.Checked


    End Sub

End Class
