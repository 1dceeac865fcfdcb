' Stand-in for the Spread grid control: how a sheet keeps its cells, rows, columns and spans.
' The data area, the column header/footer and the row header are each a CellArea; the public
' Cells/Columns/Rows objects read and write through one. See README.md in this folder.

Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win.Spread

    Friend Class CellData
        Inherits StyleData
        Public Value As Object
        Public Note As String = ""
        Public Tag As Object
        Public Formula As String = ""
    End Class

    Friend Class RowData
        Inherits StyleData
        Public Cells As New Dictionary(Of Integer, CellData)
        Public HeadCells As New Dictionary(Of Integer, CellData)
        Public Height As Single = -1
        Public Visible As Boolean = True
        Public Tag As Object
        Public Label As String
        Public Resizable As Boolean = True
        ''' <summary>The DataTable row this sheet row shows, when the sheet is bound.</summary>
        Public DataRow As DataRow
    End Class

    Friend Class ColumnData
        Inherits StyleData
        Public Width As Single = -1
        Public Visible As Boolean = True
        Public Tag As Object
        Public Label As String
        Public DataField As String = ""
        Public SortIndicator As Model.SortIndicator = Model.SortIndicator.None
        Public Resizable As Boolean = True
        Public AllowAutoSort As Boolean
    End Class

    Friend Class SpanData
        Public Row, Col, RowCount, ColCount As Integer
        Friend Function Contains(r As Integer, c As Integer) As Boolean
            Return r >= Row AndAlso r < Row + RowCount AndAlso c >= Col AndAlso c < Col + ColCount
        End Function
    End Class

    ''' <summary>One block of cells of a sheet: the data area, a column header/footer or the row header.</summary>
    Friend MustInherit Class CellArea
        Public ReadOnly Sheet As SheetView
        Public ReadOnly Spans As New List(Of SpanData)
        Public ReadOnly DefaultStyle As New StyleInfo()
        Private ReadOnly _defRow As New RowData()
        Private ReadOnly _defCol As New ColumnData()

        ''' <summary>Rows.Default / Columns.Default of this area.</summary>
        Public Overridable ReadOnly Property DefaultRow As RowData
            Get
                Return _defRow
            End Get
        End Property

        Public Overridable ReadOnly Property DefaultCol As ColumnData
            Get
                Return _defCol
            End Get
        End Property

        ''' <summary>Whether the rows' / columns' own styles apply to this area's cells (not to headers that share them).</summary>
        Protected Overridable ReadOnly Property RowStyled As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overridable ReadOnly Property ColStyled As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overridable ReadOnly Property SheetStyled As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Sub New(sheet As SheetView)
            Me.Sheet = sheet
        End Sub

        Public MustOverride ReadOnly Property RowTotal As Integer
        Public MustOverride ReadOnly Property ColTotal As Integer
        Public MustOverride Function RowAt(r As Integer) As RowData
        Public MustOverride Function ColAt(c As Integer) As ColumnData
        Protected MustOverride Function CellMap(r As Integer) As Dictionary(Of Integer, CellData)

        Public Function CellAt(r As Integer, c As Integer, create As Boolean) As CellData
            If r < 0 OrElse c < 0 Then Return Nothing
            If create AndAlso (r >= RowTotal OrElse c >= ColTotal) Then Return New CellData()
            If r >= RowTotal Then Return Nothing
            Dim map = CellMap(r)
            Dim d As CellData = Nothing
            If Not map.TryGetValue(c, d) AndAlso create Then
                d = New CellData()
                map(c) = d
            End If
            Return d
        End Function

        ''' <summary>The style levels a cell's look is read from, nearest first.</summary>
        Public Iterator Function Chain(r As Integer, c As Integer) As IEnumerable(Of StyleData)
            Dim levels As New List(Of StyleData)
            Dim cd = CellAt(r, c, False)
            If cd IsNot Nothing Then levels.Add(cd)
            If RowStyled AndAlso r >= 0 AndAlso r < RowTotal Then levels.Add(RowAt(r))
            If ColStyled AndAlso c >= 0 AndAlso c < ColTotal Then levels.Add(ColAt(c))
            If RowStyled Then levels.Add(DefaultRow)
            If ColStyled Then levels.Add(DefaultCol)
            levels.Add(DefaultStyle.D)
            If SheetStyled Then levels.Add(Sheet.DefaultStyle.D)
            For Each lv In levels
                Yield lv
                If lv.StyleName <> "" Then
                    Dim ns = Sheet.FindNamedStyle(lv.StyleName)
                    If ns IsNot Nothing Then Yield ns.D
                End If
            Next
        End Function

        Public Function EffCellType(r As Integer, c As Integer) As BaseCellType
            For Each s In Chain(r, c)
                If s.CellType IsNot Nothing Then Return s.CellType
            Next
            Return SheetView.PlainType
        End Function

        Public Function EffLocked(r As Integer, c As Integer) As Boolean
            For Each s In Chain(r, c)
                If s.Locked.HasValue Then Return s.Locked.Value
            Next
            Return False
        End Function

        Public Function EffCanFocus(r As Integer, c As Integer) As Boolean
            For Each s In Chain(r, c)
                If s.CanFocus.HasValue Then Return s.CanFocus.Value
            Next
            Return True
        End Function

        Public Function EffFore(r As Integer, c As Integer) As Color
            For Each s In Chain(r, c)
                If Not s.ForeColor.IsEmpty Then Return s.ForeColor
            Next
            Return Color.Empty
        End Function

        Public Function EffBack(r As Integer, c As Integer) As Color
            For Each s In Chain(r, c)
                If Not s.BackColor.IsEmpty Then Return s.BackColor
            Next
            Return Color.Empty
        End Function

        Public Function EffFont(r As Integer, c As Integer) As Font
            For Each s In Chain(r, c)
                If s.Font IsNot Nothing Then Return s.Font
            Next
            Return Nothing
        End Function

        Public Function EffHAlign(r As Integer, c As Integer) As CellHorizontalAlignment
            For Each s In Chain(r, c)
                If s.HAlign <> CellHorizontalAlignment.General Then Return s.HAlign
            Next
            Return CellHorizontalAlignment.General
        End Function

        Public Function EffVAlign(r As Integer, c As Integer) As CellVerticalAlignment
            For Each s In Chain(r, c)
                If s.VAlign <> CellVerticalAlignment.General Then Return s.VAlign
            Next
            Return CellVerticalAlignment.General
        End Function

        Public Function EffBorder(r As Integer, c As Integer) As Border
            For Each s In Chain(r, c)
                If s.Border IsNot Nothing Then Return s.Border
            Next
            Return Nothing
        End Function

        Public Function GetValue(r As Integer, c As Integer) As Object
            Dim d = CellAt(r, c, False)
            Return If(d Is Nothing, Nothing, d.Value)
        End Function

        Public Overridable Sub SetValue(r As Integer, c As Integer, value As Object)
            If r < 0 OrElse c < 0 OrElse r >= RowTotal OrElse c >= ColTotal Then Return
            CellAt(r, c, True).Value = value
        End Sub

        Public Function GetText(r As Integer, c As Integer) As String
            Return EffCellType(r, c).Format(GetValue(r, c))
        End Function

        Public Sub SetText(r As Integer, c As Integer, text As String)
            SetValue(r, c, EffCellType(r, c).Parse(text))
        End Sub

        ''' <summary>The span that covers (r, c), if any.</summary>
        Public Function SpanAt(r As Integer, c As Integer) As SpanData
            For Each s In Spans
                If s.Contains(r, c) Then Return s
            Next
            Return Nothing
        End Function

        Public Sub SetSpan(r As Integer, c As Integer, rowCount As Integer, colCount As Integer)
            Spans.RemoveAll(Function(s) s.Row = r AndAlso s.Col = c)
            If rowCount > 1 OrElse colCount > 1 Then
                Spans.Add(New SpanData With {.Row = r, .Col = c, .RowCount = Math.Max(1, rowCount), .ColCount = Math.Max(1, colCount)})
            End If
        End Sub

        Public Function SpanOf(r As Integer, c As Integer) As SpanData
            Return Spans.FirstOrDefault(Function(s) s.Row = r AndAlso s.Col = c)
        End Function

        ''' <summary>Moves spans when rows are added (count &gt; 0) or removed (count &lt; 0) at index.</summary>
        Public Sub ShiftSpanRows(index As Integer, count As Integer)
            If count < 0 Then Spans.RemoveAll(Function(s) s.Row >= index AndAlso s.Row < index - count)
            For Each s In Spans
                If s.Row >= index Then s.Row += count
            Next
        End Sub

        Public Sub ShiftSpanCols(index As Integer, count As Integer)
            If count < 0 Then Spans.RemoveAll(Function(s) s.Col >= index AndAlso s.Col < index - count)
            For Each s In Spans
                If s.Col >= index Then s.Col += count
            Next
        End Sub

        ''' <summary>Moves cells within each row map when columns are added or removed at index.</summary>
        Protected Shared Sub ShiftMap(map As Dictionary(Of Integer, CellData), index As Integer, count As Integer)
            Dim keys = map.Keys.Where(Function(k) k >= index).OrderBy(Function(k) If(count > 0, -k, k)).ToList()
            For Each k In keys
                Dim d = map(k)
                map.Remove(k)
                If count > 0 OrElse k >= index - count Then map(k + count) = d
            Next
        End Sub

        Public Function RowHeight(r As Integer) As Integer
            Dim h = If(r >= 0 AndAlso r < RowTotal, RowAt(r).Height, -1)
            If h < 0 Then h = DefaultRow.Height
            If h < 0 Then h = SheetView.DefaultRowHeight
            Return CInt(h)
        End Function

        Public Function RowShown(r As Integer) As Boolean
            Return RowAt(r).Visible AndAlso DefaultRow.Visible
        End Function

        Public Function ColWidth(c As Integer) As Integer
            Dim w = If(c >= 0 AndAlso c < ColTotal, ColAt(c).Width, -1)
            If w < 0 Then w = DefaultCol.Width
            If w < 0 Then w = SheetView.DefaultColumnWidth
            Return CInt(w)
        End Function

        Public Function ColShown(c As Integer) As Boolean
            Return ColAt(c).Visible AndAlso DefaultCol.Visible
        End Function
    End Class

    ''' <summary>The cells of the sheet itself.</summary>
    Friend Class DataArea
        Inherits CellArea

        Public Sub New(sheet As SheetView)
            MyBase.New(sheet)
        End Sub

        Protected Overrides ReadOnly Property SheetStyled As Boolean
            Get
                Return True
            End Get
        End Property

        Public Overrides ReadOnly Property RowTotal As Integer
            Get
                Return Sheet.RowList.Count
            End Get
        End Property

        Public Overrides ReadOnly Property ColTotal As Integer
            Get
                Return Sheet.ColList.Count
            End Get
        End Property

        Public Overrides Function RowAt(r As Integer) As RowData
            Return Sheet.RowList(r)
        End Function

        Public Overrides Function ColAt(c As Integer) As ColumnData
            Return Sheet.ColList(c)
        End Function

        Protected Overrides Function CellMap(r As Integer) As Dictionary(Of Integer, CellData)
            Return Sheet.RowList(r).Cells
        End Function

        ''' <summary>A value set in a bound sheet goes on to the DataTable row it shows.</summary>
        Public Overrides Sub SetValue(r As Integer, c As Integer, value As Object)
            MyBase.SetValue(r, c, value)
            If r < 0 OrElse c < 0 OrElse r >= RowTotal OrElse c >= ColTotal Then Return
            Dim dr = RowAt(r).DataRow
            Dim field = ColAt(c).DataField
            If dr IsNot Nothing AndAlso field <> "" AndAlso dr.Table.Columns.Contains(field) AndAlso dr.RowState <> DataRowState.Detached Then
                Dim col = dr.Table.Columns(field)
                If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso col.DataType IsNot GetType(String)) Then
                    dr(field) = DBNull.Value
                Else
                    dr(field) = Convert.ChangeType(value, col.DataType)
                End If
            End If
        End Sub

        Public Sub ShiftCols(index As Integer, count As Integer)
            For Each rd In Sheet.RowList
                ShiftMap(rd.Cells, index, count)
            Next
            ShiftSpanCols(index, count)
        End Sub
    End Class

    ''' <summary>The rows of a column header or footer: own rows, the sheet's columns.</summary>
    Friend Class ColumnHeaderArea
        Inherits CellArea

        Public ReadOnly HeadRows As New List(Of RowData)

        Public Sub New(sheet As SheetView, rowCount As Integer)
            MyBase.New(sheet)
            For i = 1 To rowCount
                HeadRows.Add(New RowData())
            Next
        End Sub

        Public Overrides ReadOnly Property RowTotal As Integer
            Get
                Return HeadRows.Count
            End Get
        End Property

        Public Overrides ReadOnly Property ColTotal As Integer
            Get
                Return Sheet.ColList.Count
            End Get
        End Property

        Protected Overrides ReadOnly Property ColStyled As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property DefaultCol As ColumnData
            Get
                Return Sheet.Data.DefaultCol
            End Get
        End Property

        Public Overrides Function RowAt(r As Integer) As RowData
            Return HeadRows(r)
        End Function

        Public Overrides Function ColAt(c As Integer) As ColumnData
            Return Sheet.ColList(c)
        End Function

        Protected Overrides Function CellMap(r As Integer) As Dictionary(Of Integer, CellData)
            Return HeadRows(r).Cells
        End Function

        Public Sub SetRowCount(n As Integer)
            While HeadRows.Count < n
                HeadRows.Add(New RowData())
            End While
            If HeadRows.Count > n Then HeadRows.RemoveRange(n, HeadRows.Count - n)
        End Sub

        Public Sub ShiftCols(index As Integer, count As Integer)
            For Each rd In HeadRows
                ShiftMap(rd.Cells, index, count)
            Next
            ShiftSpanCols(index, count)
        End Sub
    End Class

    ''' <summary>The columns of the row header: own columns, the sheet's rows.</summary>
    Friend Class RowHeaderArea
        Inherits CellArea

        Public ReadOnly HeadCols As New List(Of ColumnData)

        Public Sub New(sheet As SheetView)
            MyBase.New(sheet)
            HeadCols.Add(New ColumnData() With {.Width = 35})
        End Sub

        Public Overrides ReadOnly Property RowTotal As Integer
            Get
                Return Sheet.RowList.Count
            End Get
        End Property

        Public Overrides ReadOnly Property ColTotal As Integer
            Get
                Return HeadCols.Count
            End Get
        End Property

        Protected Overrides ReadOnly Property RowStyled As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property DefaultRow As RowData
            Get
                Return Sheet.Data.DefaultRow
            End Get
        End Property

        Public Overrides Function RowAt(r As Integer) As RowData
            Return Sheet.RowList(r)
        End Function

        Public Overrides Function ColAt(c As Integer) As ColumnData
            Return HeadCols(c)
        End Function

        Protected Overrides Function CellMap(r As Integer) As Dictionary(Of Integer, CellData)
            Return Sheet.RowList(r).HeadCells
        End Function

        Public Sub SetColCount(n As Integer)
            While HeadCols.Count < n
                HeadCols.Add(New ColumnData() With {.Width = 35})
            End While
            If HeadCols.Count > n Then HeadCols.RemoveRange(n, HeadCols.Count - n)
        End Sub
    End Class

End Namespace
