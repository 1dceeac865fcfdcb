Imports System.Reflection
Imports FarPoint.Win.Spread
Imports pelnodexModCommon
Imports Xunit

''' <summary>
''' Dialysis adequacy evaluation (혈액투석 적정성 평가), from clsBojo.ShowOptEvalHemoDialysis: the summary (조회),
''' the facility data (기관현황), the patient survey (환자조사표) and its lab picker. Each test works on a year of
''' its own for business 01 (summary 2019, facility data 2018, patient survey 2017) and charts 917/918/919….
''' </summary>
Public Class HemoTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so the database connection is loaded
    ''' again before every test runs.
    ''' </summary>
    Public Sub New()
        DbConLoad(True)
    End Sub

    ''' <summary>
    ''' Every setup and cleanup statement goes through the shared connection myCon against the
    ''' cs2002 database; the monthly tables are reached with a database prefix in the SQL itself.
    ''' </summary>
    Private Shared Sub Exec(sql As String)
        modCommon.My_EXECUTE(modCommon.myCon, sql, "cs2002")
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row, or Nothing when the query finds no row; CDbl and
    ''' CLng turn Nothing into 0, so a missing row fails an assertion instead of throwing.
    ''' </summary>
    Private Shared Function Scalar(sql As String) As Object
        Dim dt = modCommon.My_SELECT(modCommon.myCon, sql, "cs2002")
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Takes the last open form of type T, the one opened most recently; LINQ's Last throws when no
    ''' such form is open, so a screen that never appeared stops the test there.
    ''' </summary>
    Private Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' ToList copies the open forms first, because closing a form removes it from
    ''' Application.OpenForms while the loop would still be walking it; each test calls this in
    ''' Finally so the next test starts with no screens left over.
    ''' </summary>
    Private Shared Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>The summary screen as the host opens it, on business 01 and the given year.</summary>
    Private Shared Function OpenSummary(year As Integer) As frmOptEvalHemoDialysis
        ' Signs in as ADMINISTRATOR and hands the same user record to the screen opener, the way
        ' the host does.
        Dim user As pelnodexVarSetup.clsVarSetup.userRecord
        host.Host.SignIn("ADMINISTRATOR", user)
        ' Call is needed because a Visual Basic statement cannot begin with New.
        Call New clsBojo().ShowOptEvalHemoDialysis(user)
        ' Pumping lets the summary screen appear before OpenForm looks it up.
        Dialogs.Pump()
        Dim frm = OpenForm(Of frmOptEvalHemoDialysis)()
        ' Items are matched by their displayed text; when nothing matches, ItemIndex gives -1.
        frm.cmbSaup.SelectedIndex = ItemIndex(frm.cmbSaup, Function(x) x = "01 사업자")
        frm.cmbYear.SelectedIndex = ItemIndex(frm.cmbYear, Function(x) x = year & "년")
        Return frm
    End Function

    ''' <summary>
    ''' Linear search of the editor's items by their ToString text; the first match wins and -1
    ''' means no item matched.
    ''' </summary>
    Private Shared Function ItemIndex(cmb As DevExpress.XtraEditors.ComboBoxEdit, match As Func(Of String, Boolean)) As Integer
        For i = 0 To cmb.Properties.Items.Count - 1
            If match(cmb.Properties.Items(i).ToString()) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>A double-click on a grid cell, as the grid reports it.</summary>
    Private Shared Sub DoubleClickCell(spr As FpSpread, row As Integer, col As Integer)
        ' The grid's double-click handlers are read from its private CellDoubleClickEvent field
        ' and invoked directly with left-button click arguments for row and col, so the screen
        ' reacts as if the grid had raised the event, without any mouse input.
        Dim handler = CType(GetType(FpSpread).GetField("CellDoubleClickEvent", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(spr), [Delegate])
        handler.DynamicInvoke(spr, New CellClickEventArgs(spr, row, col, 0, 0, MouseButtons.Left, False, False))
        ' A short pump lets follow-up work run, including the 50 ms timer of a live Dialogs
        ' object.
        Dialogs.Pump(50)
    End Sub

    ''' <summary>Brings the tab pages holding the button to the front, as the user would, and presses it.</summary>
    Private Shared Sub Press(btn As Button)
        ' Walks from the button up its parent chain and selects every XtraTabPage in its
        ' XtraTabControl, so nested tabs all come to the front; Button.PerformClick raises Click
        ' only when the button can be selected, so a button on a hidden page would do nothing.
        Dim c As Control = btn
        While c IsNot Nothing
            If TypeOf c Is DevExpress.XtraTab.XtraTabPage AndAlso TypeOf c.Parent Is DevExpress.XtraTab.XtraTabControl Then
                CType(c.Parent, DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(c, DevExpress.XtraTab.XtraTabPage)
            End If
            c = c.Parent
        End While
        btn.PerformClick()
    End Sub

    ''' <summary>
    ''' Returns the first row whose cell in the tagged column, trimmed, equals value, or -1 when
    ''' none does; appending "" turns an empty (Nothing) cell into "" so the comparison never fails
    ''' on it.
    ''' </summary>
    Private Shared Function RowOf(sv As SheetView, tag As String, value As String) As Integer
        For r = 0 To sv.RowCount - 1
            If Trim(sv.Cells(r, sv.Columns(tag).Index).Value & "") = value Then Return r
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Returns the raw cell value without trimming or converting it, so callers compare strings, or
    ''' convert with CDbl and CInt themselves.
    ''' </summary>
    Private Shared Function Cell(sv As SheetView, row As Integer, tag As String) As Object
        Return sv.Cells(row, sv.Columns(tag).Index).Value
    End Function

#Region "summary"

    ''' <summary>
    ''' Staff rows for 2019: gubun 0 holds doctors (181 + 181 = 362 days, one with a nonzero
    ''' specialist-day count), gubun 1 holds nurses (181 + 90 = 271 days), and gubun 2 and 3 hold
    ''' counts plus flag strings. The survey rows hold 100 + 50 treatments for two live patients;
    ''' the third row has hdl_dc '1'.
    ''' </summary>
    Private Shared Sub SummaryRows()
        Exec("DELETE FROM hemodialysisbase WHERE hdb_saup = '01' AND hdb_year = '2019'")
        Exec("DELETE FROM hemodialysislist WHERE hdl_saup = '01' AND hdl_year = '2019'")
        Exec("INSERT INTO hemodialysisbase (hdb_saup, hdb_year, hdb_gubun, hdb_code, hdb_name, hdb_day, hdb_workday, hdb_onlyday, hdb_etc1) VALUES
              ('01', '2019', '0', 'T9001', '의사1', 181, 155, 181, ''), ('01', '2019', '0', 'T9002', '의사2', 181, 155, 0, ''),
              ('01', '2019', '1', 'TN01', '간호1', 181, 129, 181, ''), ('01', '2019', '1', 'TN02', '간호2', 90, 64, 0, ''),
              ('01', '2019', '2', '', '', 10, 2, 6, '11111'), ('01', '2019', '3', '', '', 3, 1, 0, '101')")
        Exec("INSERT INTO hemodialysislist (hdl_saup, hdl_year, hdl_weibgu, hdl_chart, hdl_count, hdl_lab_satisfy, hdl_ap_satisfy, hdl_cap_satisfy, hdl_lab_implement, hdl_hb_satisfy, hdl_hdrug_satisfy, hdl_dc) VALUES
              ('01', '2019', '2', '91800001', 100, 1, '1', '1', '1', '0', '1', '0'),
              ('01', '2019', '2', '91800002', 50, 0.5, '0', '0', '1', '1', '1', '0'),
              ('01', '2019', '2', '91800003', 999, 1, '1', '1', '1', '1', '1', '1')")
    End Sub

    <Fact>
    Public Sub Summary_SeekShowsTheStaffAndTheEvaluationOfTheYear()
        Try
            Dim frm = OpenSummary(2019)
            SummaryRows()
            frm.btnSeek.PerformClick()
            ' From the rows above: two doctors; one with hdb_onlyday above 0; 181 + 181 = 362
            ' doctor days; 181 + 90 = 271 nurse days; 100 + 50 = 150 treatments from two patients,
            ' with the 999 left out.
            Assert.Equal("2", frm.txtDocCount.Text)
            Assert.Equal("1", frm.txtOnlyDocCount.Text)
            Assert.Equal("362", frm.txtDocInDay.Text)
            Assert.Equal("271", frm.txtNurInDay.Text)
            Assert.Equal("150", frm.txt총투석건수.Text)   ' the deleted survey (hdl_dc 1) is left out
            Assert.Equal("2", frm.txt총투석인원수.Text)
            ' The summary grid holds one row per evaluation item; the rows are read by position
            ' below.
            Dim sv = frm.Sv
            ' {row, result, score}: specialist days 181/362, treatments per doctor working day 150/310,
            ' experienced nurse days 181/271, per nurse working day 150/193, water tests 2 of 3, regular tests
            ' 1.5 of 2 patients, adequacy 1 of 2, Ca×P 1 of 2 tested.
            Dim expected = {({0, 50.0, 4}), ({1, 0.5, 5}), ({2, 66.79, 5}), ({3, 0.8, 5}), ({5, 75.0, 3}), ({6, 50.0, 5}), ({7, 50.0, 5})}
            ' The last argument is the number of decimal places compared. 150 / (155 + 155) is
            ' about 0.48 and 150 / (129 + 64) is about 0.78, so the expected 0.5 and 0.8 require
            ' the grid to hold those results rounded to one decimal; 181 / 271 is about 66.79.
            For Each e In expected
                Assert.Equal(CDbl(e(1)), CDbl(Cell(sv, CInt(e(0)), "결과값")), 2)
                Assert.Equal(CInt(e(2)), CInt(Cell(sv, CInt(e(0)), "점수")))
            Next
            ' Row 4 shows a text verdict instead of a number, yet still carries a score.
            Assert.Equal("미충족", Cell(sv, 4, "결과값"))
            Assert.Equal(4, CInt(Cell(sv, 4, "점수")))
            ' 2 isolation machines for 6 HBV patients over 3 day and 1 night dialysis days; all five emergency items.
            Assert.Equal("충족", Cell(sv, 8, "결과값"))
            Assert.Equal("보유", Cell(sv, 9, "결과값"))
            Assert.Equal(50.0, CDbl(Cell(sv, 10, "결과값")), 2)
        Finally
            ' Closing in Finally keeps a failing assertion from leaving the summary screen open
            ' for the next test.
            CloseAll()
        End Try
    End Sub

#End Region

#Region "facility data"

    <Fact>
    Public Sub Facility_PickADoctorSaveAndDelete()
        Try
            ' The facility screen is opened from the summary, so it starts on the summary's year,
            ' which the assertion below checks.
            Dim summary = OpenSummary(2018)
            ' The 2018 staff rows are cleared, and a doctor with licence code T8001 is written
            ' with REPLACE, so a rerun overwrites that doctor instead of adding a duplicate.
            Exec("DELETE FROM hemodialysisbase WHERE hdb_saup = '01' AND hdb_year = '2018'")
            Exec("REPLACE INTO doctor (doctor_saup, doctor_code, doctor_name, doctor_ymd, doctor_jungji, doctor_bubcode, doctor_meonheo, doctor_etc14)
                  VALUES ('01', 'T8', '검사의사', '20170101', '', '20', 'T8001', '1')")
            ' No Dialogs object is alive in this test, so the click has to return with the
            ' facility screen still open; the pump lets it appear.
            summary.btnStatus.PerformClick()
            Dialogs.Pump()
            Dim frm = OpenForm(Of frmOptEvalHemoBase)()
            Assert.Equal("2018년", frm.cmbYear.Text)

            ' Doctors are listed with the licence code at the end of their text, so the doctor is
            ' picked by " T8001".
            frm.cmbDoctor.SelectedIndex = ItemIndex(frm.cmbDoctor, Function(x) x.EndsWith(" T8001"))
            ' 1 January to 30 June 2018: 181 days, 25 of them Sundays; a specialist all along.
            Assert.Equal("181", frm.txtDay.Text)
            ' 156 is the 181 days minus the 25 Sundays.
            Assert.Equal("156", frm.txtWorkDay.Text)
            Assert.Equal("181", frm.txtOnlyDay.Text)

            ' Saving writes a gubun '0' row keyed by the licence code, lists it in the grid and
            ' empties the input boxes.
            frm.btnSave.PerformClick()
            Assert.Equal(156.0, CDbl(Scalar("SELECT hdb_workday FROM hemodialysisbase WHERE hdb_saup = '01' AND hdb_year = '2018' AND hdb_gubun = '0' AND hdb_code = 'T8001'")))
            Assert.Equal(1, frm.sprList1_Sheet1.RowCount)
            Assert.Equal("", frm.txtDay.Text)

            ' Open the saved row, change a count and save again: one row, the new count.
            DoubleClickCell(frm.sprList1, 0, 0)
            Assert.Equal("156", frm.txtWorkDay.Text)
            frm.txtWorkDay.Text = "150"
            frm.btnSave.PerformClick()
            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM hemodialysisbase WHERE hdb_year = '2018' AND hdb_gubun = '0'")))
            Assert.Equal(150.0, CDbl(Scalar("SELECT hdb_workday FROM hemodialysisbase WHERE hdb_year = '2018' AND hdb_gubun = '0'")))

            ' Loading the row first gives Delete its target; both the table row and the grid row
            ' must disappear.
            DoubleClickCell(frm.sprList1, 0, 0)
            frm.btnDelete.PerformClick()
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM hemodialysisbase WHERE hdb_year = '2018' AND hdb_gubun = '0'")))
            Assert.Equal(0, frm.sprList1_Sheet1.RowCount)

            ' Equipment: the ticked items are kept as a flag string and come back ticked.
            frm.tabBase.SelectedIndex = 2
            frm.txtEquipCount.Text = "10"
            frm.txtBEquipCount.Text = "2"
            frm.txtBCount.Text = "6"
            frm.chkErEquip1.Checked = True
            frm.chkErEquip3.Checked = True
            ' The flags are written in check box order, so ticking items 1 and 3 of the five gives
            ' "10100"; the summary test uses the same gubun '2' row with "11111".
            frm.btnSave.PerformClick()
            Assert.Equal("10100", Scalar("SELECT hdb_etc1 FROM hemodialysisbase WHERE hdb_year = '2018' AND hdb_gubun = '2'"))
            DoubleClickCell(frm.sprList3, 0, 0)
            Assert.True(frm.chkErEquip1.Checked)
            Assert.False(frm.chkErEquip2.Checked)
            Assert.True(frm.chkErEquip3.Checked)
        Finally
            CloseAll()
        End Try
    End Sub

#End Region

#Region "patient survey"

    ''' <summary>Visits, diagnoses and Hb results of 2017: 91700001 outpatient every month (8 days in January,
    ''' surveyed in 2016), 91700002 inpatient in March.</summary>
    Private Shared Sub PatientRows()
        ' Clears the 2016 and 2017 surveys of business 01, then adds a 2016 survey for the
        ' outpatient, so the 2017 list has to treat that patient as not yet surveyed.
        Exec("DELETE FROM hemodialysislist WHERE hdl_saup = '01' AND hdl_year IN ('2016', '2017')")
        ' Last year's survey of the outpatient: not this year's.
        Exec("INSERT INTO hemodialysislist (hdl_saup, hdl_year, hdl_weibgu, hdl_chart, hdl_dc) VALUES ('01', '2016', '2', '91700001', '0')")
        ' The visit (jr), order (jy) and diagnosis (js) tables are monthly tables in jinryo01,
        ' made from the cstemplate templates when missing; only rows of charts starting with 917
        ' are removed, so other data in those tables stays.
        Exec("CREATE DATABASE IF NOT EXISTS jinryo01")
        For m = 1 To 6
            Dim ym = "2017" & Format(m, "00")
            For Each t In {"jr", "jy", "js"}
                Exec($"CREATE TABLE IF NOT EXISTS jinryo01.{t}{ym} LIKE cstemplate.jinryo_{t}")
                Exec($"DELETE FROM jinryo01.{t}{ym} WHERE {t}_chart LIKE '917%'")
            Next
            Exec($"CREATE TABLE IF NOT EXISTS ch{ym} LIKE cstemplate.ch")
            Exec($"DELETE FROM ch{ym} WHERE ch_chart LIKE '917%'")
            ' January has eight visit days and every other month has one visit, on the 9th; the
            ' dialysis-day picker counts these as 8 and 1.
            Dim days = If(m = 1, {3, 5, 7, 10, 12, 14, 17, 19}, {9})
            For Each d In days
                Dim ymd = ym & Format(d, "00")
                Exec($"INSERT INTO jinryo01.jr{ym} (jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_sex, jr_birthday) VALUES ('91700001', '{ymd}', '01', '2', 'T7', '가나다', '1', '19600101')")
                ' LAST_INSERT_ID() is the auto id of the jr row inserted just before on the same
                ' connection, so each order row points at its own visit; these two inserts must
                ' stay in this order.
                Exec($"INSERT INTO jinryo01.jy{ym} (jy_jrauto, jy_chart, jy_ymd, jy_yscode, jy_saup, jy_weibgu) VALUES (LAST_INSERT_ID(), '91700001', '{ymd}', 'HD7020', '01', '2')")
            Next
            ' N185 is claimed every month and E112 only in February as a second diagnosis; the
            ' survey must still list each code once.
            Exec($"INSERT INTO jinryo01.js{ym} (js_saup, js_chart, js_weibgu, js_ymd, js_dup, js_skcode, js_etc4) VALUES ('01', '91700001', '2', '{ym}09', 0, 'N185', '만성 신장병(5기)')")
            If m = 2 Then Exec($"INSERT INTO jinryo01.js{ym} (js_saup, js_chart, js_weibgu, js_ymd, js_dup, js_skcode, js_etc4) VALUES ('01', '91700001', '2', '{ym}09', 1, 'E112', '2형 당뇨병')")
            If m = 3 Then
                ' The inpatient has a single March visit with weibgu '1', so only the 입원 list
                ' shows that patient.
                Exec($"INSERT INTO jinryo01.jr{ym} (jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_sex, jr_birthday) VALUES ('91700002', '{ym}15', '01', '1', 'T7', '라마바', '2', '19500101')")
                Exec($"INSERT INTO jinryo01.jy{ym} (jy_jrauto, jy_chart, jy_ymd, jy_yscode, jy_saup, jy_weibgu) VALUES (LAST_INSERT_ID(), '91700002', '{ym}15', 'HD7020', '01', '1')")
            End If
            ' One Hb result per month on the 9th, with value 9 + m × 0.2; March gives 9 + 3 × 0.2
            ' = 9.6, the value checked after saving.
            Exec($"INSERT INTO ch{ym} (ch_ymd, ch_chart, ch_saup, ch_weibgu, ch_yscode, ch_chk, ch_values) VALUES ('{ym}09', '91700001', '01', '2', 'D0002050', '1', '{9 + m * 0.2}')")
        Next
        ' Doctor T7 matches the jr_jinchal of the visits, which is how the 진료실 box can show "T7
        ' 조사의사".
        Exec("REPLACE INTO doctor (doctor_saup, doctor_code, doctor_name, doctor_ymd, doctor_jungji, doctor_bubcode, doctor_meonheo) VALUES ('01', 'T7', '조사의사', '20160101', '', '20', 'T7001')")
    End Sub

    ''' <summary>
    ''' The survey screen is opened from the 2017 summary, so it works on 2017.
    ''' </summary>
    Private Shared Function OpenSurvey() As frmOptEvalHemoPatient
        Dim summary = OpenSummary(2017)
        summary.btnPatientQuest.PerformClick()
        Dialogs.Pump()
        Return OpenForm(Of frmOptEvalHemoPatient)()
    End Function

    ''' <summary>Picks every result the lookup of a lab button lists (적용).</summary>
    Private Shared Sub PickAll(d As Dialogs)
        ' Replaces any earlier OnDialog: when the lab picker comes up modally, its 적용 button is
        ' pressed before Dialogs sets the answer and closes it, while every other modal window is
        ' only answered.
        d.OnDialog = Sub(f)
                         If TypeOf f Is frmOptEvalHemoResult Then CType(f, frmOptEvalHemoResult).cmdOk.PerformClick()
                     End Sub
    End Sub

    <Fact>
    Public Sub Survey_ListOpenSaveReloadAndDelete()
        Try
            PatientRows()
            ' Answering Yes accepts the delete question later in the test, and Seen keeps its text
            ' for the final check.
            Using d As New Dialogs(DialogResult.Yes)
                Dim frm = OpenSurvey()
                Dim sv = frm.sprList_Sheet1
                ' 외래 (the default) lists the outpatient, 입원 the inpatient.
                Assert.True(RowOf(sv, "차트번호", "91700001") >= 0)
                ' Auto 0 means no 2017 survey exists yet, even though the patient has a 2016 one.
                Assert.Equal(0.0, Val(Cell(sv, RowOf(sv, "차트번호", "91700001"), "Auto")))
                Assert.Equal(-1, RowOf(sv, "차트번호", "91700002"))
                ' The check is made right after switching, with no pump, so changing the option
                ' must reload the list and relabel the status choices at once.
                frm.optIb.Checked = True
                Assert.True(RowOf(sv, "차트번호", "91700002") >= 0)
                Assert.Equal(-1, RowOf(sv, "차트번호", "91700001"))
                Assert.Equal("1.계속 입원", frm.StateOpionSelector1.optStatus1.Text)
                frm.optWe.Checked = True
                Assert.Equal("1.계속 외래 내원", frm.StateOpionSelector1.optStatus1.Text)

                ' Open the patient: the claim diagnoses of the half year, once each.
                DoubleClickCell(frm.sprList, RowOf(sv, "차트번호", "91700001"), 0)
                Assert.Equal("91700001", frm.txtChart.Text)
                ' The 진료실 box shows the patient's doctor.
                Assert.Equal("T7 조사의사", frm.cmbJinchal.Text)
                Dim sk = frm.sprSk_Sheet1
                Assert.True(RowOf(sk, "상병코드", "N185") >= 0)
                Assert.True(RowOf(sk, "상병코드", "E112") >= 0)

                ' Press brings the Hb page to the front; its search button opens the picker
                ' modally, and the Dialogs timer accepts every listed result.
                PickAll(d)
                Press(frm.sprHb.btnSearch)
                frm.StateOpionSelector1.Value = "1"
                frm.txtHeight.Text = "170"
                frm.btnSave.PerformClick()
                ' The auto id of the live (hdl_dc '0') row is kept and used by every later query,
                ' including the one that checks the update in place.
                Dim auto = CLng(Scalar("SELECT hdl_auto FROM hemodialysislist WHERE hdl_year = '2017' AND hdl_chart = '91700001' AND hdl_dc = '0'"))
                ' The diagnoses are saved in the order listed, joined by a tab.
                Assert.Equal("N185" & vbTab & "E112", Scalar($"SELECT hdl_skcode FROM hemodialysislist WHERE hdl_auto = {auto}"))
                ' Only the March result lands in the hdl_3_hb fields: the 9.6 written for m = 3,
                ' on 20170309.
                Assert.Equal("20170309", Scalar($"SELECT hdl_3_hb_date FROM hemodialysislist WHERE hdl_auto = {auto}"))
                Assert.Equal(9.6, CDbl(Scalar($"SELECT hdl_3_hb_value FROM hemodialysislist WHERE hdl_auto = {auto}")), 3)
                ' An empty chart box shows the form was cleared after saving.
                Assert.Equal("", frm.txtChart.Text)

                ' Reload it from the completed list: the survey comes back as saved.
                frm.tabList.SelectedTabPageIndex = 1
                Dim done = frm.sprListComplete_Sheet1
                DoubleClickCell(frm.sprListComplete, RowOf(done, "차트번호", "91700001"), 0)
                Assert.Equal("170", frm.txtHeight.Text)
                Assert.Equal("1", frm.StateOpionSelector1.Value)
                ' Rows of the Hb grid run January to June, so row 2 is March.
                Assert.True(CBool(frm.sprHb.Sv.Cells(2, frm.sprHb.Sv.Columns("실시여부").Index).Value))
                Assert.Equal(9.6, CDbl(frm.sprHb.Sv.Cells(2, frm.sprHb.Sv.Columns("결과g").Index).Value), 3)
                Assert.True(RowOf(frm.sprSk_Sheet1, "상병코드", "E112") >= 0)

                ' Saving the reloaded survey updates the same row.
                frm.txtHeight.Text = "171"
                ' Saving a survey opened from the completed list must keep one row for the chart
                ' and change the existing hdl_auto row.
                frm.btnSave.PerformClick()
                Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM hemodialysislist WHERE hdl_year = '2017' AND hdl_chart = '91700001'")))
                Assert.Equal(171.0, CDbl(Scalar($"SELECT hdl_height FROM hemodialysislist WHERE hdl_auto = {auto}")))

                ' Delete: asked, then marked deleted.
                frm.tabList.SelectedTabPageIndex = 1
                DoubleClickCell(frm.sprListComplete, RowOf(frm.sprListComplete_Sheet1, "차트번호", "91700001"), 0)
                ' Delete asks first; the answer Yes marks the row with hdl_dc '1' and keeps it,
                ' and the question's text includes the chart number.
                frm.btnDelete.PerformClick()
                Assert.Equal("1", Scalar($"SELECT hdl_dc FROM hemodialysislist WHERE hdl_auto = {auto}"))
                Assert.Contains(d.Seen, Function(s) s.Contains("91700001"))
            End Using
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub LabPicker_ListsTheMonthsResultsAndDialysisDays()
        Try
            PatientRows()
            Using d As New Dialogs(DialogResult.Yes)
                Dim frm = OpenSurvey()
                DoubleClickCell(frm.sprList, RowOf(frm.sprList_Sheet1, "차트번호", "91700001"), 0)
                ' The handler presses 적용 and then keeps the picker's LrList, so the test can
                ' inspect what the picker offered.
                Dim picked As List(Of LabResultRecord) = Nothing
                d.OnDialog = Sub(f)
                                 If TypeOf f Is frmOptEvalHemoResult Then
                                     Dim r = CType(f, frmOptEvalHemoResult)
                                     r.cmdOk.PerformClick()
                                     picked = r.LrList
                                 End If
                             End Sub
                Press(frm.sprHb.btnSearch)
                ' A placeholder and one Hb result for each month, January to June.
                Assert.True(picked IsNot Nothing, String.Join(" | ", d.Seen))
                ' The picker lists seven entries: the first is skipped in the checks below and one
                ' result follows for each month from January to June.
                Assert.Equal(7, picked.Count)
                Assert.Equal({"20170109", "20170209", "20170309", "20170409", "20170509", "20170609"}, picked.Skip(1).Select(Function(x) x.Ymd).ToArray())
                For i = 0 To 5
                    Assert.True(CBool(frm.sprHb.Sv.Cells(i, frm.sprHb.Sv.Columns("실시여부").Index).Value))
                Next

                ' Dialysis days: counted per month; January's 8 days reach the survey's month group.
                picked = Nothing
                Press(frm.btnDIlsu)
                Assert.Equal({"201701", "201702"}, picked.Skip(1).Take(2).Select(Function(x) x.Ymd).ToArray())
                ' The day counts come from the jy rows written above: eight in January and one in
                ' February.
                Assert.Equal({"8", "1"}, picked.Skip(1).Take(2).Select(Function(x) Trim(x.Values)).ToArray())
                Assert.Equal("1", frm.grpCount1.Value)
                Assert.Equal(8, frm.grpCount1.TextCount)
            End Using
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub LabPicker_FindsTheMonthsUnderADottedDateFormat()
        ' The thread culture is saved and restored in Finally, so the dotted date format does not
        ' reach the tests that run after this one.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            PatientRows()
            ' Korean Windows set to short dates like 2017.01.09.
            Dim dotted = CType(culture.Clone(), Globalization.CultureInfo)
            dotted.DateTimeFormat.ShortDatePattern = "yyyy.MM.dd"
            Threading.Thread.CurrentThread.CurrentCulture = dotted
            Using d As New Dialogs(DialogResult.Yes)
                Dim frm = OpenSurvey()
                DoubleClickCell(frm.sprList, RowOf(frm.sprList_Sheet1, "차트번호", "91700001"), 0)
                Dim picked As List(Of LabResultRecord) = Nothing
                d.OnDialog = Sub(f)
                                 If TypeOf f Is frmOptEvalHemoResult Then
                                     CType(f, frmOptEvalHemoResult).cmdOk.PerformClick()
                                     picked = CType(f, frmOptEvalHemoResult).LrList
                                 End If
                             End Sub
                Press(frm.sprHb.btnSearch)
                ' If(picked?.Count, 0) turns a picker that never opened into a failed assertion
                ' instead of a NullReferenceException.
                Assert.Equal(7, If(picked?.Count, 0))
                picked = Nothing
                Press(frm.btnDIlsu)
                Assert.Equal({"8", "1"}, If(picked, New List(Of LabResultRecord)).Skip(1).Take(2).Select(Function(x) Trim(x.Values)).ToArray())
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Survey_CompletedOutpatientShowsNoAdmissionDate()
        Try
            PatientRows()
            ' One completed inpatient survey with an admission date and one completed outpatient
            ' survey with none; each is the only row in its list, so both land on grid row 0.
            Exec("INSERT INTO hemodialysislist (hdl_saup, hdl_year, hdl_weibgu, hdl_chart, hdl_ibymd, hdl_dc) VALUES
                  ('01', '2017', '1', '91700002', '20170315', '0'), ('01', '2017', '2', '91700001', '', '0')")
            Using d As New Dialogs(DialogResult.Yes)
                Dim frm = OpenSurvey()
                frm.tabList.SelectedTabPageIndex = 1
                frm.optIb.Checked = True
                Dim done = frm.sprListComplete_Sheet1
                ' The stored 20170315 is shown as 2017-03-15.
                Assert.Equal("2017-03-15", Cell(done, 0, "입원일자"))
                ' 외래 lists the outpatient on the same grid row.
                frm.optWe.Checked = True
                Assert.Equal("91700001", Cell(done, 0, "차트번호"))
                ' Appending "" turns an empty cell (Nothing) into "", so the test checks that the
                ' inpatient's date is not carried onto the outpatient row.
                Assert.Equal("", Cell(done, 0, "입원일자") & "")
            End Using
        Finally
            ' These hand-made 2017 surveys are removed even when an assertion fails.
            Exec("DELETE FROM hemodialysislist WHERE hdl_saup = '01' AND hdl_year = '2017'")
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub Survey_LabCompletenessOverTheMonths()
        Try
            PatientRows()
            Using d As New Dialogs(DialogResult.Yes)
                Dim frm = OpenSurvey()
                DoubleClickCell(frm.sprList, RowOf(frm.sprList_Sheet1, "차트번호", "91700001"), 0)
                PickAll(d)
                Press(frm.sprHb.btnSearch)
                ' Platelets in every month but May, Fe (every three months) in January and April.
                For i = 0 To 5
                    ' Rows run January to June, so i = 4 leaves May without a platelet test.
                    frm.sprPlt.Sv.Cells(i, frm.sprPlt.Sv.Columns("실시여부").Index).Value = (i <> 4)
                Next
                ' Rows 0 and 3 are January and April, one Fe test in each quarter.
                frm.sprFe.Sv.Cells(0, frm.sprFe.Sv.Columns("실시여부").Index).Value = True
                frm.sprFe.Sv.Cells(3, frm.sprFe.Sv.Columns("실시여부").Index).Value = True
                frm.StateOpionSelector1.Value = "1"
                frm.txtHeight.Text = "170"
                frm.btnSave.PerformClick()
                ' Complete: Hb (six months) and Fe (two quarters); not platelets. 2 of the 21 items of a non-diabetic.
                Assert.Equal(2 / 21, CDbl(Scalar("SELECT hdl_lab_satisfy FROM hemodialysislist WHERE hdl_year = '2017' AND hdl_chart = '91700001' AND hdl_dc = '0'")), 4)
            End Using
        Finally
            CloseAll()
        End Try
    End Sub

#End Region

End Class
