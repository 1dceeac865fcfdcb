' Collects records for one Saup code into the wnhiclist and inhiclist tables. DataAdd picks the
' branch from Weibgu: "1" runs IbwonStart, which reads joined it and ich rows by the month of
' it_teymd and writes inhiclist, and any other value runs WereStart, which reads a per-month table
' and writes wnhiclist. With chkSecondDay checked, the same routine runs a second time for Eymd.
' Each source row is filled in through lookups such as injukSeek, kwamokSeek and skCodeSeek, then
' written with REPLACE INTO while ProStat shows progress. The flag hanTrue, set once in DataAdd,
' changes the source directory, skips susulCodeSeek and enables the yConsult path.
Imports pelnodexModCommon

Partial Public Class frmNhicPatientList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Each routine is called with one day as both start and end, so a run covers Symd and, when
    ''' chkSecondDay is checked, Eymd. Days between the two are not covered.
    ''' </summary>
    Private Sub DataAdd(Saup As String, Weibgu As String, Symd As String, Eymd As String, hosType As String)
        Dim hanTrue As Boolean

        hanTrue = False
        ' The flag is True only when both settings agree. kSetup11 is compared after UCase, so "y"
        ' also counts. Because And does not short-circuit, WKSREC(Saup) is evaluated even when
        ' HanbangYn is False.
        If modCommon.WSREC.HanbangYn = True And UCase(modCommon.WKSREC(Saup).kSetup11) = "Y" Then
            hanTrue = True
        End If

        If Trim(Weibgu) = "1" Then
            '입원
            Call IbwonStart(Saup, Symd, Symd, hosType, hanTrue)

            If chkSecondDay.Checked = True Then
                Call IbwonStart(Saup, Eymd, Eymd, hosType, hanTrue)
            End If

        Else
            '외래
            Call WereStart(Saup, Symd, Symd, hosType, hanTrue)

            If chkSecondDay.Checked = True Then
                Call WereStart(Saup, Eymd, Eymd, hosType, hanTrue)
            End If

        End If

    End Sub

    '외래
    Private Sub WereStart(Saup As String, Symd As String, Eymd As String, hosType As String, Optional hanTrue As Boolean = False)

        Dim Record As DataTable
        Dim SQL As String

        Dim LoopYYmm As String

        ' LoopYYmm holds a six-character year and month. The loop compares it to Eymd's year and
        ' month as strings, which orders correctly only because both are always six digits.
        LoopYYmm = Microsoft.VisualBasic.Left(Symd, 6)
        Do While Trim(LoopYYmm) <= Microsoft.VisualBasic.Left(Eymd, 6)

            Dim Year As Integer
            Dim Month As Integer
            Dim Sdd As String
            Dim Edd As String

            Dim ReadFileData As String
            Dim ReadDir As String

            ' Year and Month are converted implicitly from the substrings. They are used only to
            ' advance LoopYYmm at the end of each pass.
            Year = Microsoft.VisualBasic.Left(LoopYYmm, 4)
            Month = Mid(LoopYYmm, 5, 2)

            ' This sets the day window for the month being processed. For example, Symd 20240115
            ' and Eymd 20240310 give 15–31 for 202401, 01–31 for 202402 and 01–10 for 202403.
            ' Because jr_dd is compared as text, "31" works as the upper bound for every month.
            If Microsoft.VisualBasic.Left(LoopYYmm, 6) = Microsoft.VisualBasic.Left(Symd, 6) Then
                Sdd = Mid(Symd, 7, 2)
                If Microsoft.VisualBasic.Left(LoopYYmm, 6) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                    Edd = Mid(Eymd, 7, 2)
                Else
                    Edd = "31"
                End If
            Else
                If Microsoft.VisualBasic.Left(LoopYYmm, 6) = Microsoft.VisualBasic.Left(Eymd, 6) Then
                    Sdd = "01"
                    Edd = Mid(Eymd, 7, 2)
                Else
                    Sdd = "01"
                    Edd = "31"
                End If
            End If

            '외래 directory셋팅
            If hanTrue = True Then
                ' The table name is the directory, the Saup code, ".jr" and the month. For
                ' example, Saup "01" in 202403 reads "01.jr202403" under MisDir or JinryoDir.
                ' ReadDir is passed separately to My_SELECT.
                ReadFileData = modCommon.WSREC.MisDir & Saup & ".jr" & Microsoft.VisualBasic.Left(LoopYYmm, 6)
                ReadDir = modCommon.WSREC.MisDir & Saup
            Else
                ReadFileData = modCommon.WSREC.JinryoDir & Saup & ".jr" & Microsoft.VisualBasic.Left(LoopYYmm, 6)
                ReadDir = modCommon.WSREC.JinryoDir & Saup
            End If

            Dim SelectCnt As Integer
            Dim TotalCnt As Integer
            Dim ProValue As Long

            ' The progress bar is reset for every month, so it shows progress within the current
            ' month's rows, not the whole run.
            ProStat.Value = 0

            TotalCnt = 0

            Try

                ' Only rows of this Saup with jr_weibgu '2' and jr_dc other than '1', inside the
                ' day window, are read. Rows come ordered by chart, then jr_yuhyung, jr_jinchal
                ' and day.
                SQL = " SELECT * FROM " & ReadFileData & " "
                SQL = SQL & " WHERE jr_saup = '" & Saup & "' "
                SQL = SQL & " AND jr_weibgu = '2' "
                SQL = SQL & " AND jr_dd >= '" & Sdd & "' "
                SQL = SQL & " AND jr_dd <= '" & Edd & "' "
                SQL = SQL & " AND jr_dc <> '1' "
                SQL = SQL & " ORDER BY jr_chart ASC, jr_yuhyung ASC, jr_jinchal ASC, jr_dd ASC "

                Record = modCommon.My_SELECT(modCommon.myCon, SQL, ReadDir)
                If Record.Rows.Count <> 0 Then

                    Dim Dr As DataRow
                    Dim sSymd As String
                    Dim sEymd As String

                    TotalCnt = Record.Rows.Count
                    SelectCnt = 0
                    For Each Dr In Record.Rows
                        SelectCnt = SelectCnt + 1

                        Dim wRecord As wPListRecord = Nothing

                        With wRecord

                            wplRecordClear(wRecord)

                            .Saup = Trim(Saup)
                            .Weibgu = "2"
                            .Chart = Trim(Dr("jr_chart") & "")
                            .Yuhyung = Trim(Dr("jr_yuhyung") & "")
                            .Jinchal = Trim(Dr("jr_jinchal") & "")
                            ' The date is the loop month plus the two-digit day. For example,
                            ' jr_dd "5" in 202403 gives "20240305". An empty jr_dd becomes Val 0,
                            ' which gives "00".
                            .Ymd = Trim(LoopYYmm) & Format(Val(Dr("jr_dd") & ""), "00")

                            ' Yoyangkiho comes from the site settings, not from the row, so every
                            ' record of one Saup carries the same value.
                            .Yoyangkiho = modCommon.WKSREC(Saup).Yoyangno

                            .Ilyun = 0
                            .Kwamok = kwamokSeek(.Jinchal, .Ymd)
                            .Month = Mid(.Ymd, 5, 2)

                            injukSeek(.Chart, .Ymd, .Suname, .Sex, .Age, .Birth, .Post, .Juso)

                            ' By default skCodeSeek searches the whole month, days 01 to 31. When
                            ' Setup176 is "Y", it searches only the visit day.
                            sSymd = Trim(LoopYYmm) & "01"
                            sEymd = Trim(LoopYYmm) & "31"

                            If UCase(modCommon.WSREC.Setup176) = "Y" Then
                                sSymd = .Ymd
                                sEymd = .Ymd
                            End If

                            Call skCodeSeek(.Saup, .Weibgu, .Chart, .Yuhyung, sSymd, sEymd, .fskCode, .lskCode, "", hanTrue)

                            If hanTrue = False Then
                                Call susulCodeSeek(.Saup, .Weibgu, .Chart, .Yuhyung, .Ymd, .Ymd, .fsusulCode, .lsusulCode)
                            End If

                            ' ToyakJusaSeek is called twice with the same keys. Category "03"
                            ' fills Toyak and "04" fills Jusa.
                            Call ToyakJusaSeek(.Saup, .Weibgu, .Chart, .Yuhyung, .Jinchal, .Ymd, .Ymd, "03", .Toyak, hanTrue)

                            Call ToyakJusaSeek(.Saup, .Weibgu, .Chart, .Yuhyung, .Jinchal, .Ymd, .Ymd, "04", .Jusa, hanTrue)

                            .Sanghae = ""
                            .Bigo = ""
                            .hosType = Trim(hosType)

                            '구분 : 1) 입원(신규)  2) 입원(연속)  3) 재원  4) 퇴원  5) 취소
                            Select Case Trim(.Yuhyung)
                                ' This maps Yuhyung to Type: 04→2, 05→5, 06→1, 07→4, 08→3. Any
                                ' other code, including an empty one, gives "6", which is outside
                                ' the listed categories.
                                Case "04"
                                    .Type = "2"
                                Case "05"
                                    .Type = "5"
                                Case "06"
                                    .Type = "1"
                                Case "07"
                                    .Type = "4"
                                Case "08"
                                    .Type = "3"
                                Case Else
                                    .Type = "6"
                            End Select

                            ' REPLACE INTO deletes any existing row that clashes on a primary or
                            ' unique key before it inserts. Whether a rerun overwrites rows or
                            ' adds new ones therefore depends on the table's keys. The values must
                            ' follow the table's column order exactly. Ilyun is the only one
                            ' written unquoted, as a number.
                            SQL = " REPLACE INTO wnhiclist VALUES ( "
                            SQL = SQL & " NULL, '" & SqlText(.Month) & "', '" & SqlText(.Saup) & "', '" & SqlText(.Weibgu) & "', '" & SqlText(.Chart) & "', '" & SqlText(.Yuhyung) & "', '" & SqlText(.Jinchal) & "', '" & SqlText(.Ymd) & "', " & .Ilyun & ", "
                            SQL = SQL & " '" & SqlText(.Yoyangkiho) & "', '" & SqlText(.Suname) & "', '" & SqlText(.Kwamok) & "', '" & SqlText(.Sex) & "', '" & SqlText(.Birth) & "', '" & SqlText(.Age) & "', '" & SqlText(.Post) & "', '" & SqlText(.Juso) & "', "
                            SQL = SQL & " '" & SqlText(.fskCode) & "', '" & SqlText(.Sanghae) & "', '" & SqlText(.fsusulCode) & "', '" & SqlText(.lsusulCode) & "', '" & SqlText(.Jusa) & "', '" & SqlText(.Toyak) & "', '" & SqlText(.Type) & "', "
                            SQL = SQL & " '" & SqlText(.Bigo) & "', '" & SqlText(.hosType) & "', '" & SqlText(.inPurpose) & "' ) "
                            modCommon.My_EXECUTE(modCommon.myCon, SQL, modCommon.WSREC.DBDir)

                            ' The division is floating-point and the Long assignment rounds. For
                            ' example, row 1 of 3 gives 33.33…, shown as 33. TotalCnt cannot be
                            ' zero here because the branch needs at least one row.
                            ProValue = SelectCnt / TotalCnt * 100

                            ProStat.Value = ProValue

                        End With
                    Next

                End If
                Record = Nothing

                ' The month is advanced here and again in the Catch. For example, 202412 becomes
                ' 202501. Without the Catch copy, a month whose query throws would be retried
                ' forever.
                Month = Month + 1
                If Month > 12 Then
                    Year = Year + 1
                    Month = 1
                End If
                LoopYYmm = Format(Year, "0000") & Format(Month, "00")

            Catch ex As Exception

                ' Any failure, such as a month table that cannot be read, skips the rest of that
                ' month silently and moves on to the next one.
                Month = Month + 1
                If Month > 12 Then
                    Year = Year + 1
                    Month = 1
                End If
                LoopYYmm = Format(Year, "0000") & Format(Month, "00")

            End Try

        Loop

    End Sub

    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub IbwonStart(Saup As String, Symd As String, Eymd As String, hosType As String, Optional hanTrue As Boolean = False)

        Dim Record As DataTable
        Dim Sql As String

        Dim sSymd As String
        Dim sEymd As String
        Dim kijunysn As String

        Dim selectCnt As Integer
        Dim totalCnt As Integer
        Dim proValue As Long

        ' kijunysn is set to empty once, outside the row loop. Whatever value it holds carries
        ' over from one row to the next and is never reset per row.
        kijunysn = ""

        ' Stays are chosen by the year and month of it_teymd, not by admission date, and only for
        ' ich rows with ch_gubun '2' and ch_jabo below 1. DISTINCT removes duplicates that the
        ' join could produce.
        Sql = " SELECT DISTINCT it_auto, it_chart, ch_yuhyung, it_ibymd, it_teymd, it_doload, it_ibload, it_jinchal, it_etc2 FROM it, ich "
        Sql = Sql & " WHERE it_ibymd = ch_ibymd "
        Sql = Sql & " AND it_chart = ch_chart "
        Sql = Sql & " AND ch_saup = '" & Saup & "' "
        Sql = Sql & " AND ch_gubun = '2' "
        Sql = Sql & " AND ch_jabo < 1 "
        Sql = Sql & " AND LEFT(it_teymd, 6) >= '" & Microsoft.VisualBasic.Left(Symd, 6) & "' "
        Sql = Sql & " AND LEFT(it_teymd, 6) <= '" & Microsoft.VisualBasic.Left(Eymd, 6) & "' "
        Sql = Sql & " ORDER BY it_chart ASC, ch_yuhyung ASC, it_ibymd ASC "

        Record = modCommon.My_SELECT(modCommon.myCon, Sql, modCommon.WSREC.DBDir)
        If Record.Rows.Count <> 0 Then

            Dim Dr As DataRow

            Dim ibwonGubun As String
            Dim doload As String
            Dim jinchal As String

            Dim tIaAuto As Integer
            Dim tOrigin As String

            totalCnt = Record.Rows.Count
            selectCnt = 0
            For Each Dr In Record.Rows

                ' DoEvents lets the form repaint ProStat and respond to input between rows.
                ' WereStart has no such call.
                System.Windows.Forms.Application.DoEvents()

                selectCnt = selectCnt + 1

                Dim iRecord As iPListRecord = Nothing

                With iRecord

                    iplRecordClear(iRecord)

                    ' it_auto and it_etc2 are read without the & "" guard used on other columns. A
                    ' null in either column would make the conversion fail.
                    tIaAuto = Dr("it_auto")
                    tOrigin = Trim(Dr("it_etc2"))

                    .Saup = Trim(Saup)
                    .Weibgu = "1"
                    .Chart = Trim(Dr("it_chart"))
                    .Yuhyung = Trim(Dr("ch_yuhyung") & "")
                    .Ibymd = Trim(Dr("it_ibymd"))
                    .Teymd = Trim(Dr("it_teymd"))
                    .Yoyangkiho = modCommon.WKSREC(Saup).Yoyangno
                    ibwonGubun = Trim(Dr("it_ibload"))
                    doload = Trim(Dr("it_doload"))
                    jinchal = Trim(Dr("it_jinchal"))

                    ' The jinchal value passed to kwamokSeek is the one returned by
                    ' ibwonJinchalSeek, not the raw it_jinchal.
                    jinchal = ibwonJinchalSeek(.Chart, .Ibymd, jinchal)

                    ' For inpatient rows, Month comes from the end date Teymd, while the code
                    ' lookups use the full Ibymd–Teymd span.
                    .Month = Mid(.Teymd, 5, 2)

                    .Ilyun = 0
                    .Kwamok = kwamokSeek(jinchal, .Ibymd)

                    injukSeek(.Chart, .Ibymd, .Suname, .Sex, .Age, .Birth, .Post, .Juso)

                    sSymd = .Ibymd
                    sEymd = .Teymd

                    Call skCodeSeek(.Saup, .Weibgu, .Chart, .Yuhyung, sSymd, sEymd, .fskCode, .lskCode, kijunysn, hanTrue)
                    If hanTrue = False Then
                        Call susulCodeSeek(.Saup, .Weibgu, .Chart, .Yuhyung, sSymd, sEymd, .fsusulCode, .lsusulCode)
                    End If

                    .Sanghae = ""
                    .Bigo = ""

                    '구분 : 1) 입원(신규)  2) 입원(연속)  3) 재원  4) 퇴원  5) 취소
                    Select Case Trim(.Yuhyung)
                        Case "04"
                            .Type = "2"
                        Case "05"
                            .Type = "5"
                        Case "06"
                            .Type = "1"
                        Case "07"
                            .Type = "4"
                        Case "08"
                            .Type = "3"
                        Case Else
                            .Type = "6"
                    End Select

                    ' Kyulkwa is "5" only when Yuhyung is "08" and kijunysn is "2" or "6", or when
                    ' Yuhyung is not "08" and kijunysn is "4". In every other case, including an
                    ' empty kijunysn, it is "1".
                    If Trim(.Yuhyung) = "08" Then
                        Select Case Trim(kijunysn)
                            Case "2", "6"
                                .Kyulkwa = "5"
                            Case Else
                                .Kyulkwa = "1"
                        End Select
                    Else
                        Select Case Trim(kijunysn)
                            Case "4"
                                .Kyulkwa = "5"
                            Case Else
                                .Kyulkwa = "1"
                        End Select
                    End If

                    ' it_ibload values "1" and "2" are swapped to "2" and "1". Anything else,
                    ' including empty, becomes "3".
                    Select Case Trim(ibwonGubun)
                        Case "1"
                            .ibLoad = "2"
                        Case "2"
                            .ibLoad = "1"
                        Case Else
                            .ibLoad = "3"
                    End Select

                    ' it_doload "1" or "2" becomes "2", and every other value becomes "1".
                    Select Case Trim(doload)
                        Case "1", "2"
                            .doLoad = "2"
                        Case Else
                            .doLoad = "1"
                    End Select

                    .teType = "1"

                    .hosType = Trim(hosType)
                    .inPurpose = ""

                    ' yConsult is looked up only when hosType is "3" and hanTrue is set. A result
                    ' of "1" gives yConsultPurpose "1". Anything else, in practice "2", gives "4".
                    ' In all other cases both fields are empty.
                    Select Case Trim(.hosType)
                        Case "3" '요양병원, 정신병원, 치매전문병원
                            If hanTrue = True Then
                                .yConsult = yConsultSeek(tIaAuto, .Chart, .Ibymd)
                                If Trim(.yConsult) = "1" Then
                                    .yConsultPurpose = "1"
                                Else
                                    .yConsultPurpose = "4"
                                End If
                            Else
                                .yConsult = ""
                                .yConsultPurpose = ""
                            End If
                        Case Else
                            .yConsult = ""
                            .yConsultPurpose = ""
                    End Select

                    ' ADL values are looked up only when hosType is "2", it_etc2 is "1" and
                    ' hanTrue is False. Otherwise all four are written empty.
                    Select Case Trim(.hosType)
                        Case "2" '병원
                            If Trim(tOrigin) = "1" And hanTrue = False Then
                                Call adlSeek(.Chart, .Ibymd, .Yuhyung, .ADL1, .ADL2, .ADL3, .ADL4)
                            Else
                                .ADL1 = ""
                                .ADL2 = ""
                                .ADL3 = ""
                                .ADL4 = ""
                            End If
                        Case Else
                            .ADL1 = ""
                            .ADL2 = ""
                            .ADL3 = ""
                            .ADL4 = ""
                    End Select

                    ' This writes to inhiclist with the same REPLACE behaviour as the outpatient
                    ' path. Its column list is longer and includes Kyulkwa, the load codes, the
                    ' yConsult pair and ADL1 to ADL4.
                    Sql = " REPLACE INTO inhiclist VALUES ( "
                    Sql = Sql & " NULL, '" & SqlText(.Month) & "', '" & SqlText(.Saup) & "', '" & SqlText(.Weibgu) & "', '" & SqlText(.Chart) & "', '" & SqlText(.Ibymd) & "', '" & SqlText(.Yuhyung) & "', " & .Ilyun & ", '" & SqlText(.Yoyangkiho) & "', "
                    Sql = Sql & " '" & SqlText(.Suname) & "', '" & SqlText(.Teymd) & "', '" & SqlText(.Kwamok) & "', '" & SqlText(.Sex) & "', '" & SqlText(.Birth) & "', '" & SqlText(.Age) & "', '" & SqlText(.Post) & "', '" & SqlText(.Juso) & "', '" & SqlText(.fskCode) & "', "
                    Sql = Sql & " '" & SqlText(.lskCode) & "', '" & SqlText(.Sanghae) & "', '" & SqlText(.fsusulCode) & "', '" & SqlText(.lsusulCode) & "', '" & SqlText(.Kyulkwa) & "', '" & SqlText(.teType) & "', '" & SqlText(.ibLoad) & "', "
                    Sql = Sql & " '" & SqlText(.doLoad) & "', '" & SqlText(.Type) & "', '" & SqlText(.Bigo) & "', '" & SqlText(.hosType) & "', '" & SqlText(.inPurpose) & "', '" & SqlText(.yConsult) & "', '" & SqlText(.yConsultPurpose) & "', "
                    Sql = Sql & " '" & SqlText(.ADL1) & "', '" & SqlText(.ADL2) & "', '" & SqlText(.ADL3) & "', '" & SqlText(.ADL4) & "' ) "

                    modCommon.My_EXECUTE(modCommon.myCon, Sql, modCommon.WSREC.DBDir)

                    proValue = selectCnt / totalCnt * 100
                    ProStat.Value = proValue

                End With

            Next

            ' Record is released only when rows were found. With zero rows, the method just ends.
            Record = Nothing
        End If

    End Sub

    Private Sub injukSeek(Chart As String, Ymd As String, ByRef Suname As String, ByRef Sex As String, ByRef Age As String, ByRef Birth As String, ByRef Post As String, ByRef Juso As String)
        Dim suJumin As String

        ' Each output is given a default first. If no wj row exists, or the decrypted value fails
        ' the checks, the caller gets empty text and Age "999".
        Suname = ""
        Sex = ""
        Age = "999"
        Birth = ""
        Post = ""
        Juso = ""

        Dim Record As DataTable
        Dim SQL As String

        ' Decryptsql builds the select expression for wj_jumin. The value is then decrypted again
        ' below with DecryptValue, using that row's wj_enctype.
        SQL = " SELECT wj_suname, " & modCommon.Decryptsql("wj_jumin", "wj_jumin") & ", wj_post, wj_juso, wj_enctype FROM wj "
        SQL = SQL & " WHERE wj_chart = '" & SqlText(Chart) & "' "

        Record = modCommon.My_SELECT(modCommon.myCon, SQL, modCommon.WSREC.DBDir)
        If Record.Rows.Count <> 0 Then

            ' Only the first matching row is used, even if several share the chart.
            Suname = Trim(Record.Rows(0)("wj_suname"))

            suJumin = modCommon.DecryptValue(Trim(Record.Rows(0)("wj_jumin") & ""), Trim(Record.Rows(0)("wj_enctype") & ""))

            Post = Trim(Record.Rows(0)("wj_post") & "")
            Juso = Trim(Record.Rows(0)("wj_juso") & "")

            ' Sex and birth are derived only from a 13-character numeric value. An odd seventh
            ' character gives Sex "1", and anything else, including "0", gives "2".
            If IsNumeric(suJumin) And Len(suJumin) = 13 Then
                Select Case Mid(suJumin, 7, 1)
                    Case "1", "3", "5", "7", "9"
                        Sex = "1"    '남자
                    Case Else
                        Sex = "2"    '여자
                End Select
                Birth = Microsoft.VisualBasic.Left(suJumin, 6)
                ' The seventh character also picks the century. "1", "2", "5" and "6" prefix "19";
                ' "3", "4", "7" and "8" prefix "20"; "0" and "9" prefix "18". For example, a
                ' seventh character of "4" with leading "050301" gives Birth "20050301".
                Select Case Mid(suJumin, 7, 1)
                    Case "1", "2", "5", "6"
                        '1900년대생
                        Birth = "19" & Birth
                    Case "3", "4", "7", "8"
                        '2000년대생
                        Birth = "20" & Birth
                    Case Else
                        Birth = "18" & Birth
                End Select
                ' Age is computed by ageGaesan as of Ymd, which is the visit date or the admission
                ' date depending on the caller.
                Age = ageGaesan(suJumin, Ymd)
            End If

        End If

        Record = Nothing

    End Sub

    ''' <summary>
    ''' Returns "1" if the chart has any ich row for this admission date with ch_jabo '4', otherwise
    ''' "2". The itAuto argument is not used in the query.
    ''' </summary>
    Private Function yConsultSeek(itAuto As Integer, Chart As String, Ibymd As String) As String
        Dim Record As DataTable
        Dim SQL As String

        SQL = " SELECT * FROM ich "
        SQL = SQL & " WHERE ch_chart = '" & SqlText(Chart) & "' "
        SQL = SQL & " AND ch_ibymd = '" & SqlText(Ibymd) & "' "
        SQL = SQL & " AND ch_jabo = '4' "

        Record = modCommon.My_SELECT(modCommon.myCon, SQL, modCommon.WSREC.DBDir)

        If Record.Rows.Count = 0 Then
            '해당무
            yConsultSeek = "2"
        Else
            yConsultSeek = "1"
        End If

    End Function

    '------------------------------------------------------------------------------------------------------------------------------------------
    Private Function adlSeek(Chart As String, Ibymd As String, Yuhyung As String, ByRef ADL1 As String, ByRef ADL2 As String, ByRef ADL3 As String, ByRef ADL4 As String) As String
        Dim Record As DataTable
        Dim SQL As String

        ' Rows are sorted by ldl_startymd descending, so Rows(0) is the entry with the latest
        ' start date for this chart, Yuhyung and admission date.
        SQL = " SELECT * FROM ltcdrglist "
        SQL = SQL & " WHERE ldl_chart = '" & SqlText(Chart) & "' "
        SQL = SQL & " AND ldl_yuhyung = '" & SqlText(Yuhyung) & "' "
        SQL = SQL & " AND ldl_ibymd = '" & SqlText(Ibymd) & "' "
        SQL = SQL & " ORDER BY ldl_startymd DESC "
        Record = modCommon.My_SELECT(modCommon.myCon, SQL, modCommon.WSREC.DBDir)

        ' With no matching row, all four outputs become "7", the same code adlSelect gives for an
        ' unknown value.
        If Record.Rows.Count = 0 Then
            ADL1 = "7"
            ADL2 = "7"
            ADL3 = "7"
            ADL4 = "7"
        Else
            Dim d5 As String
            Dim d6 As String
            Dim d8 As String
            Dim d10 As String

            ' Columns ldl_d5, ldl_d6, ldl_d8 and ldl_d10 feed ADL1 to ADL4 in that order.
            d5 = Trim(Record.Rows(0)("ldl_d5"))
            d6 = Trim(Record.Rows(0)("ldl_d6"))
            d8 = Trim(Record.Rows(0)("ldl_d8"))
            d10 = Trim(Record.Rows(0)("ldl_d10"))

            ADL1 = adlSelect(d5)
            ADL2 = adlSelect(d6)
            ADL3 = adlSelect(d8)
            ADL4 = adlSelect(d10)
        End If
        Record.Dispose()

        ' The function always returns Nothing. Callers rely only on the four ByRef outputs.
        Return Nothing

    End Function
    ' SqlText is built once, in frmNhicPatientList.LoadSave.vb (same signature; a second copy does not compile).
    ' ''' <summary>
    ' ''' Null becomes an empty string, and the escaping is for MySQL string literals. The result is
    ' ''' only valid inside the surrounding quotes.
    ' ''' </summary>
    ' Private Shared Function SqlText(value As String) As String
        ' Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(value, ""))
    ' End Function

    Private Function adlSelect(dValue As String) As String

        ' Maps "0" to "4" onto "1" to "5" and "8" onto "6". Any other text, including empty, gives
        ' "7". For example, "3" returns "4".
        Select Case Trim(dValue)
            Case "0"
                adlSelect = "1"
            Case "1"
                adlSelect = "2"
            Case "2"
                adlSelect = "3"
            Case "3"
                adlSelect = "4"
            Case "4"
                adlSelect = "5"
            Case "8"
                adlSelect = "6"
            Case Else
                adlSelect = "7"
        End Select

    End Function

End Class
