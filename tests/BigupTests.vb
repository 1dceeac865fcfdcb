Imports System.Reflection
Imports FarPoint.Win.Spread
Imports pelnodexModCommon
Imports Xunit

''' <summary>
''' The non-covered item report (건강보험공단 비급여보고), from clsBojo.ShowNhicBigupUpload: the build (조회), its
''' Excel workbook, the code mapping screen, the unmapped-code screen, the per-code totals and the run log. The tests
''' work on report month 2025-03 of business 01, charts 9130000n, codes BGTnn/CZTnn and the computer name BIGUP-T
''' (a hyphen, so the work table test.`biguperrorbigup-t` must be quoted).
''' </summary>
Public Class BigupTests
    Implements IDisposable

    ''' <summary>
    ''' The report month is used in two ways: as the nbl_ym key of the list and log tables, and as
    ''' the suffix of the monthly visit tables jr202503, jy202503 and js202503 in jinryo01.
    ''' </summary>
    Private Const Ym As String = "202503"
    ''' <summary>
    ''' Holds the computer name that was set before the test, so that Dispose can put it back after
    ''' the test has run as BIGUP-T.
    ''' </summary>
    Private ReadOnly _comName As String

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so every test connects, switches the
    ''' computer name and reseeds the month before it runs.
    ''' </summary>
    Public Sub New()
        DbConLoad(True)
        _comName = modCommon.COMNAME
        ' The log row (nbl_computer) and the name of the unmapped-code work table both come from
        ' this name, so the asserts on BIGUP-T and test.`biguperrorbigup-t` depend on it.
        modCommon.COMNAME = "BIGUP-T"
        Data()
    End Sub

    ''' <summary>
    ''' Closes every window a test left open, so that the next test's Open and OfType(...).Last()
    ''' find that test's own screen. ToList takes a copy first because closing a form changes
    ''' OpenForms during the loop.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        modCommon.COMNAME = _comName
    End Sub

