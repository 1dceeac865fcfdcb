Imports System.IO
Imports System.Reflection
Imports System.Text
Imports elveNix
Imports pelnodexModCommon
Imports pelnodexVarSetup.clsVarSetup
Imports Xunit

''' <summary>Opening the insurer's survey screens the way the host does (clsBojo), on db/12_nhic.sql's visits.</summary>
Friend Module NhicScreens

    ''' <summary>
    ''' Every screen test begins here: DbConLoad(True) prepares myCon before SignIn reads the
    ''' ADMINISTRATOR row. SignIn fills the record passed to it, and clsBojo's Show methods take
    ''' that record as the signed-in user.
    ''' </summary>
    Public Function SignedIn() As userRecord
        DbConLoad(True)
        Dim user As userRecord
        host.Host.SignIn("ADMINISTRATOR", user)
        Return user
    End Function

    ''' <summary>
    ''' The Show methods open their form without handing it back, so it is taken from
    ''' Application.OpenForms. Last picks the newest when an earlier form of the same type is still
    ''' open, and the call throws when none is.
    ''' </summary>
    Public Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' Runs a SELECT on the shared myCon in the named database. The survey work tables are read
    ''' from "test" and the patient-list tables from "cs2002".
    ''' </summary>
    Public Function Rows(sql As String, db As String) As DataTable
        Return My_SELECT(myCon, sql, db)
    End Function

    ''' <summary>
    ''' The survey work tables carry COMNAME in their names, with each hyphen turned into an
    ''' underscore, because a hyphen is not allowed in an unquoted MySQL table name: a COMNAME of
    ''' "A-B" gives nhiclistA_B.
    ''' </summary>
    Public Function Suffix() As String
        Return Replace(COMNAME, "-", "_")
    End Function

    ''' <summary>The lines of a text file the screens write under the program folder.</summary>
    Public Function OutputFile(folder As String, name As String) As String
        ' Only builds the path under Application.StartupPath; nothing is checked or read here, and
        ' OutputLines does the reading.
        Return Path.Combine(Application.StartupPath, folder, name)
    End Function

    ''' <summary>Removes an output file of an earlier run, so a test reads only what its job wrote.</summary>
    Public Sub Remove(folder As String, name As String)
        ' The Exists check also keeps File.Delete from throwing when the folder itself has not
        ' been made yet, as on a first run.
        If File.Exists(OutputFile(folder, name)) Then File.Delete(OutputFile(folder, name))
    End Sub

    ''' <summary>
    ''' Lines are decoded with the given encoding. The screens write in the Korean code page, so
    ''' reading the files as UTF-8 would garble the names the tests compare.
    ''' </summary>
    Public Function OutputLines(folder As String, name As String, enc As Encoding) As String()
        Return File.ReadAllLines(OutputFile(folder, name), enc)
    End Function

    ''' <summary>
    ''' Used both to decode the output lines and, in the fixed-width test, to count each line's
    ''' bytes, since a Hangul character takes two bytes in this code page.
    ''' </summary>
    Public ReadOnly Korean As Encoding = Encoding.GetEncoding("ks_c_5601-1987")

End Module

''' <summary>Runs 시작 of 진료비 실태조사 once (months 2025-06 and 2025-12, every chart).</summary>
Public Class NhicListRun
    ''' <summary>
    ''' The texts of the message boxes shown during the run, captured by Dialogs for NhicListTests
    ''' to check.
    ''' </summary>
    Public ReadOnly Seen As List(Of String)

    ''' <summary>
    ''' xUnit builds this fixture once for NhicListTests, so the start job runs a single time and
    ''' every test of the class reads what it stored. Dialogs answers OK to each message box, so
    ''' PerformClick comes back without a person at the screen.
    ''' </summary>
    Public Sub New()
        Call New clsBojo().ShowNhicList(SignedIn())
        Dim f = Opened(Of frmNhicList)()
        ' The two pickers choose the months the run covers; the seed's visits in other months,
        ' which the cost survey does find, are left out of nhiclist.
        f.dtpSym.Value = #6/1/2025#
        f.dtpEym.Value = #12/1/2025#
        Using d As New Dialogs(DialogResult.OK)
            f.cmdStart.PerformClick()
            ' Seen is taken inside the Using, while Dialogs still holds the texts of this run.
            Seen = d.Seen
        End Using
        ' Closing the form leaves the stored rows in the work tables for the tests to read.
        f.Close()
    End Sub
End Class

