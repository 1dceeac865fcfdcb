' Lists master-data change log records for a chosen date range in a spread sheet. On load, both
' date pickers are set to today and ListLoad queries BaselistlogRepository.FindByLogs with the
' start day's midnight and the end day's 23:59:59, writing one row per record. Search reloads with
' the current picker values, while Refresh resets the pickers and empties the sheet without
' querying. Clicks on column headers past the first column open a text search (right button) or
' sort (left button).
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Imports pelnodexModels
Imports pelnodexModels.Cs2002log
Imports DevExpress.Utils
Imports FarPoint.Win.Spread
Imports pelnodexControls
Public Class FrmMasterSettingLog
    ''' <summary>
    ''' Re-read from sprLog on every access, so it always refers to whichever sheet is currently
    ''' active.
    ''' </summary>
    Private ReadOnly Property Sv As SheetView
        Get
            Return sprLog.ActiveSheet
        End Get
    End Property
    Private ReadOnly Property Ymd As String
        Get
            Return Format(Date.Now, "yyyyMMdd")
        End Get
    End Property
    ''' <summary>
    ''' Together with Eymd this gives an inclusive whole-day range: picking the same date in both
    ''' yields 00:00:00 to 23:59:59 of that day.
    ''' </summary>
    Private ReadOnly Property Symd As String
        Get
            Return Format(DatesYmd.EditValue, "yyyy-MM-dd 00:00:00")
        End Get
    End Property
    Private ReadOnly Property Eymd As String
        Get
            Return Format(DateeYmd.EditValue, "yyyy-MM-dd 23:59:59")
        End Get
    End Property
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub FristSetting()
        DatesYmd.EditValue = Date.Now
        DateeYmd.EditValue = Date.Now
    End Sub
    Private _isLoaded As Boolean = False
    Private Sub FrmMasterSettingLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FristSetting()
        Call ListLoad()
        _isLoaded = True
    End Sub
    Public Sub ListLoad()
        Dim vList As List(Of Baselistlog)
        Dim nCount As Integer
        ' Clearing first makes each reload replace the rows instead of appending to them.
        Sv.RowCount = 0

        vList = BaselistlogRepository.FindByLogs(Symd, Eymd)
        nCount = 0
        For Each item As Baselistlog In vList
            ' The sheet grows by one row before writing, so nCount always points at the newly
            ' added last row.
            Sv.RowCount += 1
            CellX(Sv, nCount, "적용일자").Value = item.LogDateTime
            CellX(Sv, nCount, "상태").Value = GubunStatus(item.LogGubun)
            CellX(Sv, nCount, "관리구분").Value = item.Gubun
            CellX(Sv, nCount, "관리코드").Value = item.Code
            CellX(Sv, nCount, "관리명칭").Value = item.Myung
            CellX(Sv, nCount, "수정자").Value = item.LogUser
            CellX(Sv, nCount, "컴퓨터이름").Value = item.LogComputer
            CellX(Sv, nCount, "등록자").Value = item.User
            nCount = nCount + 1
        Next
    End Sub
    ''' <summary>
    ''' Matching is case-insensitive through UCase; any other value, including an empty one, is
    ''' shown as "등록".
    ''' </summary>
    Private Function GubunStatus(gubun As String) As Object
        Select Case UCase(gubun)
            Case "U"
                Return "수정"
            Case "D"
                Return "삭제"
            Case Else
                Return "등록"
        End Select
    End Function

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Call ListLoad()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        DatesYmd.EditValue = Date.Now
        DateeYmd.EditValue = Date.Now
        ' The sheet stays empty until Search is pressed again.
        Sv.RowCount = 0
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Private Sub sprLog_CellClick(sender As Object, e As CellClickEventArgs) Handles sprLog.CellClick
        Dim Spr As FpSpread = CType(sender, FpSpread)

        ' 열 머리글 셀이고 1번째 열 이상일 경우 
        If e.ColumnHeader AndAlso e.Column > 0 Then
            ' 오른쪽 클릭의 경우 
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' 문자열 검색 
                Call SprSearchShow(Spr, Spr.ActiveSheetIndex, e.Column, Spr.ActiveSheet.ColumnHeader.Cells(0, e.Column).Text)
                ' 왼쪽 클릭의 경우 
            ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
                ' 정렬 
                Call SpreadSort(Spr, e)
            End If
        End If
    End Sub
End Class
