' Copies database rows into record structures, turns each record into one text line built from
' width-limited fields, and fills the admission/discharge grid with both readable columns and that
' line. ibwonDisplay queries inhiclist and, for each row, calls iListRead to fill an iPListRecord
' and ibwonFormat to build the line. wListRead and wereFormat do the same for the smaller
' wPListRecord shape, which has no admission, discharge, outcome or ADL fields. The remaining
' handlers keep the option buttons and the tab control in step and pass the seek, save, print,
' printer-setting and exit buttons to form-level routines. The grid sprIbList, the progress bar
' ProStat and the connection myCon are shared with the rest of the form.
Imports FarPoint.Win
Imports FarPoint.Win.Spread.CellType
Imports pelnodexCalculateStructure.cCalculateStructure
Imports pelnodexModels.cModels
Imports pelnodexControls.ctlControls
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.ComSpread
Imports MySql.Data.MySqlClient
Partial Public Class frmNhicPatientList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Fills wplR in place from one row and stores the formatted line in LineR, so the caller's
    ''' record holds both the fields and the text line. Appending "" to each column turns a DBNull
    ''' into an empty string before Trim runs.
    ''' </summary>
    Private Sub wListRead(ByVal dR As DataRow, ByRef wplR As wPListRecord)
        wplR.Auto = dR.Item("nl_auto")
        wplR.Yoyangkiho = Trim(dR.Item("nl_yoyangkiho") & "")
        ' Ilyun is copied without Trim or the "" guard, because wereFormat formats it as a number.
        wplR.Ilyun = dR.Item("nl_ilyun")
        wplR.Month = Trim(dR.Item("nl_month") & "")
        wplR.Saup = Trim(dR.Item("nl_saup") & "")
        wplR.Weibgu = Trim(dR.Item("nl_weibgu") & "")
        wplR.Chart = Trim(dR.Item("nl_chart") & "")
        wplR.Yuhyung = Trim(dR.Item("nl_yuhyung") & "")
        wplR.Jinchal = Trim(dR.Item("nl_jinchal") & "")
        wplR.Ymd = Trim(dR.Item("nl_ymd") & "")
        wplR.Suname = Trim(dR.Item("nl_suname") & "")
        wplR.Kwamok = Trim(dR.Item("nl_kwamok") & "")
        wplR.Sex = Trim(dR.Item("nl_sex") & "")
        wplR.Birth = Trim(dR.Item("nl_birth") & "")
        wplR.Age = Trim(dR.Item("nl_age") & "")
        wplR.Post = Trim(dR.Item("nl_post") & "")
        wplR.Juso = Trim(dR.Item("nl_juso") & "")
        wplR.fskCode = Trim(dR.Item("nl_skcode") & "")
        ' The secondary disease code is always blanked here, and wereFormat never puts lskCode
        ' into the line.
        wplR.lskCode = ""
        wplR.Sanghae = Trim(dR.Item("nl_sanghae") & "")
        wplR.fsusulCode = Trim(dR.Item("nl_fsusulcode") & "")
        wplR.lsusulCode = Trim(dR.Item("nl_lsusulcode") & "")
        wplR.Jusa = Trim(dR.Item("nl_jusa") & "")
        wplR.Toyak = Trim(dR.Item("nl_toyak") & "")
        wplR.Type = Trim(dR.Item("nl_type") & "")
        wplR.Bigo = Trim(dR.Item("nl_bigo") & "")
        wplR.hosType = Trim(dR.Item("nl_hostype") & "")
        wplR.inPurpose = Trim(dR.Item("nl_inpurpose") & "")

        ' LineR is built from the fields set above, so any field assigned after this call would
        ' not appear in the line.
        wplR.LineR = wereFormat(wplR)
    End Sub

    ''' <summary>
    ''' Cuts each field to its width with HLeft, then joins them in a set order. The widths passed
    ''' add up to 313 characters. Saup, Weibgu, Chart, Yuhyung, Jinchal, Ymd, Suname and hosType are
    ''' read into the record but do not appear in the line.
    ''' </summary>
    Private Function wereFormat(ByVal wplR As wPListRecord) As String
        Dim wfR As wFormatRecord
        With wfR
            .Yoyangkiho = HLeft(wplR.Yoyangkiho, 8)
            ' A ten-digit zero-filled number keeps the serial sortable as text; for example, 42
            ' becomes 0000000042.
            .Ilyun = HLeft(Format(wplR.Ilyun, "0000000000"), 10)
            .Month = HLeft(wplR.Month, 2)
            .Kwamok = HLeft(wplR.Kwamok, 2)
            .Sex = HLeft(wplR.Sex, 1)
            .Birth = HLeft(wplR.Birth, 8)
            .Age = HLeft(wplR.Age, 3)
            .Post = HLeft(wplR.Post, 6)
            .Juso = HLeft(wplR.Juso, 200)
            .skCode = HLeft(wplR.fskCode, 7)
            .Sanghae = HLeft(wplR.Sanghae, 2)
            .fsusulCode = HLeft(wplR.fsusulCode, 5)
            .lsusulCode = HLeft(wplR.lsusulCode, 5)
            .Jusa = HLeft(wplR.Jusa, 1)
            .Toyak = HLeft(wplR.Toyak, 1)
            .Type = HLeft(wplR.Type, 1)
            ' Only Bigo also goes through GetStr, and it is cut to 50 before that call.
            .Bigo = GetStr(HLeft(wplR.Bigo, 50))
            .inPurpose = HLeft(wplR.inPurpose, 1)
        End With

        ' Field order and widths here define the layout of the output line, so any change shifts
        ' every field after it. Each value is cut again with the same width used above.
        wereFormat = HLeft(wfR.Yoyangkiho, 8) & _
                HLeft(wfR.Ilyun, 10) & _
                HLeft(wfR.Month, 2) & _
                HLeft(wfR.Kwamok, 2) & _
                HLeft(wfR.Sex, 1) & _
                HLeft(wfR.Birth, 8) & _
                HLeft(wfR.Age, 3) & _
                HLeft(wfR.Post, 6) & _
                HLeft(wfR.Juso, 200) & _
                HLeft(wfR.skCode, 7) & _
                HLeft(wfR.Sanghae, 2) & _
                HLeft(wfR.fsusulCode, 5) & _
                HLeft(wfR.lsusulCode, 5) & _
                HLeft(wfR.Jusa, 1) & _
                HLeft(wfR.Toyak, 1) & _
                HLeft(wfR.Type, 1) & _
                HLeft(wfR.Bigo, 50) & _
                HLeft(wfR.inPurpose, 1)
    End Function

    ''' <summary>
    ''' Clears and refills sprIbList from inhiclist for one care provider or for all of them. Symd
    ''' and Eymd only supply their first six characters.
    ''' </summary>
    Private Sub ibwonDisplay(ByVal Saup As String, ByVal sYoyangkiho As String, Symd As String, Eymd As String)
        Dim dt As DataTable
        Dim SQL As String
        Dim Rcnt As Integer
        Dim RowIndex As Integer
        Dim wCount As Integer

        Dim sR As String
        Dim iplR As iPListRecord
        iplR = Nothing

        Dim i As Integer, j As Integer

        ' The grid is emptied before the query, so it stays empty when nothing is found.
        sprIbList.Sheets(0).RowCount = 0

        ' Symd and Eymd are the two sample days of the survey, not a range: the list takes the
        ' discharges of those two days' months.
        SQL = " SELECT * FROM inhiclist "
        ' Any Saup whose numeric value is above zero also restricts the query to sYoyangkiho. For
        ' example, "03" filters on both provider and business code, while "00" gives Val 0, so any
        ' row with a non-empty provider code passes and no business filter is added.
        If Val(Saup) > 0 Then
            SQL = SQL & " WHERE nl_yoyangkiho = '" & MySqlHelper.EscapeString(sYoyangkiho & "") & "' "
        Else
            SQL = SQL & " WHERE nl_yoyangkiho <> '' "
        End If
        ' The first six characters of each date are compared with the first six of nl_teymd, so
        ' any discharge in either month matches whatever the day. When both dates fall in the same
        ' month, the IN list holds one value twice.
        SQL = SQL & " AND LEFT(nl_teymd, 6) IN ( '" & MySqlHelper.EscapeString(Strings.Left(Symd, 6)) & "', '" & MySqlHelper.EscapeString(Strings.Left(Eymd, 6)) & "' ) "
        ' "00" means all businesses, so the nl_saup condition is left out.
        If Trim(Saup) <> "00" Then SQL = SQL & " AND nl_saup = '" & MySqlHelper.EscapeString(Saup & "") & "' "
        ' Sorting by discharge date and then by chart number and type sets the order in which the
        ' serial numbers in j are given out.
        SQL = SQL & " ORDER BY nl_teymd ASC, nl_chart ASC, nl_yuhyung ASC "

        dt = My_SELECT(myCon, SQL, WSREC.DBDir)
        ' With no rows found, a no-data message is shown and the method returns before it touches
        ' the progress bar.
        If dt.Rows.Count = 0 Then
            Msg("검색된 자료가 없습니다.!!")
            dt = Nothing
            Exit Sub
        End If

        Rcnt = dt.Rows.Count
        j = 0
        wCount = 0
        RowIndex = 0

        ProStat.Value = 0

        With sprIbList.Sheets(0)
            ' RowCount is set once to the number of result rows, so RowIndex can fill rows 0 to
            ' Rcnt-1 in order without adding rows.
            .RowCount = Rcnt
            For Each dR As DataRow In dt.Rows
                ' DoEvents lets the form repaint and update the progress bar while a long list is
                ' filled. It also lets other handlers run between rows.
                System.Windows.Forms.Application.DoEvents()

                wCount = wCount + 1
                ' The same iplR is reused for every row; iListRead overwrites each of its fields.
                iListRead(dR, iplR)

                ' This builds the same line that iListRead already stored in iplR.LineR.
                sR = ibwonFormat(iplR)

                ' j is a display serial number counting from 1 in query order, separate from the
                ' stored nl_ilyun.
                j = j + 1

                ' Columns are found by their key strings, so renaming a grid column breaks the
                ' matching assignment.
                .Cells(RowIndex, .Columns("요양기호").Index).Value = iplR.Yoyangkiho
                .Cells(RowIndex, .Columns("일련번호").Index).Value = j
                .Cells(RowIndex, .Columns("기준 월").Index).Value = iplR.Month
                ' Coded fields are shown as the code, then a space, then the name returned by the
                ' matching lookup function.
                .Cells(RowIndex, .Columns("진료과목").Index).Value = iplR.Kwamok & " " & KwamokNameSeek(myCon, iplR.Kwamok)
                .Cells(RowIndex, .Columns("차트번호").Index).Value = iplR.Chart
                .Cells(RowIndex, .Columns("수진자명").Index).Value = iplR.Suname
                .Cells(RowIndex, .Columns("성별").Index).Value = iplR.Sex
                .Cells(RowIndex, .Columns("출생년월일").Index).Value = iplR.Birth
                .Cells(RowIndex, .Columns("연령").Index).Value = iplR.Age
                .Cells(RowIndex, .Columns("우편번호").Index).Value = iplR.Post
                .Cells(RowIndex, .Columns("주소").Index).Value = iplR.Juso
                .Cells(RowIndex, .Columns("주질병분류번호").Index).Value = iplR.fskCode
                .Cells(RowIndex, .Columns("상해외인").Index).Value = iplR.Sanghae & " " & sanghaeNameSeek(iplR.Sanghae)
                .Cells(RowIndex, .Columns("부질병분류번호").Index).Value = iplR.lskCode
                .Cells(RowIndex, .Columns("주수술분류기호").Index).Value = iplR.fsusulCode
                .Cells(RowIndex, .Columns("부수술분류번호").Index).Value = iplR.lsusulCode
                .Cells(RowIndex, .Columns("입원일자").Index).Value = iplR.Ibymd
                .Cells(RowIndex, .Columns("퇴원일자").Index).Value = iplR.Teymd
                .Cells(RowIndex, .Columns("치료결과").Index).Value = iplR.Kyulkwa & " " & kyulkwaNameSeek(iplR.Kyulkwa)
                .Cells(RowIndex, .Columns("퇴원형태").Index).Value = iplR.teType & " " & tetypeNameSeek(iplR.teType)
                .Cells(RowIndex, .Columns("입원경로").Index).Value = iplR.ibLoad & " " & ibloadNameSeek(iplR.ibLoad)
                .Cells(RowIndex, .Columns("내원경위").Index).Value = iplR.doLoad & " " & doloadNameSeek(iplR.doLoad)
                .Cells(RowIndex, .Columns("진료비지불방법").Index).Value = iplR.Type & " " & typeNameSeek(iplR.Type)
                .Cells(RowIndex, .Columns("비고").Index).Value = iplR.Bigo
                .Cells(RowIndex, .Columns("내원목적").Index).Value = iplR.inPurpose
                .Cells(RowIndex, .Columns("양방협진").Index).Value = iplR.yConsult
                .Cells(RowIndex, .Columns("양방협진목적").Index).Value = iplR.yConsultPurpose
                .Cells(RowIndex, .Columns("식사하기").Index).Value = iplR.ADL1
                .Cells(RowIndex, .Columns("체위변경하기").Index).Value = iplR.ADL2
                .Cells(RowIndex, .Columns("옮겨앉기").Index).Value = iplR.ADL3
                .Cells(RowIndex, .Columns("화장실사용하기").Index).Value = iplR.ADL4
                .Cells(RowIndex, .Columns("사업").Index).Value = iplR.Saup
                .Cells(RowIndex, .Columns("외입").Index).Value = iplR.Weibgu
                .Cells(RowIndex, .Columns("유형").Index).Value = iplR.Yuhyung
                ' The formatted line goes into its own column and is excluded from the width
                ' fitting below.
                .Cells(RowIndex, .Columns("Text Format").Index).Value = sR
                .Cells(RowIndex, .Columns("Auto").Index).Value = iplR.Auto

                ' Progress is the share of rows done, in percent. For example, 3 of 8 rows gives
                ' 37.5, which CLng rounds to 38, and the last row gives 100.
                ProStat.Value = CLng(wCount / Rcnt * 100.0)

                ' Every column except the one tagged "Text Format" is resized to its preferred
                ' width plus 20. This runs after each row, so the work grows with rows times
                ' columns.
                For i = 0 To .ColumnCount - 1
                    If .Columns(i).Tag <> "Text Format" Then
                        .Columns(i).Width = .Columns(i).GetPreferredWidth + 20
                    End If
                Next i

                RowIndex = RowIndex + 1
            Next
        End With

        dt = Nothing
    End Sub

    ''' <summary>
    ''' Fills iplR in place from one inhiclist row, including admission and discharge dates, outcome
    ''' codes, consultation and ADL fields, then stores the formatted line in LineR.
    ''' </summary>
    Private Sub iListRead(ByVal dR As DataRow, ByRef iplR As iPListRecord)
        iplR.Auto = dR.Item("nl_auto")
        iplR.Yoyangkiho = Trim(dR.Item("nl_yoyangkiho"))
        iplR.Ilyun = dR.Item("nl_ilyun")
        iplR.Month = Trim(dR.Item("nl_month"))
        iplR.Saup = Trim(dR.Item("nl_saup"))
        iplR.Weibgu = Trim(dR.Item("nl_weibgu"))
        iplR.Chart = Trim(dR.Item("nl_chart"))
        iplR.Yuhyung = Trim(dR.Item("nl_yuhyung"))
        iplR.Ibymd = Trim(dR.Item("nl_ibymd"))
        iplR.Teymd = Trim(dR.Item("nl_teymd"))

        iplR.Suname = Trim(dR.Item("nl_suname"))
        iplR.Kwamok = Trim(dR.Item("nl_kwamok"))
        iplR.Sex = Trim(dR.Item("nl_sex"))
        iplR.Birth = Trim(dR.Item("nl_birth"))
        iplR.Age = Trim(dR.Item("nl_age"))
        iplR.Post = Trim(dR.Item("nl_post"))
        iplR.Juso = Trim(dR.Item("nl_juso"))
        ' The primary and secondary disease codes come from separate columns here, unlike
        ' wListRead, which reads nl_skcode and blanks lskCode.
        iplR.fskCode = Trim(dR.Item("nl_fskcode"))
        iplR.lskCode = Trim(dR.Item("nl_lskcode"))
        iplR.Sanghae = Trim(dR.Item("nl_sanghae"))
        iplR.fsusulCode = Trim(dR.Item("nl_fsusulcode"))
        iplR.lsusulCode = Trim(dR.Item("nl_lsusulcode"))
        iplR.Kyulkwa = Trim(dR.Item("nl_kyulkwa"))
        iplR.teType = Trim(dR.Item("nl_tetype"))
        iplR.ibLoad = Trim(dR.Item("nl_ibload"))
        iplR.doLoad = Trim(dR.Item("nl_doload"))
        iplR.Type = Trim(dR.Item("nl_type"))
        iplR.Bigo = Trim(dR.Item("nl_bigo"))
        iplR.hosType = Trim(dR.Item("nl_hostype"))

        iplR.inPurpose = Trim(dR.Item("nl_inpurpose"))

        iplR.yConsult = Trim(dR.Item("nl_yconsult"))
        iplR.yConsultPurpose = Trim(dR.Item("nl_yconsultpurpose"))
        iplR.ADL1 = Trim(dR.Item("nl_adl1"))
        iplR.ADL2 = Trim(dR.Item("nl_adl2"))
        iplR.ADL3 = Trim(dR.Item("nl_adl3"))
        iplR.ADL4 = Trim(dR.Item("nl_adl4"))

        ' LineR depends on every field set above, so this call has to stay last.
        iplR.LineR = ibwonFormat(iplR)
    End Sub

    ''' <summary>
    ''' Same pattern as wereFormat, but with secondary disease code, dates, outcome, consultation
    ''' and ADL fields added. The widths passed add up to 344 characters.
    ''' </summary>
    Private Function ibwonFormat(ByVal iplR As iPListRecord) As String
        Dim ifR As iFormatRecord
        With ifR
            .Yoyangkiho = HLeft(iplR.Yoyangkiho, 8)
            .Ilyun = HLeft(Format(iplR.Ilyun, "0000000000"), 10)
            .Month = HLeft(iplR.Month, 2)
            .Kwamok = HLeft(iplR.Kwamok, 2)
            .Sex = HLeft(iplR.Sex, 1)
            .Birth = HLeft(iplR.Birth, 8)
            .Age = HLeft(iplR.Age, 3)
            .Post = HLeft(iplR.Post, 6)
            .Juso = HLeft(iplR.Juso, 200)
            .fskCode = HLeft(iplR.fskCode, 7)
            .Sanghae = HLeft(iplR.Sanghae, 2)
            .lskCode = HLeft(iplR.lskCode, 7)
            .fsusulCode = HLeft(iplR.fsusulCode, 5)
            .lsusulCode = HLeft(iplR.lsusulCode, 5)
            ' Dates are cut to eight characters, matching a YYYYMMDD value such as the one whose
            ' first six are compared in the query.
            .Ibymd = HLeft(iplR.Ibymd, 8)
            .Teymd = HLeft(iplR.Teymd, 8)
            .Kyulkwa = HLeft(iplR.Kyulkwa, 1)
            .teType = HLeft(iplR.teType, 1)
            .ibLoad = HLeft(iplR.ibLoad, 1)
            .doLoad = HLeft(iplR.doLoad, 1)
            .Type = HLeft(iplR.Type, 1)
            .Bigo = GetStr(HLeft(iplR.Bigo, 50))

            .inPurpose = HLeft(iplR.inPurpose, 1)
            .yConsult = HLeft(iplR.yConsult, 1)
            .yConsultPurpose = HLeft(iplR.yConsultPurpose, 1)
            .ADL1 = HLeft(iplR.ADL1, 1)
            .ADL2 = HLeft(iplR.ADL2, 1)
            .ADL3 = HLeft(iplR.ADL3, 1)
            .ADL4 = HLeft(iplR.ADL4, 1)
        End With

        ' The order and widths here set the line layout stored in the Text Format column and in
        ' LineR.
        ibwonFormat = HLeft(ifR.Yoyangkiho, 8) & _
                HLeft(ifR.Ilyun, 10) & _
                HLeft(ifR.Month, 2) & _
                HLeft(ifR.Kwamok, 2) & _
                HLeft(ifR.Sex, 1) & _
                HLeft(ifR.Birth, 8) & _
                HLeft(ifR.Age, 3) & _
                HLeft(ifR.Post, 6) & _
                HLeft(ifR.Juso, 200) & _
                HLeft(ifR.fskCode, 7) & _
                HLeft(ifR.Sanghae, 2) & _
                HLeft(ifR.lskCode, 7) & _
                HLeft(ifR.fsusulCode, 5) & _
                HLeft(ifR.lsusulCode, 5) & _
                HLeft(ifR.Ibymd, 8) & _
                HLeft(ifR.Teymd, 8) & _
                HLeft(ifR.Kyulkwa, 1) & _
                HLeft(ifR.teType, 1) & _
                HLeft(ifR.ibLoad, 1) & _
                HLeft(ifR.doLoad, 1) & _
                HLeft(ifR.Type, 1) & _
                HLeft(ifR.Bigo, 50) & _
                HLeft(ifR.inPurpose, 1) & _
                HLeft(ifR.yConsult, 1) & _
                HLeft(ifR.yConsultPurpose, 1) & _
                HLeft(ifR.ADL1, 1) & _
                HLeft(ifR.ADL2, 1) & _
                HLeft(ifR.ADL3, 1) & _
                HLeft(ifR.ADL4, 1)
    End Function

    ''' <summary>
    ''' Choosing the OptIb option shows tab index 1, the tab that holds this grid; optWe shows tab
    ''' 0.
    ''' </summary>
    Private Sub OptIb_CheckedChanged(sender As Object, e As EventArgs) Handles OptIb.CheckedChanged
        TabControl.SelectedTabIndex = 1
    End Sub

    Private Sub optWe_CheckedChanged(sender As Object, e As EventArgs) Handles optWe.CheckedChanged
        TabControl.SelectedTabIndex = 0
    End Sub

    ''' <summary>
    ''' Clicking a tab checks its option button, so the tabs and options stay in step from either
    ''' side.
    ''' </summary>
    Private Sub TabItem1_Click(sender As Object, e As EventArgs) Handles TabItem1.Click
        optWe.Checked = True
    End Sub

    Private Sub TabItem2_Click(sender As Object, e As EventArgs) Handles TabItem2.Click
        OptIb.Checked = True
    End Sub

    Private Sub cmdSeek_Click(sender As Object, e As EventArgs) Handles cmdSeek.Click
        nhicLoad()
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        nhicSave()
    End Sub

    ''' <summary>
    ''' Print target code passed to nhicPrint: 0 for paper, 1 for Excel, and 2 when neither of those
    ''' options is checked.
    ''' </summary>
    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        Dim Pret As Integer
        If optPaper.Checked Then
            Pret = 0
        Else
            If optExcel.Checked Then
                Pret = 1
            Else
                Pret = 2
            End If
        End If
        nhicPrint(Pret)
    End Sub

    Private Sub cmdSetting_Click(sender As Object, e As EventArgs) Handles cmdSetting.Click
        Call PrinterSet()
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
