' Stand-in for the Spread grid control: SheetView, one sheet of a grid (its cells, rows, columns,
' headers, spans, active cell, selections, sorting and DataTable binding), with its headers and
' the enums it takes. See README.md in this folder.

Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread

    Public Enum OperationMode
        Normal = 0
        [ReadOnly] = 1
        RowMode = 2
        SingleSelect = 3
        MultiSelect = 4
        ExtendedSelect = 5
    End Enum

    Public Enum NonEmptyItemFlag
        Data = 1
        Style = 2
        Tag = 4
    End Enum

    ''' <summary>What a header shows where no label is set.</summary>
    Public Enum HeaderAutoText
        Blank = 0
        Numbers = 1
        Letters = 2
    End Enum

    ''' <summary>A sheet's look (kept; the stand-in draws one flat look).</summary>
    Public Class SheetSkin
        Public ReadOnly Property Name As String
        Friend Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public NotInheritable Class DefaultSkins
        Private Sub New()
        End Sub
        Public Shared ReadOnly [Default] As New SheetSkin("Default")
        Public Shared ReadOnly Classic As New SheetSkin("Classic")
    End Class

    ''' <summary>The style of the filter bar (kept; not drawn).</summary>
    Public Class FilterBar
        Public ReadOnly Property DefaultStyle As New StyleInfo()
    End Class

    ''' <summary>The column header (or footer): its rows of cells over the sheet's columns.</summary>
    Public Class ColumnHeader
        Friend ReadOnly A As ColumnHeaderArea
        Private _visible As Boolean = True

        Friend Sub New(area As ColumnHeaderArea, visible As Boolean)
            A = area
            _visible = visible
        End Sub

        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(A)
            End Get
        End Property

        Public ReadOnly Property Columns As Columns
            Get
                Return New Columns(A)
            End Get
        End Property

        Public ReadOnly Property Rows As Rows
            Get
                Return New Rows(A)
            End Get
        End Property

        Public ReadOnly Property DefaultStyle As StyleInfo
            Get
                Return A.DefaultStyle
            End Get
        End Property

        Public Property RowCount As Integer
            Get
                Return A.RowTotal
            End Get
            Set(value As Integer)
                A.SetRowCount(value)
                A.Sheet.Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property AutoText As HeaderAutoText = HeaderAutoText.Letters
    End Class

    ''' <summary>The row header: its columns of cells beside the sheet's rows.</summary>
    Public Class RowHeader
        Friend ReadOnly A As RowHeaderArea
        Private _visible As Boolean = True

        Friend Sub New(area As RowHeaderArea)
            A = area
        End Sub

        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(A)
            End Get
        End Property

        Public ReadOnly Property Columns As Columns
            Get
                Return New Columns(A)
            End Get
        End Property

        Public ReadOnly Property Rows As Rows
            Get
                Return New Rows(A)
            End Get
        End Property

        Public ReadOnly Property DefaultStyle As StyleInfo
            Get
                Return A.DefaultStyle
            End Get
        End Property

        Public Property ColumnCount As Integer
            Get
                Return A.ColTotal
            End Get
            Set(value As Integer)
                A.SetColCount(value)
                A.Sheet.Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property AutoText As HeaderAutoText = HeaderAutoText.Numbers
    End Class

    ''' <summary>One sheet of a grid.</summary>
    Public Class SheetView
        Inherits Component
        Implements ISupportInitialize

        Friend Const DefaultRowHeight As Single = 20
        Friend Const DefaultColumnWidth As Single = 60
        ''' <summary>The cell type of cells that have none: plain text.</summary>
        Friend Shared ReadOnly PlainType As New GeneralCellType()

        Friend RowList As New List(Of RowData)
        Friend ColList As New List(Of ColumnData)
        Friend Data As DataArea
        Friend ColHead As ColumnHeaderArea
        Friend ColFoot As ColumnHeaderArea
        Friend RowHead As RowHeaderArea
        Private _colHeader As ColumnHeader
        Private _colFooter As ColumnHeader
        Private _rowHeader As RowHeader
        Private _defaultStyle As StyleInfo
        Private _activeRow, _activeCol As Integer
        Private ReadOnly _selections As New List(Of CellRange)
        Private _dataSource As Object
        Private _printInfo As New PrintInfo()

        ''' <summary>The grids that hold this sheet; the last one it was added to is its Owner.</summary>
        Friend ReadOnly Owners As New List(Of FpSpread)

        Friend ReadOnly Property Owner As FpSpread
            Get
                Return If(Owners.Count = 0, Nothing, Owners(Owners.Count - 1))
            End Get
        End Property

        Public Sub New()
            Reset()
        End Sub

        ''' <summary>Back to an empty sheet with default styles.</summary>
        Public Sub Reset()
            RowList = New List(Of RowData)
            ColList = New List(Of ColumnData)
            _defaultStyle = New StyleInfo()
            Data = New DataArea(Me)
            ColHead = New ColumnHeaderArea(Me, 1)
            ColFoot = New ColumnHeaderArea(Me, 1)
            RowHead = New RowHeaderArea(Me)
            _colHeader = New ColumnHeader(ColHead, True)
            _colFooter = New ColumnHeader(ColFoot, False)
            _rowHeader = New RowHeader(RowHead)
            _activeRow = 0
            _activeCol = 0
            _selections.Clear()
            _dataSource = Nothing
            SetColumnCount(3)
            SetRowCount(3)
            Changed()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Changed()
        End Sub

        ''' <summary>Asks the grid showing the sheet to draw it again.</summary>
        Friend Sub Changed()
            For Each o In Owners
                o.SheetChanged(Me)
            Next
        End Sub

