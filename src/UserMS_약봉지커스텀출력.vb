' Lets the user lay out text items on a grid where row 0 holds x positions, column 0 holds y
' positions, and each other cell shows one item whose CustomNamePrintModel sits in its Tag.
' Double-clicking a cell edits its item through FrmCustomYakBongTuEdit, and Insert and Delete on
' header cells add or remove rows and columns. Save_Data flattens the items into lines of
' text,x,y,fontSize. It stores them with the rotation choice, grid size, line count and add-print
' flag under the CustomYakBongTuPrint key. Load_Data clears the grid and rebuilds it from that
' record.
Imports pelnodexModCommon.csCombo
Imports pelnodexControls
Imports GrapeCity
Imports GrapeCity.Win.Spread.InputMan
Imports pelnodexModCommon
Imports FarPoint.Win.Spread

Public Class UserMS_약봉지커스텀출력
    Implements IMasterSetting
    ''' <summary>
    ''' First sheet of sprCustom. Its row 0 and column 0 act as the position headers for every other
    ''' cell.
    ''' </summary>
    Private ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return sprCustom.Sheets(0)
        End Get
    End Property
#Region "Init"
    ''' <summary>
    ''' Ascending comparison of Singles; LoadSpreadData uses it to sort the distinct y positions.
    ''' </summary>
    Private ReadOnly Property SortComparison As Comparison(Of Single)
        Get
            Return Function(a As Single, b As Single)
                       Return a.CompareTo(b)
                   End Function
        End Get
    End Property


    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        AddComboItems()
    End Sub

    ''' <summary>
    ''' The values "0", "90", "180" and "270" are what Save stores and LoadData reselects. "0" is
    ''' the default.
    ''' </summary>
    Private Sub AddComboItems()
        csCombo.ItemsAdd(cmbSetting, "0 일반출력", "0")
        csCombo.ItemsAdd(cmbSetting, "90도 회전출력", "90")
        csCombo.ItemsAdd(cmbSetting, "180도 회전출력", "180")
        csCombo.ItemsAdd(cmbSetting, "270도 회전출력", "270")

        csCombo.SelectedValue(cmbSetting, 0) = "0"
    End Sub

    Private Sub sprCustom_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprCustom.CellDoubleClick
        ShowEdit(e.Row, e.Column)
    End Sub

    ''' <summary>
    ''' Returns False only for a header row or column, and True otherwise, even when the Tag holds
    ''' no model. In that case np keeps what the caller passed, and ShowEdit passes a fresh model,
    ''' so an empty cell opens the editor blank.
    ''' </summary>
    Private Function TryGetNpByCell(row As Integer, col As Integer, ByRef np As CustomNamePrintModel) As Boolean
        If row = 0 OrElse col = 0 Then Return False

        Dim objTag = Sv.Cells(row, col).Tag
        If TypeOf objTag Is CustomNamePrintModel Then
            np = CType(objTag, CustomNamePrintModel)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Row 0 and column 0 hold positions, not items, so double-clicks there do nothing. The dialog
    ''' is modal, and the cell is rewritten only when the returned model has hasEdit set.
    ''' </summary>
    Private Sub ShowEdit(row As Integer, col As Integer)
        If row = 0 OrElse col = 0 Then Exit Sub
        Dim np As CustomNamePrintModel = New CustomNamePrintModel
        If TryGetNpByCell(row, col, np) Then
            Dim fp = New FrmCustomYakBongTuEdit
            fp.np = np
            fp.ShowDialog()
            np = fp.np

            If np.hasEdit Then
                SetCell(np, row, col)
            End If
        End If

    End Sub

    Private Sub SetCell(np As CustomNamePrintModel, row As Integer, column As Integer)
        Sv.Cells(row, column).Value = np.text
        ' Clearing the text replaces the Tag with a blank model, so GetTextFromSpread skips the
        ' cell and the item is dropped on save.
        Sv.Cells(row, column).Tag = If(np.text <> "", np, New CustomNamePrintModel)
    End Sub

    ''' <summary>
    ''' Inserts at the given index and shifts later columns right. SetCellsSetting is rerun so the
    ''' new data cells get the same lock and alignment.
    ''' </summary>
    Private Sub AddColumn(column As Integer)
        Sv.Columns.Add(column, 1)
        Sv.Columns(column).Width = 100
        Sv.Columns(column).HorizontalAlignment = CellHorizontalAlignment.Center
        Sv.Columns(column).VerticalAlignment = CellVerticalAlignment.Center

        SetCellsSetting()
    End Sub

    Private Sub AddRow(row As Integer)
        Sv.Rows.Add(row, 1)
        Sv.Rows(row).HorizontalAlignment = CellHorizontalAlignment.Center
        Sv.Rows(row).VerticalAlignment = CellVerticalAlignment.Center

        SetCellsSetting()
    End Sub

    ''' <summary>
    ''' Locks and left-aligns every data cell from (1,1) to the last cell, so items change through
    ''' the edit dialog. Row 0 and column 0 are not touched here. With no data row or column, it
    ''' does nothing.
    ''' </summary>
    Private Sub SetCellsSetting()
        Dim maxRow As Integer = Sv.RowCount - 1
        Dim maxCol As Integer = Sv.ColumnCount - 1

        If maxRow < 1 OrElse maxCol < 1 Then Exit Sub

        With Sv.Cells(1, 1, Sv.RowCount - 1, Sv.ColumnCount - 1)
            .HorizontalAlignment = CellHorizontalAlignment.Left
            .Locked = True
        End With
    End Sub

    ''' <summary>
    ''' Leaves only the corner cell, then inserts at 1 through 9. Each insert at i lands at the end,
    ''' giving a 10 by 10 sheet with empty headers.
    ''' </summary>
    Friend Sub Clear()
        Sv.RowCount = 1
        Sv.ColumnCount = 1
        For i As Integer = 1 To 9
            AddRow(i)
            AddColumn(i)
        Next
    End Sub

    Friend Sub RemoveColumn(column As Integer)
        ' This guard keeps column 0. Removing shifts later columns left.
        If Sv.ColumnCount = 1 Then Exit Sub
        Sv.Columns.Remove(column, 1)
    End Sub

    Friend Sub RemoveRow(row As Integer)
        If Sv.RowCount = 1 Then Exit Sub
        Sv.Rows.Remove(row, 1)
    End Sub

    ''' <summary>
    ''' Insert on a row-0 cell adds a column before it, and on a column-0 cell adds a row before it.
    ''' On the corner, it adds one of each at index 1. Delete removes a column or row only from its
    ''' header cell; data cells are ignored.
    ''' </summary>
    Private Sub sprCustom_DialogKey(sender As Object, e As DialogKeyEventArgs) Handles sprCustom.DialogKey
        Dim spr = sprCustom.Sheets(0)

        Dim row = spr.ActiveRowIndex
        Dim col = spr.ActiveColumnIndex
        Dim isRow = col <= 0 AndAlso row > 0
        Dim isCol = row <= 0 AndAlso col > 0

        Select Case e.KeyCode
            Case Keys.Insert
                If isCol Then
                    AddColumn(col)
                ElseIf isRow Then
                    AddRow(row)
                ElseIf row = 0 AndAlso col = 0 Then
                    AddRow(1)
                    AddColumn(1)
                End If

            Case Keys.Delete
                If isCol Then
                    RemoveColumn(col)
                ElseIf isRow Then
                    RemoveRow(row)
                End If
        End Select
    End Sub

