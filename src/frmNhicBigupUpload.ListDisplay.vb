' Builds, shows and exports a list of non-covered billing items for a health-insurance report,
' inside a partial form class that shares the progress bar `Bar`, the grid `sprList`, the log
' record `nlogR` and the `errorLoading` flag. `jinryoListStart` reads visit and item rows from the
' database and turns each row into a list record with `jrReadFromRs`, `jyReadFromRs` and
' `nblRecordSetting`. It then inserts each record and updates the log counters after every insert.
' `nhicBigupListDisplay` reloads the stored list for one month and one institution number into the
' grid through `spreadInsert`. `susulGasanCheck` rewrites an item code by changing elements 6 to 8
' of the array from `sanCodeFromYcode`, then reprices the item. The button and menu handlers
' export or print the grid, or open the error, code-matching, log and statistics forms.
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Imports pelnodexModComSpread.clsSpreadPrint
Imports pelnodexCalculateStructure.clsCalculateStructure

Partial Public Class frmNhicBigupUpload
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Rewrites `oopR.yCode` and possibly `oopR.Danga`, working through `ByRef`; `wysR` is only
    ''' read. Dates are compared as strings, so a test such as `&gt;= "20161101"` orders correctly
    ''' only when `Ymd` is an eight-digit year-month-day text. Later blocks can overwrite values
    ''' that earlier blocks wrote to `bCode(6)` and `bCode(7)`, so the order of the blocks decides
    ''' the result.
    ''' </summary>
    Private Sub susulGasanCheck(ByRef oopR As opRecord, wysR As wysRecord)

        Dim bCode() As String
        bCode = sanCodeFromYcode(oopR.yCode)

        ' Sets the surgical-emergency value first. The holiday and night branches below replace it
        ' with their own surgical or non-surgical variant.
        If Trim$(oopR.Stat) = "1" And Trim$(wysR.Wys9) = "1" Then       ' 외과 응급
            bCode(7) = "2"
        End If

        If UCase$(Trim$(oopR.gonghyuDay)) = "Y" And Trim$(oopR.Gonghyu) = "1" Then  ' 응급진찰 및 상담료
            If Trim$(oopR.Stat) = "1" And Trim$(wysR.Wys9) = "1" Then
                bCode(7) = "4"
            Else
                bCode(7) = "5"
            End If
        ElseIf UCase$(Trim$(oopR.Simya)) = "Y" Then
            If Trim$(oopR.Stat) = "1" And Trim$(wysR.Wys9) = "1" Then   ' 야간진찰 및 상담료
                bCode(7) = "3"
            Else
                bCode(7) = "1"
            End If
        ElseIf UCase$(Trim$(oopR.Simya)) = "S" Then
            If Trim$(oopR.Ymd) >= "20161101" And (Trim$(oopR.mCode) = "25" Or Trim$(oopR.mCode) = "28") Then   ' 심야외과응급진찰 및 상담료
                If Trim$(oopR.Stat) = "1" And Trim$(wysR.Wys9) = "1" Then
                    bCode(7) = "7"
                Else
                    bCode(7) = "6"
                End If
            ElseIf Trim$(oopR.Stat) = "1" And Trim$(wysR.Wys9) = "1" Then
                bCode(7) = "3"
            Else
                bCode(7) = "1"
            End If
        ElseIf Trim$(WKSREC(oopR.Saup).kSetup10) <> "M" And Trim$(oopR.Weibgu) = "2" And Trim$(wysR.Wys14) = "1" AndAlso
            (UCase$(oopR.gonghyuDay) = "Y" Or
            Weekday(Format$(oopR.Ymd, "0000-00-00"), FirstDayOfWeek.Sunday) = 7 Or
            UCase$(oopR.Chojae) = "3" Or
            UCase$(oopR.Chojae) = "4" Or
            UCase$(oopR.Chojae) = "C" Or
            UCase$(oopR.Chojae) = "G") Then  ' 연휴진찰 및 상담료 및 소아청소년, 2022.1.1 개정
            bCode(7) = "8"
        End If

        ' Sets `bCode(6)` to "5" for `mCode` "27" at age 35 or over. The late-night checks below
        ' and the department blocks further down can overwrite it.
        If Trim$(oopR.Ymd) >= "20130215" And Trim$(oopR.mCode) = "27" And oopR.Age >= 35 Then
            bCode(6) = "5"
        End If

        If Trim$(oopR.Ymd) >= "20161101" And oopR.highRisk = "1" And Trim$(oopR.mCode) = "25" Then
            bCode(6) = "S"  ' 심야 고위험
        End If

        ' Combines with the high-risk flag set just above. For example, `highRisk` "1", `mCode`
        ' "25" and `Region` "1" give "S" and then "T", while `Region` "1" alone gives "R".
        If Trim$(oopR.Ymd) >= "20161101" And Trim$(oopR.Region) = "1" And (Trim$(oopR.mCode) = "25" Or Trim$(oopR.mCode) = "28") Then
            If UCase$(bCode(6)) = "S" Then
                bCode(6) = "T"  ' 야간, 휴일, 심야 고위험
            Else
                bCode(6) = "R"  ' 야간, 휴일, 심야
            End If
        End If

        ' Runs when the usage method is "S" or the daily count is below 1. For `mCode` "05` from
        ' the home-care date on, "A" maps to "C" and "B" maps to "D". Any other value becomes "1",
        ' and `1` is stored as the string "1".
        If UCase$(Trim$(oopR.Yongbup)) = "S" Or oopR.Ilto < 1 Then
            If Trim$(oopR.mCode) = "05" And Trim$(oopR.Ymd) >= "20210201" Then  ' 재택의료 관련 수가 2021.2.1
                Select Case UCase$(bCode(8))
                    Case "A"
                        bCode(8) = "C"
                    Case "B"
                        bCode(8) = "D"
                    Case Else
                        bCode(8) = 1
                End Select
            Else
                bCode(8) = 1    ' 약제급여 내복약 복용, 1회
            End If
        End If

        ' Needs a five-character code plus either department "04" with `extendCode` "1" or
        ' department "07" with `Wys3` "1". Department "04" wins when both conditions hold, because
        ' it is tested first.
        If Trim$(oopR.Ymd) >= "20090701" And Len(oopR.yCode) = 5 And
            (Trim$(wysR.extendCode) = "1" And Trim$(oopR.Kwamok) = "04" Or
            Trim$(wysR.Wys3) = "1" And Trim$(oopR.Kwamok) = "07") Then

            If Trim$(wysR.extendCode) = "1" And Trim$(oopR.Kwamok) = "04" Then
                bCode(6) = "1"
            ElseIf Trim$(wysR.Wys3) = "1" And Trim$(oopR.Kwamok) = "07" Then
                bCode(6) = "2"
            End If

            ' Adds an age variant to the department value. A baby maps 1/2/other to U/V/6, `Nai` 1
            ' maps to N/P/A, and `Nai` 2 or 3 maps to K/L/B. Any other `Nai` leaves the value
            ' unchanged.
            If Trim$(oopR.Ymd) >= "20140801" And Trim$(oopR.Weibgu) = "1" And UCase$(wysR.naiChk) = "Y" Then
                If Trim$(oopR.Baby) = "1" Then
                    If Trim$(bCode(6)) = "1" Then
                        bCode(6) = "U"
                    ElseIf Trim$(bCode(6)) = "2" Then
                        bCode(6) = "V"
                    Else
                        bCode(6) = "6"
                    End If
                Else
                    Select Case oopR.Nai
                        Case 1
                            If Trim$(bCode(6)) = "1" Then
                                bCode(6) = "N"
                            ElseIf Trim$(bCode(6)) = "2" Then
                                bCode(6) = "P"
                            Else
                                bCode(6) = "A"
                            End If
                        Case 2, 3
                            If Trim$(bCode(6)) = "1" Then
                                bCode(6) = "K"
                            ElseIf Trim$(bCode(6)) = "2" Then
                                bCode(6) = "L"
                            Else
                                bCode(6) = "B"
                            End If
                    End Select
                End If
            End If
        ElseIf Trim$(oopR.Ymd) >= "20150401" And Len(oopR.yCode) = 5 And Trim$(wysR.Wys8) = "1" And Trim$(oopR.Kwamok) = "08" Then
            bCode(6) = "4"
        ElseIf Trim$(oopR.Ymd) >= "20181201" And Len(oopR.yCode) = 5 And
            (Trim$(wysR.Wys15) = "1" And Trim$(oopR.Kwamok) = "06") Then
            bCode(6) = "D"

            If UCase$(wysR.naiChk) = "Y" Then
                If Trim$(oopR.Baby) = "1" Then
                    bCode(6) = "E"
                Else
                    Select Case oopR.Nai
                        Case 1
                            bCode(6) = "G"
                        Case 2, 3
                            bCode(6) = "H"
                    End Select
                End If
            End If
        ElseIf Trim$(oopR.Ymd) >= "20140801" And Trim$(oopR.Weibgu) = "1" And UCase$(wysR.naiChk) = "Y" Then
            If Trim$(oopR.mCode) = "51" And Trim$(oopR.Ymd) >= "20210201" Then  ' 재택의료 관련 수가2021.2.1
                If Trim$(oopR.Baby) = "1" Then
                    bCode(8) = "B"
                Else
                    Select Case oopR.Nai
                        Case 1
                            bCode(8) = "B"
                        Case 2, 3
                            bCode(6) = "B"
                    End Select
                End If
            Else
                If Trim$(oopR.Baby) = "1" Then
                    bCode(6) = "6"
                Else
                    Select Case oopR.Nai
                        Case 1
                            bCode(6) = "A"
                        Case 2, 3
                            bCode(6) = "B"
                    End Select
                End If
            End If
        End If

        Dim wCode As String
        wCode = Join(bCode, "")

        ' If characters 6 to 9 of the joined code trim to "000", the code is cut back to its first
        ' five characters. No price recalculation then happens, because the length is no longer
        ' above 5.
        If Trim$(Mid$(wCode, 6, 4)) = "000" Then
            wCode = Strings.Left(wCode, 5)
        End If

        If Len(wCode) > 5 Then
            ' Reprices only an extended code, passing the current `Danga` together with the
            ' record's type and group values.
            oopR.Danga = codeDangaCalculate(oopR.Saup, wCode, oopR.Ymd, wysR.Yakgu, wysR.notJumsu, oopR.Danga, oopR.Yuhyung, oopR.Gu, False)
        End If

        oopR.yCode = wCode

    End Sub

    ''' <summary>
    ''' Returns False when the database setup fails or the query finds no rows. Otherwise it returns
    ''' True even if no record passed `nblRecordSetting`. `tHanbang` switches both the directory
    ''' prefix and the code table from "ys" to "hys".
    ''' </summary>
    Private Function jinryoListStart(oselR As selectRecord, Optional tHanbang As Boolean = False) As Boolean

        Bar.Value = 0
        Bar.Text = ""

        If jinryoDbSetting(oselR, tHanbang) = False Then Return False

        Dim Sqls As String
        Dim jrTable As String
        Dim jyTable As String
        Dim ysTable As String

        ' Table names are built as the directory prefix, then the business number, a dot and the
        ' table name taken from `oselR`.
        jrTable = If(tHanbang = True, WSREC.MisDir, WSREC.JinryoDir) & oselR.Saup & "." & oselR.jrTbl
        jyTable = If(tHanbang = True, WSREC.MisDir, WSREC.JinryoDir) & oselR.Saup & "." & oselR.jyTbl
        ysTable = If(tHanbang = True, "hys", "ys")

        Sqls = " SELECT jr_auto, jr_saup, jr_weibgu, jr_chart, jr_yuhyung, jr_jinchal, jr_ymd, jr_chojae, jr_age, jr_suname, jr_kwamok, jr_toyak, " & Decryptsql("jr_jumin", "jrjumin") & ", jr_enctype, "
        ' The quantity is the sum of daily count times total count across the item rows grouped by
        ' chart, date, inpatient/outpatient type and item code. For example, two rows of 2×3 and
        ' 1×5 give 11.
        Sqls = Sqls & vbLf & " jy_yscode AS jy_yscode, jy_myung AS jy_myung, jy_danga AS jy_danga, SUM( jy_ilto * jy_chongto ) AS jy_quantity, ys_yakgu AS ys_yakgu, "
        Sqls = Sqls & vbLf & " ys_hmcode AS ys_hmcode, ys_etc23 AS ys_etc23, ys_etc24 AS ys_etc24, ys_etc25 AS ys_etc25, " & IIf(tHanbang = True, "ys_notjumsu", "ys_etc4") & " AS ys_notjumsu "
        Sqls = Sqls & vbLf & " FROM " & jrTable & " "
        Sqls = Sqls & vbLf & " INNER JOIN " & jyTable & " ON jr_auto = jy_jrauto And jr_chart = jy_chart And jr_ymd = jy_ymd "
        Sqls = Sqls & vbLf & " LEFT JOIN " & ysTable & " ON ys_code = jy_yscode "
        ' Excludes visit types "07" and "08", `jr_gongsang` values 1, 4 and 7, and rows flagged as
        ' cancelled on either the visit or the item.
        Sqls = Sqls & vbLf & " WHERE Not( jr_yuhyung IN ( '07', '08' )) "
        Sqls = Sqls & vbLf & " AND NOT( jr_gongsang IN ( '1', '4', '7' )) "
        Sqls = Sqls & vbLf & " AND jy_gu = '2' "         ' 비급여 건만 고려, 금액 = 단가 * 일수 * 횟수
        If oselR.reMapping = False Then
            ' Unless remapping is requested, only codes whose `ys_etc23` is not "2" are read, that
            ' is, codes not yet matched.
            Sqls = Sqls & vbLf & " AND ys_etc23 <> '2' "     ' 공단매칭 안된 코드 선택, 재매핑 되지 않은 항목만
        End If
        Sqls = Sqls & vbLf & " AND jr_dc <> '1' " ' jr_dc = '1' 메디칼포탈에서 자동차보험으로 재접수된 건 dc
        Sqls = Sqls & vbLf & " AND jy_dc <> '1' "
        Sqls = Sqls & vbLf & " GROUP BY jr_chart, jr_ymd, jr_weibgu, jy_yscode "

        Dim MyTable As DataTable
        MyTable = My_SELECT(myCon, Sqls, WSREC.DBDir)
        If MyTable.Rows.Count < 1 Then
            MyTable.Dispose()
            MyTable = Nothing

            Return False
        End If

        Dim r As Integer = 0
        Dim s As Integer = -1
        Dim totCount As Integer = MyTable.Rows.Count
        ' Adds to the running log total instead of replacing it, so the counts build up across
        ' several calls.
        nlogR.totalCount += totCount

        Dim jrR As pelnodexCalculateStructure.clsCalculateStructure.jrRecord
        Dim onblR As nhicBigupListRecord
        Dim obR As bigupCodeRecord
        For Each row As DataRow In MyTable.Rows()
            Application.DoEvents()

            r += 1
            jrR = jrReadFromRs(row)
            ' The item row is read with the visit date, so code lookups in `jyReadFromRs` can
            ' depend on the date.
            obR = jyReadFromRs(row, jrR.Ymd, tHanbang)

            If nblRecordSetting(jrR, obR, oselR, onblR, tHanbang) Then

                nblTableInsert(onblR)
                nlogR.bigupCount += 1

                ' Writes the log after every insert, so the stored counts stay current even if the
                ' loop stops partway.
                nlogTableUpdate(nlogR, False)

            End If

            ' Progress is the share of rows processed so far. For example, row 50 of 200 gives 25,
            ' shown as "25 %".
            Bar.Value = (r / totCount) * 100
            Bar.Text = Bar.Value & " %"

        Next row

        Return True

    End Function

    ''' <summary>
    ''' Clears the grid before querying, so an empty result or a missing business leaves the grid
    ''' empty rather than showing an older list.
    ''' </summary>
    Private Sub nhicBigupListDisplay(oselR As selectRecord)

        Dim Sqls As String
        Dim MyTable As DataTable
        Dim totalCount As Integer
        Dim r As Integer = 0
        Dim s As Integer = -1

        Dim onblR As nhicBigupListRecord
        Dim Sob As FarPoint.Win.Spread.SheetView
        Dim wSaup As String

        Sob = sprList.ActiveSheet
        If Sob.RowCount > 0 Then
            Sob.RemoveRows(0, Sob.RowCount)
        End If
        Sob.RowCount = 0
        Sob = Nothing

        wSaup = oselR.Saup
        ' With no business number in the selection, the value falls back to the combo box. A value
        ' below 1 stops the routine with a prompt to select a business.
        If Trim$(wSaup) = "" Then
            wSaup = csCombo.SelectedValue(cmbSaup)
            If Val(wSaup) < 1 Then
                Msg("사업자를 선택하세요.!!", MessageBoxButtons.OK)
                Exit Sub
            End If
        End If

        Bar.Value = 0
        Bar.Text = ""

        Sqls = " SELECT * FROM nhicbiguplist "
        ' Both filter values pass through the MySQL escape helper before they are placed inside
        ' the quoted literals.
        Sqls = Sqls & vbCrLf & " WHERE nbl_ym = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(oselR.Ym & "") & "' "
        Sqls = Sqls & vbCrLf & " AND nbl_yoyangkiho = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(WKSREC(wSaup).Yoyangno & "") & "' "
        Sqls = Sqls & " ORDER BY nbl_seqnumber ASC "

        MyTable = My_SELECT(myCon, Sqls, WSREC.DBDir)
        If MyTable.Rows.Count < 1 Then
            MyTable.Dispose()
            MyTable = Nothing
            Exit Sub
        End If

        totalCount = MyTable.Rows.Count
        ' The grid is sized once to the full row count. `s` starts at -1, so the first record
        ' fills grid row 0.
        sprList.ActiveSheet.RowCount = totalCount
        For Each row As DataRow In MyTable.Rows()
            Application.DoEvents()

            r += 1
            onblR = nblReadFromRs(row)

            s += 1
            spreadInsert(s, onblR)

            Bar.Value = (r / totalCount) * 100
            Bar.Text = Bar.Value & " %"

        Next row

        MyTable.Dispose()
        MyTable = Nothing

    End Sub

    ''' <summary>
    ''' Columns are found by their header names, so renaming a grid column breaks the matching line.
    ''' </summary>
    Private Sub spreadInsert(Row As Integer, onblR As nhicBigupListRecord)

        Dim Sob As FarPoint.Win.Spread.SheetView

        Sob = sprList.ActiveSheet

        Sob.Cells(Row, Sob.Columns("요양기관기호").Index).Value = onblR.yoyangKiho
        ' The serial number is `Ym` followed by the sequence padded to six digits. For example,
        ' sequence 17 becomes "000017" after the month text.
        Sob.Cells(Row, Sob.Columns("일련번호").Index).Value = onblR.Ym & Format$(onblR.seqNumber, "000000")
        Sob.Cells(Row, Sob.Columns("생년성별").Index).Value = onblR.birthDay
        Sob.Cells(Row, Sob.Columns("보험자종별구분").Index).Value = onblR.nhicYuhyung
        Sob.Cells(Row, Sob.Columns("진료과목코드").Index).Value = onblR.Dept
        Sob.Cells(Row, Sob.Columns("입원/외래구분").Index).Value = onblR.Weibgu
        Sob.Cells(Row, Sob.Columns("입원기간").Index).Value = onblR.ibDays
        Sob.Cells(Row, Sob.Columns("영역구분(보고분야)").Index).Value = onblR.Subject
        Sob.Cells(Row, Sob.Columns("코드").Index).Value = onblR.Code
        Sob.Cells(Row, Sob.Columns("명칭").Index).Value = onblR.Name
        Sob.Cells(Row, Sob.Columns("의료기관사용코드").Index).Value = onblR.ysCode
        Sob.Cells(Row, Sob.Columns("의료기관사용명칭").Index).Value = onblR.ysName
        Sob.Cells(Row, Sob.Columns("항목구분").Index).Value = onblR.hmCode
        Sob.Cells(Row, Sob.Columns("코드구분(진료유형)").Index).Value = onblR.Gubun
        Sob.Cells(Row, Sob.Columns("당해년도단가").Index).Value = onblR.Danga
        Sob.Cells(Row, Sob.Columns("실시빈도").Index).Value = onblR.Quantity
        Sob.Cells(Row, Sob.Columns("비용").Index).Value = onblR.Kumak
        Sob.Cells(Row, Sob.Columns("주상병명").Index).Value = onblR.skCode1
        Sob.Cells(Row, Sob.Columns("부상병명").Index).Value = onblR.skCode2
        Sob.Cells(Row, Sob.Columns("주수술명/시술명").Index).Value = onblR.opCode

        ' Stores the whole record on the row so later code can get it back without re-reading the
        ' cells.
        Sob.Rows(Row).Tag = onblR

        Sob = Nothing

    End Sub

    ''' <summary>
    ''' One handler serves both buttons and picks the action from the sender's `Tag`, compared in
    ''' upper case. A `Tag` other than EXCEL or PRINT only toggles the buttons.
    ''' </summary>
    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnPrint.Click, btnExcel.Click

        buttonEnabled(False)

        Select Case UCase(sender.TAG)
            Case "EXCEL"
                SaveExcelXlsx("건강보험공단비급여보고", sprList, False, False, True, True, True)
            Case "PRINT"
                SpreadEasyPrint(sprList, 0, "건강보험공단 비급여보고 리스트", "출력일자 :" & Format$(Now, "yyyy년 MM월 dd일"), "", "Page : /p///pc", True, FarPoint.Win.Spread.PrintHeader.Show, FarPoint.Win.Spread.PrintHeader.Show, False)
        End Select

        buttonEnabled(True)

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Disposes the form after it closes.
    ''' </summary>
    Private Sub frmNhicBigupUpload_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub txtErrorCount_DoubleClick(sender As Object, e As EventArgs) Handles txtErrorCount.DoubleClick
        errorlistshow()
    End Sub

    ''' <summary>
    ''' The error count is read from the text box's `Tag` rather than its text. A value below 1
    ''' shows a message that there are no unmapped codes.
    ''' </summary>
    Private Sub errorlistshow()
        If CInt(Val(txtErrorCount.Tag)) < 1 Then
            Msg("미매핑코드가 없습니다.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' The flag blocks a second error window while one is open, for example when a double-click
        ' and the button both fire.
        If errorLoading = False Then
            bigupErrorShow()
        End If
    End Sub
    Private Sub bigupErrorShow()

        ' Set before the modal dialog and cleared only after `ShowDialog` returns, so the guard
        ' lasts for the dialog's whole lifetime.
        errorLoading = True

        Dim frm As New frmNhicBigupError
        frm.errTable = errorTable
        ' The dialog is shown only when its setup succeeds. Otherwise the routine falls straight
        ' through to clearing the flag.
        If frm.firstSetting = True Then
            frm.ShowDialog()
        End If
        frm = Nothing

        errorLoading = False

    End Sub

    Private Sub btnMatch_Click(sender As Object, e As EventArgs) Handles btnMatch.Click
        bigupCodeShow()
    End Sub
    Private Sub bigupCodeShow()

        Dim frm As New frmNhicBigupCode
        ' The code-matching form receives `busrR` before setup and opens modally only when its
        ' setup returns True.
        frm.busrR = busrR
        If frm.firstSetting = True Then
            frm.ShowDialog()
        End If
        frm = Nothing

    End Sub

    Private Sub btnError_Click(sender As Object, e As EventArgs) Handles btnError.Click
        errorlistshow()
    End Sub

    Private Sub nhicBigupLogShow()

        Dim osel As selectRecord
        osel = Nothing

        ' Stops quietly when the selection cannot be built, and again when the log form's setup
        ' fails for that business and month.
        If selRecordSetting(osel) = False Then Exit Sub

        Dim frm As New frmNhicBigupLog
        If frm.firstSetting(osel.Saup, osel.Ym) = False Then Exit Sub

        ' Opens the form modelessly, so this form stays usable while the log is open.
        frm.Show()
        frm = Nothing

    End Sub

    Private Sub nhicBigupStatShow()

        Dim osel As selectRecord
        osel = Nothing

        If selRecordSetting(osel) = False Then Exit Sub

        ' Follows the same steps as the log window, with the statistics form opened modelessly for
        ' the selected business and month.
        Dim frm As New frmNhicBigupStat
        If frm.firstSetting(osel.Saup, osel.Ym) = False Then Exit Sub

        frm.Show()
        frm = Nothing

    End Sub

    Private Sub mnuEtc1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuEtc1.ItemClick
        nhicBigupStatShow()
    End Sub

    Private Sub mnuEtc2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuEtc2.ItemClick
        nhicBigupLogShow()
    End Sub

End Class