Public Class NhicListTests
    Implements IClassFixture(Of NhicListRun)

    ''' <summary>
    ''' Given by xUnit from IClassFixture, the same instance for every test of this class.
    ''' </summary>
    Private ReadOnly run As NhicListRun

    Public Sub New(run As NhicListRun)
        Me.run = run
    End Sub

    <Fact>
    Public Sub StartComputesEachStayAndVisitOfTheTwoMonthsAndStoresThem()
        Assert.Contains(run.Seen, Function(s) s.Contains("조회가 완료되었습니다"))
        ' LIKE '9500000_' matches the seed's eight-character charts 95000000 to 95000009, the
        ' underscore standing for any one character. Ordering by nl_ymd fixes rows 0, 1 and 2 as
        ' the three dates checked below.
        Dim dt = Rows("SELECT * FROM nhiclist" & Suffix() & " WHERE nl_chart LIKE '9500000_' ORDER BY nl_ymd", "test")
        ' One row per stay or visit: the stay of 06-02 and the visits of 06-10 and 12-15.
        Assert.Equal({"20250602", "20250610", "20251215"}, dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("nl_ymd"))).ToArray())
        ' The stay: 3 days of ward fee, the operation and two ampoules, 20% of each paid by the patient.
        Dim stay = dt.Rows(0)
        ' The stay's row carries its last day, 06-05, in nl_teymd beside its first day in nl_ymd,
        ' and the operation code Q2860 in nl_susulcode.
        Assert.Equal({"1", "20250605", "조사환자일", "1", "K359", "Q2860"},
                     {stay("nl_weibgu"), stay("nl_teymd"), stay("nl_suname"), stay("nl_jakyuhyung"), stay("nl_fskcode"), stay("nl_susulcode")})
        ' Each bon is 20% and each chung 80% of one item: ward 30000 + 120000 = 150000, operation
        ' 60000 + 240000 = 300000, injections 600 + 2400 = 3000. The totals add across items to
        ' 90600 and 362400, and nl_chongkumak is their sum, 453000.
        Assert.Equal({30000.0, 120000.0, 60000.0, 240000.0, 600.0, 2400.0, 90600.0, 362400.0, 453000.0},
                     {stay("nl_ibwon_bon"), stay("nl_ibwon_chung"), stay("nl_susul_bon"), stay("nl_susul_chung"), stay("nl_jusa_bon"),
                      stay("nl_jusa_chung"), stay("nl_total_bon"), stay("nl_total_chung"), stay("nl_chongkumak")})
        ' The visit of 06-10: the examination and the tablets 30% / 70%, the ultrasound not covered.
        Dim visit = dt.Rows(1)
        Assert.Equal({"2", "J00", "R51"}, {visit("nl_weibgu"), visit("nl_fskcode"), visit("nl_lskcode")})
        ' The examination and tablet shares add up to nl_total_bon: 5283 + 180 = 5463. The
        ' ultrasound goes to nl_total_bigup only, and nl_chongkumak is 5463 + 12747 + 50000 =
        ' 68210.
        Assert.Equal({5283.0, 180.0, 50000.0, 5463.0, 12747.0, 50000.0, 68210.0},
                     {visit("nl_jinchal_bon"), visit("nl_toyak_bon"), visit("nl_sono_bigup"), visit("nl_total_bon"), visit("nl_total_chung"),
                      visit("nl_total_bigup"), visit("nl_chongkumak")})
        ' Its code lines: the tablets ordered twice are one line with both amounts.
        Dim codes = Rows("SELECT * FROM nhiccodelist" & Suffix() & " WHERE ncl_chart = '95000002' ORDER BY ncl_dup", "test")
        ' Three code lines for the visit, the examination, the tablets and the ultrasound, ordered
        ' by ncl_dup.
        Assert.Equal(3, codes.Rows.Count)
        ' Single fails if the two tablet orders were stored as two lines. The merged line sums
        ' them to ncl_chongto 6 and ncl_kumak 600, split 180 / 420, which is 30% / 70%.
        Dim tablets = codes.Select("ncl_yscode = 'NHDRUG1'").Single()
        Assert.Equal({6.0, 600.0, 180.0, 420.0}, {CDbl(tablets("ncl_chongto")), tablets("ncl_kumak"), tablets("ncl_bonkumak"), tablets("ncl_chungkumak")})
        Assert.Equal("4", codes.Select("ncl_yscode = 'NHSONO1'").Single()("ncl_gu"))
    End Sub

    <Fact>
    Public Sub SeekShowsTheStoredRowsWithTheResidentNumberMasked()
        ' Seek only reads stored rows, so this test depends on the fixture's start having filled
        ' them. xUnit builds the fixture before any test of the class runs.
        Call New clsBojo().ShowNhicList(SignedIn())
        Dim f = Opened(Of frmNhicList)()
        Try
            f.cmdSeek.PerformClick()
            With f.sprNhicList.Sheets(0)
                ' Columns are found by their header labels, so a change of column order does not
                ' break the lookup. Single also fails if the 06-10 visit shows on more than one
                ' row.
                Dim row = Enumerable.Range(0, .RowCount).Single(Function(r) CStr(.Cells(r, .Columns("입원/내원일자").Index).Value) = "20250610")
                Assert.Equal("조사환자이", .Cells(row, .Columns("환자성명").Index).Value)
                ' The cell shows the resident number cut after its first digit past the hyphen,
                ' the rest as asterisks, while the Tag checked next keeps it whole. The print test
                ' finds the whole number in the written file.
                Assert.Equal("920315-2******", .Cells(row, .Columns("주민번호").Index).Value)
                Assert.Equal("920315-2345678", .Cells(row, .Columns("주민번호").Index).Tag)
                Assert.Equal("R51", .Cells(row, .Columns("부상병명").Index).Value)
                Assert.Equal(68210.0, CDbl(.Cells(row, .Columns("진료비총액").Index).Value))
            End With
            ' The code lines of every row are on the detail sheet, masked the same way.
            With f.sprNhicList.Sheets(2)
                ' Sheet 2 lists code lines one row each, so the patient of 06-10 has exactly the
                ' three rows stored in nhiccodelist.
                Dim lines = Enumerable.Range(0, .RowCount).Where(Function(r) CStr(.Cells(r, .Columns("환자성명").Index).Value) = "조사환자이").ToList()
                Assert.Equal(3, lines.Count)
                Assert.All(lines, Sub(r) Assert.Equal("920315-2******", .Cells(r, .Columns("주민번호").Index).Value))
            End With
        Finally
            ' Closing in Finally keeps a form from a failed test out of Application.OpenForms,
            ' where Opened in a later test would pick it as the newest.
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PrintWritesTheSurveyAndItsDetailAsKoreanTextFiles()
        ' Both files are removed first, so the lines read below can only come from this print.
        Remove("nhiclist", "11100001.txt")
        Remove("nhiclist", "11100001_세부.txt")
        Call New clsBojo().ShowNhicList(SignedIn())
        Dim f = Opened(Of frmNhicList)()
        Try
            f.cmdSeek.PerformClick()
            ' optFile makes cmdPrint write the two text files read below.
            f.optFile.Checked = True
            Using d As New Dialogs(DialogResult.OK)
                f.cmdPrint.PerformClick()
                ' The completion message is checked inside the Using, while Dialogs still holds
                ' the texts.
                Assert.Contains(d.Seen, Function(s) s.Contains("파일저장 작업을 완료하였습니다"))
            End Using
        Finally
            f.Close()
        End Try
        ' One line per survey row: columns 0-113 joined by "|", the resident number unmasked.
        Dim line = OutputLines("nhiclist", "11100001.txt", Korean).Single(Function(l) l.Contains("|20250610|"))
        ' Splitting on "|" gives 114 fields, columns 0 to 113, so an added or dropped column
        ' changes the count.
        Dim fields = line.Split("|"c)
        Assert.Equal(114, fields.Length)
        ' Field 4 holds the whole resident number, where the grid showed it masked.
        Assert.Equal({"11100001", "3", "2", "조사환자이", "920315-2345678", "20250610", "20250610"}, fields.Take(7).ToArray())
        Assert.Equal({"J00", "R51"}, {fields(11), fields(12)})
        ' The last six fields, from index 108 on, carry the visit's stored totals in order:
        ' nl_total_bon 5463, nl_total_chung 12747, a 0, nl_total_bigup 50000, nl_chongkumak 68210
        ' and a final 0.
        Assert.Equal({"5463", "12747", "0", "50000", "68210", "0"}, fields.Skip(108).ToArray())
        ' The detail file: one line per code line, 29 columns; the tablets with their one dose and days.
        Dim detail = OutputLines("nhiclist", "11100001_세부.txt", Korean).Where(Function(l) l.Contains("|20250610|")).ToList()
        ' One line per stored code line of the visit, so the merged tablets make one line and the
        ' count stays 3.
        Assert.Equal(3, detail.Count)
        Assert.All(detail, Sub(l) Assert.Equal(29, l.Split("|"c).Length))
        ' Before the amounts come times a day, days and one dose, as in the cost survey's file.
        ' Here 1 × 6 × 1 gives the 6 of ncl_chongto, and 180 / 420 are the stored shares.
        Assert.EndsWith("|645301230|해열진통정|1|6|1|180|420|0|0|0", detail.Single(Function(l) l.Contains("645301230")))
        ' Not a drug: no one dose.
        Assert.EndsWith("|AA157|초진진찰료|1|1|0|5283|12327|0|0|0", detail.Single(Function(l) l.Contains("AA157")))
    End Sub

    <Fact>
    Public Sub StartOfOneChartWhoseLastVisitHasNoOrdersStillCompletes()
        Call New clsBojo().ShowNhicList(SignedIn())
        Dim f = Opened(Of frmNhicList)()
        ' Added after the form is opened and before start, so the run below finds chart 95000071's
        ' December rows.
        TwoDoctorDay.Add()
        Try
            ' Both pickers on December make a one-month run.
            f.dtpSym.Value = #12/1/2025#
            f.dtpEym.Value = #12/1/2025#
            ' A chart number limits the run to that chart. This start replaces what the fixture
            ' stored, so the Finally block runs NhicListRun again.
            f.txtChart.Text = "95000071"
            Using d As New Dialogs(DialogResult.OK)
                f.cmdStart.PerformClick()
                Assert.Contains(d.Seen, Function(s) s.Contains("조회가 완료되었습니다"))
            End Using
            ' Exactly one row for the chart, though the chart has three registrations over two
            ' days.
            Assert.Equal(1, Rows("SELECT * FROM nhiclist" & Suffix() & " WHERE nl_chart = '95000071'", "test").Rows.Count)
        Finally
            f.Close()
            ' Removed before the rerun, so the rerun, which covers every chart, stores the same
            ' rows as the fixture's own run.
            TwoDoctorDay.Remove()
            ' Restores the work tables of the class's run.
            Dim rerun As New NhicListRun()
        End Try
    End Sub

End Class

''' <summary>Chart 95000071: on 2025-12-10 seen by doctor 41 (examination) and doctor 42 (test and ultrasound),
''' on 12-20 registered again without orders.</summary>
Friend Class TwoDoctorDay

    Public Shared Sub Add()
        ' Calling Remove first makes Add repeatable: rows left by an interrupted test are cleared
        ' before the same keys are inserted again.
        Remove()
        ' The registration table carries the year and month in its name, so December's rows go to
        ' jr202512. The two rows of the 10th differ only in jr_auto and jr_jinchal, and the row of
        ' the 20th has no orders in jy202512.
        My_EXECUTE(myCon, "INSERT INTO jr202512 (jr_auto, jr_saup, jr_weibgu, jr_chart, jr_yuhyung, jr_jinchal, jr_kwamok, jr_ymd, jr_dd, jr_suname) VALUES " &
                   "(957101, '01', '2', '95000071', '04', '41', '01', '20251210', '10', '조사환자칠'), (957102, '01', '2', '95000071', '04', '42', '01', '20251210', '10', '조사환자칠'), " &
                   "(957103, '01', '2', '95000071', '04', '41', '01', '20251220', '20', '조사환자칠')", "jinryo01")
        ' Doctor 41's examination and doctor 42's test and ultrasound share one jy_dup count, 1 to
        ' 3. The cost survey test finds the same numbering in ncl_dup.
        My_EXECUTE(myCon, "INSERT INTO jy202512 (jy_auto, jy_saup, jy_weibgu, jy_chart, jy_yuhyung, jy_jinchal, jy_ymd, jy_dd, jy_dup, jy_yscode, jy_hcode, jy_mcode, jy_danga, jy_ilto, jy_haesu, jy_chongto) VALUES " &
                   "(957101, '01', '2', '95000071', '04', '41', '20251210', '10', 1, 'NHAA157', '01', '01', 17610, 1, 1, 1), " &
                   "(957102, '01', '2', '95000071', '04', '42', '20251210', '10', 2, 'NHLAB1', '09', '01', 3000, 1, 1, 1), " &
                   "(957103, '01', '2', '95000071', '04', '42', '20251210', '10', 3, 'NHSONO1', '12', '40', 50000, 1, 1, 1)", "jinryo01")
    End Sub

    Public Shared Sub Remove()
        ' Deletes by chart alone, which takes out every row Add made in both tables.
        My_EXECUTE(myCon, "DELETE FROM jr202512 WHERE jr_chart = '95000071'", "jinryo01")
        My_EXECUTE(myCon, "DELETE FROM jy202512 WHERE jy_chart = '95000071'", "jinryo01")
    End Sub

End Class

''' <summary>Runs 조회 of 의료비용 조사 once (year 2025, every chart).</summary>
Public Class NhicCostRun
    ''' <summary>
    ''' Message texts of the run, for NhicCostSurveyTests to check.
    ''' </summary>
    Public ReadOnly Seen As List(Of String)

    ''' <summary>
    ''' Built once for NhicCostSurveyTests, as the list fixture is. Only the first picker is set,
    ''' and the stored rows span the whole year, months before June included.
    ''' </summary>
    Public Sub New()
        Call New clsBojo().ShowNhicCostSurvey(SignedIn())
        Dim f = Opened(Of frmNhicCostSurvey)()
        f.dtpSym.Value = #6/1/2025#
        Using d As New Dialogs(DialogResult.OK)
            f.cmdStart.PerformClick()
            Seen = d.Seen
        End Using
        f.Close()
    End Sub
End Class

Public Class NhicCostSurveyTests
    Implements IClassFixture(Of NhicCostRun)

    Private ReadOnly run As NhicCostRun

    Public Sub New(run As NhicCostRun)
        Me.run = run
    End Sub

    <Fact>
    Public Sub StartComputesEveryStayAndVisitOfTheYearIntoHeadersAndCodeLines()
        Assert.Contains(run.Seen, Function(s) s.Contains("조회가 완료되었습니다"))
        ' LEFT JOIN and GROUP BY nl_auto give one row per header, with n counting its code lines
        ' and kumak their sum. A header without lines would still show, with n 0 and kumak NULL.
        Dim dt = Rows("SELECT nl_chart, nl_ymd, nl_teymd, nl_weibgu, nl_susulcode, COUNT(ncl_auto) AS n, SUM(ncl_kumak) AS kumak FROM nhiccost" & Suffix() &
                      " LEFT JOIN nhiccostcodes" & Suffix() & " ON ncl_nlauto = nl_auto WHERE nl_chart LIKE '9500000_' GROUP BY nl_auto ORDER BY nl_ymd", "test")
        ' Six headers over the year, three more than the list job stored, because the seed's May
        ' and November visits count here too.
        Assert.Equal({"20250527", "20250602", "20250610", "20251120", "20251126", "20251215"},
                     dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("nl_ymd"))).ToArray())
        ' Row 1 is the stay of 06-02: three code lines whose amounts add to 453000, the same as
        ' nl_chongkumak in the list job's row.
        Dim stay = dt.Rows(1)
        Assert.Equal({"95000001", "20250605", "1", "Q2860"}, {stay("nl_chart"), stay("nl_teymd"), stay("nl_weibgu"), stay("nl_susulcode")})
        Assert.Equal(3L, CLng(stay("n")))
        Assert.Equal(453000.0, CDbl(stay("kumak")))
        ' The tablets ordered twice on 06-10 are one code line.
        Assert.Equal(3L, CLng(dt.Rows(2)("n")))
        ' The 06-10 visit's lines add up to 68210, the list job's total for the same visit.
        Assert.Equal(68210.0, CDbl(dt.Rows(2)("kumak")))
    End Sub

    <Fact>
    Public Sub SeekShowsOneRowPerCodeLineWithPatientNumberAndBirthYearOnly()
        Call New clsBojo().ShowNhicCostSurvey(SignedIn())
        Dim f = Opened(Of frmNhicCostSurvey)()
        Try
            f.cmdSeek.PerformClick()
            With f.sprNhicList.Sheets(0)
                ' The grid shows chart 95000003 as 5000003, without its first digit, so
                ' StartsWith("500000") picks this seed's charts.
                Dim mine = Enumerable.Range(0, .RowCount).Where(Function(r) CStr(.Cells(r, .Columns("환자번호").Index).Value).StartsWith("500000")).ToList()
                ' 13 rows: one per code line, not one per visit.
                Assert.Equal(13, mine.Count)
                Dim r0 = mine.First(Function(r) CStr(.Cells(r, .Columns("입원/내원일자").Index).Value) = "20250527")
                ' Text is compared for 생년성별, so the shown form counts: 20053 is the birth year
                ' 2005 followed by one more digit.
                Assert.Equal({"5000003", "20053", "J00"}, {CStr(.Cells(r0, .Columns("환자번호").Index).Value), .Cells(r0, .Columns("생년성별").Index).Text,
                                                          CStr(.Cells(r0, .Columns("주상병명").Index).Value)})
            End With
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExcelWritesTheColumnHeadersAboveTheRows()
        ' A unique name under the temp folder keeps runs apart; the file is deleted in Finally.
        Dim xls = Path.Combine(Path.GetTempPath(), "nhict_" & Guid.NewGuid().ToString("N") & ".xls")
        Call New clsBojo().ShowNhicCostSurvey(SignedIn())
        Dim f = Opened(Of frmNhicCostSurvey)()
        Try
            f.cmdSeek.PerformClick()
            f.optExcel.Checked = True
            Using d As New Dialogs(DialogResult.OK)
                ' OnDialog types this path into the save dialog, so the workbook lands where the
                ' test reads it.
                d.OnDialog = Sub(dlg) Dialogs.TypeFileName(dlg, xls)
                f.cmdPrint.PerformClick()
                Assert.Contains(d.Seen, Function(s) s.Contains("엑셀저장 작업을 완료하였습니다"))
            End Using
            Using fs = File.OpenRead(xls)
                ' The three header rows of the grid come first, its joined header cells joined.
                Dim ws = New NPOI.HSSF.UserModel.HSSFWorkbook(fs).GetSheetAt(0)
                ' Row 0 holds the top header row's texts at columns 0, 16 and 19, where each
                ' joined group starts.
                Assert.Equal({"일반적사항", "항목구분", "EDI코드"}, {0, 16, 19}.Select(Function(c) ws.GetRow(0).GetCell(c).ToString()).ToArray())
                ' Row 2 is the third header row, holding the single column labels.
                Assert.Equal({"요양기관기호", "환자번호"}, {0, 3}.Select(Function(c) ws.GetRow(2).GetCell(c).ToString()).ToArray())
                ' A1:P2 covers columns 0 to 15 over rows 0 and 1, so 일반적사항 spans sixteen columns
                ' and ends where 항목구분 begins, at column 16.
                Assert.Contains(Enumerable.Range(0, ws.NumMergedRegions), Function(i) ws.GetMergedRegion(i).FormatAsString() = "A1:P2")
            End Using
        Finally
            f.Close()
            File.Delete(xls)
        End Try
    End Sub

    <Fact>
    Public Sub PrintWritesOneKoreanTextLinePerCodeLine()
        ' The cost survey writes under nhicost, a folder apart from the list job's nhiclist.
        Remove("nhicost", "11100001.txt")
        Call New clsBojo().ShowNhicCostSurvey(SignedIn())
        Dim f = Opened(Of frmNhicCostSurvey)()
        Try
            f.cmdSeek.PerformClick()
            f.optFile.Checked = True
            Using d As New Dialogs(DialogResult.OK)
                f.cmdPrint.PerformClick()
                Assert.Contains(d.Seen, Function(s) s.Contains("파일저장 작업을 완료하였습니다"))
            End Using
        Finally
            f.Close()
        End Try
        ' "|5000001|" picks chart 95000001's code lines, shown without the chart's first digit:
        ' the three lines of the 06-02 stay.
        Dim lines = OutputLines("nhicost", "11100001.txt", Korean).Where(Function(l) l.Contains("|5000001|")).ToList()
        Assert.Equal(3, lines.Count)
        ' The line has 29 fields, with the chart shown as 5000001 and 19851 in the birth-year
        ' place. The operation line carries 60000 / 240000, the same as the nl_susul shares of the
        ' list job.
        Assert.Equal("11100001|3|1|5000001|19851|20250602|20250605|0|1||01|K359||Q2860|0|1|07|1|1|Q2860001|충수절제술|1|1|0|60000|240000|0|0|0",
                     lines.Single(Function(l) l.Contains("Q2860001")))
        ' The tablets of 05-27: 3 doses a day for 5 days, 2 a dose (100 won × 2 × 3 × 5).
        Assert.EndsWith("|645301230|해열진통정|3|5|2|900|2100|0|0|0",
                        OutputLines("nhicost", "11100001.txt", Korean).Single(Function(l) l.Contains("|20250527|") AndAlso l.Contains("645301230")))
    End Sub

    <Fact>
    Public Sub StartOfOneChartSeenByTwoDoctorsNumbersTheSecondOnesLinesUnderTheVisit()
        Call New clsBojo().ShowNhicCostSurvey(SignedIn())
        Dim f = Opened(Of frmNhicCostSurvey)()
        TwoDoctorDay.Add()
        Try
            ' Visits are told apart by doctor, so the two of 12-10 share one header.
            WKSREC(1).kSetup28 = "Y"
            f.dtpSym.Value = #6/1/2025#
            ' Only chart 95000071, over the year picked by dtpSym.
            f.txtChart.Text = "95000071"
            Using d As New Dialogs(DialogResult.OK)
                f.cmdStart.PerformClick()
                Assert.Contains(d.Seen, Function(s) s.Contains("조회가 완료되었습니다"))
            End Using
            ' Every code line carries the header's ilyun, and dup runs on.
            Dim dt = Rows("SELECT nl_ilyun, ncl_ilyun, ncl_dup FROM nhiccost" & Suffix() & " JOIN nhiccostcodes" & Suffix() &
                          " ON ncl_nlauto = nl_auto WHERE nl_chart = '95000071' ORDER BY ncl_auto", "test")
            ' Each entry is nl_ilyun, ncl_ilyun and ncl_dup. All three lines sit under header 1,
            ' and dup goes 1, 2, 3 across both doctors, as jy_dup did in TwoDoctorDay.
            Assert.Equal({"1 1 1", "1 1 2", "1 1 3"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & r(2)).ToArray())
        Finally
            f.Close()
            TwoDoctorDay.Remove()
            ' Restores the work tables (and the setting) of the class's run.
            Dim rerun As New NhicCostRun()
        End Try
    End Sub

End Class

Public Class NhicPatientListTests

    ''' <summary>
    ''' Opens the outpatient list for the two sample days, 05-27 and 11-26; chkSecondDay makes the
    ''' second picker count. Answering Yes lets Seek gather afresh, and the caller closes the form.
    ''' </summary>
    Private Shared Function SeekOutpatients() As frmNhicPatientList
        Call New clsBojo().ShowNhicPatientList(SignedIn())
        Dim f = Opened(Of frmNhicPatientList)()
        f.dtpSym.Value = #5/27/2025#
        f.dtpEym.Value = #11/26/2025#
        f.chkSecondDay.Checked = True
        f.optWe.Checked = True
        Using New Dialogs(DialogResult.Yes)
            f.cmdSeek.PerformClick()
        End Using
        Return f
    End Function

    Private Shared Function Cell(sheet As FarPoint.Win.Spread.SheetView, chart As String, column As String) As String
        With sheet
            ' Single fails if the chart is missing or on two rows. The value comes back as a
            ' String, empty for a blank cell.
            Dim row = Enumerable.Range(0, .RowCount).Single(Function(r) CStr(.Cells(r, .Columns("차트번호").Index).Value) = chart)
            Return CStr(.Cells(row, .Columns(column).Index).Value)
        End With
    End Function

    <Fact>
    Public Sub SeekGathersTheOutpatientsOfBothSampleDays()
        Dim f = SeekOutpatients()
        Try
            Dim sv = f.sprWeList.Sheets(0)
            Assert.Equal({"조사환자삼", "1", "20050707", "19", "J00", "1 원내처방", "1 주사함", "2 국민건강보험"},
                         {Cell(sv, "95000003", "수진자명"), Cell(sv, "95000003", "성별"), Cell(sv, "95000003", "출생년월일"), Cell(sv, "95000003", "연령"),
                          Cell(sv, "95000003", "질병분류번호"), Cell(sv, "95000003", "투약처방"), Cell(sv, "95000003", "원내주사"), Cell(sv, "95000003", "진료비지불방법")})
            ' Chart 95000002's outpatient row is 11-26 and shows no prescription and no injection,
            ' where 95000003 shows both.
            Assert.Equal({"20251126", "4 처방안함", "2 주사안함"}, {Cell(sv, "95000002", "진료일자"), Cell(sv, "95000002", "투약처방"), Cell(sv, "95000002", "원내주사")})
            ' The gathered outpatient rows are kept in cs2002's wnhiclist, which Save writes to
            ' and the tests read back.
            Assert.Equal("0", Rows("SELECT nl_hostype FROM wnhiclist WHERE nl_chart = '95000003'", "cs2002").Rows(0)("nl_hostype"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SeekGathersTheInpatientsDischargedInTheSampleMonths()
        Call New clsBojo().ShowNhicPatientList(SignedIn())
        Dim f = Opened(Of frmNhicPatientList)()
        Try
            f.dtpSym.Value = #5/27/2025#
            f.dtpEym.Value = #11/26/2025#
            f.chkSecondDay.Checked = True
            ' OptIb switches Seek to the inpatient list.
            f.OptIb.Checked = True
            Using New Dialogs(DialogResult.Yes)
                f.cmdSeek.PerformClick()
            End Using
            ' Inpatient rows go to inhiclist. Single holds because exactly one seed stay is
            ' gathered, the one of 11-20 to 11-26.
            Dim dt = Rows("SELECT * FROM inhiclist WHERE nl_chart LIKE '9500000_'", "cs2002")
            Dim stay = dt.Rows.Cast(Of DataRow).Single()
            Assert.Equal({"11", "95000002", "20251120", "20251126", "33", "I10", "1", "1", "1"},
                         {stay("nl_month"), stay("nl_chart"), stay("nl_ibymd"), stay("nl_teymd"), stay("nl_age"), stay("nl_fskcode"), stay("nl_kyulkwa"),
                          stay("nl_ibload"), stay("nl_doload")})
            Assert.Equal("조사환자이", Cell(f.sprIbList.Sheets(0), "95000002", "수진자명"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaveWritesTheGridEditsBack()
        Dim f = SeekOutpatients()
        Try
            With f.sprWeList.Sheets(0)
                Dim row = Enumerable.Range(0, .RowCount).Single(Function(r) CStr(.Cells(r, .Columns("차트번호").Index).Value) = "95000003")
                ' Edits made in the grid only; the Save below writes them to wnhiclist.
                .Cells(row, .Columns("비고").Index).Value = "재진확인"
                .Cells(row, .Columns("상해외인").Index).Value = "03 운동중의 사고"
            End With
            Using New Dialogs(DialogResult.OK)
                f.cmdSave.PerformClick()
            End Using
            Dim r0 = Rows("SELECT nl_bigo, nl_sanghae FROM wnhiclist WHERE nl_chart = '95000003'", "cs2002").Rows(0)
            ' For 상해외인 only the code before the space, "03", is stored, while 비고 is kept whole.
            Assert.Equal({"재진확인", "03"}, {r0("nl_bigo"), r0("nl_sanghae")})
            Assert.Equal("재진확인", Cell(f.sprWeList.Sheets(0), "95000003", "비고"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SeekKeepsTheSavedEditsWhenNotGatheredAgain()
        Dim f = SeekOutpatients()
        Try
            With f.sprWeList.Sheets(0)
                Dim row = Enumerable.Range(0, .RowCount).Single(Function(r) CStr(.Cells(r, .Columns("차트번호").Index).Value) = "95000003")
                .Cells(row, .Columns("비고").Index).Value = "보호자동반"
            End With
            Using New Dialogs(DialogResult.OK)
                f.cmdSave.PerformClick()
            End Using
            ' Answering No to the regather question makes Seek reload the stored rows, so the note
            ' saved above comes back instead of being gathered over.
            Using d As New Dialogs(DialogResult.No)
                f.cmdSeek.PerformClick()
                Assert.Contains(d.Seen, Function(s) s.Contains("재 집계 하시겠습니까"))
            End Using
            Assert.Equal("보호자동반", Cell(f.sprWeList.Sheets(0), "95000003", "비고"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SeekRefusesAFirstDayAfterTheSecond()
        Call New clsBojo().ShowNhicPatientList(SignedIn())
        Dim f = Opened(Of frmNhicPatientList)()
        Try
            Using d As New Dialogs(DialogResult.OK)
                f.dtpSym.Value = #11/26/2025#
                f.dtpEym.Value = #5/27/2025#
                f.cmdSeek.PerformClick()
                ' Just one message: the date check refuses before the regather question is asked.
                Assert.Equal(1, d.Seen.Count)
                Assert.Contains("시작일자가 종료일자 보다 더 큽니다", d.Seen(0))
            End Using
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PrintWritesTheFixedWidthTextFile()
        Remove("nhiclist", "O11100001.txt")
        Remove("nhiclist", "D11100001.txt")
        Dim f = SeekOutpatients()
        Try
            ' optFile makes cmdPrint write files. The outpatient print writes one; then the switch
            ' to inpatients, a Seek and a second print write the other.
            f.optFile.Checked = True
            Using New Dialogs(DialogResult.OK)
                f.cmdPrint.PerformClick()
                f.OptIb.Checked = True
                f.cmdSeek.PerformClick()
                f.cmdPrint.PerformClick()
            End Using
        Finally
            f.Close()
        End Try
        ' Each line 313 (외래 O) or 344 (입원 D) bytes of the Korean code page; the fields at their fixed places.
        Dim outLines = OutputLines("nhiclist", "O11100001.txt", Korean)
        Dim inLines = OutputLines("nhiclist", "D11100001.txt", Korean)
        Assert.NotEmpty(inLines)
        ' Widths are counted in bytes of the Korean code page, not in characters, since each
        ' Hangul character in a line takes two bytes.
        Assert.All(outLines, Sub(l) Assert.Equal(313, Korean.GetByteCount(l)))
        Assert.All(inLines, Sub(l) Assert.Equal(344, Korean.GetByteCount(l)))
        Dim line = outLines.Single(Function(l) l.Contains("20050707"))
        ' Fields follow each other with no separator, each padded to its width, as the age "19 "
        ' shows.
        Assert.StartsWith("11100001" & "0000000001" & "05" & "01" & "1" & "20050707" & "19 " & "61945 " & "광주광역시 서구 내방로 111", line)
    End Sub

End Class

''' <summary>The rules the survey jobs rest on.</summary>
Public Class NhicRuleTests

    ''' <summary>
    ''' GetMethod looks for a private instance or static member by name. MethodInfo.Invoke writes
    ''' ByRef arguments back into the args array, which is why the tests read the record from
    ''' args(0) after the call.
    ''' </summary>
    Private Shared Function Invoke(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static).Invoke(target, args)
    End Function

    Private Shared Function NewRecord(target As Object, typeName As String) As Object
        ' Late bound, so Initialize runs on this boxed record and not on a copy of it.
        Dim r As Object = Activator.CreateInstance(target.GetType().GetNestedType(typeName, BindingFlags.NonPublic))
        r.Initialize()
        Return r
    End Function

    Private Shared Function Field(record As Object, name As String) As Object
        ' Reads a public field. For a boxed structure, GetValue returns the field's value from
        ' that box.
        Return record.GetType().GetField(name).GetValue(record)
    End Function

    <Fact>
    Public Sub SurveyStartRefusesMonthsOutOfOrderAndAMissingHospitalType()
        Call New clsBojo().ShowNhicList(SignedIn())
        Dim f = Opened(Of frmNhicList)()
        Try
            Using d As New Dialogs(DialogResult.OK)
                ' The first start has its months reversed; the second has them in order but no
                ' hospital type chosen. Each is refused with one message, and neither runs.
                f.dtpSym.Value = #12/1/2025#
                f.dtpEym.Value = #6/1/2025#
                f.cmdStart.PerformClick()
                f.dtpSym.Value = #6/1/2025#
                f.cmbHosp.SelectedIndex = -1
                f.cmdStart.PerformClick()
                ' Two refusals and no run (no completion message).
                Assert.Equal(2, d.Seen.Count)
                Assert.Contains("첫번째달이 두번째달보다 큽니다", d.Seen(0))
                Assert.Contains("병원종별구분을 선택하세요", d.Seen(1))
            End Using
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SummaryAndCategoryLinesFillTheRecord()
        Dim f As New frmNhicList
        Try
            Dim rec = NewRecord(f, "nhicListRecord")
            ' A six-field line starting with "0" is refused, while the ten-field line starting
            ' with "1" below is taken.
            Dim args = {rec, "0" & vbTab & "85" & vbTab & "D001" & vbTab & "1" & vbTab & "4" & vbTab & "K359"}
            Assert.False(Invoke(f, "snLineToType", args))
            args = {rec, String.Join(vbTab, "1", "85", "D001", "1", "4", "K359", "R51", "0", "1000", "20")}
            Assert.True(Invoke(f, "snLineToType", args))
            ' The record is passed ByRef, so the filled record comes back in args(0).
            rec = args(0)
            ' Kwamok "85" is stored as "80"; the two diagnosis codes are fields 6 and 7, kept as
            ' given.
            Assert.Equal({"1", "80", "K359", "R51"}, {Field(rec, "Gonghyu"), Field(rec, "Kwamok"), Field(rec, "fSkCode"), Field(rec, "lSkCode")})
            ' Ilsu comes from the fifth field, 4; ChongKumak and sangKumak come from the last two
            ' fields, 1000 and 20.
            Assert.Equal({4.0, 1000.0, 20.0}, {CDbl(Field(rec, "Ilsu")), Field(rec, "ChongKumak"), Field(rec, "sangKumak")})

            ' Line i holds the four amounts i, 10i, 100i, 1000i: drug fee lines 4 and 5 share one slot,
            ' surgery lines 9 and 24 another, line 30 is the total.
            Dim st As New List(Of String) From {String.Join(vbTab, Enumerable.Repeat("x", 19))}
            For i = 1 To 30
                st.Add(String.Join(vbTab, i, 10 * i, 100 * i, 1000 * i, "name"))
            Next
            args = {rec, String.Join(vbCrLf, st)}
            Assert.True(Invoke(f, "stLineToType", args))
            Dim subR = CType(Field(args(0), "subR"), pelnodexCalculateStructure.clsCalculateStructure.snTotalSubRecord())
            Assert.Equal({9.0, 90.0, 900.0, 9000.0}, {subR(4).bonKumak, subR(4).chungKumak, subR(4).allKumak, subR(4).bigupKumak})
            Assert.Equal(9.0 + 24.0, subR(7).bonKumak)
            Assert.Equal(20.0, subR(18).bonKumak)
            Assert.Equal(30.0, subR(26).bonKumak)
            args = {rec, String.Join(vbCrLf, st.Take(30))}
            Assert.False(Invoke(f, "stLineToType", args))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CodeLinesAreClassifiedSortedAndNotChargedOnesDropped()
        Dim f As New frmNhicList
        Try
            ' Builds a 30-field code line. The four-digit hm code is split into its first and last
            ' two digits, written at fields 6 and 7 and again at the end, and the amount is three
            ' times danga.
            Dim line = Function(code As String, hm As String, yakgu As String, gu As String, danga As Integer) _
                String.Join(vbTab, "20250610", code, "E" & code, "n", yakgu, Left(hm, 2), Mid(hm, 3, 2), "", "1", gu, "", "1", "1", "3", "1",
                            CStr(danga), CStr(3 * danga), "41", "10", "1", "30", "1", "2", "0", "0", "0", "0", "", Left(hm, 2), Mid(hm, 3, 2))
            ' Five lines: Z9, A1, a B2 whose gu is "9", a two-field line and C3.
            Dim sl = String.Join(vbCrLf, line("Z9", "1240", "1", "1", 50000), line("A1", "0101", "1", "", 17610),
                                 line("B2", "0821", "1", "9", 300000), "too" & vbTab & "short", line("C3", "0301", "3", "3", 100))
            Dim rec = NewRecord(f, "nhicListRecord")
            Dim arr = Field(rec, "nclR")
            Dim args = {arr, sl, "3"}
            ' The call still succeeds, passing over the two-field line.
            Assert.True(Invoke(f, "slLineToType", args))
            ' Items start at index 1 of the array, so element 0 is skipped.
            Dim items = CType(args(0), Array).Cast(Of Object)().Skip(1).ToList()
            ' Sorted by code as A1, C3, Z9, and B2, whose gu is "9", is left out.
            Assert.Equal({"A1", "C3", "Z9"}, items.Select(Function(x) CStr(Field(x, "ysCode"))).ToArray())
            ' hmCode and Gu are set by the classification, not copied: "0301" becomes "04" and
            ' "1240" becomes "16", and A1's empty gu comes out as "1".
            Assert.Equal({"01", "04", "16"}, items.Select(Function(x) CStr(Field(x, "hmCode"))).ToArray())
            Assert.Equal({"1", "3", "4"}, items.Select(Function(x) CStr(Field(x, "Gu"))).ToArray())
            ' A blank block returns False.
            Assert.False(Invoke(f, "slLineToType", {args(0), " ", "3"}))
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
