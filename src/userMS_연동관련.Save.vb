Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms
Imports pelnodexCalculateStructure
Imports pelnodexModCommon
Imports pelnodexModels
Imports pelnodexModComSpread.modComSpread
Imports FarPoint.Win.Spread
Imports MySql.Data.MySqlClient

Partial Public Class userMS_연동관련
    Inherits System.Windows.Forms.UserControl
    Implements IMasterSetting

    ''' <summary>
    ''' Writes every option of the control back to its store, in the order of the panels. Several
    ''' parts also create databases or tables, or edit a file outside the application.
    ''' </summary>
    Public Sub Save_Data() Implements IMasterSetting.Save_Data

        With Me

            '--- cjNICS
            If .chkQpis.Checked Then
                ' When checked, the three values are written under GUBUN. When unchecked, the keys
                ' are deleted rather than stored as off.
                pelnodexModCommon.clsBaseList.Replace(GUBUN, "사용", "1")
                pelnodexModCommon.clsBaseList.Replace(GUBUN, "qpisOfficeCode", .txtQpisOfficeCode.Text.Trim())
                pelnodexModCommon.clsBaseList.Replace(GUBUN, "qpisUri", .txtQpisUri.Text.Trim())
            Else
                pelnodexModCommon.clsBaseList.Delete(GUBUN, "사용")
                pelnodexModCommon.clsBaseList.Delete(GUBUN, "qpisOfficeCode")
                pelnodexModCommon.clsBaseList.Delete(GUBUN, "qpisUri")
            End If

            '--- B2N
            MSLib.SaveCheckBox(.chkUseB2N, "B2N", "Use")
            MSLib.SaveCheckBox(.chkPrev3Months, "B2N", "CreatePrev3MonthsVw")

            '--- 감염병 자동신고지원 시스템
            Dim 사업자번호 As String = .cmbSaup.SelectedItem
            ' Token and password are saved for the business chosen in cmbSaup only. The codes
            ' "060" and "061" pass through to clsSaupSetup.Update.
            Dim 토큰 As String = .txtInfectToken.Text
            Dim 비밀번호 As String = .txtInfectTokenPW.Text
            pelnodexModCommon.clsSaupSetup.Update(사업자번호, "060", 토큰)
            pelnodexModCommon.clsSaupSetup.Update(사업자번호, "061", 비밀번호)

            '--- PDS
            Dim sp As SheetView = .sprPDS.Sheets(0)

            Dim cPDSTest As String = IIf(.chkPDStest.Checked, "1", "0")
            ' cPDSClass has no declared type, so its calls are late-bound and their names are
            ' resolved only when they run.
            Dim cPDSClass = DllReflection("pelnodexPreventDrugShopping.dll", "clsPDS")   'PDS는 별도 dll로 분리했기 때문에 reflection 사용.
            Dim val_PDSNoUseAll = ""
            ' val_PDSNoUseAll is "1" only when chkNoUse is checked. It is then passed to both
            ' PDSTestChkStatus calls below.
            If .chkNoUse.Checked Then
                pelnodexModCommon.clsBaseList.Replace("PDS", "사용안함")
                cPDSClass.PDSNoUseStatus(pelnodexModCommon.clsBaseList._mUsrR.ID)
                val_PDSNoUseAll = "1"
            Else
                pelnodexModCommon.clsBaseList.Delete("PDS", "사용안함")
            End If

            ' The third argument is "1" in test mode and "" otherwise.
            If .chkPDStest.Checked Then '테스트 모드인 경우
                cPDSClass.PDSTestChkStatus(pelnodexModCommon.clsBaseList._mUsrR.ID, val_PDSNoUseAll, "1")
            Else
                cPDSClass.PDSTestChkStatus(pelnodexModCommon.clsBaseList._mUsrR.ID, val_PDSNoUseAll, "")
            End If

            Dim 사업자 As String = .cmbPDSSaup.SelectedItem
            Dim 컴퓨터명 As String = .cmbPDSComName.SelectedItem
            Dim 컴퓨터ip As String
            ' The IP is looked up only when a computer is chosen. Otherwise an empty IP is stored.
            If 컴퓨터명 <> "" Then
                컴퓨터ip = ComputerIPSeek(컴퓨터명)
            Else
                컴퓨터ip = ""
            End If
            Dim 인증키 As String = .txtPDSCertified.Text
            Dim 암호화키 As String = .txtPDSCertified2.Text

            'test 프로그램에 백신이나 그런거때문에 잘 안깔릴경우가 있음(nims-proxy) 컴퓨터 ip를 Test에 입력하는것보다 test모드일경우 조건부 변경으로 변경
            If PdsDelcode <> "" Then
                For Each delCode As String In PdsDelcode.Split(","c)
                    pelnodexModCommon.clsBaseList.Delete("PDS", delCode)
                    BaseListR.마약류투약내역조회(Val(delCode) - 1) = Nothing
                Next
            End If
            ' Cleared so the same deletions do not run again on the next save.
            PdsDelcode = ""

            ' When computer, certification key and encryption key are all empty, no PDS entry is
            ' written.
            If 컴퓨터명 = "" And 인증키 = "" And 암호화키 = "" Then

            Else
                ' Only the edit fields are written, as one entry for the chosen business. The
                ' sheet rows are not read here.
                pelnodexModCommon.clsBaseList.Replace("PDS", 사업자, 컴퓨터명, 인증키, 컴퓨터ip, 암호화키, cPDSTest)

                Dim PdsConfigPath = "C:\nims-proxy\conf\config.json"
                ' Dir returns "" for a missing path, so the config file is changed only when it
                ' exists.
                If Dir(PdsConfigPath) <> "" Then
                    Dim PdsConfigJson As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(System.IO.File.ReadAllText(PdsConfigPath))

                    ' Test mode sets "mode" to "test". Otherwise the property is removed if
                    ' present. Other keys are kept, and the file is rewritten indented.
                    If cPDSTest = "0" Then
                        If PdsConfigJson("mode") IsNot Nothing Then
                            PdsConfigJson.Property("mode").Remove()
                        End If
                    Else
                        PdsConfigJson("mode") = "test"
                    End If

                    Dim PdsConfigContent As String =
                            Newtonsoft.Json.JsonConvert.SerializeObject(PdsConfigJson,
                                                                        Newtonsoft.Json.Formatting.Indented)
                    System.IO.File.WriteAllText(PdsConfigPath, PdsConfigContent)
                End If
            End If

            '--- 연동관련
            BaseListData.연동관련.테스트 = If(.chk심평원연동테스트.Checked, "1", "0")
            BaseListData.연동관련.한방추나요법 = If(.chk한방추나요법.Checked, "1", "0")
            BaseListData.연동관련.일차의료만성질환 = If(.chk일차의료만성질환.Checked, "1", "0")
            BaseListData.연동관련.자동차보험 = If(.chk자동차보험.Checked, "1", "0")

            ' Both 자동차보험 and 첩약 call herbsTableCreate, so it can run twice in one save.
            If .chk자동차보험.Checked Then herbsTableCreate()

            BaseListData.연동관련.출생통보연동 = If(.chk출생통보연동.Checked, "1", "0")
            BaseListData.연동관련.진료의뢰회송시범사업 = If(.chk진료의뢰회송시범사업.Checked, "1", "0")

            BaseListData.KHealth.사용여부 = .chkKHealthUse.Checked
            BaseListData.KHealth.개인정보재동의 = .chkKHealth_ReConsent.Checked

            '첩약건강보험
            MSLib.SaveCheckBox(.chkUseHerbs, "첩약건강보험", "사용")

            If .chkUseHerbs.Checked Then
                herbsTableCreate()
            End If

            '진료의뢰 통합회송
            MSLib.SaveCheckBox(.chkConsultDB, "consultDB", "사용")

            If .chkConsultDB.Checked Then
                pelnodexModCommon.clsBaseList.Replace("consultDB", "DemonComputer", .txtConsultDBComName.Text)
            Else
                pelnodexModCommon.clsBaseList.Delete("consultDB")
            End If

            ' Saved even when pnlDUR stayed disabled in Load_Data.
            BaseListData.DUR.출생신고 = If(.chkDUR_출생신고.Checked, "1", "0")
            If .chk신장계혈압계연동.Checked Then
                ' The database is created first, then the user is granted on it, then the table is
                ' created in it. This order follows from each step needing the previous one.
                If dataBaseExist("interface") = False Then
                    'DB가 없을 수도 있음.
                    Dim query = "CREATE DATABASE interface;"
                    My_EXECUTE(myCon, query, "mysql")
                End If

                grantUser("intfuser", My.Settings.INTF_PWD, "interface")
                Call TableCreate(myCon, "", "interface", "intfresult") '없으면 생성.

                Dim service = New PLManager()
                service.CreateBpEqIntf() '기존테이블 컬럼 추가

                BaseListData.신장계혈압계연동.사용 = .chk신장계혈압계연동.Checked
                ' The selected index is stored as the code, which Load_Data turns back into an
                ' index with Val: index 3 matches "03". No selection (-1) is stored as 0, the
                ' empty item.
                BaseListData.신장계혈압계연동.연동업체 = If(.cmb연동업체.SelectedIndex < 0, 0, .cmb연동업체.SelectedIndex)
                BaseListData.신장계혈압계연동.혈압1 = If(.cmb혈압1.SelectedIndex < 0, 0, .cmb혈압1.SelectedIndex)
                BaseListData.신장계혈압계연동.혈압2 = If(.cmb혈압2.SelectedIndex < 0, 0, .cmb혈압2.SelectedIndex)
                BaseListData.신장계혈압계연동.맥박 = If(.cmb맥박.SelectedIndex < 0, 0, .cmb맥박.SelectedIndex)
                BaseListData.신장계혈압계연동.신장 = If(.cmb신장.SelectedIndex < 0, 0, .cmb신장.SelectedIndex)
                BaseListData.신장계혈압계연동.체중 = If(.cmb체중.SelectedIndex < 0, 0, .cmb체중.SelectedIndex)
                BaseListData.신장계혈압계연동.BMI = If(.cmbBMI.SelectedIndex < 0, 0, .cmbBMI.SelectedIndex)
            Else
                ' When unchecked, each key is deleted rather than saved as off.
                clsBaseList.Delete("신장계혈압계연동", "사용")
                clsBaseList.Delete("신장계혈압계연동", "연동업체")
                clsBaseList.Delete("신장계혈압계연동", "혈압1")
                clsBaseList.Delete("신장계혈압계연동", "혈압2")
                clsBaseList.Delete("신장계혈압계연동", "맥박")
                clsBaseList.Delete("신장계혈압계연동", "신장")
                clsBaseList.Delete("신장계혈압계연동", "체중")
                clsBaseList.Delete("신장계혈압계연동", "BMI")
            End If
            'AI사용안함
            MSLib.SaveCheckBox(.chkNotAI, "AI", "사용안함")

            SaveDaemonPc()

            MSLib.SaveCheckBox(.chkUseTClick, SOCKET_DAEMON, "UseTClick")

            ' Saved only under the same YoungsuPrt condition Load_Data uses to enable the panel.
            If UCase(WSREC.YoungsuPrt) = "Y" Then
                BaseListData.진료정보교류사업.상종구조전환사업참여 = .chk상종구조전환사업참여.Checked
            End If

            BaseListData.CsMedi.Key = Trim(.txtCsMediKey.Text)

        End With

    End Sub

    Private Sub SaveDaemonPc()
        ' An empty or blank name deletes the key instead of storing an empty value.
        Dim pc = txtSocketDaemon.Text.Trim
        Dim KEY = "computer"
        If String.IsNullOrEmpty(pc) Then
            clsBaseList.Delete(SOCKET_DAEMON, KEY)
        Else
            clsBaseList.Replace(SOCKET_DAEMON, KEY, pc)
        End If
    End Sub

    Private Sub herbsTableCreate()

        ' Seven tables are created in WSREC.DBDir, and their seven log tables in the database
        ' named WSREC.DBDir followed by "log".
        For Each t In {"herbscalc", "herbscd", "herbscdl", "herbsin", "herbsroom", "herbsrx", "herbsrxl"} : TableCreate(myCon, "", WSREC.DBDir, t) : Next
        For Each t In {"herbscalclog", "herbscdlog", "herbscdllog", "herbsinlog", "herbsroomlog", "herbsrxlog", "herbsrxllog"} : TableCreate(myCon, "", WSREC.DBDir & "log", t) : Next

    End Sub

    Private Sub grantUser(userID As String, userPass As String, databaseName As String)

        ' Two GRANT statements are built, one for any host ('%') and one for localhost, with the
        ' same database, user and password in each.
        Dim query = String.Format(vbCrLf & "      GRANT ALL PRIVILEGES ON {0}.* TO '{1}'@'%' IDENTIFIED BY '{2}';" &
                                  vbCrLf & "      GRANT ALL PRIVILEGES ON {3}.* TO '{4}'@'localhost' IDENTIFIED BY '{5}';",
                                  databaseName, userID, userPass, databaseName, userID, userPass)

        My_EXECUTE(myCon, query, WSREC.DBDir)

    End Sub

    Private Sub btnRequestToken_Click(sender As Object, e As EventArgs) Handles btnRequestToken.Click

        With Me

            ' The site opens in the browser only after the user answers Yes.
            Dim ret As DialogResult = Msg("토큰신청은 질병관리청 사이트에서 직접 받으셔야 합니다. 연결하시겠습니까?",
                                          MessageBoxButtons.YesNo, 1, "")

            If ret = Windows.Forms.DialogResult.Yes Then
                browserStart("https://eid.kdca.go.kr/")
            End If

        End With

    End Sub


    Private Sub btnStartKHealth_Click(sender As Object, e As EventArgs) Handles btnStartKHealth.Click


        Dim procPath = Path.Combine(Application.StartupPath, "pelnodexKHealth.exe")
        ' The program next to the application is started only if that file exists; otherwise
        ' nothing happens.
        If File.Exists(procPath) Then
            Process.Start(procPath)
        End If

    End Sub

    Private Sub cmbSaup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSaup.SelectedIndexChanged

        ' An item such as "03" becomes 3 and is used directly as the WKSREC index, as Load_Data
        ' does with Val.
        Dim saup = CInt(cmbSaup.SelectedItem)
        txtInfectToken.Text = WKSREC(saup).kSetup31
        txtInfectTokenPW.Text = WKSREC(saup).kSetup32

    End Sub

    Private Sub btnManual_Click(sender As Object, e As EventArgs) Handles btnManual.Click

        Try

            ' The file name is used both in the download address and as the dialog's default name.
            Dim 설정방법파일명 = "[감염병자동신고지원시스템] 설정 및 신고방법.pptx"
            '다운로드
            Dim 다운로드주소 = String.Format("{0}/manual/{1}", My.Settings.DownloadUrl,
                                        설정방법파일명)
            Dim sfd = New SaveFileDialog()
            sfd.Filter = "(*.*)|*.pptx"
            sfd.Title = "다운로드할 파일의 저장 위치를 선택하세요!"
            sfd.FileName = 설정방법파일명

            ' Cancelling the dialog skips the download. Any exception while downloading shows the
            ' message below.
            If sfd.ShowDialog() = DialogResult.OK Then
                Dim savePath As String = sfd.FileName

                Using cli As New System.Net.WebClient()
                    cli.DownloadFile(다운로드주소, savePath)
                End Using

            End If

        Catch ex As Exception
            Msg("★★★ 해당 파일이 존재하지않아 불러올수 없습니다 ★★★", MessageBoxButtons.OK, 1, "")
        End Try

    End Sub

    '혈압계연동
    Private Sub chk신장계혈압계연동_CheckedChanged(sender As Object, e As EventArgs) Handles chk신장계혈압계연동.CheckedChanged

        ' The device combos are editable only while integration is checked.
        Me.pnl혈압계연동.Enabled = Me.chk신장계혈압계연동.Checked

    End Sub


    '---------------------------------------------------------------------------------------------------------------------
    '마약류투약내역조회(PDS)
    '---------------------------------------------------------------------------------------------------------------------
    Private Sub btnPDSadd_Click(sender As Object, e As EventArgs) Handles btnPDSadd.Click

        Dim 사업자 As String = Me.cmbPDSSaup.SelectedItem
        Dim 컴퓨터명 As String = Me.cmbPDSComName.SelectedItem
        Dim 컴퓨터ip As String = ComputerIPSeek(컴퓨터명)
        Dim 인증키 As String = Me.txtPDSCertified.Text
        Dim 암호화키 As String = Me.txtPDSCertified2.Text
        Dim TestCk As String = IIf(Me.chkPDStest.Checked, "1", "0")

        Dim sp As SheetView = Me.sprPDS.Sheets(0)
        ' One entry is allowed per business. If the business is already in the sheet and the user
        ' confirms, the entry is written straight to the store, the sheet is left unchanged, and a
        ' restart is asked for.
        For ii As Integer = 0 To Me.sprPDS.Sheets(0).RowCount - 1
            If CellX(sp, ii, "사업자").Value = 사업자 Then
                If Msg("사업자 별로 하나만 설정할 수 있습니다. 덮어쓰시겠습니까?", MessageBoxButtons.YesNo, 1, "") <> DialogResult.Yes Then Exit Sub
                Dim saup As String = Me.cmbPDSSaup.SelectedItem
                Dim compname As String = Me.cmbPDSComName.SelectedItem
                Dim ip = ComputerIPSeek(compname)
                Dim out1 = Me.txtPDSCertified.Text
                Dim out2 = Me.txtPDSCertified2.Text
                pelnodexModCommon.clsBaseList.Replace("PDS", saup, compname, out1, ip, out2, TestCk)
                Msg("프로그램 종료 후 다시 열어주세요!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
        Next
        ' Otherwise the new row exists only in the sheet. Save_Data stores only the edit fields.
        sp.RowCount += 1
        CellX(sp, sp.RowCount - 1, "사업자").Value = 사업자
        CellX(sp, sp.RowCount - 1, "컴퓨터명").Value = 컴퓨터명
        CellX(sp, sp.RowCount - 1, "IP주소").Value = 컴퓨터ip
        CellX(sp, sp.RowCount - 1, "인증키").Value = 인증키
        CellX(sp, sp.RowCount - 1, "암호화키").Value = 암호화키
        CellX(sp, sp.RowCount - 1, "test").Value = TestCk
        sp.Rows(sp.RowCount - 1).Font = New System.Drawing.Font("맑은고딕", 9)
        sp = Nothing

    End Sub

    '사업자 선택
    Private Sub cmbPDSSaup_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbPDSSaup.SelectedValueChanged


        ' The fields are reset first, so a business without a saved entry shows empty fields.
        Me.cmbPDSComName.SelectedIndex = 0
        Me.txtPDSCertified.Text = ""
        Me.txtPDSCertified2.Text = ""
        Me.txtPDSip.Text = ""
        Me.chkPDStest.Checked = False

        ' The business code maps to list slot Val - 1: "02" gives 1.
        Dim saup = CInt(Val(Me.cmbPDSSaup.SelectedItem) - 1)

        ' If the list is Nothing, its count becomes 0 through GetValueOrDefault. The handler
        ' returns when the list has no slot for this business.
        If (pelnodexModCommon.modCommon.BaseListR.마약류투약내역조회?.Count).GetValueOrDefault() <= saup Then Exit Sub

        ' The computer is chosen by exact text match. Without a match it stays on the blank item
        ' 0.
        For jj As Integer = 0 To Me.cmbPDSComName.Properties.Items.Count - 1
            If Me.cmbPDSComName.Properties.Items(jj) = pelnodexModCommon.modCommon.BaseListR.마약류투약내역조회(saup).컴퓨터명 Then
                Me.cmbPDSComName.SelectedItem = Me.cmbPDSComName.Properties.Items(jj)
                Exit For
            End If
        Next
        Me.txtPDSCertified.Text = pelnodexModCommon.modCommon.BaseListR.마약류투약내역조회(saup).인증키
        Me.txtPDSCertified2.Text = pelnodexModCommon.modCommon.BaseListR.마약류투약내역조회(saup).암호화키
        If pelnodexModCommon.modCommon.BaseListR.마약류투약내역조회(saup).Test = "1" Then
            Me.chkPDStest.Checked = True
        Else
            Me.chkPDStest.Checked = False
        End If
    End Sub
    Private Sub sprPDS_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprPDS.CellDoubleClick
        Dim sp As SheetView = Me.sprPDS.Sheets(0)

        ' Selecting the business raises SelectedValueChanged, which reloads the fields from the
        ' stored list. The row values set after that take precedence.
        For ii As Integer = 0 To Me.cmbPDSSaup.Properties.Items.Count - 1
            If CellX(sp, e.Row, "사업자").Value = Me.cmbPDSSaup.Properties.Items(ii) Then
                Me.cmbPDSSaup.SelectedItem = CellX(sp, e.Row, "사업자").Value
                Exit For
            End If
        Next
        For ii As Integer = 0 To Me.cmbPDSComName.Properties.Items.Count - 1
            If Me.cmbPDSComName.Properties.Items(ii) = CellX(sp, e.Row, "컴퓨터명").Value Then
                Me.cmbPDSComName.SelectedItem = Me.cmbPDSComName.Properties.Items(ii)
                Exit For
            End If
        Next
        Me.txtPDSCertified.Text = CellX(sp, e.Row, "인증키").Value
        Me.txtPDSCertified2.Text = CellX(sp, e.Row, "암호화키").Value
        If CellX(sp, e.Row, "test").Value = "1" Then
            Me.chkPDStest.Checked = True
        Else
            Me.chkPDStest.Checked = False
        End If
        sp = Nothing
    End Sub

    Private Sub 해당사업자연동삭제ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 해당사업자연동삭제ToolStripMenuItem.Click

        Dim sp As SheetView = Me.sprPDS.Sheets(0)

        ' The business is queued for Save_Data: "01" and then "03" give "01,03". The store is not
        ' touched until the next save.
        PdsDelcode = If(PdsDelcode = "", "", PdsDelcode & ",") & CellX(sp, sp.ActiveRowIndex, "사업자").Value '업데이트를 하지 않았기 때문에 바로 지워도 무방하지만... 일단 이런식으로 처리....
        sp.Rows(sp.ActiveRowIndex).Remove()
        sp = Nothing

        Me.cmbPDSSaup.SelectedIndex = 0
        Me.cmbPDSComName.SelectedIndex = 0
        Me.txtPDSip.Text = ""
        Me.txtPDSCertified.Text = ""
        Me.txtPDSCertified2.Text = ""
        Msg("저장을 눌러야 최종 삭제됩니다.", MessageBoxButtons.OK, 1, "")
    End Sub

    Private Sub chkNoUse_CheckedChanged(sender As Object, e As EventArgs) Handles chkNoUse.CheckedChanged
        ' Every PDS input is disabled while PDS is off, except chkPDStest and chkNoUse itself.
        If chkNoUse.Checked Then
            Me.btnPDSadd.Enabled = False
            Me.cmbPDSSaup.Enabled = False
            Me.cmbPDSComName.Enabled = False
            Me.txtPDSCertified.Enabled = False
            Me.txtPDSCertified2.Enabled = False
            Me.txtPDSip.Enabled = False
            Me.sprPDS.Enabled = False
        Else
            Me.btnPDSadd.Enabled = True
            Me.cmbPDSSaup.Enabled = True
            Me.cmbPDSComName.Enabled = True
            Me.txtPDSCertified.Enabled = True
            Me.txtPDSCertified2.Enabled = True
            Me.sprPDS.Enabled = True
            Me.txtPDSip.Enabled = True
        End If
    End Sub

    Private Sub cmbPDSComName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPDSComName.SelectedIndexChanged
        ' The IP field follows each change of computer.
        Me.txtPDSip.Text = ComputerIPSeek(Me.cmbPDSComName.SelectedItem)
    End Sub

    Private Sub btnPDSMyCom_Click(sender As Object, e As EventArgs) Handles btnPDSMyCom.Click

        Dim 컴퓨터명 = My.Computer.Name
        ' The machine's own name is selected only when it is already in the list.
        For inx = 0 To Me.cmbPDSComName.Properties.Items.Count - 1
            If 컴퓨터명 = Me.cmbPDSComName.Properties.Items(inx) Then
                Me.cmbPDSComName.SelectedItem = 컴퓨터명
                Exit For
            End If
        Next

    End Sub
End Class
