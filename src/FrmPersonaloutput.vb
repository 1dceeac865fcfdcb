' Builds a filtered listing of patient records in a spread sheet, adds per-type subtotal rows, and
' sends the sheet to a print preview or an Excel file. The start button collects the selected type
' codes and then constructs InjukRepository. Its constructor turns the form's filter controls into
' SQL and loads each wj row, with its newest bh row, into an InjukModel. It then looks up jh names
' by saupkiho and type. The button copies matching records into the sheet, tallies them in
' PatientCount and appends summary rows through AddSumLine. SearchCancel is set by the cancel
' button and checked inside the fill loop through DoEvents, so a running fill can stop early. Load
' writes a login log entry and opens the database connection, and FormClosed writes the matching
' logout.
Imports pelnodexModCommon

Partial Public Class FrmPersonaloutput
    Public PGNAME As String = "인적사항출력"
    ''' <summary>
    ''' User record whose plogAuto receives the log id from LoginLogInsert in Load; FormClosed uses
    ''' a positive value to write the logout entry.
    ''' </summary>
    Public bUsrR As pelnodexVarSetup.clsVarSetup.userRecord
    ''' <summary>
    ''' ANSI entry points of the Win32 INI-file API; the wrappers below ignore the returned
    ''' character counts.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32.dll" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Returns the value of key iniCode in section iniSec, or an empty string when the key is
    ''' missing, because the default passed is empty; the 255-character buffer includes the
    ''' terminator, so at most 254 characters come back.
    ''' </summary>
    Public Function IniFile_Read(ByVal iniFile As String, ByVal iniSec As String, ByVal iniCode As String) As String
        Dim ret As String
        Dim sb As New System.Text.StringBuilder(255)
        ret = ""
        GetPrivateProfileString(iniSec, iniCode, ret, sb, 255, iniFile)
        Return sb.ToString
    End Function
    ''' <summary>
    ''' Writes value under section and key of the given INI file; a failed write is not reported to
    ''' the caller.
    ''' </summary>
    Public Sub IniFile_Write(ByVal iniFile As String, ByVal section As String, ByVal key As String, ByVal value As String)
        WritePrivateProfileString(section, key, value, iniFile)
    End Sub
    ''' <summary>
    ''' Walks the control tree depth-first and gives every FpSpread found an arrow cursor for both
    ''' normal and locked cells, recursing into any control that has children.
    ''' </summary>
    Public Function SpreadSetCursor(ByVal MyForm As System.Windows.Forms.Control) As String
        Try
            Dim sp As FarPoint.Win.Spread.FpSpread
            For Each ctrl As System.Windows.Forms.Control In MyForm.Controls
                If TypeOf ctrl Is FarPoint.Win.Spread.FpSpread Then
                    sp = CType(ctrl, FarPoint.Win.Spread.FpSpread)
                    sp.SetCursor(FarPoint.Win.Spread.CursorType.Normal, System.Windows.Forms.Cursors.Arrow)
                    sp.SetCursor(FarPoint.Win.Spread.CursorType.LockedCell, System.Windows.Forms.Cursors.Arrow)
                End If
                If (ctrl.HasChildren) Then
                    SpreadSetCursor(ctrl)
                End If
            Next
        Catch ex As Exception
            Return ex.Message
        Finally
            SpreadSetCursor = Space(1)
        End Try
    End Function
    ''' <summary>
    ''' Fills the date text boxes with today's year, month and day, and gives all six range pickers
    ''' a yyyy - MM - dd display and today's value.
    ''' </summary>
    Private Sub FrmPersonaloutput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxtYear.Text = Format(DateTime.Now, "yyyy")
        TxtYear.TextAlign = HorizontalAlignment.Center
        TxtMonth.Text = Format(Now, "MM")
        TxtMonth.TextAlign = HorizontalAlignment.Center
        TxtDay.Text = Format(Now, "dd")
        TxtDay.TextAlign = HorizontalAlignment.Center
        TxtStchart.TextAlign = HorizontalAlignment.Center
        TxtEndchart.TextAlign = HorizontalAlignment.Center
        SdTp01.Format = DateTimePickerFormat.Custom
        SdTp01.CustomFormat = "yyyy - MM - dd"
        SdTp02.Format = DateTimePickerFormat.Custom
        SdTp02.CustomFormat = "yyyy - MM - dd"
        SdTp03.Format = DateTimePickerFormat.Custom
        SdTp03.CustomFormat = "yyyy - MM - dd"
        EdTp01.Format = DateTimePickerFormat.Custom
        EdTp01.CustomFormat = "yyyy - MM - dd"
        EdTp02.Format = DateTimePickerFormat.Custom
        EdTp02.CustomFormat = "yyyy - MM - dd"
        EdTp03.Format = DateTimePickerFormat.Custom
        EdTp03.CustomFormat = "yyyy - MM - dd"
        SdTp01.Value = Date.Now
        EdTp01.Value = Date.Now
        SdTp02.Value = Date.Now
        EdTp02.Value = Date.Now
        SdTp03.Value = Date.Now
        EdTp03.Value = Date.Now
        ' The pickers and the two birth-digit radio buttons stay disabled until ChkFirstvisit,
        ' ChkFinalvisit or ChkDateofbirth is clicked off.
        SdTp01.Enabled = False
        EdTp01.Enabled = False
        SdTp02.Enabled = False
        EdTp02.Enabled = False
        SdTp03.Enabled = False
        EdTp03.Enabled = False
        RbtnJjaksu.Enabled = False
        RbtnHolsu.Enabled = False
        ' The progress bar is visible only between ButtonEnable(False) and ButtonEnable(True).
        PgBar.Hide()
        Call SpreadSetCursor(Me)
        pelnodexModCommon.modCommon.BasePath = Application.StartupPath
        ' The returned log id is kept in bUsrR so FormClosed can close the same log entry.
        bUsrR.plogAuto = pelnodexModCommon.modCommon.LoginLogInsert(bUsrR, "인적사항출력")
        Call pelnodexModCommon.modCommon.DbConLoad(True)
    End Sub
    ''' <summary>
    ''' Toggles the action buttons and shows the progress bar exactly when they are disabled,
    ''' resetting it to zero either way, so a search runs between ButtonEnable(False) and
    ''' ButtonEnable(True).
    ''' </summary>
    Private Sub ButtonEnable(ByVal TF As Boolean)
        BtnStart1.Enabled = TF
        BtnFont1.Enabled = TF
        BtnOutput1.Enabled = TF
        BtnPrint.Enabled = TF
        PgBar.Value = 0
        PgBar.Text = ""
        PgBar.Visible = Not TF
    End Sub
    ''' <summary>
    ''' Adds or removes this form's busy message in the shared LogoutTimerMessageList; the Contains
    ''' check keeps a repeated start from adding the message twice.
    ''' </summary>
    Private Sub SetLogoutTimerMessageList(ByVal clear As Boolean)
        Const cm = "인적사항 출력 조회 중 입니다..."
        If clear = True Then
            modCommon.LogoutTimerMessageList.Remove(cm)
            Exit Sub
        Else
            If modCommon.LogoutTimerMessageList.Contains(cm) = False Then
                modCommon.LogoutTimerMessageList.Add(cm)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Picks which subset PatientCount counts: all rows, non-foreigner rows or foreigner rows;
    ''' AddSumLine prints the member name itself as the label of the summary line.
    ''' </summary>
    Private Enum SearchKind
        총건수
        한국인
        외국인
    End Enum
    ''' <summary>
    ''' One tallied sheet row: its type code and the foreigner flag derived from the masked resident
    ''' number.
    ''' </summary>
    Private Class PatientInfo
        Property Yuhyung As String

        Property IsForeigner As Boolean
    End Class
    ''' <summary>
    ''' Receives one entry for each row written to the sheet and answers the count queries that
    ''' AddSumLine and the summary-row decisions use.
    ''' </summary>
    Private Class PatientCount
        Private _patientInfos As New List(Of PatientInfo)
        ''' <summary>
        ''' True when at least one tallied row is foreign; BtnStart1 adds split subtotal rows only
        ''' in that case.
        ''' </summary>
        Friend ReadOnly Property ExistForeigner As Boolean
            Get
                Return _patientInfos.Exists(Function(x) x.IsForeigner)
            End Get
        End Property
        Friend ReadOnly Property ExistKoran As Boolean
            Get
                Return _patientInfos.Exists(Function(x) x.IsForeigner = False)
            End Get
        End Property
        Friend Sub Add(ByVal yuhyung As String, ByVal isForeiner As Boolean)
            _patientInfos.Add(New PatientInfo With {.Yuhyung = yuhyung, .IsForeigner = isForeiner})
        End Sub
        ''' <summary>
        ''' Counts rows with the given type code; for 한국인 or 외국인 it also requires IsForeigner to
        ''' equal (kind = 외국인). Example rows (04,False), (04,True), (05,False): GetCount("04", 총건수)
        ''' = 2, GetCount("04", 외국인) = 1, GetCount("05", 한국인) = 1.
        ''' </summary>
        Friend Function GetCount(ByVal yuhyung As String, ByVal kind As SearchKind) As Integer
            Select Case kind
                Case SearchKind.총건수
                    Return _patientInfos.AsEnumerable().Count(Function(x) x.Yuhyung = yuhyung)
                Case Else
                    Return _patientInfos.AsEnumerable().Count(Function(x) x.Yuhyung = yuhyung AndAlso x.IsForeigner = (kind = SearchKind.외국인))
            End Select
        End Function
        ''' <summary>
        ''' Same filter as GetCount but without the type code; with the three example rows, 총건수
        ''' gives 3, 한국인 gives 2 and 외국인 gives 1.
        ''' </summary>
        Friend Function GetSumCount(ByVal kind As SearchKind) As Integer
            Select Case kind
                Case SearchKind.총건수
                    Return _patientInfos.Count
                Case Else
                    Return _patientInfos.AsEnumerable().Count(Function(x) x.IsForeigner = (kind = SearchKind.외국인))
            End Select
        End Function
    End Class
    ''' <summary>
    ''' Loads everything at construction. SetList must run before SetDicSaupMyung because the lookup
    ''' query is built from the bhSaupkiho values SetList collected. If SetQueryString rejects the
    ''' postcode range, IjList stays empty and the lookup exits early.
    ''' </summary>
    Public Class InjukRepository
        Private ReadOnly mForm As FrmPersonaloutput
        ''' <summary>
        ''' Filled once by the constructor, in wj_chart order as returned by the query.
        ''' </summary>
        Friend IjList As New List(Of InjukModel)
        Public Sub New(ByVal mForm As FrmPersonaloutput)
            Me.mForm = mForm
            SetList()
            SetDicSaupMyung()
        End Sub
        ''' <summary>
        ''' Keyed by "saupkiho|yuhyung", the same format GetSaupMyung builds.
        ''' </summary>
        Private dicJh As New Dictionary(Of String, String)
        ''' <summary>
        ''' Returns Nothing when no jh row matched the pair; BtnStart1 blanks a "0" result and
        ''' writes any other value to the sheet as it is.
        ''' </summary>
        Friend Function GetSaupMyung(ByVal saupKiho As String, ByVal yuhyung As String) As String
            Dim myung As String = Nothing
            dicJh.TryGetValue(String.Format("{0}|{1}", saupKiho, yuhyung), myung)
            Return myung
        End Function
        Private Sub SetList()
            ' Each wj row carries one bhdata string built from its newest bh row (by bh_chymd) for
            ' the same chart and wj_auto. The fields are joined with '|', and IFNULL keeps a
            ' missing field as an empty slot so InjukModel can split by position. The jumin column
            ' goes through the Decryptsql expression but keeps the alias wj_jumin that InjukModel
            ' reads. WHERE 1=1 lets every filter be appended with AND.
            Dim Sql As String = $"
    SELECT wj_auto, wj_chart, wj_suname, wj_tel, wj_hptel, wj_fymd, wj_lymd, wj_post, wj_juso, {modCommon.Decryptsql("wj_jumin", "wj_jumin")}, wj_chamgo, wj_memo,
           (SELECT CONCAT(bh_yuhyung, '|', IFNULL(bh_jongbl, ''), '|', IFNULL(bh_piboname, ''), '|', IFNULL(bh_jungno, ''), '|', IFNULL(bh_saupkiho, ''))
            FROM bh 
            WHERE bh_chart = wj_chart
            AND bh_wjauto = wj_auto
            ORDER BY bh_chymd DESC LIMIT 1) bhdata
    FROM wj 
    WHERE 1=1 "
            ' False means the user has already seen a postcode message, so nothing is loaded.
            If SetQueryString(Sql) = False Then Exit Sub
            Dim dt = pelnodexModCommon.modCommon.My_SELECT(pelnodexModCommon.modCommon.myCon, Sql, pelnodexModCommon.modCommon.WSREC.DBDir)
            If (dt.Rows.Count > 0) Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' Progress is (i+1)/rowCount*100, truncated; with 3 rows, row 1 shows 33 and
                    ' row 3 shows 100.
                    mForm.PgBar.Value = Int((i + 1) / dt.Rows.Count * 100)
                    mForm.PgBar.Text = $"데이터 집계 중...{mForm.PgBar.Value}%"
                    Dim oneIjData As New InjukModel(dt.Rows(i))
                    IjList.Add(oneIjData)
                Next
            End If
            dt.Dispose()
        End Sub
        Private Sub SetDicSaupMyung()
            ' Keeps only non-empty saupkiho values; in VB, Nothing compares equal to "", so
            ' missing values are dropped too. Duplicates stay in the list, which does not change
            ' what IN matches.
            Dim arySaupKiho = IjList.Select(Function(x) x.bhSaupkiho).ToList().FindAll(Function(x) x <> "").ToArray
            If arySaupKiho.Length = 0 Then Exit Sub

            ' Each value is escaped with MySqlHelper.EscapeString and joined with "','" inside one
            ' pair of quotes, giving IN ('a','b').
            Dim Sql As String = $"
    SELECT jh_saupkiho, jh_yuhyung, jh_saupmyung
    FROM jh
    WHERE jh_saupkiho IN ('{Join(arySaupKiho.Select(Function(x) MySql.Data.MySqlClient.MySqlHelper.EscapeString(x)).ToArray(), "','")}')"
            Dim dt = pelnodexModCommon.modCommon.My_SELECT(pelnodexModCommon.modCommon.myCon, Sql, pelnodexModCommon.modCommon.WSREC.DBDir)
            If (dt.Rows.Count > 0) Then
                For Each dr As DataRow In dt.Rows
                    Dim saupkiho = Trim(dr("jh_saupkiho") & "")
                    Dim yuhyung = Trim(dr("jh_yuhyung") & "")
                    Dim saupMyung = Trim(dr("jh_saupmyung") & "")
                    ' Dictionary.Add throws if jh holds two rows whose trimmed saupkiho and
                    ' yuhyung are the same.
                    dicJh.Add(String.Format("{0}|{1}", saupkiho, yuhyung), saupMyung)
                Next
            End If
            dt.Dispose()
        End Sub
        ''' <summary>
        ''' Appends one AND clause for each filter whose "all" checkbox is cleared, then ORDER BY
        ''' wj_chart. It returns False only for an empty or reversed postcode range, after showing a
        ''' message. Sql is ByRef, so the caller's string is extended in place.
        ''' </summary>
        Private Function SetQueryString(ByRef Sql As String) As Boolean
            Dim TxtSt As String = mForm.TxtStchart.Text
            Dim TxtEd As String = mForm.TxtEndchart.Text

            Dim TxtPoset1 As String = Trim(mForm.txtPost1.Text)
            Dim TxtPoset2 As String = Trim(mForm.txtPost2.Text)

            ' Numeric chart bounds are zero-padded to eight digits so they compare as strings
            ' against wj_chart, e.g. "123" becomes "00000123"; non-numeric text is used as typed.
            If IsNumeric(TxtSt) Then
                TxtSt = Format(Val(TxtSt), "00000000")
            End If
            If IsNumeric(TxtEd) Then
                TxtEd = Format(Val(TxtEd), "00000000")
            End If
            If mForm.ChkChart.Checked = False Then
                Sql &= String.Format(" AND wj_chart BETWEEN '{0}' AND '{1}' ", MySql.Data.MySqlClient.MySqlHelper.EscapeString(TxtSt), MySql.Data.MySqlClient.MySqlHelper.EscapeString(TxtEd))
            End If
            If mForm.ChkFirstvisit.Checked = False Then
                ' Dates are formatted as yyyyMMdd text, so the ranges compare as strings against
                ' the stored fields and BETWEEN includes both ends.
                Dim FirstDayEx As String = Format(mForm.SdTp01.Value, "yyyyMMdd")
                Dim ListDayEx As String = Format(mForm.EdTp01.Value, "yyyyMMdd")
                Sql = Sql & " AND wj_fymd BETWEEN '" & FirstDayEx & "' AND '" & ListDayEx & "'"
            End If
            If mForm.ChkFinalvisit.Checked = False Then
                Dim FirstDayEx As String = Format(mForm.SdTp02.Value, "yyyyMMdd")
                Dim ListDayEx As String = Format(mForm.EdTp02.Value, "yyyyMMdd")
                Sql = Sql & " AND wj_lymd BETWEEN '" & FirstDayEx & "' AND '" & ListDayEx & "'"
            End If
            If mForm.ChkDateofbirth.Checked = False Then
                Dim SdTp03 As String = Format(mForm.SdTp03.Value, "yyyyMMdd")
                Dim EdTp03 As String = Format(mForm.EdTp03.Value, "yyyyMMdd")
                ' Each checked parity radio adds a MOD test on the fourth character of
                ' wj_birthday; the birthday range clause is added whenever this checkbox is
                ' cleared.
                If mForm.RbtnJjaksu.Checked = True Then
                    Sql = Sql & " AND MOD(MID(wj_birthday, 4, 1), 2) = 0"
                End If
                If mForm.RbtnHolsu.Checked = True Then
                    Sql = Sql & " AND MOD(MID(wj_birthday, 4, 1), 2) = 1"
                End If
                Sql = Sql & " AND wj_birthday BETWEEN ('" & SdTp03 & "') AND ('" & EdTp03 & "') "
            End If

            If mForm.ChkGender.Checked = False Then
                If mForm.RbtnMan.Checked = True Then
                    Sql = Sql & " AND wj_sex = 'M'"
                End If
                If mForm.RbtnWoman.Checked = True Then
                    Sql = Sql & " AND wj_sex = 'F'"
                End If
            End If

            ' Unlike the others, this filter applies when its checkbox is checked; the bare
            ' wj_black condition keeps rows where that column is non-zero.
            If mForm.ChkBlacklist.Checked = True Then
                Sql = Sql & " AND wj_black"
            End If

            If mForm.ChkPostcode.Checked = False Then
                ' Both bounds are required and are compared as strings, so "9" against "10" counts
                ' as a reversed range.
                If TxtPoset1 = "" Or TxtPoset2 = "" Then
                    Call modCommon.Msg("검색할 우편번호를 입력해주세요.", MessageBoxButtons.OK, 1, "")
                    Return False
                End If
                If TxtPoset1 > TxtPoset2 Then
                    Call modCommon.Msg("검색 범위가 유효하지 않습니다" & vbCr & " 다시 입력해주세요.", MessageBoxButtons.OK, 1, "")
                    Return False
                End If

                Sql = Sql & " AND wj_post >= '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(TxtPoset1) & "'"
                Sql = Sql & " AND wj_post <= '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(TxtPoset2) & "'"
            End If

            ' The sort applied here is why records reach the sheet in chart order.
            Sql = Sql & " ORDER BY wj_chart "
            Return True
        End Function
    End Class
    ''' <summary>
    ''' One wj record plus the five fields split from its bhdata string; it is built only from rows
    ''' of SetList's query.
    ''' </summary>
    Public Structure InjukModel
        Public wjAuto As Integer
        Public wjChart As String
        Public wjSuname As String
        Public wjTel As String
        Public wjHpTel As String
        Public wjFymd As String
        Public wjLymd As String
        Public wjPost As String
        Public wjJuso As String
        Public wjJumin As String
        Public wjChamgo As String
        Public wjMemo As String

        Public bhYuhyung As String
        Public bhJongbl As String
        Public bhPiboname As String
        Public bhJungno As String
        Public bhSaupkiho As String

        ''' <summary>
        ''' Reads columns by the aliases used in SetList's query; appending "" turns DBNull into an
        ''' empty string before Trim, while wj_auto is assigned directly and needs a non-null value.
        ''' </summary>
        Public Sub New(dR As DataRow)
            Me.wjAuto = dR("wj_auto")
            Me.wjChart = Trim(dR("wj_chart") & "")
            Me.wjSuname = Trim(dR("wj_suname") & "")
            Me.wjTel = Trim(dR("wj_tel") & "")
            Me.wjHpTel = Trim(dR("wj_hptel") & "")
            Me.wjFymd = Trim(dR("wj_fymd") & "")
            Me.wjLymd = Trim(dR("wj_lymd") & "")
            Me.wjPost = Trim(dR("wj_post") & "")
            Me.wjJuso = Trim(dR("wj_juso") & "")
            Me.wjJumin = Trim(dR("wj_jumin") & "")
            Me.wjChamgo = Trim(dR("wj_chamgo") & "")
            Me.wjMemo = Trim(dR("wj_memo") & "")
            ' A non-empty jumin goes through DecryptValue; then the numeric value of its first
            ' seven characters is formatted with the mask "000000-0******". For example, a value
            ' starting 9001011 gives "900101-1******", and BtnStart1 later reads position 8 of
            ' this text.
            If wjJumin <> "" Then
                wjJumin = pelnodexModCommon.modCommon.DecryptValue(wjJumin, "")
                wjJumin = Format(Val(Strings.Left(wjJumin, 7)), "000000-0******")
            End If

            ' bhdata splits into up to five parts read by index through modCommon.get; ?. leaves a
            ' Nothing result as Nothing instead of failing on Trim.
            Dim ary = Split(dR("bhdata") & "", "|")
            Me.bhYuhyung = modCommon.[get](Of String)(ary, 0)?.Trim()
            Me.bhJongbl = modCommon.[get](Of String)(ary, 1)?.Trim()
            Me.bhPiboname = modCommon.[get](Of String)(ary, 2)?.Trim()
            Me.bhJungno = modCommon.[get](Of String)(ary, 3)?.Trim()
            Me.bhSaupkiho = modCommon.[get](Of String)(ary, 4)?.Trim()
        End Sub
    End Structure
    '출력 버튼
    Private Sub BtnStart1_Click(sender As Object, e As EventArgs) Handles BtnStart1.Click
        ' progressCount counts every loaded record, whether kept or not, so the bar reaches 100
        ' only at the end of the loop.
        Dim progressCount As Integer
        ' Clearing the rows first means an early exit, with no records or a rejected postcode
        ' range, leaves an empty sheet.
        sprList.Sheets.Item(0).RowCount = 0
        Dim yList As New List(Of String)
        Dim cnt As New PatientCount

        ' The type codes come from the individual checkboxes unless ChkType is checked; with none
        ' ticked, yList is empty and no record can match.
        If ChkType.Checked = False Then
            If ChkBoheom.Checked Then yList.Add("04")
            If ChkUegueb.Checked Then yList.Add("05")
            If ChkNormal.Checked Then yList.Add("06")
            If ChkJabo.Checked Then yList.Add("07")
            If ChkSanjae.Checked Then yList.Add("08")
            If ChkHundred.Checked Then yList.Add("09")
        Else
            yList.AddRange({"04", "05", "06", "07", "08", "09"})
        End If

        ButtonEnable(False)
        SetLogoutTimerMessageList(False)

        ' Construction runs both queries on the UI thread and updates PgBar while rows are read.
        Dim repo = New InjukRepository(Me)
        Dim injukList = repo.IjList

        ' The jump to End1 still removes the busy message and re-enables the buttons.
        If injukList.Count = 0 Then GoTo End1
        SearchCancel = False
        Dim idx = 0
        Dim sheet = sprList.Sheets.Item(0)
        ' Rows are pre-allocated for every record but written at idx, which advances only for kept
        ' rows; the unused tail is trimmed after the loop.
        sheet.RowCount = injukList.Count
        For Each dr In injukList
            ' DoEvents lets BtnCancel1's handler run and set SearchCancel while the loop is
            ' working.
            Application.DoEvents()
            If SearchCancel Then Exit For
            ' Type filter: the code from the record's newest bh row must be one of the selected
            ' codes; a missing code never matches.
            If yList.Contains(dr.bhYuhyung) Then
                Dim saupMyung = repo.GetSaupMyung(dr.bhSaupkiho, dr.bhYuhyung)
                If saupMyung = "0" Then saupMyung = ""
                ' Position 8 of the masked jumin is the digit after the hyphen; Val gives 0 for an
                ' empty or non-digit character. The values 5 to 8 mark a foreigner:
                ' "900101-5******" gives True, "900101-1******" gives False, and an empty jumin
                ' gives False.
                Dim firstNumOfJumin = CStr(Val(Mid(dr.wjJumin, 8, 1)))
                Dim isForeigner = (CDbl(firstNumOfJumin) > 4 AndAlso CDbl(firstNumOfJumin) < 9)
                ' With ChkForeigner checked, only foreigner rows are kept; otherwise every record
                ' that passed the type filter is kept.
                If (ChkForeigner.Checked AndAlso isForeigner) OrElse Not ChkForeigner.Checked Then
                    '스프레드에 추가
                    sheet.Cells(idx, 0).Value = dr.wjChart
                    sheet.Cells(idx, 1).Value = dr.wjSuname
                    sheet.Cells(idx, 2).Value = dr.wjJumin
                    sheet.Cells(idx, 3).Value = dr.bhPiboname
                    sheet.Cells(idx, 4).Value = dr.bhYuhyung
                    sheet.Cells(idx, 5).Value = dr.bhSaupkiho
                    sheet.Cells(idx, 6).Value = saupMyung
                    sheet.Cells(idx, 7).Value = dr.bhJungno
                    sheet.Cells(idx, 8).Value = dr.bhJongbl
                    sheet.Cells(idx, 9).Value = dr.wjTel
                    sheet.Cells(idx, 10).Value = dr.wjHpTel
                    sheet.Cells(idx, 11).Value = modCommon.sFormat(dr.wjFymd, "0000-00-00")
                    sheet.Cells(idx, 12).Value = modCommon.sFormat(dr.wjLymd, "0000-00-00")
                    sheet.Cells(idx, 13).Value = dr.wjPost
                    sheet.Cells(idx, 14).Value = dr.wjJuso
                    sheet.Cells(idx, 15).Value = dr.wjChamgo
                    sheet.Cells(idx, 16).Value = dr.wjMemo
                    ' Rows are re-measured to fit their text only while the notes or memo column
                    ' is meant to be shown.
                    If ChkChamgo.Checked = True Or ChkMemo.Checked = True Then
                        sheet.Rows(idx).Height = sheet.GetPreferredRowHeight(idx)
                    End If
                    idx += 1
                    cnt.Add(dr.bhYuhyung, isForeigner)
                End If
            End If
            'progressBar
            progressCount += 1
            ' Uses the full record count, so 50 of 200 records shows 25.
            PgBar.Value = CInt(progressCount / injukList.Count * 100)
            PgBar.Text = PgBar.Value & "%"
        Next
        ' After a cancel, Clear has already emptied the cells, so the trimming and the summary
        ' rows are skipped.
        If SearchCancel = False Then
            'row cout를 재설정
            sheet.RowCount = sheet.GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
            '합계 줄 추가
            If cnt.ExistForeigner Then
                ' Non-foreigner and foreigner subtotals appear only when foreigners exist, and the
                ' non-foreigner line only when both groups exist; the total line is always added
                ' last.
                If cnt.ExistKoran Then
                    AddSumLine(cnt, SearchKind.한국인)
                End If
                AddSumLine(cnt, SearchKind.외국인)
            End If
            AddSumLine(cnt, SearchKind.총건수)

        End If
