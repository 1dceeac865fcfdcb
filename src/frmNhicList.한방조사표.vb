' Fills two sheets of the sprNhicList grid with a health insurance fee survey: one summary row per
' claim record on sheet 1 and item-level code rows on sheet 2, read from a MySQL table. nhicStart
' checks the form inputs and builds a selectRecord. It then creates a billing object by
' reflection, runs nhicCalculate, disposes that object and, on success, calls nhicDisplayStart.
' Controls stay disabled during the run, and a progress message sits in LogoutTimerMessageList
' until the run ends. nhicCodeDisplay reads item rows for one record and hands each to
' spreadCodeAdd while driving the barSub progress bar. Each row writer ends by copying a column
' range into the row's Text column through spreadToText.
Option Explicit On
Imports FarPoint.Win
Imports pelnodexCalculateStructure.siksaModule
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports pelnodexModels.clsIfModels
Imports pelnodexModels.clsBojangModels
Imports BojoCommon.Models
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports GrapeCity.Windows.Common
Imports MySql.Data.MySqlClient

Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Writes one nhicListRecord into the given row of sheet 1, finding each column by its header
    ''' name, so a renamed header breaks this method. Row is ByRef but is not changed here; the
    ''' caller chooses the row.
    ''' </summary>
    Private Sub spreadAddH(ByRef Row As Long, ByVal nlR As nhicListRecord) '건보 실태表 보여주기 위해서
        With sprNhicList.Sheets(1)
            .Cells(Row, .Columns("요양기관기호").Index).Value = nlR.Yoyangkiho
            .Cells(Row, .Columns("종별").Index).Value = nlR.yoyangGubun
            .Cells(Row, .Columns("서식").Index).Value = nlR.Weibgu
            .Cells(Row, .Columns("환자성명").Index).Value = nlR.Suname
            ' Tag keeps the full back part of the resident number, while Value shows only its
            ' first digit plus six asterisks; for "1111112222222" the Tag is "111111-2222222" and
            ' the Value is "111111-2******".
            .Cells(Row, .Columns("주민번호").Index).Tag = Strings.Left(nlR.Jumin, 6) & "-" & Mid(nlR.Jumin, 7, 7)
            .Cells(Row, .Columns("주민번호").Index).Value = Strings.Left(nlR.Jumin, 6) & "-" & Mid(nlR.Jumin, 7, 1) & "******"
            .Cells(Row, .Columns("입원/내원일자").Index).Value = nlR.Ymd
            .Cells(Row, .Columns("퇴원일자").Index).Value = nlR.Teymd
            .Cells(Row, .Columns("야간(공휴일)진료").Index).Value = nlR.Gonghyu
            .Cells(Row, .Columns("환자구분").Index).Value = nlR.jakYuhyung
            .Cells(Row, .Columns("질병군(DRG)번호").Index).Value = nlR.DRG
            .Cells(Row, .Columns("진료과목").Index).Value = nlR.Kwamok
            .Cells(Row, .Columns("주상병명").Index).Value = nlR.fSkCode
            .Cells(Row, .Columns("부상병명").Index).Value = nlR.lSkCode
            .Cells(Row, .Columns("주수술코드").Index).Value = nlR.SusulCode

            .Cells(Row, .Columns("산정특례진료여부").Index).Value = nlR.vCode
            .Cells(Row, .Columns("세부내역조사표 Key값").Index).Value = nlR.Ilyun

            ' Each fee category appears in four column groups: no suffix holds bonKumak, suffix 2
            ' chungKumak, suffix 3 allKumak and suffix 4 bigupKumak, all read from the same subR
            ' index.
            .Cells(Row, .Columns("진찰료").Index).Value = nlR.subR(1).bonKumak
            .Cells(Row, .Columns("입원료").Index).Value = nlR.subR(2).bonKumak
            .Cells(Row, .Columns("식대").Index).Value = nlR.subR(3).bonKumak
            .Cells(Row, .Columns("투약및조제료").Index).Value = nlR.subR(4).bonKumak
            .Cells(Row, .Columns("주사료").Index).Value = nlR.subR(5).bonKumak
            .Cells(Row, .Columns("마취료").Index).Value = nlR.subR(6).bonKumak
            .Cells(Row, .Columns("한방시술및처치료").Index).Value = nlR.subR(7).bonKumak
            .Cells(Row, .Columns("한방검사료").Index).Value = nlR.subR(8).bonKumak
            .Cells(Row, .Columns("영상진단료").Index).Value = nlR.subR(9).bonKumak
            .Cells(Row, .Columns("방사선치료료").Index).Value = nlR.subR(10).bonKumak
            .Cells(Row, .Columns("치료재료대").Index).Value = nlR.subR(11).bonKumak
            .Cells(Row, .Columns("한방물리요법료").Index).Value = nlR.subR(12).bonKumak
            .Cells(Row, .Columns("한약(첩약)").Index).Value = nlR.subR(13).bonKumak

            ' subR index 14 is not written in any group, and indexes 19, 21 and 23 are not written
            ' anywhere in this method.
            .Cells(Row, .Columns("CT진단료").Index).Value = nlR.subR(15).bonKumak
            .Cells(Row, .Columns("MRI진단료").Index).Value = nlR.subR(16).bonKumak
            .Cells(Row, .Columns("PET진단료").Index).Value = nlR.subR(17).bonKumak
            .Cells(Row, .Columns("초음파진단료").Index).Value = nlR.subR(18).bonKumak
            ' Indexes 22 and 24 fill only the first three groups; the fourth group uses index 20
            ' (선택진료료4) instead.
            .Cells(Row, .Columns("65세이상등정액").Index).Value = nlR.subR(22).bonKumak
            .Cells(Row, .Columns("포괄수가진료비").Index).Value = nlR.subR(24).bonKumak
            .Cells(Row, .Columns("기타").Index).Value = nlR.subR(25).bonKumak


            .Cells(Row, .Columns("진찰료2").Index).Value = nlR.subR(1).chungKumak
            .Cells(Row, .Columns("입원료2").Index).Value = nlR.subR(2).chungKumak
            .Cells(Row, .Columns("식대2").Index).Value = nlR.subR(3).chungKumak
            .Cells(Row, .Columns("투약및조제료2").Index).Value = nlR.subR(4).chungKumak
            .Cells(Row, .Columns("주사료2").Index).Value = nlR.subR(5).chungKumak
            .Cells(Row, .Columns("마취료2").Index).Value = nlR.subR(6).chungKumak
            .Cells(Row, .Columns("한방시술및처치료2").Index).Value = nlR.subR(7).chungKumak
            .Cells(Row, .Columns("한방검사료2").Index).Value = nlR.subR(8).chungKumak
            .Cells(Row, .Columns("영상진단료2").Index).Value = nlR.subR(9).chungKumak
            .Cells(Row, .Columns("방사선치료료2").Index).Value = nlR.subR(10).chungKumak
            .Cells(Row, .Columns("치료재료대2").Index).Value = nlR.subR(11).chungKumak
            .Cells(Row, .Columns("한방물리요법료2").Index).Value = nlR.subR(12).chungKumak
            .Cells(Row, .Columns("한약(첩약)2").Index).Value = nlR.subR(13).chungKumak

            .Cells(Row, .Columns("CT진단료2").Index).Value = nlR.subR(15).chungKumak
            .Cells(Row, .Columns("MRI진단료2").Index).Value = nlR.subR(16).chungKumak
            .Cells(Row, .Columns("PET진단료2").Index).Value = nlR.subR(17).chungKumak
            .Cells(Row, .Columns("초음파진단료2").Index).Value = nlR.subR(18).chungKumak
            .Cells(Row, .Columns("65세이상등정액2").Index).Value = nlR.subR(22).chungKumak
            .Cells(Row, .Columns("포괄수가진료비2").Index).Value = nlR.subR(24).chungKumak
            .Cells(Row, .Columns("기타2").Index).Value = nlR.subR(25).chungKumak

            .Cells(Row, .Columns("진찰료3").Index).Value = nlR.subR(1).allKumak
            .Cells(Row, .Columns("입원료3").Index).Value = nlR.subR(2).allKumak
            .Cells(Row, .Columns("식대3").Index).Value = nlR.subR(3).allKumak
            .Cells(Row, .Columns("투약및조제료3").Index).Value = nlR.subR(4).allKumak
            .Cells(Row, .Columns("주사료3").Index).Value = nlR.subR(5).allKumak
            .Cells(Row, .Columns("마취료3").Index).Value = nlR.subR(6).allKumak
            .Cells(Row, .Columns("한방시술및처치료3").Index).Value = nlR.subR(7).allKumak
            .Cells(Row, .Columns("한방검사료3").Index).Value = nlR.subR(8).allKumak
            .Cells(Row, .Columns("영상진단료3").Index).Value = nlR.subR(9).allKumak
            .Cells(Row, .Columns("방사선치료료3").Index).Value = nlR.subR(10).allKumak
            .Cells(Row, .Columns("치료재료대3").Index).Value = nlR.subR(11).allKumak
            .Cells(Row, .Columns("한방물리요법료3").Index).Value = nlR.subR(12).allKumak
            .Cells(Row, .Columns("한약(첩약)3").Index).Value = nlR.subR(13).allKumak

            .Cells(Row, .Columns("CT진단료3").Index).Value = nlR.subR(15).allKumak
            .Cells(Row, .Columns("MRI진단료3").Index).Value = nlR.subR(16).allKumak
            .Cells(Row, .Columns("PET진단료3").Index).Value = nlR.subR(17).allKumak
            .Cells(Row, .Columns("초음파진단료3").Index).Value = nlR.subR(18).allKumak
            .Cells(Row, .Columns("65세이상등정액3").Index).Value = nlR.subR(22).allKumak
            .Cells(Row, .Columns("포괄수가진료비3").Index).Value = nlR.subR(24).allKumak
            .Cells(Row, .Columns("기타3").Index).Value = nlR.subR(25).allKumak

            .Cells(Row, .Columns("진찰료4").Index).Value = nlR.subR(1).bigupKumak
            .Cells(Row, .Columns("입원료4").Index).Value = nlR.subR(2).bigupKumak
            .Cells(Row, .Columns("식대4").Index).Value = nlR.subR(3).bigupKumak
            .Cells(Row, .Columns("투약및조제료4").Index).Value = nlR.subR(4).bigupKumak
            .Cells(Row, .Columns("주사료4").Index).Value = nlR.subR(5).bigupKumak
            .Cells(Row, .Columns("마취료4").Index).Value = nlR.subR(6).bigupKumak
            .Cells(Row, .Columns("한방시술및처치료4").Index).Value = nlR.subR(7).bigupKumak
            .Cells(Row, .Columns("한방검사료4").Index).Value = nlR.subR(8).bigupKumak
            .Cells(Row, .Columns("영상진단료4").Index).Value = nlR.subR(9).bigupKumak
            .Cells(Row, .Columns("방사선치료료4").Index).Value = nlR.subR(10).bigupKumak
            .Cells(Row, .Columns("치료재료대4").Index).Value = nlR.subR(11).bigupKumak
            .Cells(Row, .Columns("한방물리요법료4").Index).Value = nlR.subR(12).bigupKumak
            .Cells(Row, .Columns("한약(첩약)4").Index).Value = nlR.subR(13).bigupKumak

            .Cells(Row, .Columns("CT진단료4").Index).Value = nlR.subR(15).bigupKumak
            .Cells(Row, .Columns("MRI진단료4").Index).Value = nlR.subR(16).bigupKumak
            .Cells(Row, .Columns("PET진단료4").Index).Value = nlR.subR(17).bigupKumak
            .Cells(Row, .Columns("초음파진단료4").Index).Value = nlR.subR(18).bigupKumak
            .Cells(Row, .Columns("선택진료료4").Index).Value = nlR.subR(20).bigupKumak
            .Cells(Row, .Columns("기타4").Index).Value = nlR.subR(25).bigupKumak

            ' subR(26) carries the totals, and its four amount fields map onto the four summary
            ' columns.
            .Cells(Row, .Columns("본인부담금").Index).Value = nlR.subR(26).bonKumak
            .Cells(Row, .Columns("공단부담금").Index).Value = nlR.subR(26).chungKumak
            .Cells(Row, .Columns("전액본인부담").Index).Value = nlR.subR(26).allKumak
            .Cells(Row, .Columns("비급여").Index).Value = nlR.subR(26).bigupKumak

            .Cells(Row, .Columns("진료비총액").Index).Value = nlR.ChongKumak
            .Cells(Row, .Columns("상한액초과금").Index).Value = nlR.sangKumak
            ' Runs after every cell is set, so the Text column reflects columns 0 to 100 of this
            ' row; any cell written after this point would be missing from Text.
            Dim nText As String = spreadToText(sprNhicList, 1, Row, 0, 100)
            .Cells(Row, .Columns("Text").Index).Value = nText
        End With
    End Sub

    ''' <summary>
    ''' Loads the code-level rows that match one record's saup, weibgu, chart, ymd and ilyun,
    ''' ordered by ncl_dup, and appends them to sheet 2.
    ''' </summary>
    Private Sub nhicCodeDisplay(ByVal nlR As nhicListRecord)
        ' The progress bar is reset for each record, so it shows progress within this record's
        ' rows only.
        barSub.Value = 0
        barSub.Text = ""

        Dim nQuery As String = " SELECT * FROM " & nhicCodeTable & "  "
        ' Appending "" turns a Nothing field into an empty string before escaping; Ilyun is placed
        ' in the SQL unquoted, as a number.
        nQuery &= " WHERE ncl_saup = '" & MySqlHelper.EscapeString(nlR.Saup & "") & "' "
        nQuery &= " AND ncl_weibgu = '" & MySqlHelper.EscapeString(nlR.Weibgu & "") & "' "
        nQuery &= " AND ncl_chart = '" & MySqlHelper.EscapeString(nlR.Chart & "") & "' "
        nQuery &= " AND ncl_ymd = '" & MySqlHelper.EscapeString(nlR.Ymd & "") & "' "
        nQuery &= " AND ncl_ilyun = " & nlR.Ilyun & " "
        nQuery &= " ORDER BY ncl_dup ASC "
        Dim rsRecord As DataTable = My_SELECT(myCon, nQuery, "test")
        '읽은 건수가 없으면
        If rsRecord.Rows.Count < 1 Then
            ' With no matching rows, the table is released and sheet 2 is left unchanged.
            rsRecord.Dispose()
            rsRecord = Nothing
            Exit Sub
        End If
        Dim nCount As Long = 0
        Dim nMax As Long = rsRecord.Rows.Count
        With sprNhicList.Sheets(2)
            ' New rows go after the last row holding data, so calls for successive records stack
            ' their rows instead of overwriting earlier ones.
            Dim Row As Long = .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
            '건수만큼만 늘려주는거야
            .RowCount += nMax
            ' Row is incremented before each write, so the first record lands directly below the
            ' last filled row, and RowCount was already grown by nMax to make room.
            Dim nclR As nhicCodeListRecord
            For Each dr As DataRow In rsRecord.Rows
                ' DoEvents lets the form repaint the progress bar between rows during a long load.
                Application.DoEvents()
                nCount += 1
                Row += 1
                'DB에서 읽어서
                nclR = nclReadFromDr(dr)
                '뿌리고
                Call spreadCodeAdd(Row, nlR, nclR)
                'Display row count
                barSub.Value = (nCount / nMax) * 100
                ' The percentage is based on rows handled so far; with nMax 8 and nCount 2 the bar
                ' gets 25 and the text "25 %".
                barSub.Text = barSub.Value & " %"
            Next
        End With
        ' The table is released after the loop, matching the release on the early-exit path.
        rsRecord.Dispose()
        rsRecord = Nothing
    End Sub
    ''' <summary>
    ''' Writes one sheet 2 row that repeats the record's header fields and adds one item's codes,
    ''' quantities and amounts.
    ''' </summary>
    Private Sub spreadCodeAdd(ByRef Row As Long, ByVal nlR As nhicListRecord, ByVal nclR As nhicCodeListRecord) '건보 실태表 보여주기 위해서
        With sprNhicList.Sheets(2)
            .Cells(Row, .Columns("요양기관기호").Index).Value = nlR.Yoyangkiho
            .Cells(Row, .Columns("종별").Index).Value = nlR.yoyangGubun
            .Cells(Row, .Columns("서식").Index).Value = nlR.Weibgu
            .Cells(Row, .Columns("환자성명").Index).Value = nlR.Suname
            .Cells(Row, .Columns("주민번호").Index).Tag = Strings.Left(nlR.Jumin, 6) & "-" & Mid(nlR.Jumin, 7, 7)
            .Cells(Row, .Columns("주민번호").Index).Value = Strings.Left(nlR.Jumin, 6) & "-" & Mid(nlR.Jumin, 7, 1) & "******"
            .Cells(Row, .Columns("입원/내원일자").Index).Value = nlR.Ymd
            .Cells(Row, .Columns("퇴원일자").Index).Value = nlR.Teymd
            .Cells(Row, .Columns("야간(공휴일)진료").Index).Value = nlR.Gonghyu
            .Cells(Row, .Columns("환자구분").Index).Value = nlR.jakYuhyung
            .Cells(Row, .Columns("질병군(DRG)번호").Index).Value = nlR.DRG
            .Cells(Row, .Columns("진료과목").Index).Value = nlR.Kwamok
            .Cells(Row, .Columns("주상병명").Index).Value = nlR.fSkCode
            .Cells(Row, .Columns("부상병명").Index).Value = nlR.lSkCode
            .Cells(Row, .Columns("주수술코드").Index).Value = nlR.SusulCode

            .Cells(Row, .Columns("산정특례진료여부").Index).Value = nlR.vCode
            .Cells(Row, .Columns("세부내역조사표 Key값").Index).Value = nlR.Ilyun
            .Cells(Row, .Columns("항목구분").Index).Value = nclR.hmCode
            .Cells(Row, .Columns("급여구분").Index).Value = nclR.Gu
            .Cells(Row, .Columns("코드구분").Index).Value = nclR.Yakgu
            .Cells(Row, .Columns("EDI코드").Index).Value = nclR.yCode
            .Cells(Row, .Columns("EDI코드명").Index).Value = nclR.ysMyung

            ' The daily dose, total days and per-dose amount come straight from the item record
            ' and are not converted here.
            .Cells(Row, .Columns("1일투여량").Index).Value = nclR.nhicHaesu
            .Cells(Row, .Columns("총투여일수").Index).Value = nclR.nhicChongto
            .Cells(Row, .Columns("1회투약량").Index).Value = nclR.nhicHToyak


            ' Unlike sheet 1, the amounts here are per item, and a separate column splits out
            ' selectKumak from the other bigupKumak amount.
            .Cells(Row, .Columns("본인부담금").Index).Value = nclR.bonKumak
            .Cells(Row, .Columns("공단부담금").Index).Value = nclR.chungKumak
            .Cells(Row, .Columns("전액본인부담").Index).Value = nclR.allKumak
            .Cells(Row, .Columns("선택진료료").Index).Value = nclR.selectKumak
            .Cells(Row, .Columns("선택진료료외").Index).Value = nclR.bigupKumak

            ' Only columns 0 to 28 go into Text on this sheet, against 0 to 100 on sheet 1, so
            ' Text should be built after all the listed cells are filled.
            Dim nText As String = spreadToText(sprNhicList, 2, Row, 0, 28)
            .Cells(Row, .Columns("Text").Index).Value = nText
        End With
    End Sub

    ''' <summary>
    ''' Toggles the top panel and the search, start and print buttons together; nhicStart passes
    ''' False before a run and True when it ends.
    ''' </summary>
    Private Sub buttonEnabled(ByVal nEnabled As Boolean)
        pnlTopSecond.Enabled = nEnabled
        cmdSeek.Enabled = nEnabled
        cmdStart.Enabled = nEnabled
        cmdPrint.Enabled = nEnabled
    End Sub
    ''' <summary>
    ''' Returns False at the first failed check, before the grid is cleared or any control is
    ''' disabled.
    ''' </summary>
    Private Function nhicStart() As Boolean
        '선택된 조건에 해당사항이 있는지 읽어봐서
        Dim sRec As selectRecord
        With sRec
            .Initialize()
            ' The business code is the first two characters of the combo text, and Val below 1
            ' rejects a blank or non-numeric prefix, e.g. "01…" gives 1 and passes, while "" gives
            ' 0 and fails.
            .Saup = Strings.Left(cmbSaup.Text, 2)
            If Val(.Saup) < 1 Then
                MsgBox("사업자를 선택하세요.!!", MsgBoxStyle.Information, "예시 회사")
                Return False
            End If
            ' Both months use the fixed six-character yyyyMM form, so the string comparison below
            ' matches chronological order.
            .Sym = Format(dtpSym.Value, "yyyyMM") '년월
            .Eym = Format(dtpEym.Value, "yyyyMM") '년월
            If Trim(.Sym) > Trim(.Eym) Then
                MsgBox("첫번째달이 두번째달보다 큽니다.!!", MsgBoxStyle.Information, "예시 회사")
                Return False
            End If


            .yoyangKiho = WKSREC(.Saup).Yoyangno '요양번호
            .yoyangGubun = Strings.Left(cmbHosp.Text, 2) '병원종류 (2. 병원, 病院 28 치과구강센타 3. 의원 6. 한방병원 7. 한의원 등)
            ' Left(…,2) on a one-digit choice keeps a trailing space (e.g. "3 "), which Trim
            ' removes; only the five listed codes pass.
            Select Case Trim(.yoyangGubun)
                Case Is = "2", "28", "3", "6", "7"
                    '병원종별 구분
                Case Else
                    MsgBox("병원종별구분을 선택하세요.!!", MsgBoxStyle.Information, "예시 회사")
                    Return False
            End Select
            .Chart = Trim(txtChart.Text)
            ' A numeric chart number is zero-padded to eight digits ("123" becomes "00000123");
            ' any other input, blank included, becomes an empty string.
            If IsNumeric(.Chart) Then
                .Chart = Format(Val(.Chart), "00000000")
            Else
                .Chart = ""
            End If

            ' The billing object is loaded by name through DllReflection, and billNhicNew is
            ' called on it before nhicCalculate receives sRec.
            .clsYongsu = DllReflection("pelnodexAccounting.dll", "clsBill")
            .clsYongsu.billNhicNew()

            ' The grid is cleared only after every check passes, so rejected input leaves the
            ' previous results on screen.
            Call spreadClear()
            Call buttonEnabled(False)

            Dim nMsg As String = "건강보험 진료비실태조사 조회 중입니다.."
            ' The message stays in LogoutTimerMessageList for the whole run and is removed in the
            ' outer Finally.
            LogoutTimerMessageList.Add(nMsg)

            Dim nRtn As Boolean = False
            ' The inner Finally disposes the billing object as soon as the calculation ends, even
            ' if it throws; the outer Finally removes the message and re-enables the controls even
            ' if the display step throws.
            Try
                Try
                    nRtn = nhicCalculate(sRec)
                Finally
                    .clsYongsu.billNhicDispose()
                    .clsYongsu = Nothing
                End Try

                ' The display runs only after the billing object has been disposed, and only when
                ' the calculation returned True.
                If nRtn = True Then Call nhicDisplayStart()
            Finally
                LogoutTimerMessageList.Remove(nMsg)
                ' The controls are re-enabled in every case.
                Call buttonEnabled(True)
            End Try
            ' The completion message appears only on success.
            If nRtn = True Then MsgBox("건강보험 진료비실태조사 조회가 완료되었습니다.!!", MsgBoxStyle.OkOnly)
            ' The caller gets the calculation result, so True means both the calculation and the
            ' display step were run.
            Return nRtn
        End With
    End Function
End Class
