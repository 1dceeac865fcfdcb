' Shows lab results, or monthly dialysis counts, in a spreadsheet dialog and hands back the rows
' the user confirms. SetController must be called before FirstSetting, which clears the sheet,
' resolves the lab code and adjusts the title and columns. The controller then loads results
' through ResultLoad. LabResultInsert places each record into the sheet, and the OK handler reads
' rows back through spreadToType into LrList before closing.
Imports pelnodexModCommon
Imports pelnodexModComSpread

Public Class frmOptEvalHemoResult
    Implements IfrmOptEvalHemoResult

    Private _cont As OptEvalHemoResultController
    Public Property Saup As String Implements IfrmOptEvalHemoResult.Saup
    Public Property Year As String Implements IfrmOptEvalHemoResult.Year
    Public Property Chart As String Implements IfrmOptEvalHemoResult.Chart
    Public Property Weibgu As String Implements IfrmOptEvalHemoResult.Weibgu
    Public Property LabName As String Implements IfrmOptEvalHemoResult.LabName
    Public Property ReturnValue As String Implements IfrmOptEvalHemoResult.ReturnValue
    ''' <summary>
    ''' Filled only by the OK handler. It stays Nothing if the dialog closes any other way.
    ''' </summary>
    Public Property LrList As List(Of LabResultRecord)

    Private ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return sprResult.Sheets("Sheet1")
        End Get
    End Property

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Close()
    End Sub

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        cmdOk_Click()
    End Sub

    ''' <summary>
    ''' Returns False without a message when the lab code lookup is blank. It also returns False,
    ''' after a message, when the controller finds no results. Rows are cleared first, so an earlier
    ''' load never remains.
    ''' </summary>
    Public Function FirstSetting() As Boolean Implements IfrmOptEvalHemoResult.FirstSetting

        Sv.RowCount = 0

        Dim LcodeM As String = ModOptEnalHemoDialysis.labCodeSeek(LabName)

        If Trim(LcodeM) = "" Then
            Return False
        End If

        Me.txtLabName.Text = LabName
        baseSetting(LabName)
        spreadSetting(LabName)
        ' _cont must already be set through SetController, or this call fails.
        If _cont.ResultLoad(LcodeM, LabName) = False Then
            modCommon.Msg(LabName & " 검사결과가 없습니다.!!")
            Return False
        End If

        Return True
    End Function

    Public Sub SetController(ByVal optEvalHemoResultController As OptEvalHemoResultController) Implements IfrmOptEvalHemoResult.SetController
        _cont = optEvalHemoResultController
    End Sub

    Private Sub baseSetting(labName As String) Implements IfrmOptEvalHemoResult.BaseSetting
        Select Case UCase(labName)
            Case "투석일수"
                TopTitle.Text = "투석일수 조회"
                lblLabName.Visible = False
                txtLabName.Visible = False
            Case Else
                TopTitle.Text = "검사결과 조회"
                lblLabName.Visible = True
                txtLabName.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' "CAP" shows two column groups, one for each result kind. "투석일수" shows a single group
    ''' relabelled for month and count. Any other name shows one group with its check column.
    ''' </summary>
    Private Sub spreadSetting(labName As String) Implements IfrmOptEvalHemoResult.SpreadSetting
        Select Case Trim(labName)
            Case "투석일수"
                Sv.Columns("c1").Visible = False
                Sv.Columns("검사일자2").Visible = False
                Sv.Columns("c2").Visible = False
                Sv.Columns("결과2").Visible = False
                Sv.Columns("검사일자1").Label = "투석월"
                Sv.Columns("결과1").Label = "건수"
            Case "CAP"
                Sv.Columns("c1").Visible = True
                Sv.Columns("검사일자2").Visible = True
                Sv.Columns("c2").Visible = True
                Sv.Columns("결과2").Visible = True
                Sv.Columns("검사일자1").Label = "일자(P)"
                Sv.Columns("결과1").Label = "결과(P)"
                Sv.Columns("검사일자2").Label = "일자(CA)"
                Sv.Columns("결과2").Label = "결과(CA)"
            Case Else
                Sv.Columns("c1").Visible = True
                Sv.Columns("검사일자2").Visible = False
                Sv.Columns("c2").Visible = False
                Sv.Columns("결과2").Visible = False
                Sv.Columns("검사일자1").Label = "검사일자"
                Sv.Columns("결과1").Label = "결과"
        End Select
    End Sub

    ''' <summary>
    ''' sCol 0 fills the first group and 3 fills the second. A six-character Ymd is shown as
    ''' "0000-00", and any other length as "0000-00-00". The check cell is True only when Chk trims
    ''' to "1".
    ''' </summary>
    Private Sub spreadInsert(lrR As LabResultRecord, Row As Integer, Optional sCol As Integer = 0) Implements IfrmOptEvalHemoResult.SpreadInsert
        pelnodexModComSpread.modComSpread.CellX(Sv, Row, sCol).Value = If(Len(lrR.Ymd) = 6, modCommon.sFormat(lrR.Ymd, "0000-00"), modCommon.sFormat(lrR.Ymd, "0000-00-00"))
        pelnodexModComSpread.modComSpread.CellX(Sv, Row, sCol + 1).Value = (Trim(lrR.Chk) = "1")
        pelnodexModComSpread.modComSpread.CellX(Sv, Row, sCol + 2).Value = Trim(lrR.Values)
    End Sub

    Private Sub cmdOk_Click() Implements IfrmOptEvalHemoResult.CmdOk_Click
        If Sv.RowCount <= 0 Then
            modCommon.Msg("조회된 검사결과가 없습니다.!!")
            Return

        End If

        Dim Prv As String = ""

        ' The list starts with one empty record, so the selected rows begin at index 1.
        Dim LabResultRecords As New List(Of LabResultRecord) From
            {
                New LabResultRecord
            }
        For Row As Integer = 0 To Sv.RowCount - 1

            Dim LrR As LabResultRecord = SpreadToType(Row)
            Dim sMD As String = Strings.Left(LrR.Ymd, 6)

            ' Only the first row of each run of equal year-month prefixes is kept. For example,
            ' rows A1 and A2 in one month followed by B1 in the next yield A1 and B1. The
            ' comparison is only against the previous row, so a month that reappears later is kept
            ' again.
            If Prv <> sMD Then
                LabResultRecords.Add(LrR)
                Prv = sMD
            End If

        Next

        LrList = LabResultRecords

        Me.Close()
    End Sub

    Private Function spreadToType(Row As Integer) As LabResultRecord Implements IfrmOptEvalHemoResult.spreadToType
        Dim LrR As New LabResultRecord
        LrR.Ymd = Replace(CellX(Sv, Row, "검사일자1").Value, "-", "")
        LrR.Chk = BoolToString(CellX(Sv, Row, "c1").Value)
        LrR.Values = Trim(CellX(Sv, Row, "결과1").Value)

        ' The second column group is read only for "CAP". For other labs the second fields stay at
        ' their defaults.
        If UCase(LabName) = "CAP" Then
            LrR.Ymd2 = DateStringToYmd(CellX(Sv, Row, "검사일자2").Value)
            LrR.Chk2 = BoolToString(CellX(Sv, Row, "c2").Value)
            LrR.Values2 = Trim(CellX(Sv, Row, "결과2").Value)
        End If
        Return LrR
    End Function
    ''' <summary>
    ''' Svymd is shared across calls so the caller can track the last date placed. Row begins at the
    ''' last existing row, which is -1 on an empty sheet.
    ''' </summary>
    Public Sub LabResultInsert(lrR As LabResultRecord, labName As String, ByRef Svymd As String,
                               firstInsert As Boolean, secondinsert As Boolean) Implements IfrmOptEvalHemoResult.LabResultInsert

        Dim Row As Integer = Sv.RowCount - 1

        Select Case UCase(labName)
            Case "CAP"
                ' For "CAP", records with the same Ymd share one row, so both results for a date
                ' line up side by side.
                If Trim(Svymd) <> Trim(lrR.Ymd) Then
                    Row = Row + 1
                    Sv.RowCount += 1
                    Svymd = Trim(lrR.Ymd)
                End If

                ' The ysCode prefix decides the group and overrides the caller's flags. Records
                ' with the "D280004" prefix go to columns 0–2, and all others go to columns 3–5.
                If UCase(Strings.Left(lrR.ysCode, 7)) = "D280004" Then
                    firstInsert = True
                    secondinsert = False
                Else
                    firstInsert = False
                    secondinsert = True
                End If
            ' Every other lab adds one row per record and writes according to the caller's flags.
            Case Else
                Row = Row + 1
                Sv.RowCount += 1
        End Select
        If firstInsert = True Then
            spreadInsert(lrR, Row)
        End If
        If secondinsert = True Then
            spreadInsert(lrR, Row, 3)
        End If
    End Sub
End Class
