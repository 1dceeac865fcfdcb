' Loads the ward (병동) master settings into this control's checkboxes and spreads, and writes them
' back when saving, as the IMasterSetting implementation. Load_Data reads each flag from
' modCommon.BaseListR, BaseListData or clsBaseList, then fills the prescription-order spread, the
' acting options, patient info and the vital-sign reference grid. Save_Data does the same work in
' reverse. It stores checkboxes through MSLib.SaveCheckBox or BaseListData setters, writes the
' order rows and acting lists through clsBaseList, then calls the remaining save helpers. The
' group/key pair used to save a checkbox is not always the one used to load it, so both methods
' must be edited together.
Imports pelnodexModCommon
Imports pelnodexModComSpread

Partial Public Class UserMS병동
    Inherits System.Windows.Forms.UserControl
    Implements IMasterSetting

    ''' <summary>
    ''' Fills the Max/Min columns of the first sheet of sprVital from the base list rows whose
    ''' bl_gubun is 'VSS'; this is the read side of VitalSignStandardSave.
    ''' </summary>
    Private Sub LoadVitalSignStandard()
        ' Rows come back sorted by gubun and code, so if a code appears twice the later row
        ' overwrites the cell written by the earlier one.
        Dim lst = BaseListData.GetList("bl_gubun, bl_code, bl_myung", "AND bl_gubun = 'VSS' ORDER BY bl_gubun, bl_code")

        'VitalSign 참고치
        If lst.Count > 0 Then
            Dim sheet As FarPoint.Win.Spread.SheetView = Me.sprVital.Sheets(0)
            For Each data As BaseListModel In lst
                ' Each code is "<measure>Max" or "<measure>Min". Max goes to the 최고 column and Min
                ' to the 최저 column of the row labelled for that measure. For example, PulseMax =
                ' "100" puts "100" in row 맥박, column 최고. A code not listed here is silently
                ' ignored.
                Select Case data.code
                    Case "BloodPressureHighMax"
                        modComSpread.CellX(sheet, "혈압(고)", "최고").Value = data.myung
                    Case "BloodPressureHighMin"
                        modComSpread.CellX(sheet, "혈압(고)", "최저").Value = data.myung
                    Case "BloodPressureLowMax"
                        modComSpread.CellX(sheet, "혈압(저)", "최고").Value = data.myung
                    Case "BloodPressureLowMin"
                        modComSpread.CellX(sheet, "혈압(저)", "최저").Value = data.myung

                    Case "PulseMax"
                        modComSpread.CellX(sheet, "맥박", "최고").Value = data.myung
                    Case "PulseMin"
                        modComSpread.CellX(sheet, "맥박", "최저").Value = data.myung

                    Case "RespirationMax"
                        modComSpread.CellX(sheet, "호흡", "최고").Value = data.myung
                    Case "RespirationMin"
                        modComSpread.CellX(sheet, "호흡", "최저").Value = data.myung

                    Case "WeightMax"
                        modComSpread.CellX(sheet, "체중", "최고").Value = data.myung
                    Case "WeightMin"
                        modComSpread.CellX(sheet, "체중", "최저").Value = data.myung

                    Case "HeightMax"
                        modComSpread.CellX(sheet, "신장", "최고").Value = data.myung
                    Case "HeightMin"
                        modComSpread.CellX(sheet, "신장", "최저").Value = data.myung

                    Case "BodyTempMax"
                        modComSpread.CellX(sheet, "체온", "최고").Value = data.myung
                    Case "BodyTempMin"
                        modComSpread.CellX(sheet, "체온", "최저").Value = data.myung

                    Case "BMIMax"
                        modComSpread.CellX(sheet, "BMI", "최고").Value = data.myung
                    Case "BMIMin"
                        modComSpread.CellX(sheet, "BMI", "최저").Value = data.myung

                    Case "BSTMax"
                        modComSpread.CellX(sheet, "BST", "최고").Value = data.myung
                    Case "BSTMin"
                        modComSpread.CellX(sheet, "BST", "최저").Value = data.myung

                    Case "SPO2Max"
                        modComSpread.CellX(sheet, "SPO2", "최고").Value = data.myung
                    Case "SPO2Min"
                        modComSpread.CellX(sheet, "SPO2", "최저").Value = data.myung

                    Case "InTakeMax"
                        modComSpread.CellX(sheet, "InTake", "최고").Value = data.myung
                    Case "InTakeMin"
                        modComSpread.CellX(sheet, "InTake", "최저").Value = data.myung

                    Case "UrineMax"
                        modComSpread.CellX(sheet, "Urine", "최고").Value = data.myung
                    Case "UrineMin"
                        modComSpread.CellX(sheet, "Urine", "최저").Value = data.myung

                    Case "StoolsMax"
                        modComSpread.CellX(sheet, "Stools", "최고").Value = data.myung
                    Case "StoolsMin"
                        modComSpread.CellX(sheet, "Stools", "최저").Value = data.myung

                    Case "TotalFluidsMax"
                        modComSpread.CellX(sheet, "TotalFluids", "최고").Value = data.myung
                    Case "TotalFluidsMin"
                        modComSpread.CellX(sheet, "TotalFluids", "최저").Value = data.myung

                    Case "BloodMax"
                        modComSpread.CellX(sheet, "Blood", "최고").Value = data.myung
                    Case "BloodMin"
                        modComSpread.CellX(sheet, "Blood", "최저").Value = data.myung

                    Case "AspirationMax"
                        modComSpread.CellX(sheet, "Aspiration", "최고").Value = data.myung
                    Case "AspirationMin"
                        modComSpread.CellX(sheet, "Aspiration", "최저").Value = data.myung

                    Case "DrainageMax"
                        modComSpread.CellX(sheet, "Drainage", "최고").Value = data.myung
                    Case "DrainageMin"
                        modComSpread.CellX(sheet, "Drainage", "최저").Value = data.myung

                    Case "VomitusMax"
                        modComSpread.CellX(sheet, "Vomitus", "최고").Value = data.myung
                    Case "VomitusMin"
                        modComSpread.CellX(sheet, "Vomitus", "최저").Value = data.myung
                End Select
            Next
            ' Only drops the local reference; the sheet itself still belongs to sprVital.
            sheet = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Loads every checkbox first, then the spreads and sub-panels. Vital-sign reference values are
    ''' loaded last, after the acting and patient-info settings.
    ''' </summary>
    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        Me.chk전송간호기록.Checked = modCommon.BaseListR.전송간호기록
        Me.chk병동_NDE.Checked = modCommon.BaseListR.병동.간호시간순서NDE
        Me.chk병동_sortTime.Checked = modCommon.BaseListR.병동.정렬기준시간
        Me.chk병동_수술일자.Checked = modCommon.BaseListR.병동.수술일자표시
        Me.chk병동_채혈바코드.Checked = modCommon.BaseListR.병동.채혈바코드만출력
        ' This flag is read from the 지원실 group but saved under group "JW", key "y_마약향정간호사사인" in
        ' Save_Data.
        Me.chk마약향정간호사사인.Checked = modCommon.BaseListR.지원실.마약향정간호사사인
        Me.chk바코드외용출력.Checked = modCommon.BaseListR.병동.바코드외용출력
        Me.chkKardex이전과거력보기.Checked = modCommon.BaseListR.병동.kardex이전과거력보기
        Me.chk간호묶음스테이션적용.Checked = modCommon.BaseListR.병동.간호묶음스테이션적용
        Me.chk간호묶음세트사용.Checked = modCommon.BaseListR.병동.간호묶음세트사용
        Me.chkWorkList전체검사코드.Checked = modCommon.BaseListR.병동.WorkList전체검사코드
        Me.chk병동퇴원.Checked = modCommon.BaseListR.병동.병동퇴원
        Me.chk병동부터퇴원진행.Checked = modCommon.BaseListR.병동.병동부터퇴원진행
        Me.chk지시오더액팅.Checked = modCommon.BaseListR.병동.지시오더액팅

        ' From here most flags come from BaseListData properties rather than BaseListR. The
        ' 환자바코드병동추가 flag is true only if that 병동 key exists in clsBaseList.
        Me.chkJusaLikeOrder.Checked = BaseListData.병동.주사바코드계산식오더동일출력
        Me.chk환자바코드병동추가.Checked = clsBaseList.Exists("병동", "환자바코드병동추가")
        Me.chk투약바코드지참포함.Checked = BaseListData.병동.투약바코드지참약포함
        Me.chk간호과거력최초일자표시안함.Checked = BaseListData.병동.과거력최초작성일시표시안함
        Me.chk상병출력여부.Checked = BaseListData.병동.상병출력여부
        Me.chk병동_수분섭취량포함.Checked = BaseListData.병동.IOSheet수분섭취량포함안함
        Me.chk병동_dietcc.Checked = BaseListData.병동.Dietcc추가
        Me.Chk입원처방전출력.Checked = BaseListData.병동.입원처방전출력여부
        Me.chk병동_DietType.Checked = BaseListData.병동.Diet종류추가
        Me.chk용법액팅기본시간.Checked = modCommon.BaseListR.병동.용법액팅기본시간적용
        Me.chk복약안내문에지참약포함.Checked = BaseListData.병동.복약안내문에지참약추가
        Me.chk투약바코드생년월일제외.Checked = BaseListData.병동.투약바코드생년월일제외
        Me.chk경과기록알림미사용.Checked = modCommon.BaseListR.메세지.경과기록알림미사용

        Me.chkDOS출력시시간표시안함.Checked = BaseListData.출력.DocOdrSheet시간표시안함

        ' The prescription-order spread is initialised twice, once with each flag value;
        ' sprNewBsDup is what Save_Data later reads back row by row.
        NewBsDupSpreadInit(True)
        NewBsDupSpreadInit(False)

        Me.Load_ActingSetting()
        PatientInfoSettingLoad()

        'VitalSign 참고치
        LoadVitalSignStandard()
    End Sub

    ''' <summary>
    ''' Saves checkboxes first, then the order spread, acting options, patient-info state and
    ''' vital-sign reference values, in that order.
    ''' </summary>
    Public Sub Save_Data() Implements IMasterSetting.Save_Data

        ' The only checkbox saved under the "JW" group rather than 병동 or 메세지.
        MSLib.SaveCheckBox(Me.chk마약향정간호사사인, "JW", "y_마약향정간호사사인")

        ' Each call pairs a checkbox with a base-list group and key; the key strings match the
        ' property names read in Load_Data.
        MSLib.SaveCheckBox(Me.chk전송간호기록, "병동", "전송간호기록")
        MSLib.SaveCheckBox(Me.chk병동_NDE, "병동", "간호시간순서NDE")
        MSLib.SaveCheckBox(Me.chk병동_sortTime, "병동", "정렬기준시간")
        MSLib.SaveCheckBox(Me.chk병동_수술일자, "병동", "수술일자표시")
        MSLib.SaveCheckBox(Me.chk병동_채혈바코드, "병동", "채혈바코드만출력")
        MSLib.SaveCheckBox(Me.chk바코드외용출력, "병동", "바코드외용출력")
        MSLib.SaveCheckBox(Me.chkKardex이전과거력보기, "병동", "kardex이전과거력보기")
        MSLib.SaveCheckBox(Me.chk간호묶음스테이션적용, "병동", "간호묶음스테이션적용")
        MSLib.SaveCheckBox(Me.chk간호묶음세트사용, "병동", "간호묶음세트사용")
        MSLib.SaveCheckBox(Me.chkWorkList전체검사코드, "병동", "WorkList전체검사코드")
        MSLib.SaveCheckBox(Me.chk병동부터퇴원진행, "병동", "병동부터퇴원진행")
        MSLib.SaveCheckBox(Me.chk병동퇴원, "병동", "병동퇴원")
        MSLib.SaveCheckBox(Me.chk지시오더액팅, "병동", "지시오더액팅")
        MSLib.SaveCheckBox(Me.chk환자바코드병동추가, "병동", "환자바코드병동추가")
        MSLib.SaveCheckBox(Me.chkJusaLikeOrder, "병동", "주사바코드계산식오더동일출력")
        MSLib.SaveCheckBox(Me.chk병동_수분섭취량포함, "병동", "IOSheet수분섭취량포함안함")
        MSLib.SaveCheckBox(Me.chk병동_dietcc, "병동", "Dietcc추가")
        MSLib.SaveCheckBox(Me.chk병동_DietType, "병동", "Diet종류추가")
        MSLib.SaveCheckBox(Me.chk용법액팅기본시간, "병동", "용법액팅기본시간적용")
        MSLib.SaveCheckBox(Me.chk경과기록알림미사용, "메세지", "경과기록알림미사용")

        ' These flags are persisted by assigning the BaseListData properties directly instead of
        ' going through MSLib.SaveCheckBox.
        BaseListData.출력.DocOdrSheet시간표시안함 = Me.chkDOS출력시시간표시안함.Checked

        BaseListData.병동.투약바코드지참약포함 = Me.chk투약바코드지참포함.Checked

        BaseListData.병동.과거력최초작성일시표시안함 = Me.chk간호과거력최초일자표시안함.Checked
        BaseListData.병동.상병출력여부 = chk상병출력여부.Checked
        BaseListData.병동.입원처방전출력여부 = Me.Chk입원처방전출력.Checked
        BaseListData.병동.복약안내문에지참약추가 = chk복약안내문에지참약포함.Checked
        BaseListData.병동.투약바코드생년월일제외 = chk투약바코드생년월일제외.Checked

        ' Stores the displayed order of the sprNewBsDup rows: each row's 구분 text is the key, the
        ' Tag of its Value cell is the code, and its 1-based position is the order value.
        With Me.sprNewBsDup.Sheets(0)
            Dim sKey As String, sCode As String
            For nRow As Integer = 0 To .RowCount - 1
                sKey = Trim(CStr(.Cells(nRow, .Columns("구분").Index).Value))
                sCode = Trim(CStr(.Cells(nRow, .Columns("Value").Index).Tag))
                ' Row index 0 is saved as "1", so the third row on screen is saved as "3";
                ' reordering rows before saving changes these numbers.
                clsBaseList.Replace("신병동_처방순서", sCode, sKey, CStr(nRow + 1))
            Next
        End With

        ' The acting lists are saved before pStateSave and VitalSignStandardSave, after all
        ' checkbox values.
        ActingSettingSave()

        pStateSave()

        VitalSignStandardSave()
    End Sub

    ''' <summary>
    ''' Builds two comma-separated lists from the acting checkboxes, one for 양방 and one for 한방, and
    ''' stores each in the ACT group.
    ''' </summary>
    Private Function ActingSettingSave() As Boolean
        Dim lstAct As New List(Of String)
        ' 사용안함 overrides every other box in this group, so the saved value is just "사용안함" even
        ' when other boxes are ticked.
        If Me.chkNotUsed.Checked = True Then
            lstAct.Add("사용안함")
        Else
            If Me.chkToyak.Checked = True Then lstAct.Add("투약")
            If Me.chkJusa.Checked = True Then lstAct.Add("주사")
            If Me.chkMulri.Checked = True Then lstAct.Add("물리치료")
            If Me.chkCheochi.Checked = True Then lstAct.Add("처치")
            If Me.chkGumsa.Checked = True Then lstAct.Add("검사")
            If Me.chkBangsa.Checked = True Then lstAct.Add("방사선")
            If Me.chkEtc.Checked = True Then lstAct.Add("기타")

            ' The three 부서제외 options are appended after the category names in the same list. For
            ' example, 투약 + 검사 + 검사부서제외 saves "투약,검사,검사부서제외".
            If Me.chkGumsa_bu.Checked = True Then lstAct.Add("검사부서제외")
            If Me.chkBangsa_bu.Checked = True Then lstAct.Add("방사선부서제외")
            If Me.chkMulri_bu.Checked = True Then lstAct.Add("물리치료부서제외")
        End If

        ' The 한방 list follows the same rule with its own 사용안함 box and three categories.
        Dim lstHAct As New List(Of String)
        If Me.chkHNotUsed.Checked = True Then
            lstHAct.Add("사용안함")
        Else
            If Me.chkHToyak.Checked = True Then lstHAct.Add("투약")
            If Me.chkHSisul.Checked = True Then lstHAct.Add("시술")
            If Me.chkHEtc.Checked = True Then lstHAct.Add("기타")
        End If


        ' With nothing ticked, the 양방 row is deleted instead of being saved as an empty string.
        If lstAct.Count = 0 Then
            clsBaseList.Delete("ACT", "양방")
        Else
            clsBaseList.Replace("ACT", "양방", Join(lstAct.ToArray, ","))
        End If

        ' Same rule for 한방: an empty list removes the row, otherwise the joined string replaces
        ' it.
        If lstHAct.Count = 0 Then
            clsBaseList.Delete("ACT", "한방")
        Else
            clsBaseList.Replace("ACT", "한방", Join(lstHAct.ToArray, ","))
        End If

        ' Always returns True; Save_Data does not check the result.
        Return True
    End Function

End Class
