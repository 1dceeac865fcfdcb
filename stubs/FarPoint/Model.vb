' Stand-in for the Spread grid control (FarPoint.Win.Spread.Model): the model-side enums and the
' cell range the selections are kept as. See README.md in this folder.

Namespace FarPoint.Win.Spread.Model

    Public Enum ReferenceStyle
        A1 = 0
        R1C1 = 1
    End Enum

    Public Enum SortIndicator
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum SelectionUnit
        Cell = 0
        Row = 1
        Column = 2
    End Enum

    Public Enum SelectionPolicy
        [Single] = 0
        Range = 1
        MultiRange = 2
    End Enum

    ''' <summary>A block of cells: first row and column and how many of each (-1 for the whole row/column).</summary>
    Public Class CellRange
        Public ReadOnly Row As Integer
        Public ReadOnly Column As Integer
        Public ReadOnly RowCount As Integer
        Public ReadOnly ColumnCount As Integer

        Public Sub New(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Me.Row = row
            Me.Column = column
            Me.RowCount = rowCount
            Me.ColumnCount = columnCount
        End Sub

        Friend Function Contains(r As Integer, c As Integer) As Boolean
            Dim rowIn = Row = -1 OrElse (r >= Row AndAlso r < Row + RowCount)
            Dim colIn = Column = -1 OrElse (c >= Column AndAlso c < Column + ColumnCount)
            Return rowIn AndAlso colIn
        End Function
    End Class

End Namespace
