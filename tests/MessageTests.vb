Imports System.IO
Imports System.Reflection
Imports System.Text
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports pelnodexVarSetup.clsVarSetup
Imports Xunit

''' <summary>
''' 쪽지 (frmMessage + SendView), 처방 변경내역 조회, Data Export and 인적사항출력, each opened through clsBojo
''' as the host opens it, on rows the tests make (users MSGT01/MSGT02, workstations MSGT-PC*, charts 000970xx).
''' </summary>
Public Class MessageTests
    Implements IDisposable

    ''' <summary>Takes the rows the tests made out of the shared database again.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Signing in reloads the connection. Every row the tests made is then removed by its
        ' prefix: users MSGT, workstations MSGT-, charts 000970, 사업장 T9701, station 97, notes
        ' whose text starts with T97, and the month tables of jinryo01.
        SignIn("ADMINISTRATOR")
        Exec("DELETE FROM me WHERE me_songsin LIKE 'MSGT%' OR me_susin LIKE 'MSGT%' OR me_neyong LIKE 'T97%'")
        Exec("DELETE FROM member WHERE user_id LIKE 'MSGT%'")
        Exec("DELETE FROM computer WHERE computer_name LIKE 'MSGT-%'")
        Exec("DELETE FROM bh WHERE bh_chart LIKE '000970%'")
        Exec("DELETE FROM wj WHERE wj_chart LIKE '000970%'")
        Exec("DELETE FROM jh WHERE jh_saupkiho = 'T9701'")
        Exec("DELETE FROM addorder WHERE ad_chart LIKE '000970%'")
        Exec("DELETE FROM bsbase WHERE bsb_station = '97'")
        Exec("DELETE FROM progressnote WHERE prog_chart LIKE '000970%'")
        Exec("DELETE FROM jinryo01.jr202311 WHERE jr_chart LIKE '000970%'")
        Exec("DELETE FROM jinryo01.jc202311 WHERE jc_chart LIKE '000970%'")
        Exec("DELETE FROM jinryo01.jy202311 WHERE jy_chart LIKE '000970%'")
    End Sub

    ' ---- helpers ------------------------------------------------------------------------------------------

    ''' <summary>
    ''' The screens open their connection from the settings file of the program folder (BasePath =
    ''' Application.StartupPath); under the test runner that is the runner's folder, so the file is put there
    ''' as the host has it beside itself.
    ''' </summary>
    Shared Sub New()
        ' The shared constructor runs once before the class is first used. It copies the settings
        ' file only when none is there, so an existing file is never overwritten.
        Dim ini = Path.Combine(Application.StartupPath, DbConFile)
        If Not File.Exists(ini) Then File.Copy(Path.Combine(ProgramDir(), DbConFile), ini)
    End Sub

    Private Shared Function SignIn(id As String) As userRecord
        ' BasePath is cleared and the connection loaded again before each sign-in. SignIn fills
        ' the record through its ByRef argument, and the test fails at once if the ID cannot sign
        ' in.
        BasePath = ""
        DbConLoad(True)
        Dim user As userRecord
        Assert.True(host.Host.SignIn(id, user))
        Return user
    End Function

    Private Shared Sub Exec(sql As String, ParamArray args As Object())
        ' Arguments become the parameters @0, @1 and so on, in order. The connection moves to
        ' cs2002 only when it is on another database; jinryo01 tables are named with their
        ' database.
        Using cmd As New MySqlCommand(sql, myCon)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@" & i, args(i))
            Next
            If myCon.Database <> "cs2002" Then myCon.ChangeDatabase("cs2002")
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Scalar(sql As String, ParamArray args As Object()) As String
        Using cmd As New MySqlCommand(sql, myCon)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@" & i, args(i))
            Next
            If myCon.Database <> "cs2002" Then myCon.ChangeDatabase("cs2002")
            Dim v = cmd.ExecuteScalar()
            ' A missing row or NULL gives "", so tests compare plain strings. For example,
            ' GROUP_CONCAT over notes that were deleted returns NULL and reads as "".
            Return If(v Is Nothing OrElse IsDBNull(v), "", CStr(v))
        End Using
    End Function

    ''' <summary>Calls the clsBojo Show method as the host does and returns the screen it opened.</summary>
    Private Shared Function Open(Of T As Form)(show As String, user As userRecord) As T
        ' CallByName calls the clsBojo Show method named by show, with the user, as the host does.
        ' The newest open form of type T is the screen it opened.
        CallByName(New elveNix.clsBojo(), show, CallType.Method, user)
        Dialogs.Pump(100)
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    Private Shared Sub Invoke(target As Object, method As String, ParamArray args As Object())
        ' The arguments go to the handler as given, normally its sender and e.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    Private Shared Function Jumin(plain As String) As String
        ' Resident numbers are stored encrypted by EncryptValue, and the rows mark this with
        ' enctype '1'.
        Return EncryptValue(plain)
    End Function

    ' ---- 인적사항출력 -------------------------------------------------------------------------------------

    Private Shared Sub MakePatients()
        ' Three patients each get a wj row and a bh row. The bh row is built from the wj row, so
        ' bh_wjauto takes the generated wj_auto. Their types are 04, 06 and 04. One 사업장 row of
        ' type 04 gives the name shown for T9701.
        SignIn("ADMINISTRATOR")
        Exec("DELETE FROM bh WHERE bh_chart LIKE '000970%'")
        Exec("DELETE FROM wj WHERE wj_chart LIKE '000970%'")
        Exec("DELETE FROM jh WHERE jh_saupkiho = 'T9701'")
        Dim rows = {({"00097001", "한국인", "8001011234567", "04"}), ({"00097002", "일반인", "9102022345678", "06"}), ({"00097003", "외국인", "7703035123456", "04"})}
        For Each r In rows
            Exec("INSERT INTO wj (wj_chart, wj_suname, wj_jumin, wj_enctype, wj_post, wj_juso, wj_fymd, wj_lymd) VALUES (@0, @1, @2, '1', '97001', '테스트시 지번동 1-1', '20240101', '20240102')",
                 r(0), r(1), Jumin(r(2)))
            Exec("INSERT INTO bh (bh_chart, bh_wjauto, bh_chymd, bh_yuhyung, bh_piboname, bh_saupkiho) SELECT wj_chart, wj_auto, '20240101', @1, wj_suname, 'T9701' FROM wj WHERE wj_chart = @0",
                 r(0), r(3))
        Next
        Exec("INSERT INTO jh (jh_saupkiho, jh_yuhyung, jh_saupmyung) VALUES ('T9701', '04', '테스트상사')")
    End Sub

    ''' <summary>
    ''' With ChkChart cleared, the two chart boxes bound the search to the three test charts. The
    ''' result sheet is returned.
    ''' </summary>
    Private Shared Function SearchPatients(f As elveNix.FrmPersonaloutput) As FarPoint.Win.Spread.SheetView
        f.ChkChart.Checked = False
        f.TxtStchart.Text = "00097001"
        f.TxtEndchart.Text = "00097003"
        f.BtnStart1.PerformClick()
        Return f.sprList.Sheets(0)
    End Function

    <Fact>
    Public Sub PersonalOutput_ListsPatientsWithMaskedIdsTypesAndTotals()
        MakePatients()
        Dim f = Open(Of elveNix.FrmPersonaloutput)("ShowPersonaloutput", SignIn("ADMINISTRATOR"))
        Try
            Dim sh = SearchPatients(f)
            ' Three patients, then the 한국인 / 외국인 / 총건수 lines (the third is foreign: 7th digit 5).
            Assert.Equal(6, sh.RowCount)
            Assert.Equal("00097001", sh.Cells(0, 0).Text)
            ' The masked number keeps the first six digits, a hyphen and the seventh digit, then
            ' shows asterisks.
            Assert.Equal("800101-1******", sh.Cells(0, 2).Text)
            Assert.Equal("테스트상사", sh.Cells(0, 6).Text)
            Assert.Equal("770303-5******", sh.Cells(2, 2).Text)
            ' Among 한국인, only 00097001 is type 04 (00097002 is 06), which makes one 보험. 외국인 has
            ' 00097003, and the total is 3.
            Assert.StartsWith("한국인 : 보험 1명", sh.Cells(3, 0).Text)
            Assert.StartsWith("외국인 : 보험 1명", sh.Cells(4, 0).Text)
            Assert.Contains("전체 3명", sh.Cells(5, 0).Text)

            ' Types: 보험 only; foreigners only.
            f.ChkType.Checked = False
            f.ChkBoheom.Checked = True
            Dim only04 = SearchPatients(f)
            Assert.Equal({"00097001", "00097003"}, {only04.Cells(0, 0).Text, only04.Cells(1, 0).Text})
            f.ChkForeigner.Checked = True
            Dim foreign = SearchPatients(f)
            Assert.Equal("00097003", foreign.Cells(0, 0).Text)
            Assert.Contains("전체 1명", foreign.Cells(foreign.RowCount - 1, 0).Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PersonalOutput_SavesTheListToExcel()
        MakePatients()
        Dim f = Open(Of elveNix.FrmPersonaloutput)("ShowPersonaloutput", SignIn("ADMINISTRATOR"))
        Dim xls = Path.Combine(Path.GetTempPath(), "msgt_" & Guid.NewGuid().ToString("N") & ".xls")
        Try
            SearchPatients(f)
            ' RoptExcel sends 출력 to an Excel file, and the save dialog is given the temporary
            ' name.
            f.RoptExcel.Checked = True
            Using d As New Dialogs(DialogResult.OK)
                d.OnDialog = Sub(dlg) Dialogs.TypeFileName(dlg, xls)
                f.BtnOutput1.PerformClick()
            End Using
            Using fs = File.OpenRead(xls)
                Dim wb As New NPOI.HSSF.UserModel.HSSFWorkbook(fs)
                Dim ws = wb.GetSheetAt(0)
                ' The file starts with the first patient row (no header row), and the total line
                ' lands in row 5 as in the grid.
                Assert.Equal("00097001", ws.GetRow(0).GetCell(0).ToString())
                Assert.Equal("800101-1******", ws.GetRow(0).GetCell(2).ToString())
                Assert.Contains("전체 3명", ws.GetRow(5).GetCell(0).ToString())
            End Using

            ' A search that finds no one leaves only the total line: saving says there is nothing to save.
            f.ChkType.Checked = False
            ' No test patient matches ChkHundred, so only the total line is left. 출력 then refuses
            ' with a message.
            f.ChkHundred.Checked = True
            Assert.Equal(1, SearchPatients(f).RowCount)
            Using d As New Dialogs(DialogResult.OK)
                f.BtnOutput1.PerformClick()
                Assert.Contains(d.Seen, Function(x) x.Contains("검색된 인적사항 데이터가 없습니다"))
            End Using
        Finally
            f.Close()
            File.Delete(xls)
        End Try
    End Sub

    <Fact>
    Public Sub PersonalOutput_AddressSearchFillsThePostcodeRange()
        MakePatients()
        Dim f = Open(Of elveNix.FrmPersonaloutput)("ShowPersonaloutput", SignIn("ADMINISTRATOR"))
        Try
            ' With ChkPostcode cleared the two post boxes bound the search, and jibun is chosen
            ' over doro addresses.
            f.ChkPostcode.Checked = False
            f.optjibun.Checked = True
            f.optdoro.Checked = False
            Using d As New Dialogs(DialogResult.OK)
                d.OnDialog = Sub(dlg)
                                 ' The address dialog gets 97001 in its first text box, its
                                 ' RunSearch runs, and 선택 is clicked. The same OnDialog answers
                                 ' both 우편번호 buttons, so both boxes get 97001.
                                 Dialogs.AllControls(dlg).OfType(Of TextBox)().First().Text = "97001"
                                 Invoke(dlg, "RunSearch")
                                 Dialogs.AllControls(dlg).OfType(Of Button)().First(Function(b) b.Text = "선택").PerformClick()
                             End Sub
                f.BtnWoo1.PerformClick()
                f.BtnWoo2.PerformClick()
            End Using
            Assert.Equal("97001", f.txtPost1.Text)
            Assert.Equal("97001", f.txtPost2.Text)
            ' The range then narrows the list to those patients.
            f.BtnStart1.PerformClick()
            Assert.Equal("00097001", f.sprList.Sheets(0).Cells(0, 0).Text)
            Assert.Contains("전체 3명", f.sprList.Sheets(0).Cells(f.sprList.Sheets(0).RowCount - 1, 0).Text)
        Finally
            f.Close()
        End Try
    End Sub

    ' ---- Data Export ---------------------------------------------------------------------------------------

    Private Shared Function ReadExport(dir As String, name As String) As String()
        ' Exports are read as code page 949 (Korean) from backup\ExportData under the given
        ' folder.
        Return File.ReadAllLines(Path.Combine(dir, "backup", "ExportData", name), Encoding.GetEncoding(949))
    End Function

    ''' <summary>Opens Data Export with the backup folder under a new temporary folder and unlocks it.</summary>
    Private Shared Function OpenExport(ByRef dir As String) As elveNix.frmDataExport
        dir = Path.Combine(Path.GetTempPath(), "msgt_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' The current directory becomes the new folder, so the export writes its files beneath it.
        ' The folder is returned through dir for the test's cleanup.
        Environment.CurrentDirectory = dir
        Dim f = Open(Of elveNix.frmDataExport)("ShowDataExport", SignIn("ADMINISTRATOR"))
        ' The export tabs stay locked until the password is typed and the Enter handler runs.
        Assert.False(f.tabExport.Enabled)
        f.txtPassword.Text = "%click45901%"
        Invoke(f, "txtPassword_KeyDown", f.txtPassword, New KeyEventArgs(Keys.Enter))
        Assert.True(f.tabExport.Enabled)
        Return f
    End Function

    Private Shared Sub MakeVisits()
        MakePatients()
        Exec("DELETE FROM jinryo01.jr202311 WHERE jr_chart LIKE '000970%'")
        Exec("DELETE FROM jinryo01.jc202311 WHERE jc_chart LIKE '000970%'")
        Exec("DELETE FROM jinryo01.jy202311 WHERE jy_chart LIKE '000970%'")
        ' One visit is written into the month's tables, with a memo holding a CRLF and two order
        ' lines on days 5 and 25. With 월분리 those fall into the two halves of the month.
        Exec("INSERT INTO jinryo01.jr202311 (jr_chart, jr_ymd, jr_suname, jr_jumin, jr_enctype) VALUES ('00097001', '20231105', '한국인', @0, '1')", Jumin("8001011234567"))
        Exec("INSERT INTO jinryo01.jc202311 (jc_chart, jc_ymd, jc_memo) VALUES ('00097001', '20231105', @0)", "첫줄" & vbCrLf & "둘째줄")
        Exec("INSERT INTO jinryo01.jy202311 (jy_chart, jy_ymd, jy_dd, jy_yscode) VALUES ('00097001', '20231105', '05', 'T97A'), ('00097001', '20231125', '25', 'T97B')")
    End Sub

    <Fact>
    Public Sub DataExport_WritesTheBaseTablesTabSeparatedWithPlainIds()
        MakePatients()
        Dim dir As String = Nothing
        Dim cwd = Environment.CurrentDirectory
        Dim f = OpenExport(dir)
        Try
            f.tabExport.SelectedTab = f.TabKicho
            ' Only the 인적사항 (wj) and 사업장기호 (jh) tables are ticked.
            For Each c In {f.chkJh, f.chkYs, f.chkMc, f.chkWj, f.chkIt, f.chkSjc}
                c.Checked = (c Is f.chkWj OrElse c Is f.chkJh)
            Next
            f.cmdStart.PerformClick()

            Dim wj = ReadExport(dir, "인적사항1.txt")
            ' The first line holds the column names separated by tabs, and wj_auto comes first.
            Dim head = wj(0).Split(ControlChars.Tab)
            Assert.Equal("wj_auto", head(0))
            Assert.DoesNotContain("wjjumin", head)
            ' The row is found by its quoted chart number, and it must have as many fields as the
            ' header.
            Dim row = wj.First(Function(l) l.Contains("""00097003""")).Split(ControlChars.Tab)
            Assert.Equal(head.Length, row.Length)
            ' Strings quoted, numbers bare, the resident number decrypted.
            Assert.Matches("^\d+$", row(0))
            Assert.Equal("""7703035123456""", row(Array.IndexOf(head, "wj_jumin")))
            ' The 사업장 line is exactly three quoted fields separated by tabs.
            Assert.Contains(ReadExport(dir, "사업장기호.txt"), Function(l) l = """T9701""" & vbTab & """04""" & vbTab & """테스트상사""")
        Finally
            f.Close()
            Environment.CurrentDirectory = cwd
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub DataExport_WritesVisitTablesPerMonthAndIntoOneFile()
        MakeVisits()
        Dim dir As String = Nothing
        Dim cwd = Environment.CurrentDirectory
        Dim f = OpenExport(dir)
        Try
            f.tabExport.SelectedTab = f.TabJinryo
            ' Start and end are the same month, so one month is exported.
            f.txtSyy.Text = "2023" : f.txtSmm.Text = "11" : f.txtEyy.Text = "2023" : f.txtEmm.Text = "11"
            f.chkMonthSlice.Checked = True
            f.cmdStart.PerformClick()

            Dim jr = ReadExport(dir, "01사업자진료명단202311.txt")
            Assert.Contains(jr, Function(l) l.Contains("""00097001""") AndAlso l.Contains("""8001011234567"""))
            ' A line break inside a value is written as the text \r\n.
            Assert.Contains(ReadExport(dir, "01사업자진료참고202311.txt"), Function(l) l.Contains("""첫줄\r\n둘째줄"""))
            ' 월분리: both halves of the month in one file, each with its header.
            Dim jy = ReadExport(dir, "01사업자진료내역202311.txt")
            ' 월분리 writes the two halves into one file, each starting with its own header, so two
            ' header lines appear. The day-5 line comes before the day-25 line.
            Assert.True(jy.Count(Function(l) l.StartsWith("jy_auto")) = 2)
            Assert.True(Array.FindIndex(jy, Function(l) l.Contains("T97A")) < Array.FindIndex(jy, Function(l) l.Contains("T97B")))

            ' With chkOneFile the months go into one file named with a 양방 prefix and no month.
            f.chkOneFile.Checked = True
            f.cmdStart.PerformClick()
            Assert.Contains(ReadExport(dir, "양방01사업자진료명단.txt"), Function(l) l.Contains("""8001011234567"""))
        Finally
            f.Close()
            Environment.CurrentDirectory = cwd
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub DataExport_WritesChartRecordsOfTheMonthRange()
        SignIn("ADMINISTRATOR")
        Exec("DELETE FROM progressnote WHERE prog_chart = '00097001'")
        ' One progress note falls in the month and one in the month after. The export of the
        ' chosen range must leave out the second.
        Exec("INSERT INTO progressnote (prog_chart, prog_ymd, prog_neyong) VALUES ('00097001', '20231105', '경과 T97'), ('00097001', '20231205', '경과 T97 다음달')")
        Dim dir As String = Nothing
        Dim cwd = Environment.CurrentDirectory
        Dim f = OpenExport(dir)
        Try
            f.tabExport.SelectedTab = f.TabJinryo
            f.txtSyy.Text = "2023" : f.txtSmm.Text = "11" : f.txtEyy.Text = "2023" : f.txtEmm.Text = "11"
            f.cmdLog.PerformClick()
            Dim lines = ReadExport(dir, "경과기록.txt")
            Assert.Contains(lines, Function(l) l.Contains("""경과 T97"""))
            Assert.DoesNotContain(lines, Function(l) l.Contains("다음달"))
        Finally
            f.Close()
            Environment.CurrentDirectory = cwd
            Directory.Delete(dir, True)
        End Try
    End Sub

    ' ---- 쪽지 ---------------------------------------------------------------------------------------------

    Private Shared ReadOnly Today8 As String = Date.Today.ToString("yyyyMMdd")

    ''' <summary>Users MSGT01 (department 11, ward 97) and MSGT02 (06); workstations MSGT-PC1 (ward 97),
    ''' MSGT-PC2 and the kiosk MSGT-PC3 left out of notes; no notes of theirs yet.</summary>
    Private Shared Sub MakeNoteUsers()
        SignIn("ADMINISTRATOR")
        ' INSERT IGNORE keeps rows an earlier run left. MSGT-PC3 is marked with
        ' computer_excludingmessages '1'. MSGT01 is in department 11 with 97 in user_jinchal.
        Exec("INSERT IGNORE INTO member (user_id, user_name, user_bu, user_jinchal, user_jungji) VALUES ('MSGT01', '테스트일', '11', '97', '99991231'), ('MSGT02', '테스트이', '06', '01', '99991231')")
        Exec("INSERT IGNORE INTO computer (computer_name, computer_uname, computer_bigo, computer_excludingmessages) VALUES ('MSGT-PC1', 'T97 스테이션', '1197', '0'), ('MSGT-PC2', 'T97 원무', '0197', '0'), ('MSGT-PC3', 'T97 키오스크', '0197', '1')")
        ' The notes are cleared so each test starts with none.
        Exec("DELETE FROM me WHERE me_songsin LIKE 'MSGT%' OR me_susin LIKE 'MSGT%' OR me_neyong LIKE 'T97%'")
    End Sub

    ''' <summary>A note: gubun "1" between user IDs, "" to a workstation.</summary>
    Private Shared Sub Note(songsin As String, susin As String, gubun As String, text As String, time As String, Optional chk As String = "0",
                            Optional ymd As String = Nothing, Optional datagubun As String = "")
        ' gubun "1" addresses a user ID and "" a workstation. chk "0" is unread and "1" read. The
        ' time text orders the notes.
        Exec("INSERT INTO me (me_ymd, me_gubun, me_songsin, me_susin, me_time, me_neyong, me_chk, me_datagubun) VALUES (@0, @1, @2, @3, @4, @5, @6, @7)",
             If(ymd, Today8), gubun, songsin, susin, time, text, chk, datagubun)
    End Sub

    ''' <summary>
    ''' Column 4 holds the note text; -1 means the list does not show it.
    ''' </summary>
    Private Shared Function NoteRow(f As elveNix.frmMessage, text As String) As Integer
        Dim sh = f.sprMe.Sheets(0)
        For r = 0 To sh.RowCount - 1
            If sh.Cells(r, 4).Text = text Then Return r
        Next
        Return -1
    End Function

    Private Shared Function Chk(text As String) As String
        ' The me_chk values of all notes with this text, joined by commas. A deleted note gives
        ' "".
        Return Scalar("SELECT GROUP_CONCAT(me_chk) FROM me WHERE me_neyong = @0", text)
    End Function

    Private Shared Sub DoubleClick(f As elveNix.frmMessage, row As Integer)
        ' The double click goes to column 4 of the given row, the text column.
        Invoke(f, "sprMe_CellDoubleClick", f.sprMe, New FarPoint.Win.Spread.CellClickEventArgs(f.sprMe, row, 4, 0, 0, MouseButtons.Left, False, False))
    End Sub

    <Fact>
    Public Sub Notes_ListUnreadOfUserAndWorkstation_OpeningMarksRead()
        MakeNoteUsers()
        ' There are four notes: an unread one to MSGT01's ID, an unread one to this workstation
        ' (COMNAME), a read one and one to another user. Only the first two may be listed.
        Note("MSGT02", "MSGT01", "1", "T97 아이디로 온 쪽지", "10:00:01 001")
        Note("MSGT-PC2", COMNAME, "", "T97 이 컴퓨터로 온 쪽지", "10:00:02 002")
        Note("MSGT02", "MSGT01", "1", "T97 읽은 쪽지", "10:00:03 003", "1")
        Note("MSGT02", "MSGT02", "1", "T97 남의 쪽지", "10:00:04 004")
        Dim f = Open(Of elveNix.frmMessage)("ShowMessage", SignIn("MSGT01"))
        Try
            Dim sh = f.sprMe.Sheets(0)
            Dim byId = NoteRow(f, "T97 아이디로 온 쪽지"), byPc = NoteRow(f, "T97 이 컴퓨터로 온 쪽지")
            Assert.True(byId >= 0 AndAlso byPc >= 0)
            Assert.Equal(-1, NoteRow(f, "T97 읽은 쪽지"))
            Assert.Equal(-1, NoteRow(f, "T97 남의 쪽지"))
            ' The sender column shows the ID with the user's name, or the computer name with its
            ' computer_uname.
            Assert.Equal("MSGT02 (테스트이)", sh.Cells(byId, 1).Text)
            Assert.Equal("MSGT-PC2 (T97 원무)", sh.Cells(byPc, 1).Text)

            ' Opening the workstation note, then the user's note: each is shown and marked read.
            DoubleClick(f, byPc)
            Assert.Equal("T97 이 컴퓨터로 온 쪽지", f.txtNeyong.Text)
            Assert.Equal("MSGT-PC2", f.txtSender.Text)
            ' The row is found again by text so any reordering after the first open does not
            ' matter.
            DoubleClick(f, NoteRow(f, "T97 아이디로 온 쪽지"))
            Assert.Equal("MSGT02", f.txtSender.Text)
            Assert.Equal("1", Chk("T97 아이디로 온 쪽지"))
            Assert.Equal("1", Chk("T97 이 컴퓨터로 온 쪽지"))

            ' The check box marks read too; the list then shows unread notes only.
            Note("MSGT02", "MSGT01", "1", "T97 체크할 쪽지", "10:00:05 005")
            ' TagMessage(False) reloads the list, which drops read notes. Ticking column 0 of a
            ' note marks it read too.
            f.TagMessage(False)
            Assert.Equal(-1, NoteRow(f, "T97 아이디로 온 쪽지"))
            Dim r = NoteRow(f, "T97 체크할 쪽지")
            Invoke(f, "sprMe_ButtonClicked", f.sprMe, New FarPoint.Win.Spread.EditorNotifyEventArgs(f.sprMe, Nothing, r, 0))
            Assert.Equal("1", Chk("T97 체크할 쪽지"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Notes_DeleteByKeyMenuAndBlock()
        MakeNoteUsers()
        ' Six notes with rising times. The list shows the newest first: 6, 5, 4, 3, 2, 1.
        For i = 1 To 6
            Note("MSGT02", "MSGT01", "1", "T97 지울 쪽지 " & i, "10:00:1" & i & " 000")
        Next
        Dim f = Open(Of elveNix.frmMessage)("ShowMessage", SignIn("MSGT01"))
        Try
            Dim sh = f.sprMe.Sheets(0)
            Dim count = sh.RowCount
            sh.SetActiveCell(NoteRow(f, "T97 지울 쪽지 1"), 4)
            ' Delete removes the active note from the table and from the list.
            Invoke(f, "sprMe_KeyDown", f.sprMe, New KeyEventArgs(Keys.Delete))
            Assert.Equal("", Chk("T97 지울 쪽지 1"))
            Assert.Equal(count - 1, sh.RowCount)

            sh.SetActiveCell(NoteRow(f, "T97 지울 쪽지 2"), 4)
            ' The menu handler, called with btnSelectD as sender, deletes the active note and
            ' leaves no blank row behind.
            Invoke(f, "MenuClick", f.btnSelectD, EventArgs.Empty)
            Assert.Equal("", Chk("T97 지울 쪽지 2"))
            Assert.Equal(count - 2, sh.RowCount)
            Assert.Equal(-1, NoteRow(f, ""))

            ' Block delete of two ranges, the lower one selected first (newest first: 6 5 4 3 …).
            sh.ClearSelection()
            ' AddSelection takes row, column, row count and column count. Note 3 alone is selected
            ' first, then 6 and 5. Deleting both ranges must remove exactly those three, even
            ' though the row indices shift after the first delete. Note 4, between them, stays,
            ' and the list ends five rows shorter.
            sh.AddSelection(NoteRow(f, "T97 지울 쪽지 3"), 0, 1, 1)
            sh.AddSelection(NoteRow(f, "T97 지울 쪽지 6"), 0, 2, 1)
            Invoke(f, "MenuClick", f.btnBlockD, EventArgs.Empty)
            Assert.Equal("", Chk("T97 지울 쪽지 6") & Chk("T97 지울 쪽지 5") & Chk("T97 지울 쪽지 3"))
            Assert.Equal("0", Chk("T97 지울 쪽지 4"))
            Assert.Equal(count - 5, sh.RowCount)
            Assert.True(NoteRow(f, "T97 지울 쪽지 4") >= 0)
        Finally
            f.Close()
        End Try
    End Sub

    Private Shared Function RecipientRow(sh As FarPoint.Win.Spread.SheetView, col As Integer, text As String) As Integer
        For r = 0 To sh.RowCount - 1
            If sh.Cells(r, col).Text = text Then Return r
        Next
        Return -1
    End Function

    <Fact>
    Public Sub Notes_SendToUsersAndWorkstations()
        MakeNoteUsers()
        Dim f = Open(Of elveNix.frmMessage)("ShowMessage", SignIn("MSGT01"))
        Try
            ' Tab 1 is the send tab. Users are listed on sheet 0 and workstations on sheet 1 of
            ' the same grid.
            f.tabMessage.SelectedTabIndex = 1
            f.tabGubun.SelectedTab = f.tabiId
            Dim users = f.sprComputer.Sheets(0)
            ' The department combo opens on 99, all departments: users of departments 01 and 06 are listed.
            Assert.Equal("99  전부서", f.cmbBu.Text)
            Assert.True(RecipientRow(users, 2, "ADMINISTRATOR") >= 0 AndAlso RecipientRow(users, 2, "MSGT02") >= 0)
            ' The signed-in user is not a recipient.
            Assert.Equal(-1, RecipientRow(users, 2, "MSGT01"))
            ' Ticking column 0 picks a recipient. 전송 reports each recipient as ID[name], stores a
            ' gubun-1 unread note and clears the box.
            users.Cells(RecipientRow(users, 2, "MSGT02"), 0).Value = True
            f.txtNeyong1.Text = "T97 아이디로 보냄"
            Using d As New Dialogs(DialogResult.OK)
                f.btnOk.PerformClick()
                Assert.Contains(d.Seen, Function(x) x.Contains("MSGT02[테스트이]"))
            End Using
            Assert.Equal("1|MSGT01|MSGT02|0", Scalar("SELECT CONCAT_WS('|', me_gubun, me_songsin, me_susin, me_chk) FROM me WHERE me_neyong = 'T97 아이디로 보냄'"))
            Assert.Equal("", f.txtNeyong1.Text)

            f.tabGubun.SelectedTab = f.TabItem7
            Dim pcs = f.sprComputer.Sheets(1)
            ' This workstation and the kiosk are not recipients.
            Assert.Equal(-1, RecipientRow(pcs, 3, COMNAME))
            Assert.Equal(-1, RecipientRow(pcs, 3, "MSGT-PC3"))
            pcs.Cells(RecipientRow(pcs, 3, "MSGT-PC1"), 0).Value = True
            pcs.Cells(RecipientRow(pcs, 3, "MSGT-PC2"), 0).Value = True
            f.txtNeyong1.Text = "T97 컴퓨터로 보냄"
            Using d As New Dialogs(DialogResult.OK)
                f.btnOk.PerformClick()
            End Using
            ' One row per workstation, with an empty gubun, so CONCAT_WS starts each with "|".
            ' GROUP_CONCAT joins the two rows with a comma, ordered by recipient.
            Assert.Equal("|" & COMNAME & "|MSGT-PC1,|" & COMNAME & "|MSGT-PC2",
                         Scalar("SELECT GROUP_CONCAT(CONCAT_WS('|', me_gubun, me_songsin, me_susin) ORDER BY me_susin) FROM me WHERE me_neyong = 'T97 컴퓨터로 보냄'"))

            ' A department narrows the users; only department 11 has wards, and a ward narrows the workstations.
            f.tabGubun.SelectedTab = f.tabiId
            ' Department 06 keeps MSGT02 listed and has no ward combo. Department 11 enables it,
            ' and the workstations narrow to MSGT-PC1 (bigo '1197'), dropping MSGT-PC2 ('0197').
            f.cmbBu.SelectedValue = "06"
            Assert.True(RecipientRow(users, 2, "MSGT02") >= 0)
            Assert.False(f.cmbsebu.Enabled)
            f.tabGubun.SelectedTab = f.TabItem7
            f.cmbBu.SelectedValue = "11"
            Assert.True(f.cmbsebu.Enabled)
            Assert.True(RecipientRow(pcs, 3, "MSGT-PC1") >= 0)
            Assert.Equal(-1, RecipientRow(pcs, 3, "MSGT-PC2"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Notes_ReplyInPlaceGoesBackTheWayTheNoteCame()
        MakeNoteUsers()
        Note("MSGT02", "MSGT01", "1", "T97 아이디 쪽지", "10:00:21 000")
        Note("MSGT-PC2", COMNAME, "", "T97 컴퓨터 쪽지", "10:00:22 000")
        Dim f = Open(Of elveNix.frmMessage)("ShowMessage", SignIn("MSGT01"))
        Try
            DoubleClick(f, NoteRow(f, "T97 아이디 쪽지"))
            f.txtNeyong.Text = "T97 아이디 답장"
            ' 답장 answers the opened note the way it came: to MSGT02 as a gubun-1 note for the ID
            ' note, and from COMNAME to MSGT-PC2 with an empty gubun for the workstation note.
            f.BtnAnswer.PerformClick()
            DoubleClick(f, NoteRow(f, "T97 컴퓨터 쪽지"))
            f.txtNeyong.Text = "T97 컴퓨터 답장"
            f.BtnAnswer.PerformClick()
            Assert.Equal("1|MSGT01|MSGT02", Scalar("SELECT CONCAT_WS('|', me_gubun, me_songsin, me_susin) FROM me WHERE me_neyong = 'T97 아이디 답장'"))
            Assert.Equal("|" & COMNAME & "|MSGT-PC2", Scalar("SELECT CONCAT_WS('|', me_gubun, me_songsin, me_susin) FROM me WHERE me_neyong = 'T97 컴퓨터 답장'"))

            ' 전달: the note goes to the send tab with its sender's workstation ticked.
            Note("MSGT-PC2", COMNAME, "", "T97 전달할 쪽지", "10:00:23 000")
            ' The new note needs the list reloaded before it can be opened.
            f.TagMessage(False)
            DoubleClick(f, NoteRow(f, "T97 전달할 쪽지"))
            f.BtnDeliver.PerformClick()
            Assert.Equal(1, f.tabMessage.SelectedTabIndex)
            Assert.Equal("T97 전달할 쪽지", f.txtNeyong1.Text)
            Dim pcs = f.sprComputer.Sheets(1)
            Assert.Equal(True, pcs.Cells(RecipientRow(pcs, 3, "MSGT-PC2"), 0).Value)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>How many separate stretches of yellow highlight (from left to right) the grid shows.</summary>
    Private Shared Function HighlightedRuns(spr As Control) As Integer
        ' The grid is drawn into a bitmap. Each pixel column counts as yellow if any of its pixels
        ' is exactly Color.Yellow. A run starts at a yellow column whose left neighbour is not;
        ' for example the pattern 0110011 gives 2.
        Using bmp As New Bitmap(spr.Width, spr.Height)
            spr.DrawToBitmap(bmp, New Rectangle(0, 0, spr.Width, spr.Height))
            Dim yellow = Enumerable.Range(0, bmp.Width).Select(Function(x) Enumerable.Range(0, bmp.Height).Any(Function(y) bmp.GetPixel(x, y).ToArgb() = Color.Yellow.ToArgb())).ToList()
            Return Enumerable.Range(0, yellow.Count).Count(Function(x) yellow(x) AndAlso (x = 0 OrElse Not yellow(x - 1)))
        End Using
    End Function

    <Fact>
    Public Sub Notes_HistorySearchAndReplyThroughSendView()
        MakeNoteUsers()
        ' The read received note holds both words. The unread one does not, and the third was sent
        ' by MSGT01.
        Note("MSGT02", "MSGT01", "1", "T97 사과와 배", "10:00:31 000", "1")
        Note("MSGT02", "MSGT01", "1", "T97 포도", "10:00:32 000")
        Note("MSGT01", "MSGT02", "1", "T97 보낸 사과와", "10:00:33 000")
        Dim f = Open(Of elveNix.frmMessage)("ShowMessage", SignIn("MSGT01"))
        Try
            f.tabMessage.SelectedTabIndex = 2
            ' Received notes of every read state from yesterday to today are searched for "사과와 배".
            ' Only the first note matches.
            f.optReceive.Checked = True : f.optSend.Checked = False
            f.optOpenAll.Checked = True : f.optOpen.Checked = False : f.optOpenNot.Checked = False
            f.dtpSymd.Value = Date.Today.AddDays(-1) : f.dtpEymd.Value = Date.Today
            f.txtSearchText.Text = "사과와 배"
            f.btnSeek.PerformClick()
            Dim sh = f.sprMessage.Sheets(0)
            Assert.Equal(1, sh.RowCount)
            Assert.Equal("MSGT02 (테스트이)", sh.Cells(0, 0).Text)
            ' Column 4 shows 확인 because the note's me_chk is 1.
            Assert.Equal("확인", sh.Cells(0, 4).Text)
            ' The matched words are highlighted (rich text): the note's Korean reads back from the RTF, and the
            ' grid shows the two words each on its yellow highlight.
            Assert.IsType(Of FarPoint.Win.Spread.CellType.RichTextCellType)(sh.Cells(0, 5).CellType)
            Using rtb As New RichTextBox
                rtb.Rtf = CStr(sh.Cells(0, 5).Value)
                Assert.Equal("T97 사과와 배", rtb.Text.TrimEnd())
            End Using
            ' The two matched words, split by a space, give two separate yellow runs.
            Assert.Equal(2, HighlightedRuns(f.sprMessage))

            ' Reply from the received list: SendView shows the sender and quotes the note.
            sh.SetActiveCell(0, 5)
            ' 쪽지전송 on the active row opens SendView addressed to the sender, with the note quoted
            ' below an Original Message line.
            f.쪽지전송.PerformClick()
            Dim v = Application.OpenForms.OfType(Of elveNix.SendView)().Last()
            Assert.Equal("MSGT02 (테스트이)", v.Reciever)
            Assert.Contains("-----Original Message-----", v.NewMessage)
            Assert.Contains("From: MSGT02 (테스트이)", v.NewMessage)
            Assert.EndsWith("T97 사과와 배", v.NewMessage)
            ' The reply text goes before the quote. Sending hides the view and stores one gubun-1
            ' note whose text starts with the reply and ends with the quoted note.
            v.NewMessage = "T97 회신" & v.NewMessage
            v.btnSend.PerformClick()
            Dialogs.Pump(100)
            Assert.False(v.Visible)
            Dim saved = Scalar("SELECT CONCAT_WS('|', me_gubun, me_songsin, me_susin, me_neyong) FROM me WHERE me_neyong LIKE 'T97 회신%'")
            Assert.StartsWith("1|MSGT01|MSGT02|T97 회신", saved)
            Assert.EndsWith("T97 사과와 배", saved)

            ' From the sent list the reply goes to the recipient with nothing quoted; an empty one is refused.
            f.optSend.Checked = True : f.optReceive.Checked = False
            f.btnSeek.PerformClick()
            Assert.Equal("MSGT02 (테스트이)", sh.Cells(0, 1).Text)
            sh.SetActiveCell(0, 5)
            f.쪽지전송.PerformClick()
            Dim empty = Application.OpenForms.OfType(Of elveNix.SendView)().Last()
            Assert.Equal("", empty.NewMessage)
            Using d As New Dialogs(DialogResult.OK)
                empty.btnSend.PerformClick()
                Assert.Contains(d.Seen, Function(x) x.Contains("전송할 내용을 입력하세요"))
            End Using
            Assert.True(empty.Visible)
            ' The refused send stored nothing: the only MSGT01 to MSGT02 notes are the test note
            ' and the reply.
            Assert.Equal("2", Scalar("SELECT COUNT(*) FROM me WHERE me_songsin = 'MSGT01' AND me_susin = 'MSGT02'"))
            empty.Close()
        Finally
            f.Close()
        End Try
    End Sub

    ' ---- 처방 변경내역 조회 -----------------------------------------------------------------------------

    <Fact>
    Public Sub OrderChanges_SearchAddedDcAndProgressNotesByDateAndWard()
        MakeNoteUsers()
        ' Station 97 gets wards 971 and 972, and INSERT IGNORE keeps the rows of an earlier run.
        Exec("INSERT IGNORE INTO bsbase (bsb_index, bsb_station, bsb_stationname, bsb_ward) VALUES ('2', '97', 'T97병동', '971'), ('2', '97', 'T97병동', '972')")
        Exec("DELETE FROM addorder WHERE ad_chart LIKE '000970%'")
        ' ad_bscode starts with the ward. Of the six rows, three are listed: the 00 order, the 10
        ' order and the 00 order with NULL ad_etc2. The 01 order, ward 501 and the next day's
        ' order drop out. 971010101 shows as 971/0101/01, and the trailing slash of ad_etc2 is
        ' cut.
        Exec("INSERT INTO addorder (ad_index, ad_bscode, ad_ymd, ad_chart, ad_suname, ad_message, ad_indate, ad_etc2) VALUES " &
             "('00', '971010101', '20231105', '00097001', '한국인', 'T97 수액', '20231105093000', '약제과/'), " &
             "('10', '972020201', '20231105', '00097002', '일반인', 'T97 PRN', '20231105100000', '약제과/임상병리과/'), " &
             "('01', '971010101', '20231105', '00097001', '한국인', 'T97 약국', '20231105110000', '약제과/'), " &
             "('00', '501010101', '20231105', '00097003', '외국인', 'T97 다른병동', '20231105120000', '약제과/'), " &
             "('00', '971010101', '20231106', '00097001', '한국인', 'T97 다음날', '20231106090000', '약제과/'), " &
             "('00', '971010101', '20231105', '00097004', '무구분', 'T97 구분없음', '20231105130000', NULL)")
        ' D/C notices are notes whose text carries the chart number. Datagubun A marks a 경과기록
        ' notice and B a 의사지시 notice.
        Note("MSGT-PC1", COMNAME, "", "T97 차트번호 : 00097001 한국인 처방 삭제", "11:00:01 000", "1", "20231105")
        Note("MSGT-PC2", COMNAME, "", "T97 차트번호 : 00097002 일반인 처방 삭제", "11:00:02 000", "1", "20231105")
        Note("MSGT-PC1", COMNAME, "", "T97 경과기록 알림", "11:00:03 000", "1", "20231105", "A")
        Note("MSGT-PC1", COMNAME, "", "T97 의사지시 알림", "11:00:04 000", "1", "20231105", "B")

        Dim f = Open(Of elveNix.frmOrderChang)("ShowOrderChang", SignIn("MSGT01"))
        Try
            f.dtiSymd.Value = New Date(2023, 11, 5) : f.dtiEymd.Value = New Date(2023, 11, 5)
            ' The Enter handler fills the station combo, and then station 97 is picked.
            Invoke(f, "cmbBs_Enter", f.cmbBs, EventArgs.Empty)
            f.cmbBs.SelectedItem = f.cmbBs.Items.Cast(Of Object).First(Function(x) CStr(x).StartsWith("97 "))
            f.btnSearch.PerformClick()
            ' Department 11 sees added and PRN orders of the chosen ward's rooms.
            Dim add = f.sprAdd.Sheets(0)
            Assert.Equal(3, add.RowCount)
            Assert.Equal({"2023-11-05", "00097001", "971/0101/01", "처방추가", "약제과", "T97 수액"},
                         {add.Cells(0, 0).Text, add.Cells(0, 1).Text, add.Cells(0, 3).Text, add.Cells(0, 4).Text, add.Cells(0, 5).Text, add.Cells(0, 6).Text})
            Assert.Equal({"PRN추가", "약제과/임상병리과"}, {add.Cells(1, 4).Text, add.Cells(1, 5).Text})
            ' An order saved without a category shows a blank 구분.
            Assert.Equal({"T97 구분없음", ""}, {add.Cells(2, 6).Text, add.Cells(2, 5).Text})

            f.tab.SelectedTab = f.tabiDC처방
            f.btnSearch.PerformClick()
            Dim dc = f.sprDC.Sheets(0)
            Assert.Contains("T97 차트번호 : 00097001 한국인 처방 삭제", Enumerable.Range(0, dc.RowCount).Select(Function(r) dc.Cells(r, 2).Text))
            Assert.Contains("T97 차트번호 : 00097002 일반인 처방 삭제", Enumerable.Range(0, dc.RowCount).Select(Function(r) dc.Cells(r, 2).Text))
            ' A chart number narrows the D/C notices.
            f.txtChart.Text = "00097002"
            f.btnSearch.PerformClick()
            Assert.Equal(1, dc.RowCount)
            f.txtChart.Text = ""

            f.tab.SelectedTab = f.tabi경과기록
            f.btnSearch.PerformClick()
            Assert.Contains("T97 경과기록 알림", Enumerable.Range(0, f.sprProgA.Sheets(0).RowCount).Select(Function(r) f.sprProgA.Sheets(0).Cells(r, 2).Text))
            Assert.DoesNotContain("T97 의사지시 알림", Enumerable.Range(0, f.sprProgA.Sheets(0).RowCount).Select(Function(r) f.sprProgA.Sheets(0).Cells(r, 2).Text))
            f.tab.SelectedTab = f.tabi의사지시기록
            f.btnSearch.PerformClick()
            Assert.Contains("T97 의사지시 알림", Enumerable.Range(0, f.sprProgB.Sheets(0).RowCount).Select(Function(r) f.sprProgB.Sheets(0).Cells(r, 2).Text))

            ' 취소 empties the grids.
            f.btnCancel.PerformClick()
            Assert.Equal(0, add.RowCount)
            Assert.Equal(0, dc.RowCount)
            ' A search after 취소 lists the notes again.
            f.tab.SelectedTab = f.tabi경과기록
            f.btnSearch.PerformClick()
            Assert.Contains("T97 경과기록 알림", Enumerable.Range(0, f.sprProgA.Sheets(0).RowCount).Select(Function(r) f.sprProgA.Sheets(0).Cells(r, 2).Text))
        Finally
            f.Close()
        End Try
    End Sub

End Class
