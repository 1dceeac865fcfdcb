' Shows one business's non-covered report rows for one month, summed per code, in a spread sheet
' with a closing totals row, and can print or export that sheet to Excel. A load starts from
' firstSetting or the Seek button and goes through listLoad. listLoad has selRecordSetting fill
' the shared selR filter, then calls nhicBigupStatList. nhicBigupStatList queries the database and
' writes each row through nbsReadFromRs and spreadInsert. buttonEnabled locks the inputs and
' buttons while a load or output runs.
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports pelnodexVarSetup

Public Class frmNhicBigupStat

    Public busrR As clsVarSetup.userRecord

    Private Structure selectRecord
        Dim Saup As String
        Dim Ym As String
        Sub Initialize()
            Saup = ""
            Ym = ""
        End Sub
    End Structure
    ''' <summary>
    ''' Filter shared between selRecordSetting, which fills it, and nhicBigupStatList, which reads
    ''' it, so it must be filled before each query.
    ''' </summary>
    Dim selR As selectRecord

    Private Structure nhicBigupStatRecord
        Dim ysCode As String        '심사코드
        Dim yCode As String         '전산코드
        Dim ysName As String        '심사코드명칭
        Dim Code As String          '표준코드
        Dim Name As String          '표준코드명칭
        Dim Danga As Double
        Dim Quantity As Double      '실시빈도
        Dim Kumak As Double         '비용
        Sub Initialize()
            ysCode = ""
            yCode = ""
            ysName = ""
            Code = ""
            Name = ""
            Danga = 0
            Quantity = 0
            Kumak = 0
        End Sub
    End Structure

    Private formLoading As Boolean

    ''' <summary>
    ''' Returns False only when the business combo cannot be filled. The business is chosen by
    ''' matching combo text, and the month string is formatted into the picker, e.g. "202403" gives
    ''' Val 202403, then "2024-03". An empty result from listLoad still returns True.
    ''' </summary>
    Public Function firstSetting(Saup As String, Ym As String) As Boolean
        If saupComboSet(cmbSaup) = False Then Return False
        SpreadSetCursor(Me)

        formLoading = True

        cmbSaup.Text = Saup & " 사업자"

        dtpYm.Value = Format(Val(Ym), "0000-00")
        listLoad()
        formLoading = False
        Return True
    End Function

    ''' <summary>
    ''' Print and Excel share this handler; the sender's Tag picks the action case-insensitively.
    ''' Any other tag does nothing, and the controls are re-enabled afterwards either way.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click, btnExcel.Click
        buttonEnabled(False)
        Select Case UCase(sender.tag)
            Case "PRINT"
                clsSpreadPrint.SpreadEasyPrint(sprList, 0, "건강보험공단 비급여보고 - 코드별집계",
                                         "출력일자 :" & Format(Now(), "yyyy년 MM월 dd일"), "",
                                         "Page : /p///pc", True, FarPoint.Win.Spread.PrintHeader.Show, FarPoint.Win.Spread.PrintHeader.Show, False)
            Case "EXCEL"
                SaveExcel("비급여보고_코드별집계", sprList, False, True, True)
        End Select
        buttonEnabled(True)
    End Sub

    Private Sub buttonEnabled(nEnabled As Boolean)
        btnPrint.Enabled = nEnabled
        btnExcel.Enabled = nEnabled
        btnSeek.Enabled = nEnabled
        btnExit.Enabled = nEnabled
        cmbSaup.Enabled = nEnabled
        dtpYm.Enabled = nEnabled
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmNhicBigupStat_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Val below 1 catches an empty or non-numeric selected value; the user is warned and no query
    ''' runs. The month becomes yyyyMM, e.g. March 2024 gives "202403".
    ''' </summary>
    Private Function selRecordSetting(ByRef oselR As selectRecord) As Boolean
        With oselR
            .Initialize()
            '사업자 확인
            .Saup = csCombo.SelectedValue(cmbSaup)
            If Val(.Saup) < 1 Then
                Msg("사업자를 선택하세요.!!")
                Return False
            End If

            '해당년월 지정
            .Ym = Format(dtpYm.Value, "yyyyMM")
        End With
        Return True
    End Function

    ''' <summary>
    ''' The filter is checked before the controls are disabled, so a failed check leaves them
    ''' usable. True means only that the filter passed, not that any rows were found.
    ''' </summary>
    Private Function listLoad() As Boolean
        If selRecordSetting(selR) = False Then Return False

        Call buttonEnabled(False)

        Call nhicBigupStatList()

        Call buttonEnabled(True)

        Return True
    End Function

    ''' <summary>
    ''' A detail row fills the code, name and unit-price columns. A total row instead puts a label
    ''' in the 코드 column and colours the whole row. Both kinds write quantity as "#,##0.0#" (3 gives
    ''' "3.0", 1234.5 gives "1,234.5") and cost as "#,##0" (15000 gives "15,000").
    ''' </summary>
    Private Sub spreadInsert(Row As Integer, onbsR As nhicBigupStatRecord, Optional isTotal As Boolean = False)
        Dim mySheet As FarPoint.Win.Spread.SheetView = Me.sprList.ActiveSheet

        If Not isTotal Then
            mySheet.Cells(Row, mySheet.Columns("코드").Index).Value = onbsR.ysCode
            mySheet.Cells(Row, mySheet.Columns("전산코드").Index).Value = onbsR.yCode
            mySheet.Cells(Row, mySheet.Columns("코드명칭").Index).Value = onbsR.ysName
            mySheet.Cells(Row, mySheet.Columns("표준코드").Index).Value = onbsR.Code
            mySheet.Cells(Row, mySheet.Columns("표준코드명칭").Index).Value = onbsR.Name
            mySheet.Cells(Row, mySheet.Columns("단가").Index).Value = Format(onbsR.Danga, "#,##0")
        Else
            AddSpanCells(mySheet, Row, 0, 1, 6)
            mySheet.Cells(Row, mySheet.Columns("코드").Index).Value = "합 계 ================================>"
            mySheet.Cells(Row, mySheet.Columns("코드").Index).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            mySheet.Cells(Row, 0, Row, mySheet.ColumnCount - 1).BackColor = Color.LightSkyBlue
        End If

        mySheet.Cells(Row, mySheet.Columns("실시빈도").Index).Value = Format(onbsR.Quantity, "#,##0.0#")
        mySheet.Cells(Row, mySheet.Columns("비용").Index).Value = Format(onbsR.Kumak, "#,##0")

        mySheet = Nothing
    End Sub

    ''' <summary>
    ''' Clears the sheet and progress bar, then sums quantity and cost per (yscode, code, danga)
    ''' group for the selected business's care-institution number and month. If there are no rows it
    ''' returns False and leaves the sheet empty.
    ''' </summary>
    Private Function nhicBigupStatList() As Boolean
        Dim dTable As DataTable
        Dim sSql As String
        Dim Row As Integer = -1
        Dim nbsR As nhicBigupStatRecord = Nothing
        Dim totalR As nhicBigupStatRecord = Nothing
        Dim Cnt As Integer
        Dim mCnt As Integer

        With sprList.ActiveSheet
            If .RowCount > 0 Then .RemoveRows(0, .RowCount)
            .RowCount = 0
        End With

        Bar.Value = 0
        Bar.Text = ""

        sSql = " SELECT nbl_yscode, nbl_ycode, nbl_ysname, nbl_code, nbl_name, nbl_danga, SUM(nbl_quantity) AS nbl_quantity, SUM(nbl_kumak) AS nbl_kumak FROM nhicbiguplist "
        sSql &= vbLf & " WHERE nbl_yoyangkiho = '" & WKSREC(selR.Saup).Yoyangno & "' "
        sSql &= vbLf & " AND nbl_ym = '" & selR.Ym & "' "
        sSql &= vbLf & " GROUP BY nbl_yscode, nbl_code, nbl_danga "
        sSql &= vbLf & " ORDER BY nbl_yscode, nbl_code, nbl_danga "
        dTable = My_SELECT(myCon, sSql, WSREC.DBDir)

        If dTable.Rows.Count < 1 Then
            dTable.Dispose()
            dTable = Nothing
            Return False
        End If

        totalR.Initialize()

        Cnt = 0
        ' The extra row is reserved for the total, so the bar stays below 100 during the loop,
        ' e.g. 3 rows give mCnt 4 and a last value of 75.
        mCnt = dTable.Rows.Count + 1

        sprList.ActiveSheet.RowCount = mCnt

        For Each dRow As DataRow In dTable.Rows
            ' Lets the progress bar repaint; listLoad has already disabled the controls, so the
            ' user cannot start another load meanwhile.
            Application.DoEvents()

            Cnt += 1

            nbsR = nbsReadFromRs(dRow)

            ' Row starts at -1, so the first record lands on row 0 and the total on row Count.
            Row += 1
            spreadInsert(Row, nbsR)

            ' Only quantity and cost are summed into the total; its code and name fields stay
            ' empty from Initialize.
            totalR.Quantity += nbsR.Quantity
            totalR.Kumak += nbsR.Kumak

            Bar.Value = (Cnt / mCnt) * 100
            Bar.Text = Bar.Value & " %"
        Next

        dTable.Dispose()
        dTable = Nothing

        Row += 1
        spreadInsert(Row, totalR, True)

        Return True
    End Function

    Private Function nbsReadFromRs(dR As DataRow) As nhicBigupStatRecord
        nbsReadFromRs = Nothing

        With nbsReadFromRs
            .Initialize()
            ' Appending "" turns a DBNull text column into an empty string before Trim.
            .ysCode = Trim(dR("nbl_yscode") & "")
            .yCode = Trim(dR("nbl_ycode") & "")
            .ysName = Trim(dR("nbl_ysname") & "")
            .Code = Trim(dR("nbl_code") & "")
            .Name = Trim(dR("nbl_name") & "")
            .Danga = dR("nbl_danga")
            .Quantity = dR("nbl_quantity")
            .Kumak = dR("nbl_kumak")
        End With
    End Function

    Private Sub btnSeek_Click(sender As Object, e As EventArgs) Handles btnSeek.Click
        Call listLoad()
    End Sub
End Class
