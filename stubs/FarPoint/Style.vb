' Stand-in for the Spread grid control: styles (alignment, colours, font, lock, cell type) that
' cells, rows, columns, headers and sheets carry, and the named styles the designers declare.
' See README.md in this folder.

Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win.Spread

    Public Enum CellHorizontalAlignment
        General = 0
        Left = 1
        Center = 2
        Right = 3
    End Enum

    Public Enum CellVerticalAlignment
        General = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    ''' <summary>What one cell, row, column or style sets; Nothing/Empty means "taken from the level above".</summary>
    Friend Class StyleData
        Public CellType As BaseCellType
        Public Locked As Boolean?
        Public ForeColor As Color = Color.Empty
        Public BackColor As Color = Color.Empty
        Public Font As Font
        Public HAlign As CellHorizontalAlignment = CellHorizontalAlignment.General
        Public VAlign As CellVerticalAlignment = CellVerticalAlignment.General
        Public Border As Border
        Public VisualStyles As VisualStyles = VisualStyles.Auto
        Public CanFocus As Boolean?
        Public Renderer As ICellRenderer
        ''' <summary>Name of a named style whose look applies below this level's own.</summary>
        Public StyleName As String = ""

        Friend Sub CopyFrom(s As StyleData)
            CellType = s.CellType
            Locked = s.Locked
            ForeColor = s.ForeColor
            BackColor = s.BackColor
            Font = s.Font
            HAlign = s.HAlign
            VAlign = s.VAlign
            Border = s.Border
            VisualStyles = s.VisualStyles
            CanFocus = s.CanFocus
            Renderer = s.Renderer
            StyleName = s.StyleName
        End Sub

        ''' <summary>Clears what a cell sets of its own look (ClearRange with dataOnly False).</summary>
        Friend Sub ClearStyle()
            CopyFrom(New StyleData())
        End Sub
    End Class

    ''' <summary>A style of a sheet, header or footer area, or a named style.</summary>
    Public Class StyleInfo
        Inherits GrapeCity.Spreadsheet.Win.BaseStyleInfo

        Private _parent As String = ""
        Private _name As String = ""

        Public Sub New()
        End Sub

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
            End Set
        End Property

        ''' <summary>Name of the named style this one derives from (kept; the look is read from this style).</summary>
        Public Property Parent As String
            Get
                Return _parent
            End Get
            Set(value As String)
                _parent = value
            End Set
        End Property

        Public Property CellType As BaseCellType
            Get
                Return D.CellType
            End Get
            Set(value As BaseCellType)
                D.CellType = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return D.Font
            End Get
            Set(value As Font)
                D.Font = value
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return D.HAlign
            End Get
            Set(value As CellHorizontalAlignment)
                D.HAlign = value
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return D.VAlign
            End Get
            Set(value As CellVerticalAlignment)
                D.VAlign = value
            End Set
        End Property

        Public Property VisualStyles As VisualStyles
            Get
                Return D.VisualStyles
            End Get
            Set(value As VisualStyles)
                D.VisualStyles = value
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

        ''' <summary>How header cells are painted (kept; the stand-in paints headers flat).</summary>
        Public Property Renderer As ICellRenderer
            Get
                Return D.Renderer
            End Get
            Set(value As ICellRenderer)
                D.Renderer = value
            End Set
        End Property
    End Class

    ''' <summary>A style with a name, kept in a sheet's or control's NamedStyles.</summary>
    Public Class NamedStyle
        Inherits StyleInfo

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Sub New(name As String, parent As String)
            Me.Name = name
            Me.Parent = parent
        End Sub
    End Class

    Public Class NamedStyleCollection
        Inherits System.Collections.ObjectModel.Collection(Of NamedStyle)

        Public Sub AddRange(styles As NamedStyle())
            For Each s In styles
                Add(s)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As NamedStyle
            Get
                Return Me.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property
    End Class

End Namespace

Namespace GrapeCity.Spreadsheet.Win

    ''' <summary>The colours and lock every style has (the designers cast styles to it).</summary>
    Public Class BaseStyleInfo
        Friend D As New FarPoint.Win.Spread.StyleData()

        Public Property Locked As Boolean
            Get
                Return D.Locked.GetValueOrDefault(False)
            End Get
            Set(value As Boolean)
                D.Locked = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return D.ForeColor
            End Get
            Set(value As Color)
                D.ForeColor = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return D.BackColor
            End Get
            Set(value As Color)
                D.BackColor = value
            End Set
        End Property
    End Class

End Namespace
