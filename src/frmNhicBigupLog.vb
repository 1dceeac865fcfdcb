' Shows the upload log rows for one business and month in a grid, and can print the grid or export
' it to Excel. firstSetting fills the business combo and preselects the given business and month
' before the first load, and the search button reloads later. Each load runs listLoad, then
' selRecordSetting, which copies the selection into selR, then nhicBigupLogList, which queries and
' fills the grid one row at a time through spreadInsert. Controls are disabled while loads and
' exports run.
Option Explicit On
Public Class frmNhicBigupLog
    Public busrR As pelnodexVarSetup.clsVarSetup.userRecord
    '
    Private Structure selectRecord
        Public Saup As String
        Public Ym As String
        Public Sub Initialize()
            Saup = ""
            Ym = ""
        End Sub
    End Structure
    ''' <summary>
    ''' Selection captured at the last load; the query reads these values, not the controls.
    ''' </summary>
    Private selR As selectRecord
    '
    Private formLoading As Boolean
    '
    Public Function firstSetting(ByVal Saup As String, ByVal Ym As String) As Boolean
        ' Returns False without loading if the combo cannot be filled. Ym arrives as yyyyMM, so
        ' 202403 becomes 2024-03 for the month picker.
        If modNhicBgiupUpload.saupComboSet(cmbSaup) = False Then Return False
        '
        pelnodexModComSpread.modComSpread.SpreadSetCursor(Me)
        ' True only while this first load runs.
        formLoading = True
        '
        cmbSaup.Text = Saup & " 사업자"
        dtpYm.Value = Format(Val(Ym), "0000-00")
        '
        Call listLoad()
        '
        formLoading = False
        Return True
    End Function
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click, btnExcel.Click
        Call buttonEnabled(False)
        ' Print and Excel share this handler; the button's Tag picks the action, upper-cased so
        ' the tag's letter case does not matter.
        Select Case UCase(sender.tag)
            Case "PRINT"
                pelnodexModComSpread.clsSpreadPrint.SpreadEasyPrint(sprList, 0, "건강보험공단 비급여보고 - 조회로그", "출력일자 :" & Format(Now, "yyyy년 MM월 dd일"), "", "Page : /p///pc", True, FarPoint.Win.Spread.PrintHeader.Show, FarPoint.Win.Spread.PrintHeader.Show, False)
            Case "EXCEL"
                pelnodexModComSpread.modComSpread.SaveExcel("비급여보고_조회로그", sprList, False, True, True)
        End Select
        Call buttonEnabled(True)
    End Sub
    Private Sub buttonEnabled(ByVal nEnabled As Boolean)
        btnPrint.Enabled = nEnabled
        btnExcel.Enabled = nEnabled
        btnSeek.Enabled = nEnabled
        btnExit.Enabled = nEnabled
        cmbSaup.Enabled = nEnabled
        '
        dtpYm.Enabled = nEnabled
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmNhicBigupLog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Resets selR and refills it from the controls. An empty or non-numeric combo value gives Val
    ''' of 0, which is below 1, so it is rejected with a message and Ym stays empty.
    ''' </summary>
    Private Function selRecordSetting(ByRef oselR As selectRecord) As Boolean
        oselR.Initialize()
        With selR
            .Saup = pelnodexModCommon.csCombo.SelectedValue(cmbSaup, 0)
            If Val(.Saup) < 1 Then
                pelnodexModCommon.modCommon.Msg("사업자를 선택하세요.!!")
                Return False
            End If
            .Ym = Format(Me.dtpYm.Value, "yyyyMM")
        End With
        Return True
    End Function

    Private Function listLoad() As Boolean
        ' A rejected selection stops here and leaves the grid as it was.
        If selRecordSetting(selR) = False Then Return False
        Call buttonEnabled(False)
        Call nhicBigupLogList()
        Call buttonEnabled(True)
        Return True
    End Function
    ''' <summary>
    ''' Writes one log record into the given row, finding each column by its key rather than by
    ''' position. Dates are stored as 14 digits, so 20240315093000 shows as 2024-03-15 09:30:00.
    ''' </summary>
    Private Sub spreadInsert(ByVal Row As Integer, ByRef onlogR As nhicBigupLogRecord)
        With sprList.ActiveSheet
            .Cells(Row, .Columns("컴퓨터이름").Index).Value = onlogR.Computer
            .Cells(Row, .Columns("사용자아이디").Index).Value = onlogR.userID
            .Cells(Row, .Columns("시작일시").Index).Value = Format(Val(onlogR.sDate), "0000-00-00 00:00:00")
            .Cells(Row, .Columns("종료일시").Index).Value = Format(Val(onlogR.eDate), "0000-00-00 00:00:00")
            '
            .Cells(Row, .Columns("전체건수").Index).Value = Format(onlogR.totalCount, "#,##0")
            .Cells(Row, .Columns("진행건수").Index).Value = Format(onlogR.bigupCount, "#,##0")
            .Cells(Row, .Columns("오류건수").Index).Value = Format(onlogR.errorCount, "#,##0")
            .Cells(Row, .Columns("오류(코드)건수").Index).Value = Format(onlogR.errorCodeCount, "#,##0")

        End With
    End Sub
    Private Function nhicBigupLogList() As Boolean
        Dim onlogR As nhicBigupLogRecord = Nothing
        Dim dt As DataTable
        Dim strSql As String
        Dim recCount As Integer
        Dim readCount As Integer
        Dim rowPosition As Integer = -1
        '
        With sprList.ActiveSheet
            ' The grid is cleared first, so when no rows match it stays empty and the bar stays at
            ' 0.
            If .RowCount > 0 Then .RemoveRows(0, .RowCount)
            .RowCount = 0
        End With
        Bar.Value = 0 : Bar.Text = ""
        ' Both values are escaped before being joined into the SQL, and rows come back in nbl_auto
        ' order, which becomes the grid order.
        strSql = " SELECT * FROM nhicbiguplog "
        strSql &= vbLf & " WHERE nbl_saup = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(selR.Saup) & "' "
        strSql &= vbLf & " AND nbl_ym = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(selR.Ym) & "' "
        strSql &= vbLf & " ORDER BY nbl_auto ASC "
        '
        dt = pelnodexModCommon.modCommon.My_SELECT(pelnodexModCommon.modCommon.myCon, strSql, pelnodexModCommon.modCommon.WSREC.DBDir)
        If dt.Rows.Count < 1 Then
            dt.Dispose() : dt = Nothing
            Return False
        End If
        '
        readCount = 0
        recCount = dt.Rows.Count
        ' Sizing the sheet up front lets spreadInsert write each row by index.
        sprList.ActiveSheet.RowCount = recCount
        For Each dr As DataRow In dt.Rows
            ' Lets the form repaint the progress bar during a long loop.
            Application.DoEvents()
            readCount += 1
            '
            onlogR = nlogReadFromRs(dr)
            '
            rowPosition += 1
            Call spreadInsert(rowPosition, onlogR)

            ' Percentage of rows read: 4 of 8 gives 50.
            Bar.Value = readCount / recCount * 100
            Bar.Text = Bar.Value & " %"
        Next
        '
        dt.Dispose() : dt = Nothing

        Return True
    End Function

    Private Sub btnSeek_Click(sender As Object, e As EventArgs) Handles btnSeek.Click
        Call listLoad()
    End Sub
End Class
