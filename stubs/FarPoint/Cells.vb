' Stand-in for the Spread grid control: the Cell, Column and Row objects and their collections,
' which read and write a sheet's cells, columns and rows (data area or header). See README.md in this folder.

Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win.Spread

    ''' <summary>One cell, or a block of cells (a setter then sets every cell of the block).</summary>
    Public Class Cell
        Friend ReadOnly A As CellArea
        Private ReadOnly _r, _c, _r2, _c2 As Integer

        Friend Sub New(area As CellArea, row As Integer, column As Integer, row2 As Integer, column2 As Integer)
            A = area
            _r = row
            _c = column
            _r2 = Math.Max(row, row2)
            _c2 = Math.Max(column, column2)
        End Sub

        Public ReadOnly Property Row As Integer
            Get
                Return _r
            End Get
        End Property

        Public ReadOnly Property Column As Integer
            Get
                Return _c
            End Get
        End Property

        Private Sub ForEachCell(action As Action(Of Integer, Integer))
            For r = _r To _r2
                For c = _c To _c2
                    action(r, c)
                Next
            Next
            A.Sheet.Changed()
        End Sub

        Private Sub EachData(action As Action(Of CellData))
            ForEachCell(Sub(r, c)
                     Dim d = A.CellAt(r, c, True)
                     action(d)
                 End Sub)
        End Sub

        Private Function Data() As CellData
            Return If(A.CellAt(_r, _c, False), New CellData())
        End Function

        Public Property Value As Object
            Get
                Return A.GetValue(_r, _c)
            End Get
            Set(value As Object)
                ForEachCell(Sub(r, c) A.SetValue(r, c, value))
            End Set
        End Property

        ''' <summary>The value as the cell type shows it; setting it stores the value the cell type reads from it.</summary>
        Public Property Text As String
            Get
                Return A.GetText(_r, _c)
            End Get
            Set(value As String)
                ForEachCell(Sub(r, c) A.SetText(r, c, value))
            End Set
        End Property

        Public Property Tag As Object
            Get
                Return Data().Tag
            End Get
            Set(value As Object)
                EachData(Sub(d) d.Tag = value)
            End Set
        End Property

        Public Property Note As String
            Get
                Return Data().Note
            End Get
            Set(value As String)
                EachData(Sub(d) d.Note = If(value, ""))
            End Set
        End Property

        Public Property Formula As String
            Get
                Return Data().Formula
            End Get
            Set(value As String)
                EachData(Sub(d) d.Formula = If(value, ""))
            End Set
        End Property

        Public Property CellType As BaseCellType
            Get
                Dim t = A.EffCellType(_r, _c)
                Return If(t Is SheetView.PlainType, Nothing, t)
            End Get
            Set(value As BaseCellType)
                EachData(Sub(d) d.CellType = value)
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return A.EffLocked(_r, _c)
            End Get
            Set(value As Boolean)
                EachData(Sub(d) d.Locked = value)
            End Set
        End Property

        Public Property CanFocus As Boolean
            Get
                Return A.EffCanFocus(_r, _c)
            End Get
            Set(value As Boolean)
                EachData(Sub(d) d.CanFocus = value)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return A.EffFore(_r, _c)
            End Get
            Set(value As Color)
                EachData(Sub(d) d.ForeColor = value)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return A.EffBack(_r, _c)
            End Get
            Set(value As Color)
                EachData(Sub(d) d.BackColor = value)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return A.EffFont(_r, _c)
            End Get
            Set(value As Font)
                EachData(Sub(d) d.Font = value)
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return A.EffHAlign(_r, _c)
            End Get
            Set(value As CellHorizontalAlignment)
                EachData(Sub(d) d.HAlign = value)
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return A.EffVAlign(_r, _c)
            End Get
            Set(value As CellVerticalAlignment)
                EachData(Sub(d) d.VAlign = value)
            End Set
        End Property

        Public Property VisualStyles As VisualStyles
            Get
                Return Data().VisualStyles
            End Get
            Set(value As VisualStyles)
                EachData(Sub(d) d.VisualStyles = value)
            End Set
        End Property

        Public Property Border As Border
            Get
                Return A.EffBorder(_r, _c)
            End Get
            Set(value As Border)
                EachData(Sub(d) d.Border = value)
            End Set
        End Property

        ''' <summary>The named style (of the sheet or grid) the cell takes its look from.</summary>
        Public Property StyleName As String
            Get
                Return Data().StyleName
            End Get
            Set(value As String)
                EachData(Sub(d) d.StyleName = If(value, ""))
            End Set
        End Property

        ''' <summary>How many rows the cell spans (1 = none).</summary>
        Public Property RowSpan As Integer
            Get
                Dim s = A.SpanOf(_r, _c)
                Return If(s Is Nothing, 1, s.RowCount)
            End Get
            Set(value As Integer)
                A.SetSpan(_r, _c, value, ColumnSpan)
                A.Sheet.Changed()
            End Set
        End Property

        Public Property ColumnSpan As Integer
            Get
                Dim s = A.SpanOf(_r, _c)
                Return If(s Is Nothing, 1, s.ColCount)
            End Get
            Set(value As Integer)
                A.SetSpan(_r, _c, RowSpan, value)
                A.Sheet.Changed()
            End Set
        End Property
    End Class

    ''' <summary>The cells of a sheet or header: Cells(r, c), Cells(r, c, r2, c2), Cells.Get(r, c).</summary>
    Public Class Cells
        Friend ReadOnly A As CellArea

        Friend Sub New(area As CellArea)
            A = area
        End Sub

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return New Cell(A, row, column, row, column)
            End Get
        End Property

        Default Public ReadOnly Property Item(row As Integer, column As Integer, row2 As Integer, column2 As Integer) As Cell
            Get
                Return New Cell(A, row, column, row2, column2)
            End Get
        End Property

        Public Function [Get](row As Integer, column As Integer) As Cell
            Return Item(row, column)
        End Function

        Public Function [Get](row As Integer, column As Integer, row2 As Integer, column2 As Integer) As Cell
            Return Item(row, column, row2, column2)
        End Function
    End Class

    ''' <summary>What a column and a row share: the look their cells take, kept in the column's or row's own data.</summary>
    Public MustInherit Class SheetLine
        Friend ReadOnly A As CellArea
        Protected ReadOnly _i As Integer

        Friend Sub New(area As CellArea, index As Integer)
            A = area
            _i = index
        End Sub

        Friend MustOverride ReadOnly Property Style As StyleData

        Public ReadOnly Property Index As Integer
            Get
                Return _i
            End Get
        End Property

        Public Property Locked As Boolean
            Get
                Return Style.Locked.GetValueOrDefault(False)
            End Get
            Set(value As Boolean)
                Style.Locked = value
            End Set
        End Property

        Public Property CellType As BaseCellType
            Get
                Return Style.CellType
            End Get
            Set(value As BaseCellType)
                Style.CellType = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return Style.BackColor
            End Get
            Set(value As Color)
                Style.BackColor = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return Style.ForeColor
            End Get
            Set(value As Color)
                Style.ForeColor = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return Style.Font
            End Get
            Set(value As Font)
                Style.Font = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return Style.HAlign
            End Get
            Set(value As CellHorizontalAlignment)
                Style.HAlign = value
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return Style.VAlign
            End Get
            Set(value As CellVerticalAlignment)
                Style.VAlign = value
            End Set
        End Property

        Public Property VisualStyles As VisualStyles
            Get
                Return Style.VisualStyles
            End Get
            Set(value As VisualStyles)
                Style.VisualStyles = value
            End Set
        End Property

        Public Property StyleName As String
            Get
                Return Style.StyleName
            End Get
            Set(value As String)
                Style.StyleName = If(value, "")
                A.Sheet.Changed()
            End Set
        End Property
    End Class

    ''' <summary>One column (or the area's default column when Index is -1).</summary>
    Public Class Column
        Inherits SheetLine

        Friend Sub New(area As CellArea, index As Integer)
            MyBase.New(area, index)
        End Sub

        Friend Overrides ReadOnly Property Style As StyleData
            Get
                Return D
            End Get
        End Property

        Friend ReadOnly Property D As ColumnData
            Get
                Return If(_i < 0, A.DefaultCol, A.ColAt(_i))
            End Get
        End Property

        ''' <summary>The column's header text: the bottom header row's cell, or its own label.</summary>
        Public Property Label As String
            Get
                If _i < 0 Then Return D.Label
                Return A.Sheet.ColumnLabel(_i)
            End Get
            Set(value As String)
                If _i < 0 Then D.Label = value : Return
                A.Sheet.SetColumnLabel(_i, value)
            End Set
        End Property

        Public Property Width As Single
            Get
                Return If(_i < 0, If(D.Width < 0, SheetView.DefaultColumnWidth, D.Width), A.ColWidth(_i))
            End Get
            Set(value As Single)
                D.Width = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return D.Visible
            End Get
            Set(value As Boolean)
                D.Visible = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property Tag As Object
            Get
                Return D.Tag
            End Get
            Set(value As Object)
                D.Tag = value
            End Set
        End Property

        Public Property DataField As String
            Get
                Return D.DataField
            End Get
            Set(value As String)
                D.DataField = If(value, "")
            End Set
        End Property

        Public Property CanFocus As Boolean
            Get
                Return D.CanFocus.GetValueOrDefault(True)
            End Get
            Set(value As Boolean)
                D.CanFocus = value
            End Set
        End Property

        Public Property Border As Border
            Get
                Return D.Border
            End Get
            Set(value As Border)
                D.Border = value
            End Set
        End Property

        Public Property SortIndicator As Model.SortIndicator
            Get
                Return D.SortIndicator
            End Get
            Set(value As Model.SortIndicator)
                D.SortIndicator = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property Resizable As Boolean
            Get
                Return D.Resizable
            End Get
            Set(value As Boolean)
                D.Resizable = value
            End Set
        End Property

        Public Property AllowAutoSort As Boolean
            Get
                Return D.AllowAutoSort
            End Get
            Set(value As Boolean)
                D.AllowAutoSort = value
            End Set
        End Property

        ''' <summary>The width that shows the widest text of the column (header included).</summary>
        Public Function GetPreferredWidth() As Single
            Return A.Sheet.PreferredColumnWidth(_i)
        End Function
    End Class

    ''' <summary>The columns of a sheet or header.</summary>
    Public Class Columns
        Friend ReadOnly A As CellArea

        Friend Sub New(area As CellArea)
            A = area
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return New Column(A, index)
            End Get
        End Property

        ''' <summary>The column whose tag, else label (header text) or data field, is name; Nothing if none.</summary>
        Default Public ReadOnly Property Item(name As String) As Column
            Get
                Dim i = A.Sheet.FindColumn(name)
                Return If(i < 0, Nothing, New Column(A, i))
            End Get
        End Property

        Public Function [Get](index As Integer) As Column
            Return Item(index)
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return A.ColTotal
            End Get
        End Property

        Public ReadOnly Property [Default] As Column
            Get
                Return New Column(A, -1)
            End Get
        End Property

        Public Sub Add(index As Integer, count As Integer)
            A.Sheet.AddColumns(index, count)
        End Sub

        Public Sub Remove(index As Integer, count As Integer)
            A.Sheet.RemoveColumns(index, count)
        End Sub
    End Class

    ''' <summary>One row (or the area's default row when Index is -1).</summary>
    Public Class Row
        Inherits SheetLine

        Friend Sub New(area As CellArea, index As Integer)
            MyBase.New(area, index)
        End Sub

        Friend Overrides ReadOnly Property Style As StyleData
            Get
                Return D
            End Get
        End Property

        Friend ReadOnly Property D As RowData
            Get
                Return If(_i < 0, A.DefaultRow, A.RowAt(_i))
            End Get
        End Property

        Public Property Label As String
            Get
                If _i < 0 Then Return D.Label
                Return A.Sheet.RowLabel(_i)
            End Get
            Set(value As String)
                If _i < 0 Then D.Label = value : Return
                A.Sheet.SetRowLabel(_i, value)
            End Set
        End Property

        Public Property Height As Single
            Get
                Return If(_i < 0, If(D.Height < 0, SheetView.DefaultRowHeight, D.Height), A.RowHeight(_i))
            End Get
            Set(value As Single)
                D.Height = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return D.Visible
            End Get
            Set(value As Boolean)
                D.Visible = value
                A.Sheet.Changed()
            End Set
        End Property

        Public Property Tag As Object
            Get
                Return D.Tag
            End Get
            Set(value As Object)
                D.Tag = value
            End Set
        End Property

        Public Property Resizable As Boolean
            Get
                Return D.Resizable
            End Get
            Set(value As Boolean)
                D.Resizable = value
            End Set
        End Property

        Public Sub Remove()
            A.Sheet.RemoveRows(_i, 1)
        End Sub
    End Class

    ''' <summary>The rows of a sheet or header.</summary>
    Public Class Rows
        Friend ReadOnly A As CellArea

        Friend Sub New(area As CellArea)
            A = area
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                Return New Row(A, index)
            End Get
        End Property

        Public Function [Get](index As Integer) As Row
            Return Item(index)
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return A.RowTotal
            End Get
        End Property

        Public ReadOnly Property [Default] As Row
            Get
                Return New Row(A, -1)
            End Get
        End Property

        Public Sub Add(index As Integer, count As Integer)
            A.Sheet.AddRows(index, count)
        End Sub

        Public Sub Remove(index As Integer, count As Integer)
            A.Sheet.RemoveRows(index, count)
        End Sub
    End Class

End Namespace
