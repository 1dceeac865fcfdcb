' Provides the clinic-room settings panel of the master settings screen. Load_Data copies stored
' option values into check boxes, combo boxes, a color editor, a numeric editor and a spread, and
' Save_Data writes them back through SaveCheckBox, clsBaseList and BaseListData. Most check boxes
' map one to one onto a flag under the 진료실 group. Grouped options, the blood pressure and
' pediatric growth curve prompts, are stored as a 사용 marker plus combo indexes, so loading checks
' the marker before reading the indexes. The constructor prepares the combo boxes that Load_Data
' later indexes into.
Imports System.ComponentModel
Imports pelnodexCalculateStructure
Imports pelnodexModCommon
Imports FarPoint.Win.Spread
Imports elveNix.MSLib

Partial Public Class UserMS_진료실
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IMasterSetting

    ''' <summary>
    ''' Returns early in design mode, so the designer never runs the text-view wiring or the combo
    ''' setup that follow.
    ''' </summary>
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' 디자인 타임 설정, DB, 사용자 액세스를 패스함
        If LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return

        '필수 코드는 이 호출 다음에 추가하십시오.
        TextView1.EventControls(Me)

        '모든 기본줄 콤보박스 
        AddComboBoxBase(cmbBase1)
        AddComboBoxBase(cmbBase2)
        AddComboBoxBase(cmb소아과신장)
        AddComboBoxBase(cmb소아과체중)
        AddComboBoxBase(cmb소아과머리둘레)

        ComboSetting()

    End Sub

    ''' <summary>
    ''' Shows the multi-line text registered for the control the pointer entered. TextView1 raises
    ''' this for the controls wired in the constructor through EventControls(Me).
    ''' </summary>
    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter

        Dim s As String = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = s

    End Sub


    ''' <summary>
    ''' Fills cmbFCJinchal with the doctor list for today, passing the date as eight digits in year,
    ''' month, day order.
    ''' </summary>
    Private Sub ComboSetting()
        '과 리스트 설정
        modCommon.ComboSet_Doctor(cmbFCJinchal, Date.Now.ToString("yyyyMMdd"), True, True, False)
        cmbFCJinchal.SelectedValue = 0
    End Sub

    Public Sub Load_Data() Implements IMasterSetting.Load_Data

        ' Selects the first department entry before the item-use list at the end is applied for
        ' the default code.
        cmbFCJinchal.SelectedIndex = 0
        chk산정특례특정기호X.Checked = modCommon.BaseListR.진료실.산정특례특정기호X
        chk환자수표시안함.Checked = BaseListR.진료실.환자수표시안함
        chk타과선택.Checked = BaseListR.진료실.타과선택
        chk외래원내체크.Checked = BaseListR.진료실.약수가조회_외래원내체크
        chk원내체크해제.Checked = BaseListR.진료실.약수가조회_원내체크해제
        chk달력색상표시.Checked = BaseListR.진료실.달력색상표시
        chk달력색상항상표시.Checked = BaseListR.진료실.달력색상항상표시
        chk진료실_이전입원으로저장.Checked = BaseListR.진료실.이전입원으로저장
        chk진료실_과거력명칭그대로.Checked = BaseListR.진료실.과거력_명칭그대로
        chk진료실_통계메뉴사용.Checked = BaseListR.진료실.통계메뉴사용
        chk지원실처리여부체크안함.Checked = BaseListR.진료실.지원실처리여부체크안함
        iiPRNEndDay.Value = BaseListR.진료실.PRN종료일수
        chk묶음중지약수가알림.Checked = BaseListR.진료실.묶음중지약수가알림
        chkNoMsg_정맥수액.Checked = BaseListR.진료실.NoMsg_정맥수액
        chk진료실입원전체탭전체환자조회.Checked = BaseListR.진료실.입원전체탭전체환자조회
        chk과거력반복총투유지.Checked = BaseListR.진료실.과거력반복총투유지
        chk입원구분격리.Checked = BaseListR.진료실.입원구분격리
        chk재저장시접수현재시간.Checked = BaseListR.진료실.재저장시접수현재시간
        chk다른부서저장체크.Checked = BaseListR.진료실.다른부서저장체크
        chk진료실_과거력스프레드.Checked = BaseListData.진료실.과거력스프레드
        chk전체증상제외.Checked = BaseListR.진료실.전체증상제외
        ' This flag belongs to the physical therapy group of BaseListData, and Save_Data assigns
        ' it back directly instead of through SaveCheckBox.
        chk지시오더종류없이저장.Checked = BaseListData.물리치료실.지시오더종류없이저장가능


        ceConsult.Color = modCommon.BaseListR.기타.Consult완료색상

        '혈압 물어보기
        chk고혈압당뇨병.Checked = clsBaseList.Exists("고혈압당뇨병", "사용")
        If chk고혈압당뇨병.Checked Then
            ' Val turns the stored text into the index, and non-numeric text becomes 0, selecting
            ' the first entry. Save_Data stores SelectedIndex, so a saved 2 reloads as index 2.
            cmbBase1.SelectedIndex = Val(clsBaseList.Seeks("고혈압당뇨병", "혈압1", "bl_myung"))
            cmbBase2.SelectedIndex = Val(clsBaseList.Seeks("고혈압당뇨병", "혈압2", "bl_myung"))
        End If

        '소아과성장곡선 - 신장
        chk소아과신장.Checked = clsBaseList.Exists("소아과성장곡선신장", "사용")
        If chk소아과신장.Checked Then
            cmb소아과신장.SelectedIndex = Val(clsBaseList.Seeks("소아과성장곡선신장", "신장", "bl_myung"))
        End If

        '소아과성장곡선 - 체중
        chk소아과체중.Checked = clsBaseList.Exists("소아과성장곡선체중", "사용")
        If chk소아과체중.Checked Then
            cmb소아과체중.SelectedIndex = Val(clsBaseList.Seeks("소아과성장곡선체중", "체중", "bl_myung"))
        End If

        '소아과성장곡선 - 머리둘레
        chk소아과머리둘레.Checked = clsBaseList.Exists("소아과성장곡선머리둘레", "사용")
        If chk소아과머리둘레.Checked Then
            cmb소아과머리둘레.SelectedIndex = Val(clsBaseList.Seeks("소아과성장곡선머리둘레", "머리둘레", "bl_myung"))
        End If

        chk외래완료내원사유표시안함.Checked = BaseListData.진료실.외래완료내원사유표시안함
        chk진료실_영아나이표시.Checked = modCommon.BaseListR.진료실.영아나이표시월일

        ' The spread is emptied first so repeated loads do not append rows. Its first column
        ' round-trips through Save_Data as one pipe-joined string.
        SpreadClear(spr진료실_구분.Sheets(0))
        ListLoad_Spread_FromDic(spr진료실_구분.Sheets(0), modCommon.BaseListR.진료실.dic처방내역구분)
        FirstChartHangmokSet()

        FirstChartHangmokSetNew()
        ' An empty code is mapped to 00 inside HangMokUseSet.
        HangMokUseSet("")
    End Sub

    ''' <summary>
    ''' Rebuilds the check list for one department code. Every item is unchecked first, then items
    ''' whose Value appears in the semicolon list from HMUseListStr are checked. For example, list
    ''' A;B over items A, B and C checks two of three, so chkAllUse stays off.
    ''' </summary>
    Private Sub HangMokUseSet(Jinchal As String)
        Dim i As Integer
        Dim cnt As Integer = 0
        Dim strHMUseList() As String

        chkAllUse.CheckState = Windows.Forms.CheckState.Unchecked
        For i = 0 To ChkListBox.Items.Count - 1
            ChkListBox.Items.Item(i).CheckState = CheckState.Unchecked
        Next

        If Jinchal = "" Then Jinchal = "00"

        If HMUseListStr(Jinchal) <> "" Then
            strHMUseList = HMUseListStr(Jinchal).Split(";")
            For i = 0 To ChkListBox.Items.Count - 1
                If strHMUseList.Contains(ChkListBox.Items(i).Value) = True Then
                    ChkListBox.Items.Item(i).CheckState = CheckState.Checked
                    cnt += 1
                End If
            Next

            ' chkAllUse is set only when the count of matched items equals the item count.
            If cnt = ChkListBox.Items.Count Then
                chkAllUse.Checked = True
            End If
        End If

    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        ' Reads the text of column 0 in the 구분 spread and stores it under the given group and code
        ' as one value joined by a pipe, so rows X and Y become X|Y.
        Dim fn_스프레드_리스트로_변환저장 = Sub(gubun As String, code As String)
                                          Dim lst = MSLib.CellStringToList(spr진료실_구분.Sheets(0), 0)
                                          pelnodexModCommon.clsBaseList.Replace(gubun, code, Join(lst.ToArray, "|"))
                                      End Sub

        SaveCheckBox(chk산정특례특정기호X, "진료실", "산정특례특정기호X")
        SaveCheckBox(chk환자수표시안함, "진료실", "환자수표시안함")
        SaveCheckBox(chk타과선택, "진료실", "타과선택")
        SaveCheckBox(chk외래원내체크, "진료실", "약수가조회_외래원내체크")
        SaveCheckBox(chk원내체크해제, "진료실", "약수가조회_원내체크해제")
        SaveCheckBox(chk달력색상표시, "진료실", "달력색상표시")
        SaveCheckBox(chk달력색상항상표시, "진료실", "달력색상항상표시")
        SaveCheckBox(chk진료실_이전입원으로저장, "진료실", "이전입원으로저장")
        SaveCheckBox(chk진료실_과거력명칭그대로, "진료실", "과거력명칭그대로")
        SaveCheckBox(chk진료실_통계메뉴사용, "진료실", "통계메뉴사용")
        SaveCheckBox(chk지원실처리여부체크안함, "진료실", "지원실처리여부체크안함")
        SaveCheckBox(chk묶음중지약수가알림, "진료실", "묶음중지약수가알림")
        SaveCheckBox(chkNoMsg_정맥수액, "진료실", "NoMsg_정맥수액")
        SaveCheckBox(chk진료실입원전체탭전체환자조회, "진료실", "입원전체탭전체환자조회")
        SaveCheckBox(chk과거력반복총투유지, "진료실", "과거력반복총투유지")
        SaveCheckBox(chk입원구분격리, "진료실", "입원구분격리")
        SaveCheckBox(chk재저장시접수현재시간, "진료실", "재저장시접수현재시간")
        SaveCheckBox(chk다른부서저장체크, "진료실", "다른부서저장체크")
        SaveCheckBox(chk진료실_과거력스프레드, "진료실", "과거력스프레드")
        SaveCheckBox(chk진료실_영아나이표시, "진료실", "영아나이표시월일")
        SaveCheckBox(chk전체증상제외, "진료실", "전체증상제외")

        BaseListData.진료실.외래완료내원사유표시안함 = chk외래완료내원사유표시안함.Checked
        BaseListData.물리치료실.지시오더종류없이저장가능 = chk지시오더종류없이저장.Checked

        ' Red counts as the default, so the stored entry is removed instead of saved. Any other
        ' color is stored as R,G,B text such as 0,128,255, without alpha. ToArgb compares alpha
        ' too, so a red with a different alpha is still saved.
        If ceConsult.Color.ToArgb = Color.Red.ToArgb Then
            clsBaseList.Delete("기타", "Consult완료색상")
        Else
            clsBaseList.Replace("기타", "Consult완료색상",
                                $"{ceConsult.Color.R},{ceConsult.Color.G},{ceConsult.Color.B}")
        End If

        '혈압 물어보기
        If chk고혈압당뇨병.Checked Then
            ' When checked, the 사용 marker 1 and both combo indexes are stored. When unchecked, all
            ' three keys are deleted so Exists returns false on the next Load_Data.
            clsBaseList.Replace("고혈압당뇨병", "사용", "1")
            clsBaseList.Replace("고혈압당뇨병", "혈압1", cmbBase1.SelectedIndex)
            clsBaseList.Replace("고혈압당뇨병", "혈압2", cmbBase2.SelectedIndex)
        Else
            clsBaseList.Delete("고혈압당뇨병", "사용")
            clsBaseList.Delete("고혈압당뇨병", "혈압1")
            clsBaseList.Delete("고혈압당뇨병", "혈압2")
        End If

        '소아과성장곡선 - 신장
        If chk소아과신장.Checked Then
            ' The growth curve blocks follow the same pattern with one index each.
            clsBaseList.Replace("소아과성장곡선신장", "사용", "1")
            clsBaseList.Replace("소아과성장곡선신장", "신장", cmb소아과신장.SelectedIndex)
        Else
            clsBaseList.Delete("소아과성장곡선신장", "사용")
            clsBaseList.Delete("소아과성장곡선신장", "신장")
        End If

        '소아과성장곡선 - 체중
        If chk소아과체중.Checked Then
            clsBaseList.Replace("소아과성장곡선체중", "사용", "1")
            clsBaseList.Replace("소아과성장곡선체중", "체중", cmb소아과체중.SelectedIndex)
        Else
            clsBaseList.Delete("소아과성장곡선체중", "사용")
            clsBaseList.Delete("소아과성장곡선체중", "체중")
        End If

        '소아과성장곡선 - 머리둘레
        If chk소아과머리둘레.Checked Then
            clsBaseList.Replace("소아과성장곡선머리둘레", "사용", "1")
            clsBaseList.Replace("소아과성장곡선머리둘레", "머리둘레", cmb소아과머리둘레.SelectedIndex)
        Else
            clsBaseList.Delete("소아과성장곡선머리둘레", "사용")
            clsBaseList.Delete("소아과성장곡선머리둘레", "머리둘레")
        End If

        fn_스프레드_리스트로_변환저장("진료실", "구분")

        ' A value of 0 deletes the entry rather than storing 0.
        Dim intTemp As Integer = iiPRNEndDay.Value
        If intTemp = 0 Then
            clsBaseList.Delete("진료실", "PRN종료일수")
        Else
            clsBaseList.Replace("진료실", "PRN종료일수", intTemp)
        End If

        ' Saves the first-chart item settings last, after all option entries above are written.
        FirstChartSettingSave()
    End Sub


End Class
