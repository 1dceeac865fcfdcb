' Sets up a search form and fills its spreadsheet grid with patient-list records read from the
' database. firstSetting fills the business combo through SaupComboAdd, selects its first entry
' and presets a date pair in the previous year. wereDisplay queries wnhiclist by provider code,
' two exact dates and optionally a business code. It turns each row into a reused record plus a
' formatted text line and writes one grid row per record while advancing a progress bar.
Option Explicit On
Imports FarPoint.Win.Spread
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Partial Public Class frmNhicPatientList
    Inherits DevComponents.DotNetBar.OfficeForm

    Public Function firstSetting() As Boolean

        SpreadSetCursor(Me)
        SaupComboAdd(cmbSaup)
        If cmbSaup.Items.Count > 0 Then cmbSaup.SelectedIndex = 0

        Dim wYear As String = Format(Date.Now, "yyyy")

        ' Takes the current four-digit year, subtracts one and zero-pads the result back to four
        ' digits.
        wYear = Format(Val(wYear) - 1, "0000")

        ' Both pickers get fixed month-day values in that previous year; CDate parses the
        ' "yyyy-MM-dd" string built here.
        dtpSym.Value = CDate(wYear + "-05-27")
        dtpEym.Value = CDate(wYear + "-11-26")

        ' Stores the value returned by LoginLogInsert on busrR.plogAuto.
        busrR.plogAuto = LoginLogInsert(busrR, "환자조사표")

        Return True

    End Function

    ''' <summary>
    ''' Returns True only when the doctor table yields at least one distinct doctor_saup; otherwise
    ''' the combo is left empty and the result is False.
    ''' </summary>
    Public Function SaupComboAdd(tCombo As Object) As Boolean
        Dim wSaup As String

        Dim iRow As DataRow
        Dim sSql As String
        Dim iRs As DataTable

        ' Clearing first keeps repeated calls from stacking duplicate entries.
        tCombo.items.clear()

        sSql = " SELECT DISTINCT doctor_saup FROM doctor "
        sSql += " ORDER BY doctor_saup ASC "

        iRs = My_SELECT(myCon, sSql, WSREC.DBDir)

        If iRs.Rows.Count = 0 Then
            SaupComboAdd = False
        Else
            SaupComboAdd = True

            ' The "00" all-businesses entry appears only with two or more distinct codes, and its
            ' "00" prefix is the value wereDisplay treats as "no business filter".
            If iRs.Rows.Count > 1 Then _
                tCombo.items.add("00 전체사업자")

            For Each iRow In iRs.Rows
                ' Appending "" turns a DBNull column into an empty string before Trim.
                wSaup = Trim(iRow("doctor_saup") & "")
                tCombo.items.add(wSaup & " 사업자")
            Next
        End If
        iRs.Dispose()
        iRs = Nothing
    End Function

    Private Sub wereDisplay(ByVal Saup As String, sYoyangkiho As String, Symd As String, Eymd As String)

        Dim iRs As DataTable
        Dim sSql As String

        Dim wRowMax As Integer
        Dim wRowCnt As Integer
        Dim wRowAct As Integer

        Dim iRow As DataRow

        Dim iRecNhicList As wPListRecord
        Dim sLine As String
        Dim ix As Integer

        iRecNhicList = New wPListRecord

        ' Rows are cleared before querying, so an empty result leaves an empty grid.
        sprWeList.Sheets(0).RowCount = 0

        sSql = " SELECT * FROM wnhiclist "

        ' A business code that is numerically positive restricts to the given provider code; "00"
        ' or a non-numeric code accepts any non-empty provider code.
        If Val(Saup) > 0 Then
            sSql = sSql & " WHERE nl_yoyangkiho = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(sYoyangkiho & "") & "' "
        Else
            sSql = sSql & " WHERE nl_yoyangkiho <> '' "
        End If

        ' IN matches only rows dated exactly Symd or Eymd, not the days between them.
        sSql = sSql & " AND nl_ymd IN ( '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Symd & "") & "', '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Eymd & "") & "' ) "

        If Trim(Saup) <> "00" Then _
            sSql = sSql & " AND nl_saup = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Saup & "") & "' "


        sSql = sSql & " ORDER BY nl_ymd ASC, nl_chart ASC, nl_yuhyung ASC, nl_jinchal ASC "

        iRs = My_SELECT(myCon, sSql, WSREC.DBDir)

        If iRs.Rows.Count = 0 Then
            ' With no rows the method shows a message and returns before touching the progress
            ' bar.
            Msg("검색된 자료가 없습니다.!!", MessageBoxButtons.OK, 1, "")
            iRs = Nothing
            Exit Sub
        End If


        wRowMax = iRs.Rows.Count
        wRowCnt = 0
        wRowAct = 0
        ix = 0

        ProStat.Value = 0

        With sprWeList.Sheets(0)

            ' Rows are preallocated; ix is the zero-based grid row, while wRowCnt is the one-based
            ' serial shown in the grid.
            .RowCount = wRowMax

            For Each iRow In iRs.Rows

                ' Lets the form repaint and stay responsive during long loads.
                Application.DoEvents()
                wRowAct = wRowAct + 1

                ' wListRead refills the same record object on each pass; wereFormat then builds
                ' the text line from it.
                wListRead(iRow, iRecNhicList)
                sLine = wereFormat(iRecNhicList)

                wRowCnt = wRowCnt + 1

                .Cells(ix, .Columns("요양기호").Index).Value = iRecNhicList.Yoyangkiho
                .Cells(ix, .Columns("일련번호").Index).Value = wRowCnt
                .Cells(ix, .Columns("기준 월").Index).Value = iRecNhicList.Month
                .Cells(ix, .Columns("진료과목").Index).Value = iRecNhicList.Kwamok & " " & KwamokNameSeek(myCon, iRecNhicList.Kwamok)
                .Cells(ix, .Columns("차트번호").Index).Value = iRecNhicList.Chart
                .Cells(ix, .Columns("수진자명").Index).Value = iRecNhicList.Suname
                .Cells(ix, .Columns("성별").Index).Value = iRecNhicList.Sex
                .Cells(ix, .Columns("출생년월일").Index).Value = iRecNhicList.Birth
                .Cells(ix, .Columns("연령").Index).Value = iRecNhicList.Age
                .Cells(ix, .Columns("우편번호").Index).Value = iRecNhicList.Post
                .Cells(ix, .Columns("주소").Index).Value = iRecNhicList.Juso

                .Cells(ix, .Columns("질병분류번호").Index).Value = iRecNhicList.fskCode


                .Cells(ix, .Columns("상해외인").Index).Value = iRecNhicList.Sanghae & " " & sanghaeNameSeek(iRecNhicList.Sanghae)
                .Cells(ix, .Columns("주수술분류기호").Index).Value = iRecNhicList.fsusulCode
                .Cells(ix, .Columns("부수술분류번호").Index).Value = iRecNhicList.lsusulCode
                .Cells(ix, .Columns("원내주사").Index).Value = iRecNhicList.Jusa & " " & jusaNameSeek(iRecNhicList.Jusa)
                .Cells(ix, .Columns("투약처방").Index).Value = iRecNhicList.Toyak & " " & toyakNameSeek(iRecNhicList.Toyak)
                .Cells(ix, .Columns("진료비지불방법").Index).Value = iRecNhicList.Type & " " & typeNameSeek(iRecNhicList.Type)
                .Cells(ix, .Columns("비고").Index).Value = iRecNhicList.Bigo
                .Cells(ix, .Columns("내원목적").Index).Value = iRecNhicList.inPurpose
                .Cells(ix, .Columns("사업").Index).Value = iRecNhicList.Saup
                .Cells(ix, .Columns("외입").Index).Value = iRecNhicList.Weibgu
                .Cells(ix, .Columns("유형").Index).Value = iRecNhicList.Yuhyung
                .Cells(ix, .Columns("진찰").Index).Value = iRecNhicList.Jinchal
                .Cells(ix, .Columns("진료일자").Index).Value = iRecNhicList.Ymd

                .Cells(ix, .Columns("Text Format").Index).Value = sLine
                .Cells(ix, .Columns("Auto").Index).Value = iRecNhicList.Auto

                ' Percent done, rounded by CInt; for example, row 1 of 3 gives 33.
                ProStat.Value = CInt(wRowAct / wRowMax * 100)


                ' Every column except the one tagged "Text Format" is resized to its preferred
                ' width plus 20, and this runs again after each row.
                For ix2 As Integer = 0 To .ColumnCount - 1
                    If .Columns(ix2).Tag <> "Text Format" Then
                        .Columns(ix2).Width = .Columns(ix2).GetPreferredWidth() + 20
                    End If
                Next
                ix = ix + 1
            Next

        End With

        iRs = Nothing

    End Sub

End Class
