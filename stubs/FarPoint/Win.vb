' Stand-in for the Spread grid control (FarPoint.Win): the shared enums, borders and pictures
' that the grid's styles and cell types take. Built on System.Drawing; see README.md in this folder.

Imports System.Drawing.Drawing2D

Namespace FarPoint.Win

    ''' <summary>Whether a cell, row or column is drawn with the system's visual styles.</summary>
    Public Enum VisualStyles
        Auto = 0
        [On] = 1
        Off = 2
        [True] = 1
    End Enum

    ''' <summary>
    ''' Only Normal is declared in this stub, while Spread's RenderStyle for pictures also has
    ''' Stretch and Tile.
    ''' </summary>
    Public Enum RenderStyle
        Normal = 0
    End Enum

    ''' <summary>
    ''' Only Default and Left are declared here, while Spread's FarPoint.Win.HorizontalAlignment
    ''' also has Center and Right.
    ''' </summary>
    Public Enum HorizontalAlignment
        [Default] = 0
        Left = 1
    End Enum

    ''' <summary>
    ''' Only Default and Top are declared here, while Spread's FarPoint.Win.VerticalAlignment also
    ''' has Center and Bottom.
    ''' </summary>
    Public Enum VerticalAlignment
        [Default] = 0
        Top = 1
    End Enum

    ''' <summary>Which side of a combo cell its drop-down button sits on.</summary>
    Public Enum ButtonAlign
        Right = 0
        Left = 1
    End Enum

    Public Enum RadioOrientation
        Vertical = 0
        Horizontal = 1
    End Enum

    Public Enum ComplexBorderSideStyle
        None = 0
        ThinLine = 1
        MediumLine = 2
        ThickLine = 3
        Dashed = 4
        Dotted = 5
        Thick = 6
    End Enum

    ''' <summary>A cell border: draws itself inside the cell's rectangle.</summary>
    Public MustInherit Class Border
        Friend MustOverride Sub Paint(g As Graphics, r As Rectangle)
    End Class

    ''' <summary>A plain line on the chosen sides of a cell.</summary>
    Public Class LineBorder
        Inherits Border

        Public Property Color As Color
        Public Property Thickness As Integer
        Public Property Left As Boolean
        Public Property Top As Boolean
        Public Property Right As Boolean
        Public Property Bottom As Boolean

        Public Sub New(color As Color, thickness As Integer, left As Boolean, top As Boolean, right As Boolean, bottom As Boolean)
            Me.Color = color
            Me.Thickness = thickness
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub

        Friend Overrides Sub Paint(g As Graphics, r As Rectangle)
            Using p As New Pen(Color, Math.Max(1, Thickness))
                If Left Then g.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom - 1)
                If Top Then g.DrawLine(p, r.Left, r.Top, r.Right - 1, r.Top)
                If Right Then g.DrawLine(p, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
                If Bottom Then g.DrawLine(p, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
            End Using
        End Sub
    End Class

    ''' <summary>One side of a ComplexBorder: a line style and colour.</summary>
    Public Class ComplexBorderSide
        Public Property Style As ComplexBorderSideStyle
        Public Property Color As Color

        Public Sub New(style As ComplexBorderSideStyle)
            Me.New(style, Color.Black)
        End Sub

        Public Sub New(style As ComplexBorderSideStyle, color As Color)
            Me.Style = style
            Me.Color = color
        End Sub

        Friend Sub Draw(g As Graphics, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
            If Style = ComplexBorderSideStyle.None Then Return
            Dim w As Single = 1
            Select Case Style
                Case ComplexBorderSideStyle.MediumLine : w = 2
                Case ComplexBorderSideStyle.ThickLine, ComplexBorderSideStyle.Thick : w = 3
            End Select
            Using p As New Pen(If(Color.IsEmpty, Color.Black, Color), w)
                If Style = ComplexBorderSideStyle.Dashed Then p.DashStyle = DashStyle.Dash
                If Style = ComplexBorderSideStyle.Dotted Then p.DashStyle = DashStyle.Dot
                g.DrawLine(p, x1, y1, x2, y2)
            End Using
        End Sub
    End Class

    ''' <summary>A border with its own style on each side (left, top, right, bottom, inner).</summary>
    Public Class ComplexBorder
        Inherits Border

        Public Property Left As ComplexBorderSide
        Public Property Top As ComplexBorderSide
        Public Property Right As ComplexBorderSide
        Public Property Bottom As ComplexBorderSide
        Public Property Diagonal As ComplexBorderSide
        Public Property DiagonalUp As Boolean
        Public Property DiagonalDown As Boolean

        Public Sub New(left As ComplexBorderSide, top As ComplexBorderSide, right As ComplexBorderSide, bottom As ComplexBorderSide, diagonal As ComplexBorderSide, diagonalUp As Boolean, diagonalDown As Boolean)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
            Me.Diagonal = diagonal
            Me.DiagonalUp = diagonalUp
            Me.DiagonalDown = diagonalDown
        End Sub

        Friend Overrides Sub Paint(g As Graphics, r As Rectangle)
            If Left IsNot Nothing Then Left.Draw(g, r.Left, r.Top, r.Left, r.Bottom - 1)
            If Top IsNot Nothing Then Top.Draw(g, r.Left, r.Top, r.Right - 1, r.Top)
            If Right IsNot Nothing Then Right.Draw(g, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
            If Bottom IsNot Nothing Then Bottom.Draw(g, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
            If Diagonal IsNot Nothing Then
                If DiagonalUp Then Diagonal.Draw(g, r.Left, r.Bottom - 1, r.Right - 1, r.Top)
                If DiagonalDown Then Diagonal.Draw(g, r.Left, r.Top, r.Right - 1, r.Bottom - 1)
            End If
        End Sub
    End Class

    ''' <summary>An image with how it is laid in a cell (the designers set it as a background).</summary>
    Public Class Picture
        Public Property Image As Image
        Public Property Style As RenderStyle
        Public Property TransparencyColor As Color
        Public Property TransparencyTolerance As Integer
        Public Property AlignHorz As HorizontalAlignment
        Public Property AlignVert As VerticalAlignment

        Public Sub New(image As Image, style As RenderStyle, transparencyColor As Color, transparencyTolerance As Integer, alignHorz As HorizontalAlignment, alignVert As VerticalAlignment)
            Me.Image = image
            Me.Style = style
            Me.TransparencyColor = transparencyColor
            Me.TransparencyTolerance = transparencyTolerance
            Me.AlignHorz = alignHorz
            Me.AlignVert = alignVert
        End Sub
    End Class

End Namespace