#Region "data and helpers"

    ''' <summary>
    ''' Statements go to cs2002 unless told otherwise. The monthly jr/jy/js tables must be given
    ''' jinryo01.
    ''' </summary>
    Private Shared Sub Exec(sql As String, Optional db As String = "cs2002")
        modCommon.My_EXECUTE(modCommon.myCon, sql, db)
    End Sub

    ''' <summary>
    ''' Reads against cs2002. The work table lives in the test schema, so its queries name the
    ''' schema themselves.
    ''' </summary>
    Private Shared Function Rows(sql As String) As DataRowCollection
        Return modCommon.My_SELECT(modCommon.myCon, sql, "cs2002").Rows
    End Function

    ''' <summary>The codes and visits of the report month: BGT01 mapped to CZT01, BGT02 not mapped (its claim code has a
    ''' proposal, CZT02), BGT03 excluded, BGT04/BGT05 not yet registered, NT711 a covered surgery.</summary>
    Private Shared Sub Data()
        ' Removes whatever an earlier run stored for this month, institution and business, so the
        ' counts asserted below start from nothing.
        Exec("DELETE FROM nhicbiguplist WHERE nbl_ym = '" & Ym & "' AND nbl_yoyangkiho = '11100001'")
        Exec("DELETE FROM nhicbiguplog WHERE nbl_ym = '" & Ym & "' AND nbl_saup = '01'")
        Exec("DELETE FROM ys WHERE ys_code IN ('BGT01', 'BGT02', 'BGT03', 'BGT04', 'BGT05', 'NT711')")
        Exec("DELETE FROM jk WHERE jk_code IN ('BGT01', 'BGT02', 'BGT03', 'BGT04', 'BGT05', 'NT711')")
        ' ys_etc23 holds the mapping state: '1' is mapped (ys_etc24 holds the standard code and
        ' ys_etc25 its prefixed name), '0' is not mapped, '2' is excluded, and '' is not yet
        ' registered. The prefix '41' is subject 4 followed by kind 1 of CZT01 in bigupbase.
        Exec("INSERT INTO ys (ys_code, ys_myung, ys_yakgu, ys_hmcode, ys_etc4, ys_etc23, ys_etc24, ys_etc25) VALUES
              ('BGT01', '도수치료T', '1', '0101', '1', '1', 'CZT01', '41도수치료T'), ('BGT02', '수술재료T', '8', '0801', '1', '0', '', ''),
              ('BGT03', '영양주사T', '1', '0401', '1', '2', '', ''), ('BGT04', '체외충격파T', '1', '0101', '1', '', '', ''),
              ('BGT05', '미용시술T', '1', '0101', '1', '', '', ''), ('NT711', '슬관절수술T', '1', '0821', '', '', '', '')")
        ' BGT02 is claimed under jk_ycode BGT02A01, which differs from its own code. That claim
        ' code is what bigupmatchcode matches to propose CZT02. NT711 alone has jk_bogu '1'.
        Exec("INSERT INTO jk (jk_code, jk_ymd, jk_ycode, jk_kormyung, jk_ildanga, jk_bogu) VALUES
              ('BGT01', '20250101', 'BGT01', '도수치료T', 50000, '3'), ('BGT02', '20250101', 'BGT02A01', '수술재료T', 12000, '3'),
              ('BGT03', '20250101', 'BGT03', '영양주사T', 30000, '3'), ('BGT04', '20250101', 'BGT04', '체외충격파T', 70000, '3'),
              ('BGT05', '20250101', 'BGT05', '미용시술T', 90000, '3'), ('NT711', '20250101', 'NT711', '슬관절수술T', 300000, '1')")
        ' CZT03 is never inserted, so BGT03 has no standard code to fall back on once 재매핑 reads it
        ' again. bb_eymd 99991231 keeps every code valid throughout the month.
        Exec("DELETE FROM bigupbase WHERE bb_code LIKE 'CZT%'")
        Exec("INSERT INTO bigupbase (bb_code, bb_seq, bb_ymd, bb_eymd, bb_name, bb_lclass, bb_subject, bb_gubun) VALUES
              ('CZT01', 1, '20200101', '99991231', '도수치료T', '행위', '4', '1'), ('CZT02', 1, '20200101', '99991231', '수술재료T 세트', '치료재료', '4', '2'),
              ('CZT04', 1, '20200101', '99991231', '체외충격파T 치료', '행위', '6', '1')")
        ' REPLACE keeps reruns from adding duplicates. bmc_len 8 equals the length of BGT02A01.
        Exec("REPLACE INTO bigupmatchcode (bmc_exception, bmc_ycode, bmc_len, bmc_subject, bmc_code) VALUES ('0', 'BGT02A01', 8, '4', 'CZT02')")
        ' Because JT00 is listed here, the second diagnosis of visit 1 comes out empty in 부상병명.
        Exec("REPLACE INTO nhicexsk (nes_skcode, nes_relcode) VALUES ('JT00', '')")
        Exec("DELETE FROM ich WHERE ch_chart LIKE '913%'")
        Exec("DELETE FROM it WHERE it_chart LIKE '913%'")
        ' 91300002 in and out within March (6 days), 91300003 in from March 20 (9999), 91300004 in since February (8888).
        Exec("INSERT INTO it (it_chart, it_suname, it_ibymd, it_teymd, it_highrisk) VALUES
              ('91300002', '환자이', '20250310', '20250315', '0'), ('91300003', '환자삼', '20250320', '', '0'), ('91300004', '환자사', '20250215', '', '0')")
        ' Gives each stay from it one ich row tied to it by ch_itauto. The stay's start is its
        ' admission date and its end is the discharge date, which is empty for the two patients
        ' not yet discharged.
        Exec("INSERT INTO ich (ch_itauto, ch_chart, ch_ibymd, ch_startymd, ch_endymd, ch_yuhyung, ch_saup, ch_jabo, ch_kwamok)
              SELECT it_auto, it_chart, it_ibymd, it_ibymd, it_teymd, '04', '01', '0', '01' FROM it WHERE it_chart LIKE '913%'")

        ' Drops and recreates the three monthly tables so that only the visits below exist in
        ' March.
        For Each t In {"jr", "jy", "js"}
            Exec("DROP TABLE IF EXISTS " & t & Ym, "jinryo01")
            TableCreate(modCommon.myCon, "jinryo", "jinryo01", t & Ym)
        Next
        ' Adds one visit. Encryptsql is spliced in unquoted, so it yields SQL text, and the
        ' birth-and-sex field is read from the stored value. For example, 8501011234567 becomes
        ' 생년성별 19851 (1985, then the seventh digit 1).
        Dim jr = Sub(auto As Integer, chart As String, ymd As String, weibgu As String, jumin As String)
                     Exec("INSERT INTO jr" & Ym & " (jr_auto, jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_yuhyung, jr_chojae, jr_age,
                           jr_jumin, jr_enctype, jr_kwamok, jr_toyak, jr_gongsang, jr_dc) VALUES (" & auto & ", '" & chart & "', '" & ymd & "', '01', '" & weibgu &
                           "', '01', '환자', '04', '1', 40, " & Encryptsql(jumin) & ", '1', '01', 0, '0', '0')", "jinryo01")
                 End Sub
        ' Adds one charged item. chongto is the quantity for the row and danga is the unit price.
        ' NT711 gets hcode 08 and mcode 21, matching its ys_hmcode of 0821, while every other code
        ' gets 01/01.
        Dim jy = Sub(jrAuto As Integer, chart As String, ymd As String, weibgu As String, code As String, danga As Double, chongto As Double, gu As String)
                     Exec("INSERT INTO jy" & Ym & " (jy_jrauto, jy_chart, jy_ymd, jy_saup, jy_weibgu, jy_yuhyung, jy_yscode, jy_myung, jy_danga, jy_ilto,
                           jy_chongto, jy_gu, jy_hcode, jy_mcode, jy_dc) VALUES (" & jrAuto & ", '" & chart & "', '" & ymd & "', '01', '" & weibgu & "', '04', '" &
                           code & "', '" & code & "', " & danga & ", 1, " & chongto & ", '" & gu & "', '" & If(code = "NT711", "08", "01") & "', '" &
                           If(code = "NT711", "21", "01") & "', '0')", "jinryo01")
                 End Sub
        ' Visit 1 (outpatient): BGT01 twice, with quantities 2 and 1, is summed to quantity 3 and
        ' amount 150000. BGT02 goes to the unmapped codes and BGT03 is skipped as excluded.
        jr(1, "91300001", "20250305", "2", "8501011234567")
        jy(1, "91300001", "20250305", "2", "BGT01", 50000, 2, "2")
        jy(1, "91300001", "20250305", "2", "BGT01", 50000, 1, "2")
        jy(1, "91300001", "20250305", "2", "BGT02", 12000, 1, "2")
        jy(1, "91300001", "20250305", "2", "BGT03", 30000, 1, "2")
        ' A second outpatient visit of the same chart becomes its own row, number 2.
        jr(2, "91300001", "20250312", "2", "8501011234567")
        jy(2, "91300001", "20250312", "2", "BGT01", 50000, 1, "2")
        ' Two inpatient days inside the stay of 10 to 15 March merge into one row: quantity 2,
        ' amount 100000, dated 20250310 (the admission), with 6 stay days. NT711 is not listed,
        ' but it fills 주수술명.
        jr(3, "91300002", "20250311", "1", "7003152234567")
        jy(3, "91300002", "20250311", "1", "BGT01", 50000, 1, "2")
        jy(3, "91300002", "20250311", "1", "NT711", 300000, 1, "1")
        jr(4, "91300002", "20250312", "1", "7003152234567")
        jy(4, "91300002", "20250312", "1", "BGT01", 50000, 1, "2")
        ' Admitted on 20 March and not discharged, so the row carries 9999 instead of a day count.
        jr(5, "91300003", "20250321", "1", "2001013234567")
        jy(5, "91300003", "20250321", "1", "BGT01", 50000, 1, "2")
        ' Admitted in February and still in, so the row carries 8888.
        jr(6, "91300004", "20250305", "1", "6005051234567")
        jy(6, "91300004", "20250305", "1", "BGT01", 50000, 1, "2")
        ' Only visit 1 has diagnoses, so every other row shows ZZZ in 주상병명.
        Exec("INSERT INTO js" & Ym & " (js_saup, js_chart, js_weibgu, js_yuhyung, js_ymd, js_dup, js_skcode, js_etc4) VALUES
              ('01', '91300001', '2', '04', '20250305', 1, 'M5456', '요추 염좌'), ('01', '91300001', '2', '04', '20250305', 2, 'JT00', '감기')", "jinryo01")
    End Sub

    ''' <summary>The report screen as the host opens it, on the test month.</summary>
    Private Shared Function Open(Optional onTestMonth As Boolean = True) As frmNhicBigupUpload
        ' Signs in and opens the report screen the way the host does, then pumps messages so the
        ' new form shows up in OpenForms.
        Dim user As pelnodexVarSetup.clsVarSetup.userRecord
        host.Host.SignIn("ADMINISTRATOR", user)
        Call New clsBojo().ShowNhicBigupUpload(user)
        Dialogs.Pump(50)
        Dim frm = Application.OpenForms.OfType(Of frmNhicBigupUpload)().Last()
        ' With False, the screen's own default month is left as it is, which the rules test
        ' checks.
        If onTestMonth Then frm.dtpYm.Value = New Date(2025, 3, 1)
        Return frm
    End Function

    ''' <summary>Opens the screen and builds the test month (조회).</summary>
    Private Shared Function Build() As frmNhicBigupUpload
        ' Nothing answers dialogs here, so this relies on Data having removed the month: a build
        ' of an existing month asks whether to rebuild it.
        Dim frm = Open()
        frm.btnSeek.PerformClick()
        Return frm
    End Function

    ''' <summary>
    ''' Looks the column up by its header text. A Nothing value becomes "" before trimming, so empty
    ''' cells compare equal to "".
    ''' </summary>
    Private Shared Function Cell(sv As SheetView, row As Integer, label As String) As String
        Return Trim(sv.Cells(row, sv.Columns(label).Index).Value & "")
    End Function

    ''' <summary>
    ''' Returns the first matching row, or -1 when no row matches, which the error test uses to see
    ''' that a row has gone.
    ''' </summary>
    Private Shared Function RowOf(sv As SheetView, label As String, value As String) As Integer
        For r = 0 To sv.RowCount - 1
            If Cell(sv, r, label) = value Then Return r
        Next
        Return -1
    End Function

    ''' <summary>
    ''' FpSpread has no public method that raises its cell events, so this reads the private
    ''' delegate field named after the event plus "Event" and invokes it with click arguments for
    ''' the given cell.
    ''' </summary>
    Private Shared Sub RaiseCellEvent(spr As FpSpread, eventName As String, row As Integer, col As Integer, Optional button As MouseButtons = MouseButtons.Left)
        Dim handler = CType(GetType(FpSpread).GetField(eventName & "Event", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(spr), [Delegate])
        handler.DynamicInvoke(spr, New CellClickEventArgs(spr, row, col, 0, 0, button, False, False))
    End Sub

    ''' <summary>
    ''' Works the modal windows a job opens: each step runs on its screen when that screen is the top modal window
    ''' (a step that opens another window does it through BeginInvoke); message boxes are answered and recorded.
    ''' </summary>
    Private Class ModalSteps
        Implements IDisposable

        ''' <summary>
        ''' Title and message text of each message box that was answered, in the order they
        ''' appeared.
        ''' </summary>
        Public ReadOnly Seen As New List(Of String)
        ''' <summary>
        ''' Yes by default, so a "rebuild the month?" prompt is confirmed.
        ''' </summary>
        Public Answer As DialogResult = DialogResult.Yes
        ''' <summary>
        ''' Steps run strictly in queue order. Each one is keyed by the exact form type it needs to
        ''' find on top.
        ''' </summary>
        Private ReadOnly _steps As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
        ''' <summary>
        ''' Fires through the message loop, including the loop of a modal window, so it keeps
        ''' working while the test's click is blocked inside ShowDialog.
        ''' </summary>
        Private ReadOnly _timer As New Timer With {.Interval = 100}
        ''' <summary>
        ''' A step that pumps messages can let the timer fire again inside Tick. This flag makes
        ''' such nested ticks do nothing.
        ''' </summary>
        Private _busy As Boolean

        ''' <summary>
        ''' The timer starts at construction, so the Using block has to be entered before the click
        ''' that opens the modal window.
        ''' </summary>
        Public Sub New()
            AddHandler _timer.Tick, AddressOf Tick
            _timer.Start()
        End Sub

        ''' <summary>
        ''' The cast wrapper lets the queue hold steps for different form types. Matching uses Is,
        ''' so a subclass of T does not match.
        ''' </summary>
        Public Sub [Then](Of T As Form)(act As Action(Of T))
            _steps.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) act(CType(f, T))))
        End Sub

        ''' <summary>Throws what a step threw (its window was closed then), or says which steps were not reached.</summary>
        Public Sub Check()
            ' Checked before the leftover count because a failed step clears the queue.
            If _error IsNot Nothing Then Throw New Exception("step failed: " & _error.Message, _error)
            If _steps.Count > 0 Then Throw New Exception(_steps.Count & " step(s) not reached; seen: " & String.Join(" | ", Seen))
        End Sub

        Private _error As Exception

        Private Sub Tick(sender As Object, e As EventArgs)
            If _busy Then Return
            ' The last visible modal form in OpenForms is treated as the top window.
            Dim top = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
            If top Is Nothing Then Return
            _busy = True
            Try
                ' Only the step at the head of the queue can run. A window that matches a later
                ' step waits its turn and is not answered.
                If _steps.Count > 0 AndAlso _steps.Peek().Key Is top.GetType() Then
                    ' Returning here still runs Finally, so the flag is reset and the step is
                    ' tried again on a later tick.
                    If InProgramCode() Then Return                 ' a load that pumps messages (DoEvents) is still running
                    Dialogs.Pump(200)                              ' lets the window finish loading (Shown)
                    Try
                        ' The step is removed before it runs, so a step that throws is not
                        ' retried.
                        _steps.Dequeue().Value.Invoke(top)
                    Catch ex As Exception
                        ' Steps that raise cell events through DynamicInvoke surface their
                        ' failures wrapped, so the real exception is taken from inside.
                        _error = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
                        _steps.Clear()
                        ' Closing the window ends its ShowDialog, so the click in the test returns
                        ' and Check can report the error instead of hanging.
                        top.Close()
                    End Try
                ElseIf top.GetType().Assembly IsNot GetType(clsBojo).Assembly Then
                    ' Adds the private msgbox_text when the box type has that field, which lets
                    ' asserts look for words of the message and not only its title.
                    Dim msg = top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    Seen.Add(top.Text & If(msg Is Nothing, "", ":" & CStr(msg.GetValue(top))))
                    top.DialogResult = Answer
                    top.Close()
                End If
            Finally
                _busy = False
            End Try
        End Sub

        ''' <summary>True when this tick runs inside the program's own code (below the window's message loop).</summary>
        Private Shared Function InProgramCode() As Boolean
            ' Scans the stack from this tick outward. Reaching the message loop first means the
            ' tick came straight from it. Meeting program code first means the program's own code
            ' was pumping messages.
            For Each f In New StackTrace().GetFrames()
                Dim m = f.GetMethod()
                If m.DeclaringType Is GetType(Application) AndAlso m.Name = "RunLoop" Then Return False
                If m.DeclaringType?.Assembly Is GetType(clsBojo).Assembly Then Return True
            Next
            Return False
        End Function

        ''' <summary>
        ''' Stops the timer so that no step or answer runs after the block ends.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            _timer.Stop()
            _timer.Dispose()
        End Sub
    End Class

#End Region

#Region "jobs"

    <Fact>
    Public Sub Seek_BuildsTheListTheLogAndTheUnmappedCodesAndShowsThem()
        Dim frm = Build()

        Dim list = Rows("SELECT * FROM nhicbiguplist WHERE nbl_ym = '" & Ym & "' AND nbl_yoyangkiho = '11100001' ORDER BY nbl_seqnumber")
        ' Expects five report rows, one per visit: the two outpatient visits and one row for each
        ' of the three stays.
        Assert.Equal(5, list.Count)
        Dim sv = frm.sprList.ActiveSheet
        Assert.Equal(5, sv.RowCount)
        Assert.Equal("11100001", Cell(sv, 0, "요양기관기호"))
        ' The serial number is the month followed by a six-digit counter: 202503 and 000001.
        Assert.Equal("202503000001", Cell(sv, 0, "일련번호"))
        Assert.Equal("19851", Cell(sv, 0, "생년성별"))
        Assert.Equal("1", Cell(sv, 0, "보험자종별구분"))
        Assert.Equal("01", Cell(sv, 0, "진료과목코드"))
        Assert.Equal("2", Cell(sv, 0, "입원/외래구분"))
        Assert.Equal("4", Cell(sv, 0, "영역구분(보고분야)"))
        Assert.Equal("CZT01", Cell(sv, 0, "코드"))
        Assert.Equal("도수치료T", Cell(sv, 0, "명칭"))
        Assert.Equal("BGT01", Cell(sv, 0, "의료기관사용코드"))
        Assert.Equal("01", Cell(sv, 0, "항목구분"))
        Assert.Equal("1", Cell(sv, 0, "코드구분(진료유형)"))
        Assert.Equal("50000", Cell(sv, 0, "당해년도단가"))
        Assert.Equal("M5456", Cell(sv, 0, "주상병명"))
        Assert.Equal("", Cell(sv, 0, "부상병명"))               ' JT00 is listed in nhicexsk
        Assert.Equal("ZZZ", Cell(sv, 0, "주수술명/시술명"))
        Assert.Equal("ZZZ", Cell(sv, 1, "주상병명"))            ' no diagnosis on that day
        Assert.Equal("NT711", Cell(sv, 2, "주수술명/시술명"))    ' the stay's surgery

        Dim log = Rows("SELECT * FROM nhicbiguplog WHERE nbl_ym = '" & Ym & "' AND nbl_saup = '01'")
        Assert.Equal(1, log.Count)
        Assert.Equal("BIGUP-T", log(0)("nbl_computer"))
        Assert.Equal("ADMINISTRATOR", log(0)("nbl_userid"))
        ' Log counts: total, processed, unmapped items and unmapped codes. BGT02 accounts for the
        ' 1 and 1.
        Assert.Equal({7, 6, 1, 1}, {CInt(log(0)("nbl_totalcount")), CInt(log(0)("nbl_bigupcount")), CInt(log(0)("nbl_errorcount")), CInt(log(0)("nbl_errorcodecount"))})
        ' The end time is stored as a 14-character timestamp.
        Assert.Equal(14, CStr(log(0)("nbl_edate")).Length)

        ' The hyphen in the computer name is why the table name needs backquotes.
        Dim errors = Rows("SELECT * FROM test.`biguperrorbigup-t`")
        Assert.Equal(1, errors.Count)
        Assert.Equal({"Y", "BGT02", "BGT02A01", "8"}, {errors(0)("bel_yh"), errors(0)("bel_yscode"), errors(0)("bel_ycode"), errors(0)("bel_yakgu")})
        Assert.Equal("1", frm.txtErrorCount.Text)
        Assert.Equal("1", frm.txtCodeCount.Text)

        ' Mapped codes are listed, unmapped ones go to the errors, the excluded BGT03 is left out.
        Dim codes = Rows("SELECT DISTINCT nbl_yscode, nbl_code FROM nhicbiguplist WHERE nbl_ym = '" & Ym & "' AND nbl_yoyangkiho = '11100001'")
        Assert.Equal({"BGT01:CZT01"}, codes.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)).ToArray())
        Assert.Equal({"BGT02"}, Rows("SELECT bel_yscode FROM test.`biguperrorbigup-t`").Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())

        ' Repeated items are summed, visits numbered, stays given their days.
        Dim items = Rows("SELECT nbl_seqnumber, nbl_chart, nbl_inymd, nbl_weibgu, nbl_quantity, nbl_kumak, nbl_ibdays FROM nhicbiguplist
                          WHERE nbl_ym = '" & Ym & "' AND nbl_yoyangkiho = '11100001' ORDER BY nbl_seqnumber")
        ' Joins each row's values with spaces so that a whole row compares as one string.
        Dim got = items.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray.Select(Function(v) CStr(v)))).ToArray()
        Assert.Equal({
            "1 91300001 20250305 2 3 150000 0",       ' two rows of BGT01 on one visit (2 + 1)
            "2 91300001 20250312 2 1 50000 0",        ' the next visit of the same patient
            "3 91300002 20250310 1 2 100000 6",       ' two days of one stay, in and out in March
            "4 91300003 20250320 1 1 50000 9999",     ' admitted in March, not discharged
            "5 91300004 20250215 1 1 50000 8888"}, got) ' neither admitted nor discharged in March

        ' A rebuild (예) replaces the month: the same numbers and amounts, nothing added twice.
        Using steps As New ModalSteps
            ' No steps are queued. The box only answers the rebuild prompt with Yes.
            frm.btnSeek.PerformClick()
        End Using
        Dim again = Rows("SELECT nbl_seqnumber, nbl_chart, nbl_inymd, nbl_weibgu, nbl_quantity, nbl_kumak, nbl_ibdays FROM nhicbiguplist
                          WHERE nbl_ym = '" & Ym & "' AND nbl_yoyangkiho = '11100001' ORDER BY nbl_seqnumber")
        Assert.Equal(got, again.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray.Select(Function(v) CStr(v)))).ToArray())

        ' With 재매핑 the excluded code is read again and, having no standard code, is listed as unmapped.
        frm.chkReMapping.Checked = True
        Using steps As New ModalSteps
            frm.btnSeek.PerformClick()                                  ' the month exists: Yes rebuilds it
            Assert.Contains(steps.Seen, Function(s) s.Contains("재조회하시겠습니까"))
        End Using
        Assert.Equal({"BGT02", "BGT03"}, Rows("SELECT bel_yscode FROM test.`biguperrorbigup-t` ORDER BY bel_yscode").Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub Seek_CountsNoCodeForAnInpatientChargeWithoutAStay()
        ' BGT04, mapped, is charged only on an inpatient visit of 91300009, who has no stay: nothing is stored for it.
        Exec("UPDATE ys SET ys_etc23 = '1', ys_etc24 = 'CZT04', ys_etc25 = '61체외충격파T 치료' WHERE ys_code = 'BGT04'")
        Exec("INSERT INTO jr" & Ym & " (jr_auto, jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_yuhyung, jr_chojae, jr_age, jr_jumin,
              jr_enctype, jr_kwamok, jr_toyak, jr_gongsang, jr_dc) VALUES (9, '91300009', '20250306', '01', '1', '01', '환자', '04', '1', 40, " &
              Encryptsql("8501011234567") & ", '1', '01', 0, '0', '0')", "jinryo01")
        Exec("INSERT INTO jy" & Ym & " (jy_jrauto, jy_chart, jy_ymd, jy_saup, jy_weibgu, jy_yuhyung, jy_yscode, jy_myung, jy_danga, jy_ilto, jy_chongto,
              jy_gu, jy_hcode, jy_mcode, jy_dc) VALUES (9, '91300009', '20250306', '01', '1', '04', 'BGT04', 'BGT04', 70000, 1, 1, '2', '01', '01', '0')", "jinryo01")
        Dim frm = Build()
        ' Still five rows: the charge without a stay adds neither a list row nor an unmapped code.
        Assert.Equal(5, frm.sprList.ActiveSheet.RowCount)
        Assert.Equal("1", frm.txtCodeCount.Text)                        ' BGT01 only
    End Sub

    <Fact>
    Public Sub Excel_WritesTheListAsA20ColumnWorkbook()
        Dim frm = Build()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "bigup-" & Guid.NewGuid().ToString("N") & ".xlsx")
        ' The save dialog is answered OK with the temporary path typed in, so the workbook ends up
        ' where the test reads it.
        Using dlg As New Dialogs(DialogResult.OK)
            dlg.OnDialog = Sub(f) Dialogs.TypeFileName(f, file, "건강보험공단비급여보고.xlsx")
            frm.btnExcel.PerformClick()
        End Using
        Try
            Using fs = IO.File.OpenRead(file)
                Dim ws = New NPOI.XSSF.UserModel.XSSFWorkbook(fs).GetSheetAt(0)
                Dim head = ws.GetRow(0)
                Assert.Equal(20, head.Cells.Count)
                Assert.Equal("요양기관기호", head.GetCell(0).ToString())
                Assert.Equal("주수술명/시술명", head.GetCell(19).ToString())
                ' LastRowNum counts from zero, so 6 means a header plus the five report rows.
                Assert.Equal(6, ws.LastRowNum + 1)
                Dim first = Enumerable.Range(0, 20).Select(Function(c) If(ws.GetRow(1).GetCell(c)?.ToString(), "")).ToArray()
                ' Column 6 is the stay days (0 for outpatients). Columns 15 and 16 are the summed
                ' quantity 3 and amount 150000 of visit 1.
                Assert.Equal({"11100001", "202503000001", "19851", "1", "01", "2", "0", "4", "CZT01", "도수치료T", "BGT01", "BGT01",
                              "01", "1", "50000", "3", "150000", "M5456", "", "ZZZ"}, first)
                ' The sixth row is 91300004, whose stay began before March.
                Assert.Equal("8888", ws.GetRow(5).GetCell(6).ToString())
            End Using
        Finally
            ' Deletes the temporary workbook even when an assert fails.
            If IO.File.Exists(file) Then IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub CodeMapping_PicksAStandardCodeTicksAnExclusionAndSavesThem()
        Dim frm = Open()
        Using steps As New ModalSteps
            ' Steps have to be queued before btnMatch is clicked, because that click only returns
            ' when the code screen closes.
            steps.Then(Of frmNhicBigupCode)(
                Sub(code)
                    code.cmbYakgu.SelectedIndex = 1                                  ' 1 수가
                    code.btnSeek.PerformClick()
                    Dim sv = code.sprList.ActiveSheet
                    ' BeginInvoke lets this step return before the picker opens modally. A
                    ' synchronous call would block inside Tick, where the busy flag would stop the
                    ' picker's step.
                    code.BeginInvoke(New MethodInvoker(Sub() RaiseCellEvent(code.sprList, "CellDoubleClick", RowOf(sv, "코드", "BGT04"), 0)))
                End Sub)
            steps.Then(Of frmNhicMatchCode)(
                Sub(pick)
                    Dim sv = pick.sprList.ActiveSheet
                    RaiseCellEvent(pick.sprList, "CellDoubleClick", RowOf(sv, "표준코드", "CZT04"), 0)
                End Sub)
            steps.Then(Of frmNhicBigupCode)(
                Sub(code)
                    Dim sv = code.sprList.ActiveSheet
                    ' The code screen must show the pick before saving.
                    Assert.Equal("CZT04", Cell(sv, RowOf(sv, "코드", "BGT04"), "표준코드"))
                    sv.ActiveRowIndex = RowOf(sv, "코드", "BGT05")
                    code.mnuMenu3.PerformClick()                                     ' 제외 on the active row
                    code.btnSave.PerformClick()
                    code.btnExit.PerformClick()
                End Sub)
            frm.btnMatch.PerformClick()
            steps.Check()
        End Using

        Dim ys = Rows("SELECT ys_code, ys_etc23, ys_etc24, ys_etc25 FROM ys WHERE ys_code IN ('BGT04', 'BGT05') ORDER BY ys_code")
        ' The stored name is subject 6 and kind 1 of CZT04, followed by its name.
        Assert.Equal({"1", "CZT04", "61체외충격파T 치료"}, {ys(0)("ys_etc23"), ys(0)("ys_etc24"), ys(0)("ys_etc25")})
        ' Exclusion stores '2' and clears the standard code.
        Assert.Equal({"2", ""}, {ys(1)("ys_etc23"), ys(1)("ys_etc24")})
    End Sub

    <Fact>
    Public Sub Error_ShowsTheUnmappedCodeWithItsProposalAndSavesTheMapping()
        Dim frm = Build()
        Using steps As New ModalSteps
            steps.Then(Of frmNhicBigupError)(
                Sub(er)
                    Dim sv = er.sprList.ActiveSheet
                    Dim wait = Stopwatch.StartNew()
                    ' Waits up to three seconds for the rows, pumping messages, because the list
                    ' loads only after the window is shown.
                    While RowOf(sv, "코드", "BGT02") < 0 AndAlso wait.ElapsedMilliseconds < 3000
                        Dialogs.Pump(50)                                 ' the list loads once the window is shown
                    End While
                    Dim r = RowOf(sv, "코드", "BGT02")
                    Assert.Equal("8 재료대", Cell(sv, r, "코드구분"))
                    Assert.Equal("CZT02", Cell(sv, r, "표준코드"))
                    er.btnSave.PerformClick()
                    ' Saving the mapping removes the code from the unmapped list.
                    Assert.Equal(-1, RowOf(sv, "코드", "BGT02"))
                    er.btnExit.PerformClick()
                End Sub)
            frm.btnError.PerformClick()
            steps.Check()
        End Using

        Dim ys = Rows("SELECT ys_etc23, ys_etc24, ys_etc25 FROM ys WHERE ys_code = 'BGT02'")
        ' The proposal CZT02 is stored as mapped, with its name prefixed by subject 4 and kind 2.
        Assert.Equal({"1", "CZT02", "42수술재료T 세트"}, {ys(0)(0), ys(0)(1), ys(0)(2)})
        ' The work table is empty once the last unmapped code is saved.
        Assert.Empty(Rows("SELECT * FROM test.`biguperrorbigup-t`").Cast(Of DataRow))
    End Sub

    <Fact>
    Public Sub Stat_TotalsTheMonthPerCode()
        Dim frm = Build()
        frm.mnuEtc1.PerformClick()
        Dialogs.Pump(50)
        Dim sv = Application.OpenForms.OfType(Of frmNhicBigupStat)().Last().sprList.ActiveSheet
        Assert.Equal(2, sv.RowCount)                                    ' BGT01 at 50000, and the total row
        Assert.Equal("CZT01", Cell(sv, 0, "표준코드"))
        ' The frequency is the sum of the BGT01 quantities, 3 + 1 + 2 + 1 + 1 = 8, and the cost is
        ' 8 × 50000 = 400,000.
        Assert.Equal("8.0", Cell(sv, 0, "실시빈도"))
        Assert.Equal("400,000", Cell(sv, 0, "비용"))
        ' Only one code is listed, so the total row equals it.
        Assert.Equal("400,000", Cell(sv, 1, "비용"))
    End Sub

    <Fact>
    Public Sub Log_ListsTheRunsOfTheMonth()
        Dim frm = Build()
        frm.mnuEtc2.PerformClick()
        Dialogs.Pump(50)
        Dim logForm = Application.OpenForms.OfType(Of frmNhicBigupLog)().Last()
        Dim sv = logForm.sprList.ActiveSheet
        ' One run, because Data removed the month's earlier logs and Build ran once.
        Assert.Equal(1, sv.RowCount)
        Assert.Equal("BIGUP-T", Cell(sv, 0, "컴퓨터이름"))
        Assert.Equal("ADMINISTRATOR", Cell(sv, 0, "사용자아이디"))
        Assert.Equal({"7", "6", "1", "1"}, {Cell(sv, 0, "전체건수"), Cell(sv, 0, "진행건수"), Cell(sv, 0, "오류건수"), Cell(sv, 0, "오류(코드)건수")})

        ' Its Excel button writes the log as an .xls workbook.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "bigup-" & Guid.NewGuid().ToString("N") & ".xls")
        ' The log screen saves an older-format workbook, so it is read with HSSF instead of XSSF.
        Using dlg As New Dialogs(DialogResult.OK)
            dlg.OnDialog = Sub(f) Dialogs.TypeFileName(f, file, "비급여보고_조회로그.xls")
            logForm.btnExcel.PerformClick()
        End Using
        Try
            Using fs = IO.File.OpenRead(file)
                Dim ws = New NPOI.HSSF.UserModel.HSSFWorkbook(fs).GetSheetAt(0)
                Assert.Equal("컴퓨터이름", ws.GetRow(0).GetCell(0).ToString())
                Assert.Equal("BIGUP-T", ws.GetRow(1).GetCell(0).ToString())
            End Using
        Finally
            If IO.File.Exists(file) Then IO.File.Delete(file)
        End Try
    End Sub

