Imports pelnodexModCommon
Imports pelnodexModComSpread

''' <summary>
''' HBsAg, HBsAb, HCV Ab and EKG (rows 0 to 3) over the twelve months from July of the year before Year
''' to June of Year: a 실시여부 per test and a check per month (columns m1 to m12, saved as a
''' twelve-character "1"/"0" month string).
''' </summary>
Public Class LabDatesYnControl4
    Public ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return spr.Sheets(0)
        End Get
    End Property

    ''' <summary>A double-click on a cell, passed on to the form (column 0 opens the test's lookup).</summary>
    Public Event CellDoubleClicked(e As FarPoint.Win.Spread.CellClickEventArgs)

    Private Sub spr_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles spr.CellDoubleClick
        If Not e.ColumnHeader Then RaiseEvent CellDoubleClicked(e)
    End Sub

    ''' <summary>The lab names of rows 0 to 3 as the lookup knows them.</summary>
    Private ReadOnly LabRows As String() = {"HBSAG", "HBSAB", "HCVAB", "EKG"}

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ChangeDates()
        Clear()
    End Sub

    ''' <summary>Month k (1 to 12) of the window: July of Year - 1 is 1, June of Year is 12.</summary>
    Private Function WindowMonth(k As Integer) As Date
        Return New Date(Year - 1, 7, 1).AddMonths(k - 1)
    End Function

    Private Sub ChangeDates()
        For k As Integer = 1 To 12
            Sv.Columns("m" & k).Label = WindowMonth(k).ToString("yy.MM")
        Next
    End Sub

    Private _year As Integer = 2023
    <ComponentModel.DefaultValue(2023)>
    Public Property Year As Integer
        Get
            Return _year
        End Get
        Set(value As Integer)
            If _year <> value Then
                _year = value
                ChangeDates()
            End If
        End Set
    End Property

    Public Property Title As String
        Get
            Return lblTitle.Text
        End Get
        Set(value As String)
            lblTitle.Text = value
        End Set
    End Property

    Private _showHeader As Boolean = True
    <ComponentModel.DefaultValue(True)>
    Public Property ShowHeader As Boolean
        Get
            Return _showHeader
        End Get
        Set(value As Boolean)
            If _showHeader <> value Then
                _showHeader = value
                pnlHeader.Visible = value
            End If
        End Set
    End Property

    Public Sub Clear()
        For row As Integer = 0 To 3
            ClearRow(row)
        Next
    End Sub

    Private Sub ClearRow(row As Integer)
        CellX(Sv, row, "실시여부").Value = "0"
        For k As Integer = 1 To 12
            CellX(Sv, row, "m" & k).Value = False
        Next
    End Sub

    ''' <summary>
    ''' Reads row: result is "1"/"0", months the twelve month checks as "1"/"0" characters. A test marked
    ''' done needs at least one month; otherwise a message and False.
    ''' </summary>
    Public Function getSpreadLabMonth(row As Integer, ByRef result As String, ByRef months As String) As Boolean
        result = If(Trim(CellX(Sv, row, "실시여부").Value & "") = "1", "1", "0")
        months = ""
        For k As Integer = 1 To 12
            months &= BoolToString(CellX(Sv, row, "m" & k).Value = True)
        Next
        If result = "1" AndAlso Not months.Contains("1") Then
            modCommon.Msg(String.Format("{0} 검사월을 확인하세요.!!", CellX(Sv, row, "검사명").Value), MessageBoxButtons.OK, 1, "")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Once every six months: 1 when the test is marked done and was done in both halves of the window
    ''' (months 1 to 6, July to December, and months 7 to 12, January to June); otherwise 0. months is the
    ''' 1-based array of the month string (stringToArray).
    ''' </summary>
    Public Function sixMonthLabCheck(result As String, months() As String) As Integer
        If Trim(result) <> "1" Then Return 0
        Dim firstHalf As Boolean = False, secondHalf As Boolean = False
        For k As Integer = 1 To 12
            If Trim([get](months, k)) = "1" Then
                If k <= 6 Then firstHalf = True Else secondHalf = True
            End If
        Next
        Return If(firstHalf AndAlso secondHalf, 1, 0)
    End Function

    Public Sub labMonthDisplay(HBsAg As String, hbsag_Months() As String, HBsAb As String, hbsab_Months() As String,
                               HCVAb As String, hcvab_Months() As String, EKG As String, ekg_Months() As String)
        RowDisplay(0, HBsAg, hbsag_Months)
        RowDisplay(1, HBsAb, hbsab_Months)
        RowDisplay(2, HCVAb, hcvab_Months)
        RowDisplay(3, EKG, ekg_Months)
    End Sub

    Private Sub RowDisplay(row As Integer, result As String, months() As String)
        ClearRow(row)
        CellX(Sv, row, "실시여부").Value = If(Trim(result) = "1", "1", "0")
        For k As Integer = 1 To 12
            CellX(Sv, row, "m" & k).Value = (Trim([get](months, k)) = "1")
        Next
    End Sub

    ''' <summary>
    ''' Shows the results picked in the lookup of labName (lrR(0) is a placeholder): the test is marked done
    ''' and the month of each result within the window is checked.
    ''' </summary>
    Public Sub labSpreadSettingMonth(lrR() As LabResultRecord, labName As String)
        Dim row As Integer = Array.IndexOf(LabRows, UCase(labName))
        If row < 0 Then Return
        ClearRow(row)
        CellX(Sv, row, "실시여부").Value = "1"
        For i As Integer = 1 To UBound(lrR)
            Dim d As Date = getDate(Strings.Left(Trim(lrR(i).Ymd & ""), 6) & "01")
            If d = Nothing Then Continue For
            Dim k As Integer = CInt(DateDiff(DateInterval.Month, WindowMonth(1), d)) + 1
            If k >= 1 AndAlso k <= 12 Then CellX(Sv, row, "m" & k).Value = True
        Next
    End Sub
End Class
