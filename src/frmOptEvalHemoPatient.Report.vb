' Drives the hemodialysis patient evaluation form: it resets and enables input controls, loads the
' target list, and turns the on-screen answers into a HemoDialysisListRecord. The controller
' passed in through SetController does the loading and scoring, so SetController has to run before
' any button, grid event or FirstSetting call that uses _cont. FirstSetting fills the business and
' year combos and then asks the controller for the list, while btnSeek clears everything and
' reloads. HdlRecordSetting reads the whole form from top to bottom and stops at the first failed
' check with a message. Only when every check passes does it fill the counts and satisfaction
' rates, which the controller computes from the filled record.
Imports pelnodexModCommon
Imports DevExpressLib.ComboBoxEditL.Extensions

''' <summary>
''' 환자평가
''' </summary>
Partial Public Class frmOptEvalHemoPatient
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements IfrmOptEvalHemoPatient


    ''' <summary>
    ''' Runs on every change of optTumor0 but takes the answer from optTumor1. The code combo is
    ''' emptied on each change, so a code picked earlier never survives the combo being disabled and
    ''' enabled again.
    ''' </summary>
    Private Sub optTumor0_CheckedChanged(sender As Object, e As EventArgs) Handles optTumor0.CheckedChanged
        Dim hasValue As Boolean = optTumor1.Checked

        YesOrNoControl9.Use = hasValue
        cmbTu_skCode.Enabled = hasValue
        cmbTu_skCode.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the tumor handler, for the diabetes answer, YesOrNoControl10 and
    ''' cmbDi_skCode.
    ''' </summary>
    Private Sub optDiabetic0_CheckedChanged(sender As Object, e As EventArgs) Handles optDiabetic0.CheckedChanged
        Dim hasValue As Boolean = optDiabetic1.Checked

        YesOrNoControl10.Use = hasValue
        cmbDi_skCode.Enabled = hasValue
        cmbDi_skCode.EditValue = Nothing
    End Sub

    Private Sub optDisability0_CheckedChanged(sender As Object, e As EventArgs) Handles optDisability0.CheckedChanged
        ' Choosing "0" locks the disability-type group and unchecks all ten boxes, so
        ' HdlRecordSetting never sees leftover types. Choosing the other answer only re-enables
        ' the group and leaves the boxes as they are.
        If optDisability0.Checked Then
            grpDisType.Enabled = False
            chkDisType1.Checked = False
            chkDisType2.Checked = False
            chkDisType3.Checked = False
            chkDisType4.Checked = False
            chkDisType5.Checked = False
            chkDisType6.Checked = False
            chkDisType7.Checked = False
            chkDisType8.Checked = False
            chkDisType9.Checked = False
            chkDisType10.Checked = False
        Else
            grpDisType.Enabled = True
        End If
    End Sub

    Private Sub sprLabMonth_CellDoubleClicked(e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprLabMonth.CellDoubleClicked
        ' Passes the event on to the controller, which decides what a double click on the
        ' lab-month grid does.
        _cont.SprLabMonthCellDoubleClick(e)
    End Sub

    Private Sub btnSeek_Click(sender As Object, e As EventArgs) Handles btnSeek.Click
        ' Clearing first means no value from the previously shown patient stays on screen while
        ' the list reloads.
        Me.Clear()
        _cont.ListLoad()
    End Sub
    Private Sub frmOptEvalHemoPatient_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Fills the disease-code combos when the form opens.
        Me.CmbSkcodecomboset()

    End Sub

    Sub SetController(HemoPatientController As OptEvalHemoPatientController) Implements IfrmOptEvalHemoPatient.SetController
        ' Every other path that calls _cont depends on this reference, so it must be set before
        ' the form is used.
        _cont = HemoPatientController
    End Sub


    Private Sub Clear() Implements IfrmOptEvalHemoPatient.Clear
        'Spread 화면모두클리어
        tabReport.SelectedTabPageIndex = 0
        tabList.SelectedTabPageIndex = 0

        sprSk1.RowCount = 0
        StateOpionSelector1.RadioClear = ClearType.[true]
        StateOpionSelector2.RadioClear = ClearType.[true]

        Call ClearText()
        Call ClearRadio()

        Call sprWeight.Clear()
        Call sprAppropriate.Clear()
        Call sprVas.Clear()
        Call sprHDrug.Clear()

        Call sprHb.Clear()
        Call sprHb.Clear()
        Call sprPlt.Clear()

        Call sprAlb.Clear()
        Call sprGlu.Clear()
        Call sprBun.Clear()
        Call sprCre.Clear()

        Call sprUa.Clear()
        Call sprNa.Clear()
        Call sprK.Clear()

        Call sprCaP.Clear()
        Call sprTibc.Clear()
        Call sprFe.Clear()
        Call sprFerritin.Clear()

        Call sprPth.Clear()
        Call sprHbA1c.Clear()

        Call sprChestPA.Clear()

        Call sprLabMonth.Clear()

        Call sprTp.Clear()

        ' Runs after ClearRadio, so the disease-code combo texts end up empty whether or not the
        ' option handlers already cleared them.
        Call ClearCmbBox()
    End Sub
    Function FirstSetting(saup As String, year As String) As String Implements IfrmOptEvalHemoPatient.FirstSetting
        _isLoading = False

        Me.cmbSaup.AddItemsOfSaup(False)
        ' The business goes in first: filling the year combo selects a year, which reloads the list.
        cmbSaup.Text = saup & " 사업자"
        Call ModOptEvaluation.YearComboSet(Me.cmbYear)

        cmbYear.SetValue(year)

        ' Returns before the controller is asked for anything when either combo has no items, so
        ' neither the list nor cmbJinchal is loaded for an empty business or year.
        If cmbSaup.Properties.Items.Count = 0 Then Return False
        If cmbYear.Properties.Items.Count = 0 Then Return False

        _cont.ListLoad()
        _cont.JinchalComboLoad(cmbJinchal)

        Return True

    End Function
    Private Sub HemoTargetLoad(Saup As String, Year As String, Weibgu As String) Implements IfrmOptEvalHemoPatient.HemoTargetLoad
        ' Covers January 1 to June 30 of the given year as eight-character strings; for "2023" the
        ' range is "20230101" to "20230630".
        Dim tcSdate As String = Year & "0101"
        Dim tcFdate As String = Year & "0630"

        Dim tcList As New List(Of targerChartRecord)
        ' The controller fills tcList for the business, the Weibgu value and that date range.
        _cont.TcRecordSetting(tcList, Saup, Weibgu, tcSdate, tcFdate)

        ' Setting the row count to zero first drops every old row, so the grid then holds exactly
        ' one fresh row per record.
        SvList1.RowCount = 0
        SvList1.RowCount = tcList.Count

        ' i starts at zero, so the nth record goes to grid row n-1.
        Dim i As Integer
        For Each tcr As targerChartRecord In tcList
            Call listSpreadInsert(tcr, i)
            i = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Copies the form into ohdlR and validates as it goes. It returns False at the first failed
    ''' check, after a message, leaving ohdlR partly filled. It returns True only when every field
    ''' passes and all derived counts and rates are set.
    ''' </summary>
    Private Function HdlRecordSetting(ohdlR As HemoDialysisListRecord) As Boolean Implements IfrmOptEvalHemoPatient.HdlRecordSetting
        ' When no claim disease code can be read from the grid, the user is asked whether to go
        ' on; only a No answer stops here.
        If spreadToSkCode(ohdlR.skCode, ohdlR.skName) = False Then
            If modCommon.Msg("청구상병이 없습니다.!!그래도, 계속하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.No Then
                Return False
            End If
        End If

        ' hosGubun is "1" when the business's kSetup4 flag is "Y" in either case, and "0"
        ' otherwise.
        ohdlR.hosGubun = If(UCase(modCommon.WKSREC(ohdlR.Saup).kSetup4) = "Y", "1", "0")
        ohdlR.Status = Me.optionIndexSeek("optStatus", 1)

        ' Val turns a non-numeric or empty status into 0, so any value outside 1 to 6, including
        ' no selection, is rejected.
        If Val(ohdlR.Status) < 1 Or Val(ohdlR.Status) > 6 Then
            Call modCommon.Msg("내원상태를 선택하세요.!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        Dim i As Integer
        ' Each of grpCount1 to grpCount6 in grpReport1 gives one month's answer and count, and a
        ' negative count stops the save. The message pads the month, so i = 3 shows as "03월".
        For i = 1 To 6
            Dim g As RadioTextGroupControl = CType(Me.grpReport1.Controls(String.Format("grpCount{0}", i)), RadioTextGroupControl)
            ohdlR.Gubun(i) = g.Value
            ohdlR.Count(i) = g.TextCount

            If ohdlR.Count(i) < 0 Then
                Call modCommon.Msg(String.Format("{0}년 0{1}월 혈액투석건수가 없습니다.!!", ohdlR.Year, i), MessageBoxButtons.OK, 1, "")
                Return False
            End If
        Next

        ohdlR.Firstymd1 = ""
        ohdlR.Firstymd2 = ""

        ' The start dates were blanked just above, so a "0" answer never carries a date from an
        ' earlier read, while a "1" answer requires a date.
        ohdlR.First1 = grpTerm1.Value
        If Trim(ohdlR.First1) = "1" Then
            ohdlR.Firstymd1 = grpTerm1.Ymd

            If Trim(ohdlR.Firstymd1) = "" Then
                Call modCommon.Msg("혈액투석 최초시작일을 입력하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If
        End If

        ohdlR.First2 = grpTerm2.Value
        If Trim(ohdlR.First2) = "1" Then
            ohdlR.Firstymd2 = grpTerm2.Ymd

            If Trim(ohdlR.Firstymd2) = "" Then
                Call modCommon.Msg("귀 원 혈액투석 최초시작일을 입력하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If
        End If

        ohdlR.Cause = Me.optionIndexSeek("optCause", 1)

        '심장질환 여부
        '-----------------------------------------------------------------------------------------------------
        ohdlR.he_skCode = ""
        ' Each disease block below resets its code and name fields before reading, so a "0" answer
        ' saves empty values. A "1" answer requires TryGetCodeName to succeed on that block's
        ' combo.
        ohdlR.he_skName = ""


        ohdlR.Heart = If(Me.optHeart1.Checked, "1", "0")
        If Trim(ohdlR.Heart) = "1" Then
            If TryGetCodeName(cmbHe_skCode, ohdlR.he_skCode, ohdlR.he_skName) = False Then
                Call modCommon.Msg("심장질환 상병을 선택하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If

            ' The four heart sub-answers come from YesOrNoControl1 to YesOrNoControl4 inside
            ' grpDisease0 and are stored at he_Gubun(1) to he_Gubun(4).
            For i = 1 To 4
                Dim y As YesOrNoControl = CType(grpDisease0.Controls(String.Format("YesOrNoControl{0}", i)), YesOrNoControl)
                ohdlR.he_Gubun(i) = y.Value
            Next
        End If


        '뇌혈관질환 여부
        '-----------------------------------------------------------------------------------------------------
        ohdlR.br_skCode = ""
        ohdlR.br_skName = ""
        ohdlR.br_Gubun = ""

        ohdlR.Brain = If(Me.optBrain1.Checked, "1", "0")
        If Trim(ohdlR.Brain) = "1" Then
            If TryGetCodeName(cmbBr_skCode, ohdlR.br_skCode, ohdlR.br_skName) = False Then
                Call modCommon.Msg("뇌혈관질환 상병을 선택하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If
            ' This block and the ones after it each take a single sub-answer, from YesOrNoControl5
            ' through YesOrNoControl10 in turn.
            ohdlR.br_Gubun = YesOrNoControl5.Value
        End If


        '간병변증 여부
        ohdlR.li_skCode = ""
        ohdlR.li_skName = ""
        ohdlR.li_Gubun = ""

        ohdlR.Liver = If(Me.optLiver1.Checked, "1", "0")
        If Trim(ohdlR.Liver) = "1" Then
            If TryGetCodeName(cmbLi_skCode, ohdlR.li_skCode, ohdlR.li_skName) = False Then
                Call modCommon.Msg("간병변증 상병을 선택하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If
            ohdlR.li_Gubun = YesOrNoControl6.Value
        End If


        '출혈성 위장관질환 여부
        ohdlR.st_skCode = ""
        ohdlR.st_skName = ""
        ohdlR.st_Gubun = ""

        ohdlR.Stomach = If(Me.optStomach1.Checked, "1", "0")
        If Trim(ohdlR.Stomach) = "1" Then
            If TryGetCodeName(cmbSt_skCode, ohdlR.st_skCode, ohdlR.st_skName) = False Then
                Call modCommon.Msg("출혈성 위장관질환 상병을 선택하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If

            ohdlR.st_Gubun = YesOrNoControl7.Value
        End If


        '만성폐질환 여부
        ohdlR.lu_skCode = ""
        ohdlR.lu_skName = ""
        ohdlR.lu_Gubun = ""

        ohdlR.Lungs = If(Me.optLungs1.Checked, "1", "0")
        If Trim(ohdlR.Lungs) = "1" Then
            If TryGetCodeName(cmbLu_skCode, ohdlR.lu_skCode, ohdlR.lu_skName) = False Then
                Call modCommon.Msg("만성폐질환 상병을 선택하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If

            ohdlR.lu_Gubun = YesOrNoControl8.Value
        End If


        '악성종양 여부
        ohdlR.tu_skCode = ""
        ohdlR.tu_skName = ""
        ohdlR.tu_Gubun = ""

        ohdlR.Tumor = If(Me.optTumor1.Checked, "1", "0")
        If Trim(ohdlR.Tumor) = "1" Then
            If TryGetCodeName(cmbTu_skCode, ohdlR.tu_skCode, ohdlR.tu_skName) = False Then
                Call modCommon.Msg("악성종양 상병을 선택하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If

            ohdlR.tu_Gubun = YesOrNoControl9.Value
        End If


        '당뇨병 여부
        ohdlR.di_skCode = ""
        ohdlR.di_skName = ""
        ohdlR.di_Gubun = ""

        ohdlR.Diabetic = If(Me.optDiabetic1.Checked, "1", "0")
        If Trim(ohdlR.Diabetic) = "1" Then
            If TryGetCodeName(cmbDi_skCode, ohdlR.di_skCode, ohdlR.di_skName) = False Then
                Call modCommon.Msg("당뇨병 상병을 선택하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If

            ohdlR.di_Gubun = YesOrNoControl10.Value
        End If

        ohdlR.Disability = If(Me.optDisability1.Checked, "1", "0")
        ohdlR.disType = ""

        If Trim(ohdlR.Disability) = "1" Then
            ' The controller builds disType from the chkDisType boxes starting at index 1. A Val
            ' below 1 means no usable type, so the save stops.
            ohdlR.disType = _cont.CheckArrayToString("chkDisType", 1)

            If Val(ohdlR.disType) < 1 Then
                Call modCommon.Msg("장애유형을 선택하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If
        End If

        '-----------------------------------------------------------------------------------------------------------------------------------------
        ohdlR.Height = Val(txtHeight.Text)
        ' Val of empty or non-numeric text is 0, so a missing height fails the same check as a
        ' height under 60.
        If ohdlR.Height < 60 Then
            Call modCommon.Msg("신장을 확인하세요.!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If


        '-----------------------------------------------------------------------------------------------------------------------------------------
        If sprWeight.getSpreadWeight(ohdlR) = False Then Return False
        If sprAppropriate.getSpreadAppropriate(ohdlR) = False Then Return False
        If sprVas.getSpreadVas(ohdlR) = False Then Return False


        '-----------------------------------------------------------------------------------------------------------------------------------------
        If sprHb.getSpreadHb(ohdlR) = False Then Return False
        If sprPlt.getSpreadCheck(ohdlR.Plt) = False Then Return False
        If sprTp.getSpreadCheck(ohdlR.Tp) = False Then Return False


        '-----------------------------------------------------------------------------------------------------------------------------------------
        If sprAlb.getSpreadAlb(ohdlR) = False Then Return False
        If sprGlu.getSpreadCheck(ohdlR.Glu) = False Then Return False
        If sprBun.getSpreadCheck(ohdlR.Bun) = False Then Return False
        If sprCre.getSpreadCre(ohdlR) = False Then Return False


        '-----------------------------------------------------------------------------------------------------------------------------------------
        If sprUa.getSpreadCheck(ohdlR.Ua) = False Then Return False
        If sprNa.getSpreadCheck(ohdlR.Na) = False Then Return False
        If sprK.getSpreadCheck(ohdlR.K) = False Then Return False


        '-----------------------------------------------------------------------------------------------------------------------------------------
        If sprCaP.getSpreadCaP(ohdlR) = False Then Return False
        If sprTibc.getSpreadCheck(ohdlR.Tibc) = False Then Return False
        If sprFe.getSpreadCheck(ohdlR.Fe) = False Then Return False
        If sprFerritin.getSpreadCheck(ohdlR.Ferritin) = False Then Return False


        '-----------------------------------------------------------------------------------------------------------------------------------------
        If sprPth.getSpreadCheck(ohdlR.Pth) = False Then Return False
        If sprHbA1c.getSpreadCheck(ohdlR.HbA1c) = False Then Return False


        '-----------------------------------------------------------------------------------------------------------------------------------------
        If sprChestPA.getSpreadCheck(ohdlR.ChestPA) = False Then Return False


        '-----------------------------------------------------------------------------------------------------------------------------------------
        If sprLabMonth.getSpreadLabMonth(0, ohdlR.HBsAg, ohdlR.hbsag_Month) = False Then Return False
        If sprLabMonth.getSpreadLabMonth(1, ohdlR.HBsAb, ohdlR.hbsab_Month) = False Then Return False
        If sprLabMonth.getSpreadLabMonth(2, ohdlR.HCVAb, ohdlR.hcvab_Month) = False Then Return False
        If sprLabMonth.getSpreadLabMonth(3, ohdlR.EKG, ohdlR.ekg_Month) = False Then Return False

        ' The month strings are turned into arrays because the six-month checks below take the
        ' array form.
        ohdlR.hbsag_Months = stringToArray(ohdlR.hbsag_Month)
        ohdlR.hbsab_Months = stringToArray(ohdlR.hbsab_Month)
        ohdlR.hcvab_Months = stringToArray(ohdlR.hcvab_Month)
        ohdlR.ekg_Months = stringToArray(ohdlR.ekg_Month)


        '-----------------------------------------------------------------------------------------------------------------------------------------
        If sprHDrug.getSpreadHDrug(ohdlR) = False Then Return False

        ' HbA1c counts only for diabetic patients, so the expected number of lab items is 22 for
        ' them and 21 otherwise. These numbers match the 21 or 22 terms summed into labCounts
        ' below.
        ohdlR.baseLabCount = If(Trim(ohdlR.Diabetic) = "1", 22, 21)

        '-----------------------------------------------------------------------------------------------------------------------------------------
        '한달에 한번 검사 충족율 체크
        ohdlR.hb_Finish = sprHb.oneMonthLabCheck(ohdlR.Hb)
        ohdlR.plt_Finish = sprPlt.oneMonthLabCheck(ohdlR.Plt)
        ohdlR.tp_Finish = sprTp.oneMonthLabCheck(ohdlR.Tp)

        ohdlR.alb_Finish = sprAlb.oneMonthLabCheck(ohdlR.Alb)
        ohdlR.glu_Finish = sprGlu.oneMonthLabCheck(ohdlR.Glu)
        ohdlR.bun_Finish = sprBun.oneMonthLabCheck(ohdlR.Bun)
        ohdlR.cre_Finish = sprCre.oneMonthLabCheck(ohdlR.Cre)

        ohdlR.ua_Finish = sprUa.oneMonthLabCheck(ohdlR.Ua)
        ohdlR.na_Finish = sprNa.oneMonthLabCheck(ohdlR.Na)
        ohdlR.k_Finish = sprK.oneMonthLabCheck(ohdlR.K)

        ' Calcium and phosphorus go through the controller with the whole record. ca_Finish and
        ' p_Finish, used in the sum below, are not assigned anywhere else in this method.
        Call _cont.CapMonthLabCheck(ohdlR)

        '3개월에 한번 검사 충족율 체크
        ohdlR.tibc_Finish = sprTibc.threeMonthLabCheck(ohdlR.Tibc)
        ohdlR.fe_Finish = sprFe.threeMonthLabCheck(ohdlR.Fe)
        ohdlR.ferritin_Finish = sprFerritin.threeMonthLabCheck(ohdlR.Ferritin)

        ohdlR.pth_Finish = sprPth.threeMonthLabCheck(ohdlR.Pth)
        ' Skipped for non-diabetic patients, and the sum below adds 0 in its place, so an earlier
        ' HbA1c value can't count toward labCounts.
        If Trim(ohdlR.Diabetic) = "1" Then ohdlR.hba1c_Finish = sprHbA1c.threeMonthLabCheck(ohdlR.HbA1c)

        ohdlR.chestpa_Finish = sprChestPA.threeMonthLabCheck(ohdlR.ChestPA)

        '6개월에 한번 검사 충족율 체크
        ohdlR.hbsag_Finish = sprLabMonth.sixMonthLabCheck(ohdlR.HBsAg, ohdlR.hbsag_Months)
        ohdlR.hbsab_Finish = sprLabMonth.sixMonthLabCheck(ohdlR.HBsAb, ohdlR.hbsab_Months)
        ohdlR.hcvab_Finish = sprLabMonth.sixMonthLabCheck(ohdlR.HCVAb, ohdlR.hcvab_Months)
        ohdlR.ekg_Finish = sprLabMonth.sixMonthLabCheck(ohdlR.EKG, ohdlR.ekg_Months)

        '검사항목 총실시건수.
        ohdlR.labCounts = ohdlR.hb_Finish + ohdlR.plt_Finish + ohdlR.tp_Finish + ohdlR.alb_Finish + ohdlR.glu_Finish +
                        ohdlR.bun_Finish + ohdlR.cre_Finish + ohdlR.ua_Finish + ohdlR.na_Finish + ohdlR.k_Finish +
                        ohdlR.ca_Finish + ohdlR.p_Finish + ohdlR.tibc_Finish + ohdlR.fe_Finish + ohdlR.ferritin_Finish + ohdlR.pth_Finish +
                        If(Trim(ohdlR.Diabetic) = "1", ohdlR.hba1c_Finish, 0) + ohdlR.chestpa_Finish +
                        ohdlR.hbsag_Finish + ohdlR.hbsab_Finish + ohdlR.hcvab_Finish + ohdlR.ekg_Finish

        ' Counts is the total number of sessions over the six months; for example, 13 sessions in
        ' each month gives 78.
        ohdlR.Counts = ohdlR.Count(1) + ohdlR.Count(2) + ohdlR.Count(3) + ohdlR.Count(4) + ohdlR.Count(5) + ohdlR.Count(6)
        ' For a diabetic patient with 20 of 22 items done, the quotient is about 0.909.
        ' baseLabCount can't be zero here because it was just set to 21 or 22.
        ohdlR.lab_Satisfy = ohdlR.labCounts / ohdlR.baseLabCount

        ' These controller checks read the fully filled record, so they must stay after every
        ' assignment above.
        ohdlR.ap_Satisfy = _cont.Ap_Satisfy_Check(ohdlR)
        ohdlR.cap_Satisfy = _cont.Cap_Satisfy_Check(ohdlR)
        ohdlR.lab_Implement = _cont.Lab_Implement_Check(ohdlR)
        ohdlR.hb_Satisfy = _cont.Hb_Satisfy_Check(ohdlR)
        ohdlR.hdrug_Satisfy = _cont.Hdrug_Satisfy_Check(ohdlR)
        Return True
    End Function

#Region "Cmb-Box-Clear"


    ''' <summary>
    ''' Clear calls this last, after ClearRadio.
    ''' </summary>
    Private Sub ClearCmbBox() Implements IfrmOptEvalHemoPatient.ClearCmbBox
        cmbHe_skCode.Text = ""
        cmbBr_skCode.Text = ""
        cmbLi_skCode.Text = ""
        cmbSt_skCode.Text = ""
        cmbLu_skCode.Text = ""
        cmbTu_skCode.Text = ""
        cmbDi_skCode.Text = ""
    End Sub
    ''' <summary>
    ''' Puts every yes/no question back to its "0" option, which may raise the CheckedChanged
    ''' handlers that disable and empty the dependent controls. It then switches off the monthly
    ''' groups and sub-answer controls and unchecks the disability types.
    ''' </summary>
    Private Sub ClearRadio() Implements IfrmOptEvalHemoPatient.ClearRadio
        '각종 RadioControl, Check-Box분리
        optHeart0.Checked = True
        optBrain0.Checked = True
        optLiver0.Checked = True
        optStomach0.Checked = True
        optLungs0.Checked = True
        optTumor0.Checked = True
        optDiabetic0.Checked = True
        optDisability0.Checked = True

        Dim i As Integer
        For i = 1 To 6
            ' Each group is looked up by name, and a name missing from grpReport1 ends the loop
            ' early, leaving later groups untouched. ControlCollection key lookup ignores case, so
            ' "grpcount1" still finds grpCount1.
            Dim g As RadioTextGroupControl = CType(Me.grpReport1.Controls(String.Format("grpcount{0}", i)), RadioTextGroupControl)
            If IsNothing(g) = True Then Exit For
            g.Use = False
        Next
        ' DteClear empties the two start-date groups that HdlRecordSetting reads through
        ' grpTerm1.Ymd and grpTerm2.Ymd.
        grpTerm1.DteClear()
        grpTerm2.DteClear()

        YesOrNoControl1.Use = False
        YesOrNoControl2.Use = False
        YesOrNoControl3.Use = False
        YesOrNoControl4.Use = False
        YesOrNoControl5.Use = False
        YesOrNoControl6.Use = False
        YesOrNoControl7.Use = False
        YesOrNoControl8.Use = False
        YesOrNoControl9.Use = False
        YesOrNoControl10.Use = False

        chkDisType1.Checked = False
        chkDisType2.Checked = False
        chkDisType3.Checked = False
        chkDisType4.Checked = False
        chkDisType5.Checked = False
        chkDisType6.Checked = False
        chkDisType7.Checked = False
        chkDisType8.Checked = False
        chkDisType9.Checked = False
        chkDisType10.Checked = False

    End Sub
    ''' <summary>
    ''' Sets each monthly group and both start-date groups to "0".
    ''' </summary>
    Private Sub Raidostatus() Implements IfrmOptEvalHemoPatient.Raidostatus
        grpCount1.Value = "0"
        grpCount2.Value = "0"
        grpCount3.Value = "0"
        grpCount4.Value = "0"
        grpCount5.Value = "0"
        grpCount6.Value = "0"
        grpTerm1.Value = "0"
        grpTerm2.Value = "0"
    End Sub
    ''' <summary>
    ''' Empties the patient header fields, the examination combo text and the six monthly count
    ''' texts; the radio states are left to ClearRadio.
    ''' </summary>
    Private Sub ClearText() Implements IfrmOptEvalHemoPatient.ClearText
        txtChart.Text = ""
        txtSuname.Text = ""
        txtSex.Text = ""
        txtBirthday.Text = ""
        txtIbymd.Text = ""
        cmbJinchal.Text = ""
        grpCount1.Text = ""
        grpCount2.Text = ""
        grpCount3.Text = ""
        grpCount4.Text = ""
        grpCount5.Text = ""
        grpCount6.Text = ""
    End Sub
    ''' <summary>
    ''' Index 0 is Nothing so that list index n holds chkDisTypen; for example, index 3 is
    ''' chkDisType3, and callers can loop from 1 to 10 without an offset.
    ''' </summary>
    Private Function chkDisType() As List(Of DevExpress.XtraEditors.CheckEdit) Implements IfrmOptEvalHemoPatient.chkDisType
        Return New List(Of DevExpress.XtraEditors.CheckEdit) From {
        Nothing,
        Me.chkDisType1,
        Me.chkDisType2,
        Me.chkDisType3,
        Me.chkDisType4,
        Me.chkDisType5,
        Me.chkDisType6,
        Me.chkDisType7,
        Me.chkDisType8,
        Me.chkDisType9,
        Me.chkDisType10
    }
    End Function

#End Region


End Class
