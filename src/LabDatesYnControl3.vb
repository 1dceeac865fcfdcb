Imports pelnodexModCommon
Imports pelnodexModComSpread

''' <summary>
''' P and total Ca per month (Ca×P): one row per month January to June of Year. 실시여부 is "1" when
''' both were tested on the same day, "2" on different days, "0" when not tested (the CaP codes the
''' survey record keeps).
''' </summary>
Public Class LabDatesYnControl3
    Public ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return spr.Sheets(0)
        End Get
    End Property

    Public Event SearchButtonClicked()

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        RaiseEvent SearchButtonClicked()
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ChangeDates()
        Clear()
    End Sub

    Private Sub ChangeDates()
        ' Row i is month i + 1 and record slot i + 1.
        For i As Integer = 0 To 5
            CellX(Sv, i, "검사월").Value = New Date(Year, i + 1, 1)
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

    Private Function MonthText(i As Integer) As String
        Return String.Format("{0}년 {1:00}월", Year, i + 1)
    End Function

    ''' <summary>A date cell as yyyyMMdd: an edited cell holds a Date, a filled one the date text.</summary>
    Private Shared Function YmdOf(value As Object) As String
        If TypeOf value Is Date Then Return CDate(value).ToString("yyyyMMdd")
        Return If(DateStringToYmd(Trim(value & "")), "")
    End Function

    ''' <summary>Sets every month to not tested and empties the dates and results.</summary>
    Public Sub Clear()
        For i As Integer = 0 To 5
            ClearRow(i)
        Next
    End Sub

    Private Sub ClearRow(i As Integer)
        CellX(Sv, i, "실시여부").Value = "0"
        CellX(Sv, i, "P일자").Value = ""
        CellX(Sv, i, "P결과").Value = ""
        CellX(Sv, i, "Ca일자").Value = ""
        CellX(Sv, i, "Ca결과").Value = ""
    End Sub

    ''' <summary>
    ''' Copies row i into slot i + 1 of CaP, p_Date, p_Value, ca_Date and ca_Value. A tested month needs
    ''' both dates; a same-day month needs both results. The first bad row stops it with a message.
    ''' </summary>
    Public Function getSpreadCaP(ohdlR As HemoDialysisListRecord) As Boolean
        For i As Integer = 0 To 5
            Dim flag As String = Trim(CellX(Sv, i, "실시여부").Value & "")
            If flag <> "1" AndAlso flag <> "2" Then flag = "0"
            Dim pYmd As String = YmdOf(CellX(Sv, i, "P일자").Value)
            Dim caYmd As String = YmdOf(CellX(Sv, i, "Ca일자").Value)
            Dim pValue As Double = Val(CellX(Sv, i, "P결과").Value & "")
            Dim caValue As Double = Val(CellX(Sv, i, "Ca결과").Value & "")

            If flag <> "0" Then
                If pYmd = "" Then
                    modCommon.Msg(String.Format("{0} P 실시일자를 확인하세요.!!", MonthText(i)), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
                If caYmd = "" Then
                    modCommon.Msg(String.Format("{0} Total Ca 실시일자를 확인하세요.!!", MonthText(i)), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
            End If
            If flag = "1" Then
                If pValue < 1 Then
                    modCommon.Msg(String.Format("{0} P 결과를 확인하세요.!!", MonthText(i)), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
                If caValue < 1 Then
                    modCommon.Msg(String.Format("{0} Total Ca 결과를 확인하세요.!!", MonthText(i)), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
            End If

            ohdlR.CaP(1 + i) = flag
            ohdlR.p_Date(1 + i) = pYmd
            ohdlR.p_Value(1 + i) = pValue
            ohdlR.ca_Date(1 + i) = caYmd
            ohdlR.ca_Value(1 + i) = caValue
        Next
        Return True
    End Function

    Public Sub capDisplay(CaP() As String, ca_Date() As String, p_Date() As String, ca_Value() As Double, p_Value() As Double)
        For i As Integer = 0 To 5
            Dim i1 As Integer = i + 1
            ClearRow(i)
            Dim flag As String = Trim(CaP(i1) & "")
            If flag = "1" OrElse flag = "2" Then
                CellX(Sv, i, "실시여부").Value = flag
                CellX(Sv, i, "P일자").Value = sFormat(p_Date(i1), "0000-00-00")
                CellX(Sv, i, "P결과").Value = p_Value(i1)
                CellX(Sv, i, "Ca일자").Value = sFormat(ca_Date(i1), "0000-00-00")
                CellX(Sv, i, "Ca결과").Value = ca_Value(i1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows the results picked in the CAP lookup (lrR(0) is a placeholder): Ymd/Values are P, Ymd2/Values2
    ''' total Ca. Each result goes to the row of its month; the month is same-day when both dates agree.
    ''' </summary>
    Public Sub LabSpreadSetting(lrR() As LabResultRecord, labName As String)
        Clear()
        For i As Integer = 1 To UBound(lrR)
            With lrR(i)
                Dim ymd As String = If(Trim(.Ymd & "") <> "", .Ymd, .Ymd2)
                Dim row As Integer = CInt(Val(Mid(ymd & "", 5, 2))) - 1
                If row < 0 OrElse row > 5 Then Continue For

                If Trim(.Ymd & "") <> "" Then
                    CellX(Sv, row, "P일자").Value = sFormat(.Ymd, "0000-00-00")
                    CellX(Sv, row, "P결과").Value = .Values
                End If
                If Trim(.Ymd2 & "") <> "" Then
                    CellX(Sv, row, "Ca일자").Value = sFormat(.Ymd2, "0000-00-00")
                    CellX(Sv, row, "Ca결과").Value = .Values2
                End If
                Dim pYmd As String = YmdOf(CellX(Sv, row, "P일자").Value)
                Dim caYmd As String = YmdOf(CellX(Sv, row, "Ca일자").Value)
                CellX(Sv, row, "실시여부").Value = If(pYmd <> "" AndAlso pYmd = caYmd, "1", "2")
            End With
        Next
    End Sub
End Class
