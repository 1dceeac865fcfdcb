' A six-row sheet control in which each row is one month, January to June of Year. Each row has an
' option column 실시여부 and date, result and weight columns that the host shows or hides through the
' Show properties. The host fills the sheet with the display methods or with LabSpreadSetting. It
' reads edits back with the getSpread methods, which check marked rows and copy each row i into
' slot i + 1 of a HemoDialysisListRecord array. oneMonthLabCheck and threeMonthLabCheck score such
' slot arrays against the current month. All access goes through Sv and column tags.
Imports System.Runtime.CompilerServices
Imports FarPoint.Win.Spread.CellType
Imports pelnodexModCommon
Imports pelnodexModComSpread

Public Class LabDatesYnControl
    ''' <summary>
    ''' The first sheet of spr, which every other member reads and writes.
    ''' </summary>
    Public ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return spr.Sheets(0)
        End Get
    End Property

    ''' <summary>
    ''' Casts the cell type of the 실시여부 column; CType throws if that column carries another cell
    ''' type.
    ''' </summary>
    Private ReadOnly Property MultiOptionCellType As FarPoint.Win.Spread.CellType.MultiOptionCellType
        Get
            Return CType(Sv.Columns("실시여부").CellType, FarPoint.Win.Spread.CellType.MultiOptionCellType)
        End Get
    End Property

    ''' <summary>
    ''' Writes the first day of months 1 to 6 of Year into 검사월 of rows 0 to 5. Row 2, for example,
    ''' gets the first of March. Other methods use that cell's text as the month label in messages.
    ''' </summary>
    Private Sub ChangeDates()
        For r As Integer = 1 To 6
            Dim i As Integer = r - 1
            pelnodexModComSpread.CellX(Sv, i, "검사월").Value = New Date(Year, r, 1)
        Next
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        RaiseEvent SearchButtonClicked()
    End Sub

    ''' <summary>
    ''' A property named "Show결과URR" yields the column tag "결과URR". Every "Show" in the name is
    ''' removed, so tags must not contain that text.
    ''' </summary>
    Private Function GetColumnTagByPropName(propName As String) As String
        Return propName.Replace("Show", "")
    End Function

    ''' <summary>
    ''' CallerMemberName passes the name of the calling property, so a Show getter needs no argument
    ''' to find its own column.
    ''' </summary>
    Private Function GetSvColumnVisible(<CallerMemberName> Optional propName As String = Nothing) As Boolean
        Dim tag As String = GetColumnTagByPropName(propName)
        Return Sv.Columns(tag).Visible
    End Function

    ''' <summary>
    ''' Same lookup as GetSvColumnVisible; if the derived tag names no column, Columns(tag) has
    ''' nothing to set.
    ''' </summary>
    Private Sub SetSvColumnVisible(visible As Boolean, <CallerMemberName> Optional propName As String = Nothing)
        Dim tag As String = GetColumnTagByPropName(propName)
        Sv.Columns(tag).Visible = visible
    End Sub

    ''' <summary>
    ''' Both key handlers route here, so Enter moves to the next cell whether the sheet reports it
    ''' as a plain key or as a dialog key.
    ''' </summary>
    Private Sub MoveNextCellOnEnterPressed(key As Keys)
        If key = Keys.Enter Then
            Sv.MoveNextCell(True)
        End If
    End Sub

    Private Sub spr_KeyDown(sender As Object, e As KeyEventArgs) Handles spr.KeyDown
        MoveNextCellOnEnterPressed(e.KeyCode)
    End Sub

    Private Sub spr_DialogKey(sender As Object, e As FarPoint.Win.Spread.DialogKeyEventArgs) Handles spr.DialogKey
        MoveNextCellOnEnterPressed(e.KeyCode)
    End Sub

    Public Event SearchButtonClicked()

    ''' <summary>
    ''' Hides all six optional columns, so only the month and 실시여부 columns show until the host turns
    ''' others on. This matches the False defaults on the Show properties.
    ''' </summary>
    Private Sub SetDefaultColumnsVisible()
        Show실시일자 = False
        Show결과g = False
        Show결과spKt = False
        Show결과URR = False
        Show투석전 = False
        Show투석후 = False
    End Sub

    ''' <summary>
    ''' ChangeDates and SetDefaultColumnsVisible need the sheet, so they must run after
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ChangeDates()
        SetDefaultColumnsVisible()
    End Sub

    ''' <summary>
    ''' The field starts at 예_아니오. Setting that value again changes nothing, so the items defined in
    ''' the designer stay until the other type is chosen.
    ''' </summary>
    Private _radioButtonType As RadioButtonType = RadioButtonType.예_아니오
    <ComponentModel.DefaultValue(RadioButtonType.예_아니오)>
    Public Property RadioButtonType As RadioButtonType
        Get
            Return _radioButtonType
        End Get
        Set(value As RadioButtonType)
            ' Replaces the two option labels, keeping their leading space, only when the type
            ' actually changes.
            If _radioButtonType <> value Then
                _radioButtonType = value
                If value = RadioButtonType.예_아니오 Then
                    MultiOptionCellType.Items = {" 예", " 아니오"}
                Else
                    MultiOptionCellType.Items = {" 측정", " 미측정"}
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Month dates are rewritten only when the value changes. The constructor has already filled
    ''' them for the initial value.
    ''' </summary>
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

    ''' <summary>
    ''' Renames the visible header of the 실시여부 column; the tag used in code stays "실시여부".
    ''' </summary>
    <ComponentModel.DefaultValue("실시여부")>
    Public Property ChangeTitle실시여부 As String
        Get
            Return Sv.Columns("실시여부").Label
        End Get
        Set(value As String)
            Sv.Columns("실시여부").Label = value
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

    <ComponentModel.DefaultValue(False)>
    Public Property Show실시일자 As Boolean
        Get
            Return GetSvColumnVisible()
        End Get
        Set(value As Boolean)
            SetSvColumnVisible(value)
        End Set
    End Property

    <ComponentModel.DefaultValue(False)>
    Public Property Show결과g As Boolean
        Get
            Return GetSvColumnVisible()
        End Get
        Set(value As Boolean)
            SetSvColumnVisible(value)
        End Set
    End Property

    <ComponentModel.DefaultValue(False)>
    Public Property Show결과spKt As Boolean
        Get
            Return GetSvColumnVisible()
        End Get
        Set(value As Boolean)
            SetSvColumnVisible(value)
        End Set
    End Property

    <ComponentModel.DefaultValue(False)>
    Public Property Show결과URR As Boolean
        Get
            Return GetSvColumnVisible()
        End Get
        Set(value As Boolean)
            SetSvColumnVisible(value)
        End Set
    End Property

    <ComponentModel.DefaultValue(False)>
    Public Property Show투석전 As Boolean
        Get
            Return GetSvColumnVisible()
        End Get
        Set(value As Boolean)
            SetSvColumnVisible(value)
        End Set
    End Property

    <ComponentModel.DefaultValue(False)>
    Public Property Show투석후 As Boolean
        Get
            Return GetSvColumnVisible()
        End Get
        Set(value As Boolean)
            SetSvColumnVisible(value)
        End Set
    End Property

    ''' <summary>
    ''' Shows or hides pnlHeader, touching the panel only on a real change.
    ''' </summary>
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

    ''' <summary>
    ''' Clears data, keeping formatting, over every row from the 실시일자 column to the last column. The
    ''' row count passed is er + 1 and the width is ColumnCount - sc.
    ''' </summary>
    Public Sub Clear()

        Dim sr As Integer, er As Integer, sc As Integer, ec As Integer
        sr = 0
        er = Sv.RowCount - 1
        sc = Sv.Columns("실시일자").Index
        ec = Sv.ColumnCount - 1
        Sv.ClearRange(sr, sc, er + 1, Sv.ColumnCount - sc, True)

        Dim col As Integer, ff As Boolean

        ' 실시여부 is reset to False on every row explicitly, so the options end up unselected whether
        ' or not that column lies inside the cleared span.
        col = Sv.Columns("실시여부").Index
        ff = False
        Sv.Cells(sr, col, er, col).Value = ff
    End Sub

    ''' <summary>
    ''' Blanks only the columns the given lab uses, in rows 0 to 5, matching labName without regard
    ''' to case. HB uses 실시일자 and 결과g; ALB and CREA share 결과g. Any other name clears nothing.
    ''' </summary>
    Private Sub LabSpreadClear(ByVal targetSheet As FarPoint.Win.Spread.SheetView, ByVal labName As String)
        For i As Integer = 0 To 5
            Select Case UCase(labName)
                Case "HB"
                    pelnodexModComSpread.CellX(targetSheet, i, "실시일자").Value = ""
                    pelnodexModComSpread.CellX(targetSheet, i, "결과g").Value = ""
                Case "ALB", "CREA"
                    pelnodexModComSpread.CellX(targetSheet, i, "결과g").Value = ""
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Checks rows 0 to 5 in order and stops at the first marked row with a weight below 10. It
    ''' then shows a message and returns False. Slots of earlier rows are already written; later
    ''' slots are left as they were.
    ''' </summary>
    Public Function getSpreadWeight(ohdlR As HemoDialysisListRecord) As Boolean
        For i As Integer = 0 To 5

            Dim lab검사월 As String = CStr(pelnodexModComSpread.CellX(Sv, i, "검사월").Value)
            Dim labWeightChecked As String = BoolToString(pelnodexModComSpread.CellX(Sv, i, "실시여부").Value = True)
            ' CDbl throws if a weight cell holds text that is not a number, unlike the Val calls
            ' in the lab readers.
            Dim labWeightBefore As Double = CDbl(pelnodexModComSpread.CellX(Sv, i, "투석전").Value)
            Dim labWeightAfter As Double = CDbl(pelnodexModComSpread.CellX(Sv, i, "투석후").Value)

            If Trim(labWeightChecked) = "1" Then
                If labWeightBefore < 10 Then
                    modCommon.Msg(String.Format("{0} 투석전 체중을 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
                If labWeightAfter < 10 Then
                    modCommon.Msg(String.Format("{0} 투석후 체중을 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
            End If

            ' Slots are written for unmarked rows too, so the record reflects every row up to the
            ' point of return.
            ohdlR.wg_Check(1 + i) = labWeightChecked
            ohdlR.before_Weight(1 + i) = labWeightBefore
            ohdlR.after_Weight(1 + i) = labWeightAfter
        Next

        Return True
    End Function

    ''' <summary>
    ''' For a marked row, requires a date and both spKt/V and URR at 1 or more. A marked row with
    ''' URR 0.8 shows the URR message and returns False.
    ''' </summary>
    Public Function getSpreadAppropriate(ohdlR As HemoDialysisListRecord) As Boolean
        For i As Integer = 0 To 5

            Dim lab검사월 As String = CStr(pelnodexModComSpread.CellX(Sv, i, "검사월").Value)
            Dim labChecked As String = BoolToString(pelnodexModComSpread.CellX(Sv, i, "실시여부").Value = True)
            ' DateStringToYmd converts the date text. An empty result fails the date check for a
            ' marked row.
            Dim labYmd As String = DateStringToYmd(CStr(pelnodexModComSpread.CellX(Sv, i, "실시일자").Value))
            Dim ap_Value1 As Double = CDbl(pelnodexModComSpread.CellX(Sv, i, "결과spKt").Value)
            Dim ap_Value2 As Double = CDbl(pelnodexModComSpread.CellX(Sv, i, "결과URR").Value)

            If Trim(labChecked) = "1" Then
                If Trim(labYmd) = "" Then
                    modCommon.Msg(String.Format("{0} 혈액투석적절도 실시일자를 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
                If ap_Value1 < 1 Then
                    modCommon.Msg(String.Format("{0} 혈액투석적절도 결과(spKt/V)를 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
                If ap_Value2 < 1 Then
                    modCommon.Msg(String.Format("{0} 혈액투석적절도 결과(URR)를 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
            End If

            ohdlR.Appropriate(1 + i) = labChecked
            ohdlR.ap_Date(1 + i) = labYmd
            ohdlR.ap_Value1(1 + i) = ap_Value1
            ohdlR.ap_Value2(1 + i) = ap_Value2
        Next

        Return True
    End Function

    ''' <summary>
    ''' Removes dashes from the date text, so yyyy-MM-dd becomes yyyyMMdd. Val turns an empty or
    ''' non-numeric result into 0, which fails the &lt; 1 check on a marked row.
    ''' </summary>
    Public Function getSpreadHb(ohdlR As HemoDialysisListRecord) As Boolean
        For i As Integer = 0 To 5

            Dim lab검사월 As String = CStr(pelnodexModComSpread.CellX(Sv, i, "검사월").Value)
            Dim labHbChecked As String = BoolToString(CBool(pelnodexModComSpread.CellX(Sv, i, "실시여부").Value))
            Dim labHbYmd As String = Replace(CStr(pelnodexModComSpread.CellX(Sv, i, "실시일자").Value), "-", "")
            Dim labHbValue As Double = Val(pelnodexModComSpread.CellX(Sv, i, "결과g").Value)

            If Trim(labHbChecked) = "1" Then
                If Trim(labHbYmd) = "" Then
                    modCommon.Msg(String.Format("{0} Hemoglobin 실시일자를 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
                If labHbValue < 1 Then
                    modCommon.Msg(String.Format("{0} Hemoglobin 결과를 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
            End If

            ohdlR.Hb(1 + i) = labHbChecked
            ohdlR.hb_Date(1 + i) = labHbYmd
            ohdlR.hb_Value(1 + i) = labHbValue
        Next

        Return True
    End Function

    ''' <summary>
    ''' Albumin has no date column, so only the result in 결과g is checked and stored.
    ''' </summary>
    Public Function getSpreadAlb(ohdlR As HemoDialysisListRecord) As Boolean
        For i As Integer = 0 To 5

            Dim lab검사월 As String = CStr(pelnodexModComSpread.CellX(Sv, i, "검사월").Value)
            Dim labAlbChecked As String = BoolToString(CBool(pelnodexModComSpread.CellX(Sv, i, "실시여부").Value))
            Dim labAlbValue As Double = Val(pelnodexModComSpread.CellX(Sv, i, "결과g").Value)

            If Trim(labAlbChecked) = "1" Then
                If labAlbValue < 1 Then
                    modCommon.Msg(String.Format("{0} Albumin 결과를 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
            End If

            ohdlR.Alb(1 + i) = labAlbChecked
            ohdlR.alb_Value(1 + i) = labAlbValue
        Next

        Return True
    End Function

    ''' <summary>
    ''' Same as getSpreadAlb, but stores into the Cre slots. Both labs read the shared 결과g column.
    ''' </summary>
    Public Function getSpreadCre(ohdlR As HemoDialysisListRecord) As Boolean
        For i As Integer = 0 To 5

            Dim lab검사월 As String = CStr(pelnodexModComSpread.CellX(Sv, i, "검사월").Value)
            Dim labCreChecked As String = BoolToString(CBool(pelnodexModComSpread.CellX(Sv, i, "실시여부").Value))
            Dim labCreValue As Double = Val(pelnodexModComSpread.CellX(Sv, i, "결과g").Value)

            If Trim(labCreChecked) = "1" Then
                If labCreValue < 1 Then
                    modCommon.Msg(String.Format("{0} Creatinine 결과를 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
            End If

            ohdlR.Cre(1 + i) = labCreChecked
            ohdlR.cre_Value(1 + i) = labCreValue
        Next

        Return True
    End Function

    ''' <summary>
    ''' Blanks the lab's columns first. It then unmarks rows whose date is empty before placing any
    ''' results, so every row filled by the loop stays marked.
    ''' </summary>
    Public Sub LabSpreadSetting(lrR() As LabResultRecord, labName As String)
        LabSpreadClear(Sv, labName)
        LabSpreadRadioFasle()

        ' The loop starts at index 1, so element 0 of lrR is never placed.
        For i As Integer = 1 To UBound(lrR)
            With lrR(i)

                Dim spr_row As Integer
                spr_row = spreadRowSeek(.Ymd)

                ' Only January to June map to rows. Later months give rows 6 to 11, and an
                ' unparsable month gives -1; both are skipped.
                If spr_row >= 0 AndAlso spr_row <= 5 Then
                    pelnodexModComSpread.CellX(Sv, spr_row, "실시여부").Value = True

                    Select Case UCase(labName)
                        Case "HB"
                            pelnodexModComSpread.CellX(Sv, spr_row, "실시일자").Value = .Ymd.ToShortDateString()
                            pelnodexModComSpread.CellX(Sv, spr_row, "결과g").Value = .Values
                        Case "ALB", "CREA"
                            pelnodexModComSpread.CellX(Sv, spr_row, "결과g").Value = .Values
                    End Select
                End If

            End With
        Next
    End Sub

    ''' <summary>
    ''' A marked row must have a non-empty date. The raw 실시여부 value goes straight to BoolToString,
    ''' and the date cell value goes to DateStringToYmd.
    ''' </summary>
    Public Function getSpreadHDrug(ohdlR As HemoDialysisListRecord) As Boolean
        For i As Integer = 0 To 5

            Dim lab검사월 As String = CStr(pelnodexModComSpread.CellX(Sv, i, "검사월").Value)
            Dim labHDrugChecked As String = BoolToString(pelnodexModComSpread.CellX(Sv, i, "실시여부").Value)
            Dim labHDrugDate As String = DateStringToYmd(pelnodexModComSpread.CellX(Sv, i, "실시일자").Value)

            If Trim(labHDrugChecked) = "1" Then
                If Trim(labHDrugDate) = "" Then
                    modCommon.Msg(String.Format("{0} Hemoglobin 실시일자를 확인하세요.!!", lab검사월), MessageBoxButtons.OK, 1, "")
                    Return False
                End If
            End If

            ohdlR.HDrug(1 + i) = labHDrugChecked
            ohdlR.hdrug_Date(1 + i) = labHDrugDate
        Next

        Return True
    End Function

    ''' <summary>
    ''' Copies each row's flag into checkValue slots 1 to 6. The array needs at least 7 elements,
    ''' and the result is always True.
    ''' </summary>
    Public Function getSpreadCheck(checkValue() As String) As Boolean
        For i As Integer = 0 To 5
            Dim labHDrugChecked As String = BoolToString(pelnodexModComSpread.CellX(Sv, i, "실시여부").Value)
            checkValue(1 + i) = labHDrugChecked
        Next

        Return True
    End Function

    ''' <summary>
    ''' Returns 1 unless a month already due is not "1". Example: in April of the current Year,
    ''' thisMM is 4, so slots 1 to 4 must be "1" and slots 5 and 6 are ignored. For a Year after the
    ''' current year, thisMM stays the current month.
    ''' </summary>
    Public Function oneMonthLabCheck(Labs() As String) As Integer
        Dim thisMM As Integer, labCheck As Integer
        Dim dt As Date = Date.Now()
        thisMM = Integer.Parse(dt.ToString("MM"))
        ' A past year is complete: all six months are required.
        If Year < dt.Year Then thisMM = 12
        labCheck = 1

        ' Labs is filled at slots 1 to 6 (January to June).
        For i As Integer = 0 To 5
            If Trim(Labs(i + 1)) <> "1" Then
                If i < thisMM Then
                    labCheck = 0
                End If
            End If
        Next

        oneMonthLabCheck = labCheck
    End Function

    ''' <summary>
    ''' Finds the first "1" among slots 1 to 3 (January to March) and returns 0 if there is none. If
    ''' the month three later is already due (i + 3 &lt; thisMM), that later slot must also be "1".
    ''' Example: with thisMM 5, a first mark in January needs slot 4, while a first mark in March
    ''' returns 1 at once because 5 &lt; 5 fails.
    ''' </summary>
    Public Function threeMonthLabCheck(Labs() As String) As Integer
        Dim thisMM As Integer
        Dim dt As Date = Date.Now()
        thisMM = Integer.Parse(dt.ToString("MM"))
        If Year < dt.Year Then thisMM = 12
        threeMonthLabCheck = 0

        ' Labs is filled at slots 1 to 6 (January to June).
        For i As Integer = 0 To 2
            If Trim(Labs(i + 1)) = "1" Then
                If i + 3 < thisMM Then
                    If Labs(i + 4) = "1" Then
                        threeMonthLabCheck = 1
                    End If
                    Exit For
                Else
                    threeMonthLabCheck = 1
                    Exit For
                End If
            End If
        Next

    End Function

    ''' <summary>
    ''' Takes characters 5 and 6 of the text as the month and subtracts 1. The text "20230315" gives
    ''' "03", month 3, so row 2.
    ''' </summary>
    Private Function spreadRowSeek(Ymd As String) As Integer
        Dim spr_Mm As Integer
        spr_Mm = Val(Mid(Ymd, 5, 2))
        spreadRowSeek = spr_Mm - 1
    End Function

    ''' <summary>
    ''' Unmarks each of rows 0 to 5 whose 실시일자 cell is empty. Rows with a date keep their mark.
    ''' </summary>
    Private Sub LabSpreadRadioFasle()
        For i As Integer = 0 To 5
            If pelnodexModComSpread.CellX(Sv, i, "실시일자").Value = "" Then pelnodexModComSpread.CellX(Sv, i, "실시여부").Value = False
        Next
    End Sub




    ''' <summary>
    ''' Loops over RowCount rows and reads slot i + 1, so each array needs RowCount + 1 elements.
    ''' Weights are written only for marked rows; unmarked rows keep whatever values the cells
    ''' already held.
    ''' </summary>
    Public Sub weightDisplay(wg_Check() As String,
                             before_Weight() As Double,
                             after_Weight() As Double)

        With Sv
            For i As Integer = 0 To .RowCount - 1
                Dim i1 As Integer = i + 1

                Dim bool_Value As Boolean = wg_Check(i1) = "1"
                pelnodexModComSpread.CellX(Sv, i, "실시여부").Value = bool_Value
                If bool_Value Then
                    pelnodexModComSpread.CellX(Sv, i, "투석전").Value = before_Weight(i1)
                    pelnodexModComSpread.CellX(Sv, i, "투석후").Value = after_Weight(i1)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Marks each row from its Appropriate flag, and for marked rows fills the date, spKt/V and URR
    ''' cells. Unmarked rows are not blanked.
    ''' </summary>
    Public Sub appropriateDisplay(Appropriate() As String,
                                   ap_Date() As String,
                                   ap_Value1() As Double,
                                   ap_Value2() As Double)

        With Sv
            For i As Integer = 0 To .RowCount - 1
                Dim i1 As Integer = i + 1

                Dim bool_Value As Boolean = Appropriate(i1) = "1"
                pelnodexModComSpread.CellX(Sv, i, "실시여부").Value = bool_Value
                If bool_Value Then
                    pelnodexModComSpread.CellX(Sv, i, "실시일자").Value = ap_Date(i1).ToShortDateString
                    pelnodexModComSpread.CellX(Sv, i, "결과spKt").Value = ap_Value1(i1)
                    pelnodexModComSpread.CellX(Sv, i, "결과URR").Value = ap_Value2(i1)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Marks rows from Hb flags and, for marked rows, fills the date and the 결과g result.
    ''' </summary>
    Public Sub hbDisplay(Hb() As String,
                         hb_Date() As String,
                         hb_Value() As Double)

        With Sv
            For i As Integer = 0 To .RowCount - 1
                Dim i1 As Integer = i + 1

                Dim bool_Value As Boolean = Hb(i1) = "1"
                pelnodexModComSpread.CellX(Sv, i, "실시여부").Value = bool_Value
                If bool_Value Then
                    pelnodexModComSpread.CellX(Sv, i, "실시일자").Value = hb_Date(i1).ToShortDateString
                    pelnodexModComSpread.CellX(Sv, i, "결과g").Value = hb_Value(i1)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Sets only the 실시여부 marks, from slots 1 onward, leaving every other column alone.
    ''' </summary>
    Public Sub DisplayCol2(value() As String)
        With Sv
            For i As Integer = 0 To .RowCount - 1
                Dim i1 As Integer = i + 1

                Dim bool_Value As Boolean = value(i1) = "1"
                pelnodexModComSpread.CellX(Sv, i, "실시여부").Value = bool_Value
            Next
        End With
    End Sub

    ''' <summary>
    ''' Used for labs stored only in 결과g: marks each row and writes the value for marked rows.
    ''' </summary>
    Public Sub DisplayCol3(Value() As String,
                           ByVal [spr_Value] As Double())

        With Sv
            For i As Integer = 0 To .RowCount - 1
                Dim i1 As Integer = i + 1

                Dim bool_Value As Boolean = Value(i1) = "1"
                pelnodexModComSpread.CellX(Sv, i, "실시여부").Value = bool_Value
                If bool_Value Then
                    pelnodexModComSpread.CellX(Sv, i, "결과g").Value = [spr_Value](i1)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Marks rows from HDrug flags and fills only the 실시일자 date for marked rows.
    ''' </summary>
    Public Sub hdrugDisplay(HDrug() As String,
                         hdrug_Date() As String)

        With Sv
            For i As Integer = 0 To .RowCount - 1
                Dim i1 As Integer = i + 1

                Dim bool_Value As Boolean = HDrug(i1) = "1"
                pelnodexModComSpread.CellX(Sv, i, "실시여부").Value = bool_Value
                If bool_Value Then
                    pelnodexModComSpread.CellX(Sv, i, "실시일자").Value = hdrug_Date(i1).ToShortDateString
                End If
            Next
        End With
    End Sub
End Class
