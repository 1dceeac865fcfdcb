Imports pelnodexModComSpread

''' <summary>
''' Vascular access per month (혈관통로): one row per month January to June of Year, one check per
''' access field (Vas_1, Vas_1_1, Vas_2, Vas_2_1, Vas_3, Vas_3_1 of the survey record).
''' </summary>
Public Class LabDatesYnControl2
    Public ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return spr.Sheets(0)
        End Get
    End Property

    ''' <summary>The column tags, in the order of the record's arrays.</summary>
    Private ReadOnly VasTags As String() = {"vas_1", "vas_1_1", "vas_2", "vas_2_1", "vas_3", "vas_3_1"}

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ChangeDates()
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

    ''' <summary>Unticks every access field; the month labels stay.</summary>
    Public Sub Clear()
        For i As Integer = 0 To 5
            For Each colTag In VasTags
                CellX(Sv, i, colTag).Value = False
            Next
        Next
    End Sub

    ''' <summary>Copies row i into slot i + 1 of the six arrays as "1"/"0".</summary>
    Public Function getSpreadVas(ohdlR As HemoDialysisListRecord) As Boolean
        Dim arrays As String()() = {ohdlR.Vas_1, ohdlR.Vas_1_1, ohdlR.Vas_2, ohdlR.Vas_2_1, ohdlR.Vas_3, ohdlR.Vas_3_1}
        For i As Integer = 0 To 5
            For k As Integer = 0 To VasTags.Length - 1
                arrays(k)(1 + i) = BoolToString(CellX(Sv, i, VasTags(k)).Value = True)
            Next
        Next
        Return True
    End Function

    Public Sub vasDisplay(Vas_1() As String, Vas_1_1() As String, Vas_2() As String, Vas_2_1() As String, Vas_3() As String, Vas_3_1() As String)
        Dim arrays As String()() = {Vas_1, Vas_1_1, Vas_2, Vas_2_1, Vas_3, Vas_3_1}
        For i As Integer = 0 To 5
            For k As Integer = 0 To VasTags.Length - 1
                CellX(Sv, i, VasTags(k)).Value = (Trim(arrays(k)(1 + i)) = "1")
            Next
        Next
    End Sub
End Class
