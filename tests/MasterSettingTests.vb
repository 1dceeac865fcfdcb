Imports FarPoint.Win.Spread
Imports pelnodexModCommon
Imports Xunit

''' <summary>
''' 관리자설정 opened as the host opens it (clsBojo.ShowMasterSetting): every page saved by 저장 and read back in a new
''' window, the change log (Ctrl+Shift+A), the print-layout editors; then the rules the pages rest on (the unlock,
''' one transaction per 저장, the search and its colouring), and the downloads of the 연동관련 pages.
''' </summary>
Public Class MasterSettingTests
    Implements IDisposable

    Public Sub New()
        ' Each test starts with a loaded connection before it opens the settings form.
        DbConLoad()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the matching forms first, because closing a form removes it from
        ' Application.OpenForms while the loop would still be reading that collection. Pump then
        ' lets the close messages run.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is frmMasterSetting OrElse TypeOf x Is FrmMasterSettingLog).ToList()
            f.Close()
        Next
        Dialogs.Pump(50)
    End Sub

    Private Shared Function Open(id As String) As frmMasterSetting
        ' The window opens through clsBojo as the host opens it. The user record's ID decides what
        ' the window unlocks. After pumping, the last frmMasterSetting among the open forms is the
        ' one just opened.
        Call New clsBojo().ShowMasterSetting(New pelnodexVarSetup.clsVarSetup.userRecord With {.ID = id, .Name = id})
        Dialogs.Pump(100)
        Return Application.OpenForms.OfType(Of frmMasterSetting)().Last()
    End Function

    Private Shared Function Save(f As frmMasterSetting) As List(Of String)
        ' Dialogs answers each message box with OK and collects its text in Seen. Save returns
        ' those texts, so a test can check which message a 저장 showed.
        Using d As New Dialogs(DialogResult.OK)
            f.btnSave.PerformClick()
            Dialogs.Pump(100)
            Return d.Seen
        End Using
    End Function

    ''' <summary>Runs the program's own handler of a control's event (the control may sit on a tab not shown).</summary>
    Private Shared Sub Raise(target As Object, handler As String, Optional e As EventArgs = Nothing, Optional sender As Object = Nothing)
        ' Reflection finds the handler by name among public and non-public instance methods and
        ' calls it with (sender, e). Sender defaults to the target and e to EventArgs.Empty, so a
        ' handler runs even when its control is on a hidden tab and cannot be clicked.
        target.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).
            Invoke(target, {If(sender, target), If(e, EventArgs.Empty)})
    End Sub

    Private Shared Function Cell(r As Integer, c As Integer) As CellClickEventArgs
        ' The event args have no spread (Nothing), the left button and neither header flag set;
        ' this suits handlers that read only the row and column.
        Return New CellClickEventArgs(Nothing, r, c, 0, 0, MouseButtons.Left, False, False)
    End Function

    Private Shared Function Reopen(f As frmMasterSetting) As frmMasterSetting
        ' Closing and opening again as ADMINISTRATOR makes the new window load every page from the
        ' database, not from what the old window still held.
        f.Close()
        Return Open("ADMINISTRATOR")
    End Function

    <Fact>
    Public Sub EveryPageSavesItsValueAndReadsItBackInANewWindow()
        Dim f = Open("ADMINISTRATOR")
        ' The time mark, hours down to milliseconds, makes the values of each run unique, so a
        ' value read back cannot be one left by an earlier run.
        Dim mark = "MS" & Now.ToString("HHmmssfff")
        ' One value per page, each the opposite of what the page shows now.
        Dim 진료실 = Not f.UserMS진료실.chk환자수표시안함.Checked : f.UserMS진료실.chk환자수표시안함.Checked = 진료실
        ' The ten 초진차트 titles of the item shown first, 00 공통: the global titles. Two other items of the combo without
        ' titles of their own; the second is given its own row for this test.
        Dim 초진 = Function(p As UserMS_진료실) New Control() {p.txtCC, p.txtPI, p.txtPHx, p.txtSHx, p.txtFHx, p.txtROS, p.txtPLAN, p.txtSE, p.txtLAB, p.txtDIAG}
        ' The current titles are kept so the cleanup at the end can put them back.
        Dim 초진0 = 초진(f.UserMS진료실).Select(Function(t) t.Text).ToArray()
        ' These are the combo's values after the first item, 00 공통, that have no stored 초진차트항목이름
        ' row, and Take(2) keeps two of them. The test later needs one item that shows the global
        ' titles and one that gets its own.
        Dim 항목 = f.UserMS진료실.cmbFCJinchal.Items.Cast(Of csCombo.Item)().Select(Function(x) x.Values(0)).Skip(1).Where(Function(c) Not clsBaseList.Exists("초진차트항목이름", c)).Take(2).ToArray()
        ' The ten own titles are stored as one row, joined by "|".
        clsBaseList.Replace("초진차트항목이름", 항목(1), String.Join("|", Enumerable.Range(0, 10).Select(Function(i) mark & "own" & i)))
        ' The combo still shows 00 공통, so the typed titles are the global ones.
        For i = 0 To 9 : 초진(f.UserMS진료실)(i).Text = mark & i : Next
        Dim 원무과 = Not f.UserMS_원무과.chk통장수납분리표시.Checked : f.UserMS_원무과.chk통장수납분리표시.Checked = 원무과
        Dim 병동 = Not f.UserMS병동.chk병동_NDE.Checked : f.UserMS병동.chk병동_NDE.Checked = 병동
        Dim 지원실 = Not f.UserMS지원실.chk주사실.Checked : f.UserMS지원실.chk주사실.Checked = 지원실
        Dim 개발 = Not f.UserMS기타.chkEMR인증.Checked : f.UserMS기타.chkEMR인증.Checked = 개발
        Dim emr = Not f.UserMS_EMR서식.chk서식등록출력시저장.Checked : f.UserMS_EMR서식.chk서식등록출력시저장.Checked = emr
        Dim 청구 = Not f.UserMS_청구.chkMaxIlto.Checked : f.UserMS_청구.chkMaxIlto.Checked = 청구
        ' The box and the name are kept as one tuple so both can be restored. The box is switched
        ' on so the name is saved.
        Dim 실손0 = (f.UserMS_실손보험청구.chkInsUse.Checked, f.UserMS_실손보험청구.txtInsName.Text)
        f.UserMS_실손보험청구.chkInsUse.Checked = True : f.UserMS_실손보험청구.txtInsName.Text = mark
        Dim 공통서식 = Not f.UserMS_공통서식.chkSignPad.Checked : f.UserMS_공통서식.chkSignPad.Checked = 공통서식
        ' The page's add handler runs with computer number 1 in the box. Row 0 of the voice-call
        ' grid then gets the mark as its computer and 01 as 진료실; the grid's columns are found by
        ' tag.
        f.UserMS_음성호출.txtComNum.Text = "1" : Raise(f.UserMS_음성호출, "btnComAdd_Click")
        Dim vc = f.UserMS_음성호출.sprVoiceCall.Sheets(0)
        vc.Cells(0, vc.Columns("설정컴퓨터").Index).Value = mark : vc.Cells(0, vc.Columns("진료실").Index).Value = "01"
        ' 정신과 and 통화매니저 are radio pairs. The flipped state is set by checking the other button of
        ' the pair, and the assertion reads only the first button.
        Dim 정신과 = Not f.UserMS_정신과.chkNSsendY.Checked : If 정신과 Then f.UserMS_정신과.chkNSsendY.Checked = True Else f.UserMS_정신과.chkNSsendN.Checked = True
        Dim 기간0 = f.UserMS_기간설정1.ii치매검사결과개월.Value
        ' The month count becomes 7 or 8, whichever differs from the value it has now.
        Dim 기간 = If(기간0 = 7, 8, 7) : f.UserMS_기간설정1.ii치매검사결과개월.Value = 기간
        Dim 출력 = Not f.userMS_출력.chk직인출력.Checked : f.userMS_출력.chk직인출력.Checked = 출력
        Dim 연동 = Not f.UserMS_MediTong1.chkUseB2N.Checked : f.UserMS_MediTong1.chkUseB2N.Checked = 연동
        Dim 통화 = Not f.UserMS_통화매니저.rbServer0.Checked : If 통화 Then f.UserMS_통화매니저.rbServer0.Checked = True Else f.UserMS_통화매니저.rbServer1.Checked = True
        Dim bar = f.UserMS_처방바코드1.sprBarCustom.Sheets(0)
        Dim 바코드0 = bar.Cells(1, 1).Value
        ' Val reads the cell text as a number (0 when empty), and the cell becomes 9 or 10,
        ' whichever differs. The raw Value is kept for the restore.
        Dim 바코드 = If(Val(bar.Cells(1, 1).Text) = 9, 10, 9) : bar.Cells(1, 1).Value = 바코드
        Dim 공통항목 = Not f.UserMS_공통항목.chkDCMsg.Checked : f.UserMS_공통항목.chkDCMsg.Checked = 공통항목
        Dim yak = f.UserMS_약봉지커스텀출력1.sprCustom.Sheets(0)
        ' In both print grids, cells (0,1) and (1,0) get numbers. Cell (1,1) gets the mark as its
        ' text, and a CustomNamePrintModel in Tag carries the same text with a font size.
        yak.Cells(0, 1).Value = 10 : yak.Cells(1, 0).Value = 5
        yak.Cells(1, 1).Value = mark : yak.Cells(1, 1).Tag = New CustomNamePrintModel With {.text = mark, .fontSize = 9}
        Dim band = f.UserMS_네임밴드.prtSetting.sprCustom.Sheets(0)
        band.Cells(0, 1).Value = 20 : band.Cells(1, 0).Value = 3
        band.Cells(1, 1).Value = mark : band.Cells(1, 1).Tag = New CustomNamePrintModel With {.text = mark, .fontSize = 11}

        ' One 저장 writes every page. The confirmation text shows the save ran to its end.
        Assert.Contains(Save(f), Function(s) s.Contains("저장되었습니다"))
        f = Reopen(f)

        Assert.Equal(진료실, f.UserMS진료실.chk환자수표시안함.Checked)
        ' After the reopen the combo is back on 00 공통, so the marked global titles show.
        Assert.Equal(Enumerable.Range(0, 10).Select(Function(i) mark & i), 초진(f.UserMS진료실).Select(Function(t) t.Text))
        ' Those of 00 공통 are the global rows (no row "00"), shown for an item without titles of its own; an item with its
        ' own keeps them.
        Dim g = modCommon.BaseListR.초진차트H("")
        Assert.Equal(Enumerable.Range(0, 10).Select(Function(i) mark & i), {g.CC, g.PI, g.PHx, g.SHx, g.FHx, g.ROS, g.PLAN, g.Se, g.Lab, g.Diag})
        ' Saving 00 공통 writes no item row with code 00.
        Assert.False(clsBaseList.Exists("초진차트항목이름", "00"))
        ' An item with no titles of its own shows the global ones. The item given its own row
        ' shows its own titles instead.
        csCombo.SelectedValue(f.UserMS진료실.cmbFCJinchal) = 항목(0)
        Assert.Equal(Enumerable.Range(0, 10).Select(Function(i) mark & i), 초진(f.UserMS진료실).Select(Function(t) t.Text))
        csCombo.SelectedValue(f.UserMS진료실.cmbFCJinchal) = 항목(1)
        Assert.Equal(Enumerable.Range(0, 10).Select(Function(i) mark & "own" & i), 초진(f.UserMS진료실).Select(Function(t) t.Text))
        ' The combo goes back to the first item, and the own row made for the test is removed.
        f.UserMS진료실.cmbFCJinchal.SelectedIndex = 0
        clsBaseList.Delete("초진차트항목이름", 항목(1))
        Assert.Equal(원무과, f.UserMS_원무과.chk통장수납분리표시.Checked)
        Assert.Equal(병동, f.UserMS병동.chk병동_NDE.Checked)
        Assert.Equal(지원실, f.UserMS지원실.chk주사실.Checked)
        Assert.Equal(개발, f.UserMS기타.chkEMR인증.Checked)
        Assert.Equal(emr, f.UserMS_EMR서식.chk서식등록출력시저장.Checked)
        Assert.Equal(청구, f.UserMS_청구.chkMaxIlto.Checked)
        Assert.Equal(mark, f.UserMS_실손보험청구.txtInsName.Text)
        Assert.Equal(공통서식, f.UserMS_공통서식.chkSignPad.Checked)
        vc = f.UserMS_음성호출.sprVoiceCall.Sheets(0)
        Assert.Contains(Enumerable.Range(0, vc.RowCount), Function(r) vc.Cells(r, vc.Columns("설정컴퓨터").Index).Text = mark AndAlso vc.Cells(r, vc.Columns("진료실").Index).Text = "01")
        Assert.Equal(정신과, f.UserMS_정신과.chkNSsendY.Checked)
        Assert.Equal(기간, CInt(f.UserMS_기간설정1.ii치매검사결과개월.Value))
        Assert.Equal(출력, f.userMS_출력.chk직인출력.Checked)
        Assert.Equal(연동, f.UserMS_MediTong1.chkUseB2N.Checked)
        Assert.Equal(통화, f.UserMS_통화매니저.rbServer0.Checked)
        ' The stored barcode value is compared as text because the cell may hold it as a number.
        Assert.Equal(CStr(바코드), f.UserMS_처방바코드1.sprBarCustom.Sheets(0).Cells(1, 1).Text)
        Assert.Equal(공통항목, f.UserMS_공통항목.chkDCMsg.Checked)
        Assert.Equal(mark, f.UserMS_약봉지커스텀출력1.sprCustom.Sheets(0).Cells(1, 1).Text)
        Assert.Equal(mark, f.UserMS_네임밴드.prtSetting.sprCustom.Sheets(0).Cells(1, 1).Text)
        ' 취소 shows the stored values again over unsaved changes.
        f.UserMS진료실.chk환자수표시안함.Checked = Not 진료실
        f.btnRefresh.PerformClick()
        Assert.Equal(진료실, f.UserMS진료실.chk환자수표시안함.Checked)
        ' After the reload the computer list of that page holds no name twice.
        Dim pcs = f.UserMS_MediTong1.cmbPDSComName.Properties.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToList()
        Assert.Equal(pcs.Distinct().Count(), pcs.Count)

        ' The settings back as they were, for the other tests on this database.
        f.UserMS진료실.chk환자수표시안함.Checked = Not 진료실
        For i = 0 To 9 : 초진(f.UserMS진료실)(i).Text = 초진0(i) : Next
        f.UserMS_원무과.chk통장수납분리표시.Checked = Not 원무과
        f.UserMS병동.chk병동_NDE.Checked = Not 병동
        f.UserMS지원실.chk주사실.Checked = Not 지원실
        f.UserMS기타.chkEMR인증.Checked = Not 개발
        f.UserMS_EMR서식.chk서식등록출력시저장.Checked = Not emr
        f.UserMS_청구.chkMaxIlto.Checked = Not 청구
        f.UserMS_실손보험청구.txtInsName.Text = 실손0.Item2 : f.UserMS_실손보험청구.chkInsUse.Checked = 실손0.Item1
        f.UserMS_공통서식.chkSignPad.Checked = Not 공통서식
        If 정신과 Then f.UserMS_정신과.chkNSsendN.Checked = True Else f.UserMS_정신과.chkNSsendY.Checked = True
        f.UserMS_기간설정1.ii치매검사결과개월.Value = 기간0
        f.userMS_출력.chk직인출력.Checked = Not 출력
        f.UserMS_MediTong1.chkUseB2N.Checked = Not 연동
        If 통화 Then f.UserMS_통화매니저.rbServer1.Checked = True Else f.UserMS_통화매니저.rbServer0.Checked = True
        f.UserMS_처방바코드1.sprBarCustom.Sheets(0).Cells(1, 1).Value = 바코드0
        f.UserMS_공통항목.chkDCMsg.Checked = Not 공통항목
        ' Clearing the Tags drops the two layout models the test added.
        f.UserMS_약봉지커스텀출력1.sprCustom.Sheets(0).Cells(1, 1).Tag = Nothing
        f.UserMS_네임밴드.prtSetting.sprCustom.Sheets(0).Cells(1, 1).Tag = Nothing
        ' This save writes the restored values. The voice-call row added earlier is removed
        ' straight from baselist, keyed by gubun VCall and the mark, which holds only letters and
        ' digits.
        Save(f)
        My_EXECUTE(myCon, "DELETE FROM baselist WHERE bl_gubun = 'VCall' AND bl_code = '" & mark & "'", "cs2002")
    End Sub

    <Fact>
    Public Sub ChangeLogListsTheRowsASaveWrote()
        Dim f = Open("ADMINISTRATOR")
        Dim mark = "MSLOG" & Now.ToString("HHmmssfff")
        f.UserMS_실손보험청구.chkInsUse.Checked = True
        f.UserMS_실손보험청구.txtInsName.Text = mark
        Save(f)
        ' Ctrl+Shift+A on the form opens the log through clsBojo, loaded by file name.
        Raise(f, "frmMasterSetting_KeyDown", New KeyEventArgs(Keys.Control Or Keys.Shift Or Keys.A))
        Dialogs.Pump(100)
        Dim log = Application.OpenForms.OfType(Of FrmMasterSettingLog)().Single()
        Dim sv = log.sprLog.Sheets(0)
        ' Log columns are found by tag.
        Dim col = Function(tag As String) sv.Columns(tag).Index
        ' The save above must have left a log row for 실손보험청구 whose name starts with the mark,
        ' written by ADMINISTRATOR and dated today.
        Assert.Contains(Enumerable.Range(0, sv.RowCount), Function(r) sv.Cells(r, col("관리구분")).Text = "실손보험청구" AndAlso
                                                                    sv.Cells(r, col("관리명칭")).Text.StartsWith(mark) AndAlso
                                                                    sv.Cells(r, col("수정자")).Text = "ADMINISTRATOR" AndAlso
                                                                    sv.Cells(r, col("적용일자")).Text.StartsWith(Now.ToString("yyyy-MM-dd")))
        ' 취소 empties the list without a query; 조회 fills it again.
        log.btnRefresh.PerformClick()
        ' 취소 clears the grid, and 조회 fills it again.
        Assert.Equal(0, sv.RowCount)
        log.btnSearch.PerformClick()
        Assert.True(sv.RowCount > 0)
        ' The row the save wrote is removed.
        clsBaseList.Delete("실손보험청구", "CInsurance")
    End Sub

    <Fact>
    Public Sub PrintEditorsEditSaveAndDeleteALayoutLine()
        Dim f = Open("ADMINISTRATOR")
        ' 약봉지: a double click opens FrmCustomYakBongTuEdit; a placeholder button and 저장 fill the cell, 삭제 empties it.
        Dim page = f.UserMS_약봉지커스텀출력1
        Dim sv = page.sprCustom.Sheets(0)
        Using d As New Dialogs(DialogResult.None)
            d.OnDialog = Sub(dlg)
                             Dim ed = CType(dlg, FrmCustomYakBongTuEdit)
                             ed.ebSuName.btn.PerformClick()
                             ed.btnSave.PerformClick()
                         End Sub
            ' The double click opens the editor as a dialog. Inside it, OnDialog clicks the
            ' placeholder button for 수진자명 and then 저장, and the cell shows {수진자명}.
            Raise(page, "sprCustom_CellDoubleClick", Cell(2, 2))
        End Using
        Assert.Equal("{수진자명}", sv.Cells(2, 2).Text)
        Using d As New Dialogs(DialogResult.None)
            ' The editor's 삭제 empties the cell.
            d.OnDialog = Sub(dlg) CType(dlg, FrmCustomYakBongTuEdit).btnDelete.PerformClick()
            Raise(page, "sprCustom_CellDoubleClick", Cell(2, 2))
        End Using
        Assert.Equal("", sv.Cells(2, 2).Text)

        ' 커스텀출력 (O/P, 입원/외래): CustomPrintSetting opens FrmCustomNameBandEdit; 기본설정 puts the basic barcode layout.
        Dim band = f.UserMS_네임밴드
        ' With this 구분 and optWe, the layout saved below is read from code P2.
        band.cmbGubun.SelectedIndex = 1
        band.optWe.Checked = True
        ' 기본설정 fills in the basic layout, and one of its rows holds {바코드}.
        Raise(band, "btnSetInit_Click")
        Dim bsv = band.prtSetting.sprCustom.Sheets(0)
        ' Row 0 holds numbers, not layout lines, so the search starts at row 1.
        Assert.Contains(Enumerable.Range(1, bsv.RowCount - 1), Function(r) bsv.Cells(r, 1).Text = "{바코드}")
        Using d As New Dialogs(DialogResult.None)
            d.OnDialog = Sub(dlg)
                             Dim ed = CType(dlg, FrmCustomNameBandEdit)
                             ' The chart-number button puts {차트번호} into cell (1,1) before 저장.
                             ed.ebChart.btn.PerformClick()
                             ed.btnSave.PerformClick()
                         End Sub
            Raise(band.prtSetting, "sprCustom_CellDoubleClick", Cell(1, 1))
        End Using
        Save(f)
        ' Each layout line of P2 is stored in bl_etc1 as the text followed by comma-separated
        ' numbers, for example "{바코드},10,0,11,1".
        Assert.Contains("{차트번호}", clsBaseList.Seeks("CustomNameBandPrint", "P2", "bl_etc1"))
        Assert.Contains("{바코드},10,0,11,1", clsBaseList.Seeks("CustomNameBandPrint", "P2", "bl_etc1"))
        clsBaseList.Delete("CustomNameBandPrint", "P2")
    End Sub

    <Fact>
    Public Sub UnlocksWithTheSitePasswordInAnyCaseOrForTheAdministrator()
        ' A user who is not the administrator sees the tabs and 저장 disabled and the 개발 tab hidden.
        Dim f = Open("MS_NURSE")
        Assert.False(f.tabMaster.Enabled)
        Assert.False(f.btnSave.Enabled)
        Assert.False(f.tabi개발.Visible)
        ' The unlock follows the text as it is typed, with no key press. An extra character keeps
        ' it locked, while the same password in upper case unlocks it, so the comparison ignores
        ' case.
        f.txtPassword.Text = WSREC.PassWord & "x"
        Assert.False(f.tabMaster.Enabled)
        f.txtPassword.Text = WSREC.PassWord.ToUpper()
        Assert.True(f.tabMaster.Enabled)
        Assert.True(f.btnSave.Enabled)
        f.Close()

        ' WSREC is shared by every test, so its two fields are kept and put back in Finally.
        Dim tts = WSREC.ttsYn, mode = WSREC.Setup146
        Try
            WSREC.ttsYn = True : WSREC.Setup146 = "C"
            ' The lower-case ID still counts as the administrator: the tabs unlock with no
            ' password and 개발 shows. 음성호출 shows while ttsYn is True (with Setup146 "C") and hides
            ' once it is False.
            f = Open("administrator")
            Assert.True(f.tabMaster.Enabled)
            Assert.True(f.tabi개발.Visible)
            Assert.True(f.tabi음성호출.Visible)
            f.Close()
            WSREC.ttsYn = False
            f = Open("ADMINISTRATOR")
            Assert.False(f.tabi음성호출.Visible)
        Finally
            WSREC.ttsYn = tts : WSREC.Setup146 = mode
        End Try
    End Sub

    <Fact>
    Public Sub SaveIsOneTransactionAPageThatFailsUndoesTheOthers()
        Dim f = Open("ADMINISTRATOR")
        Dim before = f.UserMS진료실.chk환자수표시안함.Checked
        ' The 진료실 flag is flipped first. Its presence in baselist stands for the checked box.
        f.UserMS진료실.chk환자수표시안함.Checked = Not before
        ' 실손보험청구 saves after 진료실 and fails on a port too large for a number.
        f.UserMS_실손보험청구.chkInsUse.Checked = True
        f.UserMS_실손보험청구.txtInsName.Text = "MS보험"
        ' 99999999999 is larger than the Integer maximum, 2147483647. If the whole 저장 is one
        ' transaction, that failure undoes the 진료실 change, and the stored flag stays as it was
        ' before.
        f.UserMS_실손보험청구.txtSocketPort.Text = "99999999999"
        Save(f)
        Assert.Equal(before, clsBaseList.Exists("진료실", "환자수표시안함"))
    End Sub

    <Fact>
    Public Sub APortThatIsNotANumberDoesNotStopTheSave()
        Dim f = Open("ADMINISTRATOR")
        Dim mark = "MSPORT" & Now.ToString("HHmmssfff")
        f.UserMS_실손보험청구.chkInsUse.Checked = True
        f.UserMS_실손보험청구.txtInsName.Text = mark
        ' A port that is not a number, unlike one that overflows, lets the save go on. The name is
        ' stored in bl_myung.
        f.UserMS_실손보험청구.txtSocketPort.Text = "port"
        Save(f)
        Assert.StartsWith(mark, clsBaseList.Seeks("실손보험청구", "CInsurance", "bl_myung"))
        clsBaseList.Delete("실손보험청구", "CInsurance")
    End Sub

    <Fact>
    Public Sub CancelEmptiesTheLastRowOfAList()
        Dim f = Open("ADMINISTRATOR")
        Dim sv = f.UserMS진료실.spr진료실_구분.Sheets(0)
        ' The last row of the list is the empty row left for new entries. A 취소 reload empties that
        ' row too.
        sv.Cells(sv.RowCount - 1, 0).Value = "MS구분"
        f.btnRefresh.PerformClick()
        Assert.Equal("", sv.Cells(sv.RowCount - 1, 0).Text)
    End Sub

    <Fact>
    Public Sub UpAndDownKeepTheTicksAndWantASelectedItem()
        Dim f = Open("ADMINISTRATOR")
        ' Both pages hold a check list named ChkListBox. Find with True searches nested controls.
        For Each page As Control In {f.UserMS진료실, f.UserMS_공통서식}
            Dim list = CType(page.Controls.Find("ChkListBox", True).Single(), DevExpress.XtraEditors.CheckedListBoxControl)
            ' With no item selected, moving down must do nothing; the test goes on only if no
            ' exception escapes.
            list.SelectedIndex = -1
            Raise(page, "btnDown_Click")
            ' Only the first item is ticked and then moved down. The tick has to travel with the
            ' item, so the checked items are exactly that one value.
            For i = 0 To list.ItemCount - 1 : list.Items(i).CheckState = If(i = 0, CheckState.Checked, CheckState.Unchecked) : Next
            Dim ticked = list.Items(0).Value
            list.SelectedIndex = 0
            Raise(page, "btnDown_Click")
            Assert.Equal({ticked}, list.CheckedItems.Select(Function(x) x.Value))
        Next
    End Sub

    <Fact>
    Public Sub AHiddenPatientInfoFlagKeepsItsStoredValue()
        ' With the flag False the page hides the option. A stored row must survive a save of a
        ' page that does not show it.
        Dim use = WSREC.환자특정정보사용여부
        Try
            WSREC.환자특정정보사용여부 = False
            clsBaseList.Replace("환자특정정보", "현재입원일자기준")
            Save(Open("ADMINISTRATOR"))
            Assert.True(clsBaseList.Exists("환자특정정보", "현재입원일자기준"))
        Finally
            WSREC.환자특정정보사용여부 = use
            clsBaseList.Delete("환자특정정보", "현재입원일자기준")
        End Try
    End Sub

    <Fact>
    Public Sub RightClickDeletesTheClickedComputersRow()
        Dim mark = "MSVC" & Now.ToString("HHmmssfff")
        clsBaseList.Replace("VCall", mark & "A", "01")
        clsBaseList.Replace("VCall", mark & "B", "02")
        Try
            Dim page = Open("ADMINISTRATOR").UserMS_음성호출
            Dim vc = page.sprVoiceCall.Sheets(0)
            Dim row = Function(code As String) Enumerable.Range(0, vc.RowCount).Single(Function(r) vc.Cells(r, vc.Columns("설정컴퓨터").Index).Text = code)
            ' B is right-clicked while A is the active cell. The delete item has to act on the
            ' clicked row B, not on the active one.
            vc.SetActiveCell(row(mark & "A"), 0)
            Raise(page, "sprVoiceCall_CellClick", New CellClickEventArgs(Nothing, row(mark & "B"), 0, 0, 0, MouseButtons.Right, False, False))
            ' The handler shows the context menu, so it is closed before its item is clicked. OK
            ' answers the confirmation.
            page.ContextMenuStrip1.Close()
            Using New Dialogs(DialogResult.OK)
                page.줄삭제ToolStripMenuItem.PerformClick()
            End Using
            Assert.True(clsBaseList.Exists("VCall", mark & "A"))
            Assert.False(clsBaseList.Exists("VCall", mark & "B"))
        Finally
            clsBaseList.Delete("VCall", mark & "A")
            clsBaseList.Delete("VCall", mark & "B")
        End Try
    End Sub

    <Fact>
    Public Sub AStoredEnvelopeLayoutWithoutAddPrintStaysWithout()
        ' bl_myung "0" stores the add-print box off and bl_etc1 holds one layout line. After
        ' opening and saving, bl_myung must still be "0".
        clsBaseList.Replace("CustomYakBongTuPrint", "", "0", "MS,10,5,9", "0", 1, 1, 10, Nothing)
        Try
            Dim f = Open("ADMINISTRATOR")
            Assert.False(f.UserMS_약봉지커스텀출력1.chkAddPrint.Checked)
            Save(f)
            Assert.Equal("0", clsBaseList.Seeks("CustomYakBongTuPrint", "", "bl_myung"))
        Finally
            clsBaseList.Delete("CustomYakBongTuPrint")
        End Try
    End Sub

    <Fact>
    Public Sub AnEnvelopeTextWithACommaLoadsAndSavesWhole()
        ' The line's last three comma fields are numbers (10, 5, 9), and the text before them
        ' contains a comma itself. The loader must keep "식후, 30분" whole, and the save must write
        ' the line back unchanged.
        clsBaseList.Replace("CustomYakBongTuPrint", "", "1", "식후, 30분,10,5,9", "0", 1, 1, 10, Nothing)
        Try
            Dim f = Open("ADMINISTRATOR")
            Assert.Equal("식후, 30분", f.UserMS_약봉지커스텀출력1.sprCustom.Sheets(0).Cells(1, 1).Text)
            Save(f)
            Assert.Equal("식후, 30분,10,5,9", clsBaseList.Seeks("CustomYakBongTuPrint", "", "bl_etc1"))
        Finally
            clsBaseList.Delete("CustomYakBongTuPrint")
        End Try
    End Sub

    <Fact>
    Public Sub 청구SavesItsOtherBoxesAndNotAPIUseWhenThePinIsBlank()
        Dim f = Open("ADMINISTRATOR")
        ' The stored API-use value is kept to compare after the save and to restore.
        Dim api = BaseListData.산재API연동.사용
        Dim 보험100 = Not f.UserMS_청구.chk보험100.Checked
        Try
            f.UserMS_청구.chk보험100.Checked = 보험100
            f.UserMS_청구.chk산재API연동사용.Checked = True
            f.UserMS_청구.txt산재API핀코드.Text = "" : f.UserMS_청구.txt산재API인증키.Text = "MSB"
            ' With a blank pin the save shows a message naming 핀코드. The other 청구 box is still
            ' saved, and API use keeps its stored value.
            Assert.Contains(Save(f), Function(s) s.Contains("핀코드"))
            Assert.Equal(보험100, BaseListData.약수가등록.보험100)
            Assert.Equal(api, BaseListData.산재API연동.사용)
        Finally
            f.UserMS_청구.chk보험100.Checked = Not 보험100 : f.UserMS_청구.chk산재API연동사용.Checked = api
            Save(f)
        End Try
    End Sub

    <Fact>
    Public Sub 원무과Saves접수구분사용AsItsBoxNotTheBohunID()
        Dim f = Open("ADMINISTRATOR")
        ' Only the 보훈 ID changes. 접수구분사용 is then stored from its own box, "1" when checked and ""
        ' when not.
        Dim id = f.UserMS_원무과.txtBohunID.Text
        Try
            f.UserMS_원무과.txtBohunID.Text = "MSBOHUN"
            Save(f)
            Assert.Equal(If(f.UserMS_원무과.chk접수구분사용.Checked, "1", ""), clsBaseList.Seeks("접수실", "접수구분사용", "bl_myung"))
        Finally
            f.UserMS_원무과.txtBohunID.Text = id
            Save(f)
        End Try
    End Sub

    <Fact>
    Public Sub 통화매니저KeepsTenOrMoreCategoriesInTheirOrder()
        Dim f = Open("ADMINISTRATOR")
        Dim sv = f.UserMS_통화매니저.sprGubun.Sheets(0)
        Dim before = Enumerable.Range(0, sv.RowCount).Select(Function(r) sv.Cells(r, 0).Text).ToArray()
        ' Eleven names give two-digit positions. They have to read back as written (MSB9, MSB10,
        ' MSB11), not in text order, where MSB10 would come before MSB2.
        Dim names = Enumerable.Range(1, 11).Select(Function(i) "MSB" & i).ToArray()
        Try
            ' Rows past the names are blanked so no old entry remains.
            For r = 0 To sv.RowCount - 1 : sv.Cells(r, 0).Value = If(r < names.Length, names(r), "") : Next
            Save(f)
            f = Reopen(f)
            sv = f.UserMS_통화매니저.sprGubun.Sheets(0)
            Assert.Equal(names, Enumerable.Range(0, names.Length).Select(Function(r) sv.Cells(r, 0).Text))
        Finally
            For r = 0 To sv.RowCount - 1 : sv.Cells(r, 0).Value = If(r < before.Length, before(r), "") : Next
            Save(f)
        End Try
    End Sub

    <Fact>
    Public Sub SearchSelectsTheTabWithTheWordAndColoursItsHits()
        Dim f = Open("ADMINISTRATOR")
        f.txtSearch.Text = "통장수납"
        ' Enter runs the search handler with txtSearch as the sender. The tab holding the word is
        ' selected, and the matching control's back colour becomes the hit colour (255, 199, 206).
        Raise(f, "txtSearch_KeyDown", New KeyEventArgs(Keys.Enter), f.txtSearch)
        Assert.Same(f.tabi원무과, f.tabMaster.SelectedTab)
        Dim hit As Color = Color.FromArgb(255, 199, 206)
        Assert.Equal(hit.ToArgb(), f.UserMS_원무과.chk통장수납분리표시.BackColor.ToArgb())
        ' A word on a nested page selects the outer tab and the inner one.
        f.txtSearch.Text = "녹취"
        ' The word sits on a page inside 연동관련, so the outer and inner tabs are both selected.
        Raise(f, "txtSearch_KeyDown", New KeyEventArgs(Keys.Enter), f.txtSearch)
        Assert.Same(f.tabi연동관련, f.tabMaster.SelectedTab)
        Assert.Same(f.Tab통화메니저, f.TabLink.SelectedTab)
        ' The earlier hit lost its colour; an empty search returns to the first tabs.
        Assert.NotEqual(hit.ToArgb(), f.UserMS_원무과.chk통장수납분리표시.BackColor.ToArgb())
        f.txtSearch.Text = ""
        Raise(f, "txtSearch_KeyDown", New KeyEventArgs(Keys.Enter), f.txtSearch)
        Assert.Equal(0, f.tabMaster.SelectedTabIndex)
    End Sub

    <Fact>
    Public Sub DownloadButtonsFetchTheirFilesFromTheSetting()
        Dim f = Open("ADMINISTRATOR")
        ' The call-manager executable goes into the program folder, and the 메디홈 guide goes to the
        ' desktop under a fixed name. The file for which a save dialog asks goes to a unique
        ' temporary name.
        Dim kt = IO.Path.Combine(Application.StartupPath, "KTCallManager.exe")
        Dim mediHome = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "[메디홈] 설치 및 사용방법.pptx")
        Dim infect = IO.Path.Combine(IO.Path.GetTempPath(), "infect_" & Guid.NewGuid().ToString("N") & ".pptx")
        Dim run = "Software\Microsoft\Windows\CurrentVersion\Run"
        Try
            Using d As New Dialogs(DialogResult.OK)
                ' The same OnDialog answers any dialog the three buttons show.
                d.OnDialog = Sub(dlg) Dialogs.TypeFileName(dlg, infect)
                Raise(f.UserMS_통화매니저, "btnDownload_Click")
                Raise(f.UserMS_실손보험청구, "btnManual_Click")
                Raise(f.UserMS_MediTong1, "btnManual_Click")
            End Using
            Assert.True(IO.File.Exists(kt) AndAlso IO.File.Exists(mediHome) AndAlso IO.File.Exists(infect))
            ' The Run key gets a value naming the executable's path in quotes.
            Assert.Equal("""" & kt & """", Microsoft.Win32.Registry.CurrentUser.OpenSubKey(run).GetValue("KTCallManager"))
        Finally
            ' Cleanup removes the Run value (False: no error if it is absent) and the three files.
            Microsoft.Win32.Registry.CurrentUser.OpenSubKey(run, True)?.DeleteValue("KTCallManager", False)
            For Each file In {kt, mediHome, infect}
                IO.File.Delete(file)
            Next
        End Try
    End Sub

End Class