#Region "Designer-set properties (kept)"
        Public Property SheetName As String = "Sheet1"
        Public Property ReferenceStyle As ReferenceStyle = ReferenceStyle.A1
        Public Property ActiveSkin As SheetSkin
        Public Property GrayAreaBackColor As Color = SystemColors.AppWorkspace
        Public Property NamedStyles As New NamedStyleCollection()
        Public Property DataAutoSizeColumns As Boolean = True
        Public Property DataAutoCellTypes As Boolean = True
        Public Property AutoGenerateColumns As Boolean = True
        Public Property SelectionUnit As SelectionUnit = SelectionUnit.Cell
        Public Property SelectionPolicy As SelectionPolicy = SelectionPolicy.MultiRange
        Public Property LockFont As Font
        Public Property NullFont As Font
        Public Property SelectionFont As Font
        Public Property LockForeColor As Color
        Public Property LockBackColor As Color
        Public Property SelectionBackColor As Color = Color.FromArgb(80, 51, 153, 255)
        Public Property SheetCornerStyle As New StyleInfo()
        Public Property ColumnFooterSheetCornerStyle As New StyleInfo()
        Public Property FilterBarHeaderStyle As New StyleInfo()
        Public ReadOnly Property FilterBar As New FilterBar()
#End Region

        Private _visible As Boolean = True
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        ''' <summary>While True, locked cells cannot be edited.</summary>
        Public Property Protect As Boolean = True

        Private _opMode As OperationMode = OperationMode.Normal
        Public Property OperationMode As OperationMode
            Get
                Return _opMode
            End Get
            Set(value As OperationMode)
                _opMode = value
                Changed()
            End Set
        End Property

        Public Property DefaultStyle As StyleInfo
            Get
                Return _defaultStyle
            End Get
            Set(value As StyleInfo)
                _defaultStyle = If(value, New StyleInfo())
                Changed()
            End Set
        End Property

        Public Property PrintInfo As PrintInfo
            Get
                Return _printInfo
            End Get
            Set(value As PrintInfo)
                _printInfo = If(value, New PrintInfo())
            End Set
        End Property

        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(Data)
            End Get
        End Property

        Public ReadOnly Property Columns As Columns
            Get
                Return New Columns(Data)
            End Get
        End Property

        Public ReadOnly Property Rows As Rows
            Get
                Return New Rows(Data)
            End Get
        End Property

        Public ReadOnly Property ColumnHeader As ColumnHeader
            Get
                Return _colHeader
            End Get
        End Property

        Public ReadOnly Property ColumnFooter As ColumnHeader
            Get
                Return _colFooter
            End Get
        End Property

        Public ReadOnly Property RowHeader As RowHeader
            Get
                Return _rowHeader
            End Get
        End Property

        Public Property RowCount As Integer
            Get
                Return RowList.Count
            End Get
            Set(value As Integer)
                SetRowCount(value)
                Changed()
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return ColList.Count
            End Get
            Set(value As Integer)
                SetColumnCount(value)
                Changed()
            End Set
        End Property

        Private Sub SetRowCount(n As Integer)
            n = Math.Max(0, n)
            If RowList.Count < n Then
                RowList.AddRange(Enumerable.Range(0, n - RowList.Count).Select(Function(i) New RowData()))
            ElseIf RowList.Count > n Then
                Data.ShiftSpanRows(n, n - RowList.Count)
                RowHead.ShiftSpanRows(n, n - RowList.Count)
                RowList.RemoveRange(n, RowList.Count - n)
            End If
            If _activeRow >= n Then _activeRow = Math.Max(0, n - 1)
        End Sub

        Private Sub SetColumnCount(n As Integer)
            n = Math.Max(0, n)
            If ColList.Count < n Then
                ColList.AddRange(Enumerable.Range(0, n - ColList.Count).Select(Function(i) New ColumnData()))
            ElseIf ColList.Count > n Then
                Dim extra = ColList.Count - n
                Data.ShiftCols(n, -extra)
                ColHead.ShiftCols(n, -extra)
                ColFoot.ShiftCols(n, -extra)
                ColList.RemoveRange(n, extra)
            End If
            If _activeCol >= n Then _activeCol = Math.Max(0, n - 1)
        End Sub

        ''' <summary>Inserts count empty rows before row index (index = RowCount appends).</summary>
        Public Sub AddRows(index As Integer, count As Integer)
            If count <= 0 Then Return
            index = Math.Max(0, Math.Min(index, RowList.Count))
            RowList.InsertRange(index, Enumerable.Range(0, count).Select(Function(i) New RowData()))
            Data.ShiftSpanRows(index, count)
            RowHead.ShiftSpanRows(index, count)
            Changed()
        End Sub

        Public Sub RemoveRows(index As Integer, count As Integer)
            If index < 0 OrElse index >= RowList.Count OrElse count <= 0 Then Return
            count = Math.Min(count, RowList.Count - index)
            RowList.RemoveRange(index, count)
            Data.ShiftSpanRows(index, -count)
            RowHead.ShiftSpanRows(index, -count)
            If _activeRow >= RowList.Count Then _activeRow = Math.Max(0, RowList.Count - 1)
            _selections.Clear()
            Changed()
        End Sub

        Public Sub AddColumns(index As Integer, count As Integer)
            If count <= 0 Then Return
            index = Math.Max(0, Math.Min(index, ColList.Count))
            Data.ShiftCols(index, count)
            ColHead.ShiftCols(index, count)
            ColFoot.ShiftCols(index, count)
            ColList.InsertRange(index, Enumerable.Range(0, count).Select(Function(i) New ColumnData()))
            Changed()
        End Sub

        Public Sub RemoveColumns(index As Integer, count As Integer)
            If index < 0 OrElse index >= ColList.Count OrElse count <= 0 Then Return
            count = Math.Min(count, ColList.Count - index)
            Data.ShiftCols(index, -count)
            ColHead.ShiftCols(index, -count)
            ColFoot.ShiftCols(index, -count)
            ColList.RemoveRange(index, count)
            If _activeCol >= ColList.Count Then _activeCol = Math.Max(0, ColList.Count - 1)
            Changed()
        End Sub

        ''' <summary>Joins a block of cells into one shown as its top-left cell.</summary>
        Public Sub AddSpanCell(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Data.SetSpan(row, column, rowCount, columnCount)
            Changed()
        End Sub

        Public Sub RemoveSpanCell(row As Integer, column As Integer)
            Data.SetSpan(row, column, 1, 1)
            Changed()
        End Sub

        ''' <summary>Clears values (and with dataOnly False, the cells' own styles too) of a block.</summary>
        Public Sub ClearRange(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer, dataOnly As Boolean)
            For r = Math.Max(0, row) To Math.Min(RowList.Count, row + rowCount) - 1
                For c = Math.Max(0, column) To Math.Min(ColList.Count, column + columnCount) - 1
                    Dim d = Data.CellAt(r, c, False)
                    If d Is Nothing Then Continue For
                    If RowList(r).DataRow IsNot Nothing Then Data.SetValue(r, c, Nothing) Else d.Value = Nothing
                    If Not dataOnly Then
                        d.ClearStyle()
                        d.Note = ""
                        d.Tag = Nothing
                    End If
                Next
            Next
            Changed()
        End Sub

        ''' <summary>Index of the last row holding a value (-1 when none).</summary>
        Public Function GetLastNonEmptyRow(flag As NonEmptyItemFlag) As Integer
            For r = RowList.Count - 1 To 0 Step -1
                If RowHasItem(RowList(r), flag) Then Return r
            Next
            Return -1
        End Function

        Public Function GetLastNonEmptyColumn(flag As NonEmptyItemFlag) As Integer
            Dim last = -1
            For Each rd In RowList
                For Each kv In rd.Cells
                    If kv.Key > last AndAlso CellHasItem(kv.Value, flag) Then last = kv.Key
                Next
            Next
            Return last
        End Function

        Private Shared Function RowHasItem(rd As RowData, flag As NonEmptyItemFlag) As Boolean
            If (flag And NonEmptyItemFlag.Tag) <> 0 AndAlso rd.Tag IsNot Nothing Then Return True
            For Each d In rd.Cells.Values
                If CellHasItem(d, flag) Then Return True
            Next
            Return False
        End Function

        Private Shared Function CellHasItem(d As CellData, flag As NonEmptyItemFlag) As Boolean
            If (flag And NonEmptyItemFlag.Data) <> 0 AndAlso d.Value IsNot Nothing AndAlso Not IsDBNull(d.Value) AndAlso Not (TypeOf d.Value Is String AndAlso CStr(d.Value) = "") Then Return True
            If (flag And NonEmptyItemFlag.Tag) <> 0 AndAlso d.Tag IsNot Nothing Then Return True
            If (flag And NonEmptyItemFlag.Style) <> 0 AndAlso (d.CellType IsNot Nothing OrElse Not d.BackColor.IsEmpty OrElse Not d.ForeColor.IsEmpty) Then Return True
            Return False
        End Function

        Public Function GetText(row As Integer, column As Integer) As String
            Return Data.GetText(row, column)
        End Function

        Public Sub SetText(row As Integer, column As Integer, value As String)
            Data.SetText(row, column, value)
            Changed()
        End Sub

        Public Function GetValue(row As Integer, column As Integer) As Object
            Return Data.GetValue(row, column)
        End Function

        Public Sub SetValue(row As Integer, column As Integer, value As Object)
            Data.SetValue(row, column, value)
            Changed()
        End Sub

        ''' <summary>The grid showing the sheet.</summary>
        Public ReadOnly Property FpSpread As FpSpread
            Get
                Return Owner
            End Get
        End Property

        ''' <summary>A named style of the sheet, else of its grid.</summary>
        Friend Function FindNamedStyle(name As String) As NamedStyle
            Dim ns = NamedStyles.Item(name)
            If ns Is Nothing AndAlso Owner IsNot Nothing Then ns = Owner.NamedStyles.Item(name)
            Return ns
        End Function

        Public Function GetRowVisible(row As Integer) As Boolean
            Return row >= 0 AndAlso row < RowList.Count AndAlso Data.RowShown(row)
        End Function

        Public Function GetColumnVisible(column As Integer) As Boolean
            Return column >= 0 AndAlso column < ColList.Count AndAlso Data.ColShown(column)
        End Function

        ''' <summary>Copies a block of cells (values, and with dataOnly False their look, note and tag) to another place.</summary>
        Public Sub CopyRange(fromRow As Integer, fromColumn As Integer, toRow As Integer, toColumn As Integer, rowCount As Integer, columnCount As Integer, dataOnly As Boolean)
            Dim snap As New List(Of Tuple(Of Integer, Integer, CellData))
            For i = 0 To rowCount - 1
                For j = 0 To columnCount - 1
                    Dim d = Data.CellAt(fromRow + i, fromColumn + j, False)
                    Dim copy As New CellData()
                    If d IsNot Nothing Then
                        copy.CopyFrom(d)
                        copy.Value = d.Value
                        copy.Note = d.Note
                        copy.Tag = d.Tag
                        copy.Formula = d.Formula
                    End If
                    snap.Add(Tuple.Create(i, j, copy))
                Next
            Next
            For Each t In snap
                Dim r = toRow + t.Item1, c = toColumn + t.Item2
                If r < 0 OrElse c < 0 OrElse r >= RowList.Count OrElse c >= ColList.Count Then Continue For
                Data.SetValue(r, c, t.Item3.Value)
                If Not dataOnly Then
                    Dim d = Data.CellAt(r, c, True)
                    d.CopyFrom(t.Item3)
                    d.Note = t.Item3.Note
                    d.Tag = t.Item3.Tag
                    d.Formula = t.Item3.Formula
                End If
            Next
            Changed()
        End Sub

        ''' <summary>Puts the selected cells (or the active cell) on the clipboard as tab-separated text.</summary>
        Public Sub ClipboardCopy()
            Dim rng = If(_selections.Count > 0, _selections(0), New CellRange(_activeRow, _activeCol, 1, 1))
            Dim r1 = If(rng.Row < 0, 0, rng.Row), c1 = If(rng.Column < 0, 0, rng.Column)
            Dim rc = If(rng.Row < 0, RowList.Count, rng.RowCount), cc = If(rng.Column < 0, ColList.Count, rng.ColumnCount)
            Dim sb As New System.Text.StringBuilder()
            For r = r1 To Math.Min(RowList.Count, r1 + rc) - 1
                Dim parts As New List(Of String)
                For c = c1 To Math.Min(ColList.Count, c1 + cc) - 1
                    parts.Add(Data.GetText(r, c))
                Next
                sb.Append(String.Join(vbTab, parts)).Append(vbCrLf)
            Next
            If sb.Length > 0 Then Clipboard.SetText(sb.ToString())
        End Sub

        ''' <summary>Moves the active cell one to the right; at the row's end, with wrap, to the next row's first cell.</summary>
        Public Sub MoveNextCell(wrap As Boolean)
            Dim r = _activeRow, c = _activeCol + 1
            While c < ColList.Count AndAlso Not Data.ColShown(c)
                c += 1
            End While
            If c >= ColList.Count Then
                If Not wrap OrElse r + 1 >= RowList.Count Then Return
                r += 1
                c = 0
                While c < ColList.Count - 1 AndAlso Not Data.ColShown(c)
                    c += 1
                End While
            End If
            SetActiveCell(r, c)
        End Sub

#Region "Labels"
        Friend Function AutoColumnText(c As Integer) As String
            Select Case _colHeader.AutoText
                Case HeaderAutoText.Blank : Return ""
                Case HeaderAutoText.Numbers : Return CStr(c + 1)
            End Select
            If ReferenceStyle = ReferenceStyle.R1C1 Then Return CStr(c + 1)
            Dim s = ""
            Dim n = c + 1
            While n > 0
                Dim m = (n - 1) Mod 26
                s = ChrW(65 + m) & s
                n = (n - 1) \ 26
            End While
            Return s
        End Function

        Friend Function ColumnLabel(c As Integer) As String
            Dim last = ColHead.RowTotal - 1
            If last >= 0 Then
                Dim v = ColHead.GetValue(last, c)
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then Return Convert.ToString(v)
            End If
            If c >= 0 AndAlso c < ColList.Count AndAlso ColList(c).Label IsNot Nothing Then Return ColList(c).Label
            Return AutoColumnText(c)
        End Function

        Friend Sub SetColumnLabel(c As Integer, value As String)
            If c < 0 OrElse c >= ColList.Count Then Return
            ColList(c).Label = value
            Dim last = ColHead.RowTotal - 1
            If last >= 0 Then ColHead.SetValue(last, c, value)
            Changed()
        End Sub

        Friend Function RowLabel(r As Integer) As String
            Dim last = RowHead.ColTotal - 1
            If last >= 0 Then
                Dim v = RowHead.GetValue(r, last)
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then Return Convert.ToString(v)
            End If
            If r >= 0 AndAlso r < RowList.Count AndAlso RowList(r).Label IsNot Nothing Then Return RowList(r).Label
            If _rowHeader.AutoText = HeaderAutoText.Blank Then Return ""
            Return CStr(r + 1)
        End Function

        Friend Sub SetRowLabel(r As Integer, value As String)
            If r < 0 OrElse r >= RowList.Count Then Return
            RowList(r).Label = value
            Dim last = RowHead.ColTotal - 1
            If last >= 0 Then RowHead.SetValue(r, last, value)
            Changed()
        End Sub

        ''' <summary>The column whose tag, else label, else data field is name; -1 if none.</summary>
        Friend Function FindColumn(name As String) As Integer
            For c = 0 To ColList.Count - 1
                If ColList(c).Tag IsNot Nothing AndAlso Convert.ToString(ColList(c).Tag) = name Then Return c
            Next
            For c = 0 To ColList.Count - 1
                If ColumnLabel(c) = name Then Return c
            Next
            For c = 0 To ColList.Count - 1
                If ColList(c).DataField = name AndAlso name <> "" Then Return c
            Next
            Return -1
        End Function
#End Region

#Region "Active cell and selections"
        Public Property ActiveRowIndex As Integer
            Get
                ' A sheet without rows has no active row.
                Return If(RowList.Count = 0, -1, _activeRow)
            End Get
            Set(value As Integer)
                SetActiveCell(value, _activeCol)
            End Set
        End Property

        Public Property ActiveColumnIndex As Integer
            Get
                Return _activeCol
            End Get
            Set(value As Integer)
                SetActiveCell(_activeRow, value)
            End Set
        End Property

        Public ReadOnly Property ActiveRow As Row
            Get
                If RowList.Count = 0 Then Return Nothing
                Return Rows(_activeRow)
            End Get
        End Property

        Public ReadOnly Property ActiveColumn As Column
            Get
                If ColList.Count = 0 Then Return Nothing
                Return Columns(_activeCol)
            End Get
        End Property

        ''' <summary>True while a block of cells (not just the active cell) is selected.</summary>
        Public ReadOnly Property IsBlockSelected As Boolean
            Get
                Return _selections.Count > 0
            End Get
        End Property

        Public ReadOnly Property ActiveCell As Cell
            Get
                If RowList.Count = 0 OrElse ColList.Count = 0 Then Return Nothing
                Return Cells(_activeRow, _activeCol)
            End Get
        End Property

        ''' <summary>Makes (row, column) the active cell, which also becomes the selection.</summary>
        Public Sub SetActiveCell(row As Integer, column As Integer)
            SetActiveCell(row, column, True)
        End Sub

        Public Sub SetActiveCell(row As Integer, column As Integer, clearSelection As Boolean)
            _activeRow = Math.Max(0, Math.Min(row, RowList.Count - 1))
            _activeCol = Math.Max(0, Math.Min(column, ColList.Count - 1))
            If clearSelection Then _selections.Clear()
            For Each o In Owners
                o.ActiveCellMoved(Me)
            Next
            Changed()
        End Sub

        ''' <summary>Cell selection for row-based modes selects whole rows.</summary>
        Friend ReadOnly Property SelectsRows As Boolean
            Get
                Return SelectionUnit = SelectionUnit.Row OrElse _opMode = OperationMode.RowMode OrElse _opMode = OperationMode.SingleSelect OrElse _opMode = OperationMode.MultiSelect OrElse _opMode = OperationMode.ExtendedSelect
            End Get
        End Property

        Public Sub AddSelection(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            _selections.Add(New CellRange(row, column, rowCount, columnCount))
            Changed()
        End Sub

        Public Sub ClearSelection()
            _selections.Clear()
            Changed()
        End Sub

        Friend Sub SetSelection(range As CellRange)
            _selections.Clear()
            If range IsNot Nothing Then _selections.Add(range)
            Changed()
        End Sub

        Public ReadOnly Property SelectionCount As Integer
            Get
                Return _selections.Count
            End Get
        End Property

        Public Function GetSelection(index As Integer) As CellRange
            If index < 0 OrElse index >= _selections.Count Then Return Nothing
            Return _selections(index)
        End Function

        Public Function GetSelections() As CellRange()
            Return _selections.ToArray()
        End Function

        ''' <summary>Whether (row, column) lies in a selection (or is the active cell when nothing is selected).</summary>
        Public Function IsSelected(row As Integer, column As Integer) As Boolean
            If _selections.Count = 0 Then Return row = _activeRow AndAlso (column = _activeCol OrElse SelectsRows)
            Return _selections.Any(Function(s) s.Contains(row, column))
        End Function
#End Region

#Region "Sorting"
        ''' <summary>Orders the rows by the values of one column (numbers and dates by value, text as text).</summary>
        Public Sub SortRows(column As Integer, ascending As Boolean, showIndicator As Boolean)
            If column < 0 OrElse column >= ColList.Count Then Return
            Dim keyed = RowList.Select(Function(rd)
                                           Dim d As CellData = Nothing
                                           rd.Cells.TryGetValue(column, d)
                                           Return New KeyValuePair(Of Object, RowData)(If(d Is Nothing, Nothing, d.Value), rd)
                                       End Function).ToList()
            Dim cmp As New ValueComparer()
            Dim sorted = If(ascending, keyed.OrderBy(Function(k) k.Key, cmp), keyed.OrderByDescending(Function(k) k.Key, cmp)).Select(Function(k) k.Value).ToList()
            RowList.Clear()
            RowList.AddRange(sorted)
            Data.Spans.Clear()
            For Each c In ColList
                c.SortIndicator = SortIndicator.None
            Next
            If showIndicator Then ColList(column).SortIndicator = If(ascending, SortIndicator.Ascending, SortIndicator.Descending)
            Changed()
        End Sub

        ''' <summary>Compares cell values: empty first, then numbers, dates and text.</summary>
        Friend Class ValueComparer
            Implements IComparer(Of Object)

            Public Function Compare(x As Object, y As Object) As Integer Implements IComparer(Of Object).Compare
                Dim ex = x Is Nothing OrElse IsDBNull(x) OrElse (TypeOf x Is String AndAlso CStr(x) = "")
                Dim ey = y Is Nothing OrElse IsDBNull(y) OrElse (TypeOf y Is String AndAlso CStr(y) = "")
                If ex OrElse ey Then Return If(ex, 0, 1) - If(ey, 0, 1)
                Dim dx, dy As Double
                If IsNumber(x, dx) AndAlso IsNumber(y, dy) Then Return dx.CompareTo(dy)
                If TypeOf x Is Date AndAlso TypeOf y Is Date Then Return CDate(x).CompareTo(CDate(y))
                If TypeOf x Is Boolean AndAlso TypeOf y Is Boolean Then Return CBool(x).CompareTo(CBool(y))
                Return String.CompareOrdinal(Convert.ToString(x), Convert.ToString(y))
            End Function

            Private Shared Function IsNumber(v As Object, ByRef d As Double) As Boolean
                If TypeOf v Is String OrElse TypeOf v Is Boolean OrElse TypeOf v Is Date Then Return False
                Return Double.TryParse(Convert.ToString(v), d)
            End Function
        End Class
#End Region

#Region "Data binding"
        ''' <summary>A DataTable (or DataView/DataSet) whose rows the sheet shows; edits go back to its rows.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String = ""

        Private Function BoundTable() As DataTable
            If TypeOf _dataSource Is DataTable Then Return CType(_dataSource, DataTable)
            If TypeOf _dataSource Is DataView Then Return CType(_dataSource, DataView).ToTable()
            If TypeOf _dataSource Is DataSet Then
                Dim ds = CType(_dataSource, DataSet)
                If DataMember <> "" AndAlso ds.Tables.Contains(DataMember) Then Return ds.Tables(DataMember)
                If ds.Tables.Count > 0 Then Return ds.Tables(0)
            End If
            Return Nothing
        End Function

        Private Sub Bind()
            Dim t = BoundTable()
            If t Is Nothing Then
                For Each rd In RowList
                    rd.DataRow = Nothing
                Next
                Changed()
                Return
            End If
            If AutoGenerateColumns Then
                ' The designer's columns keep their Tag, width and visibility (the code reads bound cells by Tag).
                Dim kept = ColList.ToList()
                SetColumnCount(0)
                SetColumnCount(t.Columns.Count)
                For c = 0 To t.Columns.Count - 1
                    If c < kept.Count Then
                        ColList(c).Tag = kept(c).Tag
                        ColList(c).Width = kept(c).Width
                        ColList(c).Visible = kept(c).Visible
                    End If
                    ColList(c).DataField = t.Columns(c).ColumnName
                    SetColumnLabel(c, t.Columns(c).ColumnName)
                Next
            End If
            RowList.Clear()
            Data.Spans.Clear()
            RowHead.Spans.Clear()
            SetRowCount(t.Rows.Count)
            For r = 0 To t.Rows.Count - 1
                Dim dr = t.Rows(r)
                RowList(r).DataRow = dr
                For c = 0 To ColList.Count - 1
                    Dim f = ColList(c).DataField
                    If f <> "" AndAlso t.Columns.Contains(f) Then
                        Dim v = dr(f)
                        Data.CellAt(r, c, True).Value = If(IsDBNull(v), Nothing, v)
                    End If
                Next
            Next
            If DataAutoSizeColumns AndAlso AutoGenerateColumns Then
                For c = 0 To ColList.Count - 1
                    ColList(c).Width = PreferredColumnWidth(c)
                Next
            End If
            _activeRow = 0
            _activeCol = 0
            _selections.Clear()
            Changed()
        End Sub
#End Region

#Region "Measuring"
        Private Shared ReadOnly MeasureFont As Font = Control.DefaultFont

        Friend Function PreferredColumnWidth(c As Integer) As Single
            If c < 0 OrElse c >= ColList.Count Then Return DefaultColumnWidth
            Dim w = 0
            For r = 0 To ColHead.RowTotal - 1
                Dim t = If(r = ColHead.RowTotal - 1, ColumnLabel(c), ColHead.GetText(r, c))
                w = Math.Max(w, TextRenderer.MeasureText(t, If(ColHead.EffFont(r, c), MeasureFont)).Width)
            Next
            For r = 0 To RowList.Count - 1
                If Not RowList(r).Cells.ContainsKey(c) Then Continue For
                w = Math.Max(w, TextRenderer.MeasureText(Data.GetText(r, c), If(Data.EffFont(r, c), MeasureFont)).Width)
            Next
            Return w + 6
        End Function

        ''' <summary>The height that shows every line of the row's (wrapped) text.</summary>
        Public Function GetPreferredRowHeight(row As Integer, ignoreMergedCells As Boolean, ignoreHiddenColumns As Boolean) As Single
            ' Both flags are ignored in this stub: every cell of the row that has text is
            ' measured, whether its column is hidden or the cell is part of a span. In Spread,
            ' passing true for either flag leaves merged cells or hidden columns out of the
            ' preferred height.
            Return GetPreferredRowHeight(row)
        End Function

        Public Function GetPreferredRowHeight(row As Integer) As Single
            If row < 0 OrElse row >= RowList.Count Then Return DefaultRowHeight
            Dim h = CInt(DefaultRowHeight)
            For Each kv In RowList(row).Cells
                Dim c = kv.Key
                If c >= ColList.Count Then Continue For
                Dim text = Data.GetText(row, c)
                If text = "" Then Continue For
                Dim size = TextRenderer.MeasureText(text, If(Data.EffFont(row, c), MeasureFont), New Size(Math.Max(1, Data.ColWidth(c) - 4), 0), TextFormatFlags.WordBreak)
                h = Math.Max(h, size.Height + 4)
            Next
            Return h
        End Function
#End Region

    End Class

End Namespace