#End Region


    ''' <summary>
    ''' Scans the header row for the first column equal to x. It returns -1 when none matches, and
    ''' LoadSpreadData then skips the item.
    ''' </summary>
    Private Function GetCol_FromX(x As Single) As Integer
        For i As Integer = 1 To Sv.ColumnCount - 1
            If Sv.Cells(0, i).Value = x Then Return i
        Next
        Return -1
    End Function
    Private Function GetRow_FromY(y As Single) As Integer
        For i As Integer = 1 To Sv.RowCount - 1
            If Sv.Cells(i, 0).Value = y Then Return i
        Next
        Return -1
    End Function

    Private Function GetX_FromCol(col As Integer) As Single
        ' -999 marks a blank header so GetTextFromSpread can report it; a header that really holds
        ' -999 is treated the same way.
        If Sv.Cells(0, col).Text?.Trim = "" Then Return -999
        Return Sv.Cells(0, col).Value
    End Function

    Private Function GetY_FromRow(row As Integer) As Single
        If Sv.Cells(row, 0).Text?.Trim = "" Then Return -999
        Return Sv.Cells(row, 0).Value
    End Function

    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        LoadData()
    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        Save()
    End Sub


    Private Sub Save()
        Dim textFromSpread = GetTextFromSpread()

        ' Nothing means a position was missing and a message was shown, so nothing is written. An
        ' empty string means no item cells, so the stored record is deleted.
        If textFromSpread Is Nothing Then Exit Sub

        If textFromSpread = "" Then
            clsBaseList.Delete("CustomYakBongTuPrint")
            Exit Sub
        End If

        ' Keeps 10 unless the text box holds a number.
        Dim maxLineCnt = 10
        Dim Setting As String = csCombo.SelectedValue(cmbSetting, 0)
        ' These are last indices, not counts; a 10 by 10 sheet stores 9 and 9, and LoadData adds
        ' one back.
        Dim maxRow = Sv.RowCount - 1
        Dim maxCol = Sv.ColumnCount - 1

        Dim addPrint = If(chkAddPrint.Checked, "1", "0")

        If txtLineCnt.Text <> "" AndAlso IsNumeric(txtLineCnt.Text) Then
            maxLineCnt = Val(txtLineCnt.Text)
        End If

        clsBaseList.Replace("CustomYakBongTuPrint" _
                            , "" _
                            , addPrint _
                            , textFromSpread _
                            , Setting _
                            , maxRow _
                            , maxCol _
                            , maxLineCnt _
                            , Nothing)
    End Sub

    ''' <summary>
    ''' Walks data cells row by row, left to right, so the saved lines follow that order. Blank
    ''' cells and cells without a model are skipped. Each kept model's x and y are overwritten from
    ''' the headers.
    ''' </summary>
    Private Function GetTextFromSpread() As String
        Dim npList As New List(Of CustomNamePrintModel)

        Dim isNotEmpty = Function(cell As Cell) cell.Text?.Trim <> ""

        For r As Integer = 1 To Sv.RowCount - 1
            For c As Integer = 1 To Sv.ColumnCount - 1
                Dim cell = Sv.Cells(r, c)
                If isNotEmpty(cell) = False Then Continue For
                If TypeOf cell.Tag IsNot CustomNamePrintModel Then Continue For

                Dim x = GetX_FromCol(c)
                Dim y = GetY_FromRow(r)

                ' Stops at the first item without a position.
                If x = -999 OrElse y = -999 Then
                    MsgBox(String.Format("x: {0}   y: {1} 위치 값을 입력하세요.", c + 1, r + 1))
                    Return Nothing
                End If

                Dim np = CType(cell.Tag, CustomNamePrintModel)
                np.xValue = x
                np.yValue = y
                npList.Add(np)
            Next
        Next

        Dim npStr = GetText_FromNpList(npList)


        Return npStr
    End Function

    ''' <summary>
    ''' Example: "A" at 10,20 size 9 and "B" at 30,20 size 12 give "A,10,20,9" and "B,30,20,12"
    ''' joined by CRLF.
    ''' </summary>
    Private Function GetText_FromNpList(npList As List(Of CustomNamePrintModel)) As String
        Dim result As String = ""

        For Each np In npList
            If result = "" Then
                result = np.text & "," & np.xValue & "," & np.yValue & "," & np.fontSize
            Else
                result &= vbCrLf & np.text & "," & np.xValue & "," & np.yValue & "," & np.fontSize
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' etc1 is parsed as item lines, etc2 selects the rotation, etc3 and etc4 plus one become the
    ''' row and column counts, and etc5 fills the line count. A myung of "0" unchecks add-print, and
    ''' any other value, including a missing one, checks it.
    ''' </summary>
    Private Sub LoadData()
        Clear()

        Dim mdl = BaseListData.GetModel("bl_myung, bl_etc1, bl_etc2, bl_etc3, bl_etc4, bl_etc5" _
                                       , "AND bl_gubun = 'CustomYakBongTuPrint'")
        Dim XY_Attr As String = mdl.etc1?.Trim
        Dim Setting As String = mdl.etc2?.Trim
        Dim row As String = mdl.etc3?.Trim
        Dim col As String = mdl.etc4?.Trim
        Dim addCnt As String = mdl.etc5?.Trim
        Dim addPrint As String = mdl.myung?.Trim

        If XY_Attr <> "" Then
            GetAttrCode_FromStr(XY_Attr)
        End If

        If Not String.IsNullOrEmpty(Setting) Then
            csCombo.SelectedValue(cmbSetting, 0) = Setting
        End If


        If row <> "" Then
            ' Resizing runs after the items are placed. For example, with three x values and a
            ' stored 9, Clear's 10 columns grow to 13 when columns 1 to 3 are inserted, and this
            ' cut keeps columns 0 to 9: three x columns and six blank ones.
            Sv.RowCount = Val(row) + 1
        End If

        If col <> "" Then
            Sv.ColumnCount = Val(col) + 1
        End If

        If addCnt <> "" Then
            txtLineCnt.Text = addCnt
        End If

        If addPrint = "0" Then
            chkAddPrint.Checked = False
        Else
            chkAddPrint.Checked = True
        End If
    End Sub

    Private Sub GetAttrCode_FromStr(attrStr As String)
        ' Splits on Environment.NewLine, which matches the vbCrLf that GetText_FromNpList writes
        ' on Windows.
        Dim splited = SplitLinesToList(attrStr)
        Dim npList = New List(Of CustomNamePrintModel)
        If splited.Count <= 0 Then Exit Sub

        For Each line In splited
            Dim np = New CustomNamePrintModel
            np = SetAttrCode(line)
            npList.Add(np)
        Next

        LoadSpreadData(npList)
    End Sub

    Public Shared Function SplitLinesToList(input As String) As List(Of String)
        Return (input.Split(New String() {Environment.NewLine}, StringSplitOptions.None)).ToList
    End Function

    ''' <summary>
    ''' Example: "A,B,12,30,9" splits into five fields and is joined back to "A,B", "12", "30", "9".
    ''' The strings are converted to the model's field types on assignment.
    ''' </summary>
    Private Function SetAttrCode(AttrStr As String) As CustomNamePrintModel
        Dim result As New CustomNamePrintModel
        Dim tmp = AttrStr.Split(",")
        ' The last three fields are x, y and the font size, so a text that holds commas keeps them.
        If tmp.Length > 4 Then tmp = {String.Join(",", tmp, 0, tmp.Length - 3), tmp(tmp.Length - 3), tmp(tmp.Length - 2), tmp(tmp.Length - 1)}

        ' Missing fields keep the model defaults.
        For i As Integer = 0 To tmp.Length - 1
            If i = 0 Then
                result.text = tmp(i)
            ElseIf i = 1 Then
                result.xValue = tmp(i)
            ElseIf i = 2 Then
                result.yValue = tmp(i)
            ElseIf i = 3 Then
                result.fontSize = tmp(i)
            End If
            ' Split always yields at least one field, so every parsed line is marked as edited.
            result.hasEdit = True
        Next
        Return result
    End Function

    ''' <summary>
    ''' Fills the headers with the distinct x and y values in ascending order, then places each item
    ''' where its x and y meet. Two items at the same position leave the later one in the cell.
    ''' Example: items at (10,20), (30,20) and (10,5) give x headers 10 and 30 and y headers 5 and
    ''' 20, so (30,20) lands in row 2, column 2.
    ''' </summary>
    Private Sub LoadSpreadData(npList As List(Of CustomNamePrintModel))
        If npList Is Nothing OrElse npList.Count = 0 Then Exit Sub

        Dim xList = npList.OrderBy(Function(np) np.xValue) _
                          .Select(Function(np) np.xValue) _
                          .Distinct() _
                          .ToList

        Dim yList = npList.Select(Function(x) x.yValue) _
                          .Distinct() _
                          .ToList

        yList.Sort(SortComparison)

        For i As Integer = 1 To xList.Count
            ' Inserting at i pushes Clear's blank columns to the right of the x columns; rows
            ' below work the same way.
            AddColumn(i)
            Sv.Cells(0, i).Value = xList(i - 1)
        Next

        For i As Integer = 1 To yList.Count
            AddRow(i)
            Sv.Cells(i, 0).Value = yList(i - 1)
        Next

        For Each np In npList
            Dim row = GetRow_FromY(np.yValue)
            Dim col = GetCol_FromX(np.xValue)

            If row = -1 OrElse col = -1 Then
                Continue For
            Else
                Sv.Cells(row, col).Value = np.text
                Sv.Cells(row, col).Tag = np
            End If
        Next
    End Sub


End Class
