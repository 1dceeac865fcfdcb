' A settings page for external-integration options. The constructor fills the measurement-device
' combo boxes with fixed code lists. Load_Data then copies the stored values from BaseListR,
' BaseListData, WSREC and WKSREC into check boxes, text boxes, combo boxes and the sprPDS sheet.
' Some panels are enabled and some fields are filled only when a matching setup flag is set. The
' combo lists must be filled before Load_Data runs, because Load_Data selects items by position.
Imports pelnodexModCommon
Imports pelnodexModCommon.clsBaseList
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Imports pelnodexControls
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL.Extensions

Partial Public Class userMS_연동관련
    Inherits System.Windows.Forms.UserControl
    Implements IMasterSetting

    Sub New()


        ' 이 호출은 Windows Forms 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        TextView1.EventControls(Me)

        ' Each list is filled in code order, so an item's index equals the numeric value of its
        ' code. Load_Data relies on this when it sets SelectedIndex.
        AddComboBoxSite(cmb연동업체)
        AddComboBoxBase(cmb혈압1)
        AddComboBoxBase(cmb혈압2)
        AddComboBoxBase(cmb맥박)
        AddComboBoxBase(cmb신장)
        AddComboBoxBase(cmb체중)
        AddComboBoxBase(cmbBMI)

        SpreadSetCursor(Me)
    End Sub

    Private Sub AddComboBoxSite(cmbObj As DevExpress.XtraEditors.ComboBoxEdit)
        cmbObj.AddItem("", "   해당없음")
        cmbObj.AddItem("01", "01 InBody")
    End Sub
    ''' <summary>
    ''' Index 0 is the blank "not applicable" entry, and indexes 1 to 10 hold codes "01" to "10".
    ''' </summary>
    Private Sub AddComboBoxBase(cmbObj As DevExpress.XtraEditors.ComboBoxEdit)
        cmbObj.AddItem("", "   해당없음")
        cmbObj.AddItem("01", "01 " & WSREC.KichoGum0)
        cmbObj.AddItem("02", "02 " & WSREC.KichoGum1)
        cmbObj.AddItem("03", "03 " & WSREC.KichoGum2)
        cmbObj.AddItem("04", "04 " & WSREC.KichoGum3)
        cmbObj.AddItem("05", "05 " & WSREC.KichoGum4)
        cmbObj.AddItem("06", "06 " & WSREC.KichoGum5)
        cmbObj.AddItem("07", "07 " & WSREC.KichoGum6)
        cmbObj.AddItem("08", "08 " & WSREC.KichoGum7)
        cmbObj.AddItem("09", "09 " & WSREC.KichoGum8)
        cmbObj.AddItem("10", "10 " & WSREC.KichoGum9)
    End Sub

    ''' <summary>
    ''' Shows the multi-line text that TextInjecter1 holds for whichever registered control the
    ''' mouse has entered.
    ''' </summary>
    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter
        Dim strMulti As String = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = strMulti
    End Sub

    Sub Load_Data() Implements IMasterSetting.Load_Data
        ' The comparison uses ToUpper, so any letter case of the administrator ID shows the PDS
        ' test box.
        If _mUsrR.ID.ToUpper = "ADMINISTRATOR" Then
            chkPDStest.Visible = True
        End If
        ' When MediTong is off, the Qpis fields keep their designer defaults.
        If BaseListR.MediTong.사용 = True Then
            chkQpis.Checked = BaseListR.MediTong.사용
            txtQpisOfficeCode.Text = BaseListR.MediTong.QpisOfficeCode
            txtQpisUri.Text = BaseListR.MediTong.QpisUri
        End If

        chkUseB2N.Checked = BaseListR.B2n.Use
        chkPrev3Months.Checked = BaseListR.B2n.CreatePrev3MonthsVw

        Dim i As Integer
        Dim ii As Integer
        Dim kSaup As Integer
        '사업자수 파악
        For kSaup = 1 To WKSREC.Count - 1
            If WKSREC(kSaup).Yoyangno = "" Then
                ii = kSaup - 1
                Exit For
            End If
        Next
        ' At least one business code is always offered.
        If ii = 0 Then ii = 1

        cmbSaup.Properties.Items.Clear()
        cmbPDSSaup.Properties.Items.Clear()
        For i = 1 To ii
            cmbSaup.Properties.Items.Add("0" & i)
            cmbPDSSaup.Properties.Items.Add("0" & i)
        Next

        Dim listComName As List(Of String) = ComputerSeek()
        cmbPDSComName.Properties.Items.Clear()
        ' The leading blank item lets the computer-name combo show no selection.
        cmbPDSComName.Properties.Items.Add("")
        For ii = 0 To listComName.Count - 1
            cmbPDSComName.Properties.Items.Add(listComName(ii))
        Next

        cmbSaup.SelectedIndex = 0

        ' Selects the first stored non-blank computer name that also appears in the list from
        ' ComputerSeek. Blank names are skipped.
        For idx As Integer? = 0 To BaseListR.마약류투약내역조회?.Count - 1 STEP 1
            If String.IsNullOrWhiteSpace(BaseListR.마약류투약내역조회(idx).컴퓨터명) Then Continue For
            If cmbPDSComName.Properties.Items.Contains(BaseListR.마약류투약내역조회(idx).컴퓨터명) Then
                cmbPDSComName.SelectedItem = BaseListR.마약류투약내역조회(idx).컴퓨터명
                Exit For
            End If
        Next

        cmbPDSSaup.SelectedIndex = 0

        '사업자 번호별로 보여준다
        Dim kSaup2 As Integer
        ' Val turns the item "01" into 1, so the infection token and password are read from
        ' WKSREC(1).
        kSaup2 = Val(cmbSaup.SelectedItem)
        Dim strCmbPds_Saup As String = cmbPDSSaup.SelectedItem

        txtInfectToken.Text = WKSREC(kSaup2).kSetup31
        txtInfectTokenPW.Text = WKSREC(kSaup2).kSetup32

        chkNoUse.Checked = BaseListR.마약류투약내역사용여부.NoUse

        Dim sheetPDS As FarPoint.Win.Spread.SheetView = sprPDS.Sheets(0)
        ' When the list is Nothing, the comparison with Nothing is not True, so the Else branch
        ' clears the PDS fields.
        If BaseListR.마약류투약내역조회?.Count > 0 Then
            sheetPDS.RowCount = BaseListR.마약류투약내역조회.Count()

            For i = 0 To sheetPDS.RowCount - 1
                CellX(sheetPDS, i, "사업자").Value = BaseListR.마약류투약내역조회(i).사업자
                CellX(sheetPDS, i, "컴퓨터명").Value = BaseListR.마약류투약내역조회(i).컴퓨터명
                CellX(sheetPDS, i, "IP주소").Value = BaseListR.마약류투약내역조회(i).IP주소
                CellX(sheetPDS, i, "인증키").Value = BaseListR.마약류투약내역조회(i).인증키
                CellX(sheetPDS, i, "암호화키").Value = BaseListR.마약류투약내역조회(i).암호화키
                CellX(sheetPDS, i, "test").Value = BaseListR.마약류투약내역조회(i).Test
                sheetPDS.Rows(i).Font = New System.Drawing.Font("맑은고딕", 9)
            Next
            ' Drops trailing rows that hold no data. GetLastNonEmptyRow returns -1 for an
            ' all-empty sheet, which gives a row count of 0.
            sheetPDS.RowCount = sheetPDS.GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
            ' The selected business "01" becomes Val 1 minus 1, so the test flag is read from list
            ' entry 0.
            If BaseListR.마약류투약내역조회(Val(cmbPDSSaup.SelectedItem) - 1).Test = "1" Then
                chkPDStest.Checked = True
            Else
                chkPDStest.Checked = False
            End If
        Else
            txtPDSip.Text = ""
            txtPDSCertified.Text = ""
            txtPDSCertified2.Text = ""
            chkPDStest.Checked = False
            sheetPDS.RowCount = 0
        End If
        sheetPDS = Nothing

        ' The HIRA agent options are loaded and made editable only when UseChuna is "Y" in any
        ' letter case.
        If UCase(WSREC.UseChuna) = "Y" Then
            Pnl심평원Agent.Enabled = True
            chk심평원연동테스트.Checked = BaseListData.연동관련.테스트
            chk한방추나요법.Checked = BaseListData.연동관련.한방추나요법
            chk일차의료만성질환.Checked = BaseListData.연동관련.일차의료만성질환
            chk자동차보험.Checked = BaseListData.연동관련.자동차보험
            chk출생통보연동.Checked = BaseListData.연동관련.출생통보연동
            chk진료의뢰회송시범사업.Checked = BaseListData.연동관련.진료의뢰회송시범사업
        End If

        chkKHealthUse.Checked = BaseListData.KHealth.사용여부
        chkKHealth_ReConsent.Checked = BaseListData.KHealth.개인정보재동의

        chkConsultDB.Checked = BaseListR.consultDB.사용
        txtConsultDBComName.Text = BaseListR.consultDB.DemonConputer
        chkUseHerbs.Checked = BaseListR.첩약건보.사용

        ' The DUR panel is enabled only when Setup64 is not "Y".
        If UCase(WSREC.Setup64) <> "Y" Then
            pnlDUR.Enabled = True
            chkDUR_출생신고.Checked = BaseListData.DUR.출생신고
        End If

        chk신장계혈압계연동.Checked = BaseListData.신장계혈압계연동.사용
        If chk신장계혈압계연동.Checked Then
            ' Val maps a stored code to its index. For example, "03" gives index 3, the "03" item,
            ' and an empty code gives 0, the blank entry.
            cmb연동업체.SelectedIndex = Val(BaseListData.신장계혈압계연동.연동업체)
            cmb혈압1.SelectedIndex = Val(BaseListData.신장계혈압계연동.혈압1)
            cmb혈압2.SelectedIndex = Val(BaseListData.신장계혈압계연동.혈압2)
            cmb맥박.SelectedIndex = Val(BaseListData.신장계혈압계연동.맥박)
            cmb신장.SelectedIndex = Val(BaseListData.신장계혈압계연동.신장)
            cmb체중.SelectedIndex = Val(BaseListData.신장계혈압계연동.체중)
            cmbBMI.SelectedIndex = Val(BaseListData.신장계혈압계연동.BMI)
        End If

        chkNotAI.Checked = BaseListR.Ai.사용안함

        txtSocketDaemon.Text = BaseListR.SocketDaemon.Computer
        chkUseTClick.Checked = BaseListR.SocketDaemon.UseTClick

        ' The medical-information exchange panel is enabled only when YoungsuPrt is "Y".
        If UCase(WSREC.YoungsuPrt) = "Y" Then
            pnl진료정보교류사업.Enabled = True
            chk상종구조전환사업참여.Checked = BaseListData.진료정보교류사업.상종구조전환사업참여
        End If

        txtCsMediKey.Text = BaseListData.CsMedi.Key
    End Sub
End Class