' Reached both after a completed fill and from the jump taken when there are no records.
End1:
        SetLogoutTimerMessageList(True)
        ButtonEnable(True)
    End Sub
    '합계 줄 추가
    Private Sub AddSumLine(ByVal counter As PatientCount, ByVal kind As SearchKind)
        ' Appends one row spanning every column with a single line of text. It lists each of the
        ' six type names from CodeMyungSeek with its count for this kind, separated by five
        ' spaces, then the total. Example for 외국인 with one foreign 04 row: "외국인 : <name of 04> 1명,
        ' <name of 05> 0명, ... 전체 1명".
        Dim sheet = sprList.Sheets.Item(0)
        sheet.AddRows(sheet.RowCount, 1)
        ' The row was just added at the end, so its index is RowCount - 1.
        sheet.AddSpanCell(sheet.RowCount - 1, 0, 1, sheet.ColumnCount)

        Dim dataList As New List(Of String)
        Dim aryYuhyung = {"04", "05", "06", "07", "08", "09"}
        For Each yuhyung In aryYuhyung
            Dim yuhyungMyung = pelnodexModCommon.modCommon.CodeMyungSeek("유형", yuhyung, False, "", False)
            Dim cnt = counter.GetCount(yuhyung, kind)
            Dim oneData = String.Format("{0} {1}명,", yuhyungMyung, cnt)
            dataList.Add(oneData)
        Next
        sheet.Cells(sheet.RowCount - 1, 0).Value = $"{kind} : {String.Join(Space(5), dataList)}{Space(5)}전체 {counter.GetSumCount(kind)}명"
        sheet.Cells(sheet.RowCount - 1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    End Sub
    '차트번호 전체
    Private Sub ChkChart_CheckedChanged(sender As Object, e As EventArgs) Handles ChkChart.CheckedChanged
        ' Checked means no chart filter; SetQueryString reads the checkbox itself, so these
        ' Enabled flags only guide input.
        If ChkChart.Checked = True Then
            TxtStchart.Enabled = False
            TxtEndchart.Enabled = False
        Else
            TxtStchart.Enabled = True
            TxtEndchart.Enabled = True
        End If
    End Sub
    '유형구분  전체
    Private Sub ChkType_CheckedChanged(sender As Object, e As EventArgs) Handles ChkType.CheckedChanged
        ' When all types are chosen, BtnStart1 ignores the six boxes, so they are disabled here.
        If ChkType.Checked = True Then
            ChkBoheom.Enabled = False
            ChkUegueb.Enabled = False
            ChkNormal.Enabled = False
            ChkJabo.Enabled = False
            ChkSanjae.Enabled = False
            ChkHundred.Enabled = False
        Else
            ChkBoheom.Enabled = True
            ChkUegueb.Enabled = True
            ChkNormal.Enabled = True
            ChkJabo.Enabled = True
            ChkSanjae.Enabled = True
            ChkHundred.Enabled = True
        End If
    End Sub
    '성별 전체
    Private Sub ChkGender_CheckedChanged(sender As Object, e As EventArgs) Handles ChkGender.CheckedChanged
        ' Clearing "all" preselects RbtnMan so that a gender clause is added.
        If ChkGender.Checked = True Then
            RbtnMan.Enabled = False
            RbtnWoman.Enabled = False
        Else
            RbtnMan.Enabled = True
            RbtnWoman.Enabled = True
            RbtnMan.Checked = True
        End If
    End Sub
    '우편번호 전체
    Private Sub ChkPostcode_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPostcode.CheckedChanged
        If ChkPostcode.Checked = True Then
            txtPost1.Enabled = False
            txtPost2.Enabled = False
            BtnWoo1.Enabled = False
            BtnWoo2.Enabled = False
            optdoro.Enabled = False
            optjibun.Enabled = False
        Else
            ' optjibun is checked first and optdoro afterwards, so the road-address option ends up
            ' selected; PtSearch reads optdoro to pick its mode.
            optjibun.Checked = True
            txtPost1.Enabled = True
            txtPost2.Enabled = True
            BtnWoo1.Enabled = True
            BtnWoo2.Enabled = True
            optdoro.Enabled = True
            optdoro.Checked = True
            optjibun.Enabled = True
        End If
    End Sub
    '라디오 버튼 최초내원 전체
    Private Sub ChkFirstvisit_Click(sender As Object, e As EventArgs) Handles ChkFirstvisit.Click
        ' The Select Case compares True with the Checked test, so the first branch runs when the
        ' box is checked and disables the first-visit pickers.
        Dim ChkFirstvisit As Boolean = True
        Select Case ChkFirstvisit
            Case Me.ChkFirstvisit.Checked = True
                SdTp01.Enabled = False
                EdTp01.Enabled = False
            Case Else
                SdTp01.Enabled = True
                EdTp01.Enabled = True
        End Select
    End Sub
    '최종 내원일 전체
    Private Sub ChkFinalvisit_Click(sender As Object, e As EventArgs) Handles ChkFinalvisit.Click
        ' Same pattern as ChkFirstvisit_Click, applied to the last-visit pickers.
        Dim ChkFinalvisit As Boolean = True
        Select Case ChkFinalvisit
            Case Me.ChkFinalvisit.Checked = True
                SdTp02.Enabled = False
                EdTp02.Enabled = False
            Case Else
                SdTp02.Enabled = True
                EdTp02.Enabled = True
        End Select
    End Sub
    '생년월일 전체
    Private Sub ChkDateofbirth_Click(sender As Object, e As EventArgs) Handles ChkDateofbirth.Click
        ' Same pattern, and clearing the box also enables the parity radios.
        Dim ChkDateofbirth As Boolean = True
        Select Case ChkDateofbirth
            Case Me.ChkDateofbirth.Checked = True
                SdTp03.Enabled = False
                EdTp03.Enabled = False
                RbtnJjaksu.Enabled = False
                RbtnHolsu.Enabled = False
            Case Else
                SdTp03.Enabled = True
                EdTp03.Enabled = True
                RbtnJjaksu.Enabled = True
                RbtnHolsu.Enabled = True
                ' RbtnJjaksu is preselected, so a parity clause comes with the birthday range.
                RbtnJjaksu.Checked = True
        End Select
    End Sub
    '차트번호 시작
    Private Sub TxtStchart1_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtStchart.KeyDown
        ' On Enter, numeric text is zero-padded to eight digits and focus moves to the end box;
        ' non-numeric text shows a warning and keeps focus.
        Dim tmpchart As String = ""
        If e.KeyCode = Keys.Enter Then
            If IsNumeric(TxtStchart.Text) Then
                tmpchart = TxtStchart.Text
                TxtStchart.Text = Format(Val(tmpchart), "00000000")
                TxtEndchart.Focus()
                Exit Sub
            Else
                If Trim(tmpchart) = "" Then
                    MsgBox("문자 입력 시 차트번호 검색이 불가능합니다." & vbCr & "숫자를 입력해주세요.")
                End If
            End If
        End If
    End Sub
    '차트번호 종료
    Private Sub TxtEndchart1_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtEndchart.KeyDown
        ' Same padding as the start box, then focus moves on to ChkType.
        Dim tmpchart As String = ""
        If e.KeyCode = Keys.Enter Then
            If IsNumeric(TxtEndchart.Text) Then
                tmpchart = TxtEndchart.Text
                TxtEndchart.Text = Format(Val(tmpchart), "00000000")
                ChkType.Focus()
                Exit Sub
            Else
                If Trim(tmpchart) = "" Then
                    MsgBox("문자 입력 시 차트번호 검색이 불가능합니다." & vbCr & "숫자를 입력해주세요.")
                End If
            End If
        End If
    End Sub
    '엑셀 저장
    Public Sub export2XLS(ByVal pSpdList As FarPoint.Win.Spread.FpSpread)
        ' Saves the whole spread with the SaveAsFiltered flag to the chosen path; the dialog
        ' starts in the application folder, and cancelling saves nothing.
        Dim sfd = New SaveFileDialog
        sfd.InitialDirectory = Application.StartupPath
        sfd.Filter = "Excel files (*.xls)|*.xls|All files (*.*)|*.*"
        sfd.FilterIndex = 1
        If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            pSpdList.SaveExcel(sfd.FileName, FarPoint.Excel.ExcelSaveFlags.SaveAsFiltered)
            MsgBox("저장이 완료되었습니다")
        End If
    End Sub
    '출력, 출력버튼
    Private Sub BtnOutput1_Click(sender As Object, e As EventArgs) Handles BtnOutput1.Click
        '서면출력
        If RoptPrint.Checked = True Then
            ' Preview is on, so PrintSheet opens a preview. The ScaleRule lets smart printing
            ' shrink from 1.0 down to 0.6 in 0.01 steps to fit one page wide, with up to 1000
            ' pages tall.
            Dim oInfo As New FarPoint.Win.Spread.PrintInfo
            Dim Margin As New FarPoint.Win.Spread.PrintMargin
            Dim Msg, Style1, Response, Title
            Msg = "출력하시겠습니까?"
            Style1 = vbOKCancel
            Title = "샘플회사(주)"
            Response = MsgBox(Msg, Style1, Title)
            If Response = vbCancel Then
                Exit Sub
            End If
            Margin.Left = 10
            Margin.Right = 10
            Margin.Top = 20
            Margin.Bottom = 40
            With oInfo
                Dim smartRules As New FarPoint.Win.Spread.SmartPrintRulesCollection
                smartRules.Add(New FarPoint.Win.Spread.ScaleRule(FarPoint.Win.Spread.ResetOption.Current, 1.0F, 0.6F, 0.01F))
                ' The header uses Spread's slash codes for alignment, font and page number; the
                ' print date is taken when the button is pressed.
                .Header = "/c/fn""바탕""/fz""20""/fb0< 인 적 사 항 출 력 >/n/n/n/n/l/fn""바탕""/fz""10""출력일자 : " & Format(Date.Now, "yyyy-MM-dd") & "/r/fn""바탕""/fz""10""#Page: /p///pc"
                .FirstPageNumber = 1
                .Margin = Margin
                .Opacity = 30
                .Orientation = FarPoint.Win.Spread.PrintOrientation.Landscape
                .PrintType = FarPoint.Win.Spread.PrintType.All
                .ShowBorder = True
                .ShowColor = False
                .ShowGrid = True
                .ShowShadows = False
                .ZoomFactor = 1.0F
                .SmartPrintRules = smartRules
                .SmartPrintPagesWide = 1
                .SmartPrintPagesTall = 1000
                .UseSmartPrint = True
                .UseMax = False
                .Preview = True
            End With
            sprList.Sheets(0).PrintInfo = oInfo
            sprList.PrintSheet(0)
        End If
        '엑셀저장
        If RoptExcel.Checked = True Then
            Dim Msg, Style1, Response, Title
            Msg = "출력하시겠습니까?"
            Style1 = vbOKCancel
            Title = "샘플회사(주)"
            Response = MsgBox(Msg, Style1, Title)
            If Response = vbCancel Then
                Exit Sub
            End If

            'Spread에 데이터가 있는지 체크
            With sprList.Sheets.Item(0)
                ' Column 4 holds the type code, which every data row has and summary rows lack, so
                ' a sheet holding only summary rows counts as empty.
                Dim hasData As Boolean = False
                For i As Integer = 0 To .RowCount - 1
                    If Trim(.Cells(i, 4).Value & "") <> "" Then
                        hasData = True
                        Exit For
                    End If
                Next
                If hasData = False Then
                    MsgBox("검색된 인적사항 데이터가 없습니다.")
                    Exit Sub
                End If
                ' Export also requires the spread to report at least one row viewport.
                If sprList.GetRowViewportCount > 0 Then
                    export2XLS(Me.sprList)
                End If
            End With
        End If
    End Sub
    '종료
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        ' Closing raises FormClosed, which writes the logout entry and disposes the form.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Both search buttons call PtSearch; passing txtGubun "1" sends the result to txtPost2 instead
    ''' of txtPost1.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles BtnWoo1.Click
        pelnodexModCommon.modCommon.BasePath = Application.StartupPath
        Call PtSearch("")
    End Sub
    Private Sub BtnWoo2_Click(sender As Object, e As EventArgs) Handles BtnWoo2.Click
        pelnodexModCommon.modCommon.BasePath = Application.StartupPath
        Call PtSearch("", "", "1")
    End Sub
    '우편번호 검색
    Private Sub PtSearch(ByVal Gubun As String, Optional ByVal Post As String = "", Optional ByVal txtGubun As String = "")
        ' Calls PTSearch on a late-bound clsSeek loaded from pelnodexSeek.dll, passing the shared
        ' WSREC and myCon and a Jibun of "2" when optdoro is checked, else "1". When Post comes
        ' back non-empty, optno "1" selects the lot-number option and any other value the road
        ' option, and Seq goes to lblseq.
        Dim Jibun As String = ""
        Dim Seq As String = ""
        Dim Juso1 As String = ""
        Dim Juso2 As String = ""
        Dim optno As String = ""
        Jibun = "1"
        If Me.optdoro.CheckState = CheckState.Checked Then Jibun = "2"
        Dim X As New Object
        X = DllReflection("pelnodexSeek.dll", "clsSeek")
        X.PTSearch(WSREC, myCon, Gubun, Post, Jibun, Seq, Juso1, Juso2, optno)
        If Post <> "" Then
            If optno = "1" Then
                optjibun.Checked = True
                optdoro.Checked = False
            Else
                optjibun.Checked = False
                optdoro.Checked = True
            End If
            If txtGubun = "" Then
                txtPost1.Text = Post
            Else
                txtPost2.Text = Post
            End If
            lblseq.Text = Seq
        End If
        Post = ""
    End Sub
    '라디오 버튼 인쇄 미리보기
    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        ' Prints PrintDocument1 through the standard dialog; the page content comes from
        ' PrintDocument1's own handlers, not from this method.
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings

        PrintDialog1.AllowSomePages = True

        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub
    ''' <summary>
    ''' Reset at each start and set by BtnCancel1; only BtnStart1's fill loop checks it.
    ''' </summary>
    Private SearchCancel As Boolean = False
    Public Event PrintMessageBox As FarPoint.Win.Spread.PrintMessageBoxEventHandler
    '취소버튼
    Private Sub BtnCancel1_Click(sender As Object, e As EventArgs) Handles BtnCancel1.Click
        ' This can run while the fill loop is paused in DoEvents; the loop stops at its next
        ' check, and the buttons are restored here.
        SearchCancel = True
        Call Clear()
        Call ButtonEnable(True)
    End Sub
    ''' <summary>
    ''' Puts every filter back to its "all" state and clears the cell data of the current rows; the
    ''' row count itself is left as it is until the next search resets it.
    ''' </summary>
    Public Sub Clear()
        Dim RowCnt As Integer
        Dim ColCnt As Integer
        RowCnt = sprList.Sheets(0).RowCount
        ColCnt = sprList.Sheets(0).ColumnCount
        ChkChart.Checked = True
        TxtStchart.Text = ""
        TxtEndchart.Text = ""
        ChkType.Checked = True
        ChkBoheom.Checked = False
        ChkUegueb.Checked = False
        ChkNormal.Checked = False
        ChkJabo.Checked = False
        ChkSanjae.Checked = False
        ChkHundred.Checked = False
        ' Setting Checked in code does not raise Click, so the picker Enabled flags are set here
        ' directly, while the CheckedChanged handlers for chart, type, gender and postcode do run.
        ChkFirstvisit.Checked = True
        SdTp01.Enabled = False
        SdTp01.Value = Date.Now
        EdTp01.Enabled = False
        EdTp01.Value = Date.Now
        ChkFinalvisit.Checked = True
        SdTp02.Enabled = False
        SdTp02.Value = Date.Now
        EdTp02.Enabled = False
        EdTp02.Value = Date.Now
        ChkDateofbirth.Checked = True
        SdTp03.Enabled = False
        SdTp03.Value = Date.Now
        EdTp03.Enabled = False
        EdTp03.Value = Date.Now
        RbtnHolsu.Checked = False
        RbtnJjaksu.Checked = False
        ChkGender.Checked = True
        RbtnMan.Checked = False
        RbtnWoman.Checked = False
        ChkPostcode.Checked = True
        txtPost1.Text = ""
        txtPost2.Text = ""
        sprList.Sheets(0).ClearRange(0, 0, RowCnt, ColCnt, True)
    End Sub
    '그리드 Header 클릭 시 정렬
    Private Sub FpSpread1_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        With sprList.Sheets(0)
            ' Only clicks on the column header sort; body clicks are ignored.
            If e.ColumnHeader = False Then Exit Sub
            ColumnHeaderSort(e.Column)
        End With
    End Sub
    ''' <summary>
    ''' The header cell's Tag holds the direction: an empty Tag sorts descending and stores "1", and
    ''' "1" sorts ascending and clears it, so clicks alternate.
    ''' </summary>
    Private Sub ColumnHeaderSort(ByVal Column As Integer)
        With sprList.Sheets(0)
            If Trim(.ColumnHeader.Cells(0, Column).Tag & "") = "" Then
                .ColumnHeader.Cells(0, Column).Tag = "1"
                .SortRows(Column, False, False)
            Else
                .ColumnHeader.Cells(0, Column).Tag = ""
                .SortRows(Column, True, False)
            End If
        End With
    End Sub
    '특이사항 / 메모 체크박스 -> 숨기기 / 보이기
    Private Sub ChkBigo_CheckedChanged(sender As Object, e As EventArgs) Handles ChkChamgo.CheckedChanged, ChkMemo.CheckedChanged
        With sprList.Sheets(0)
            ' Matches the sender by name and shows or hides the column looked up by the key 특이사항
            ' or 메모.
            Select Case sender.name
                Case ChkChamgo.Name : .Columns("특이사항").Visible = ChkChamgo.Checked
                Case ChkMemo.Name : .Columns("메모").Visible = ChkMemo.Checked
            End Select
        End With
    End Sub
    Private Sub FrmPersonaloutput_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' A positive plogAuto from Load's LoginLogInsert is closed with LoginLogInsert_Out.
        If bUsrR.plogAuto > 0 Then
            modCommon.LoginLogInsert_Out(bUsrR.plogAuto)
        End If
        Me.Dispose()
    End Sub
End Class