#End Region

#Region "rules"

    <Fact>
    Public Sub Rule_ReportMonth_ClinicMarchOnly_HospitalMarchOrSeptember()
        ' Clears earlier runs for June and September so that the final count shows exactly one
        ' September build.
        Exec("DELETE FROM nhicbiguplog WHERE nbl_ym IN ('202506', '202509') AND nbl_computer = 'BIGUP-T'")
        Dim frm = Open(False)
        ' With the month untouched, a clinic defaults to March of the current year.
        Assert.Equal(New Date(Now.Year, 3, 1), frm.dtpYm.Value.Date)     ' a clinic's default month
        Try
            Using steps As New ModalSteps
                frm.dtpYm.Value = New Date(2025, 9, 1)
                frm.btnSeek.PerformClick()
                Assert.Contains(steps.Seen, Function(s) s.Contains("의원급 요양기관은 3월만"))
                ' Setting "M" turns the site into a hospital, which is allowed March and September
                ' but not June.
                modCommon.WKSREC(1).kSetup10 = "M"
                frm.dtpYm.Value = New Date(2025, 6, 1)
                frm.btnSeek.PerformClick()
                Assert.Contains(steps.Seen, Function(s) s.Contains("병원급 요양기관은 3월, 9월만"))
                ' A refused month writes no log.
                Assert.Empty(Rows("SELECT * FROM nhicbiguplog WHERE nbl_ym IN ('202506', '202509') AND nbl_computer = 'BIGUP-T'").Cast(Of DataRow))
                frm.dtpYm.Value = New Date(2025, 9, 1)
                frm.btnSeek.PerformClick()                                      ' a hospital may report September
                ' Two messages means the September build raised no further box of its own.
                Assert.Equal(2, steps.Seen.Count)
            End Using
            Assert.Single(Rows("SELECT * FROM nhicbiguplog WHERE nbl_ym = '202509' AND nbl_computer = 'BIGUP-T'").Cast(Of DataRow))
        Finally
            ' WKSREC is shared, so the hospital setting is cleared even when an assert fails.
            modCommon.WKSREC(1).kSetup10 = ""
        End Try
    End Sub

#End Region

End Class
