' Stand-in for the DevComponents control suite (DevComponents.DotNetBar), built on System.Windows.Forms (see README).
' The enumerations and the style objects that the designers set. The styles are kept; the controls use the
' plain parts of them (colours, border, alignment, font) when they draw.

Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Only a few of the suite's members are declared here, and numbering starts at Office2007 = 0,
    ''' so stored numeric values need not match the suite's enumeration.
    ''' </summary>
    Public Enum eDotNetBarStyle
        Office2007 = 0
        Office2010
        StyleManagerControlled
        OfficeMobile2014
    End Enum

    Public Enum eCornerType
        Inherit = 0
        Square = 1
        Rounded = 2
    End Enum

    Public Enum eButtonColor
        BlueOrb = 0
        BlueWithBackground
        Orange
        OrangeWithBackground
        Flat
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox = 0
        RadioButton = 1
    End Enum

    Public Enum eColorSchemePart
        None = 0
        BarBackground
        BarBackground2
        BarDockedBorder
        ItemCheckedBackground
        ItemPressedBackground2
        ItemText
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eBorderType
        None = 0
        SingleLine = 1
    End Enum

    <Flags>
    Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
    End Enum

    Public Enum eStyleBorderType
        None = 0
        Solid = 1
    End Enum

    Public Enum eStyleTextAlignment
        Near = 0
        Center = 1
        Far = 2
    End Enum

    Public Enum eImagePosition
        Left = 0
        Top = 1
    End Enum

    Public Enum eItemAlignment
        Near = 0
        Center = 1
        Far = 2
    End Enum

    Public Enum eOrientation
        Horizontal = 0
        Vertical = 1
    End Enum

    Public Enum eShortcut
        None = 0
        F2 = Keys.F2
        AltDown = Keys.Alt Or Keys.Down
    End Enum

    Public Enum eSplitterStyle
        Office2007 = 0
    End Enum

    Public Enum eStyle
        Metro = 0
    End Enum

    Public Enum eSuperTabStyle
        Office2010BackstageBlue = 0
    End Enum

    Public Enum eSymbolSet
        Awesome = 0
        Material = 1
    End Enum

    Public Enum eTabLayoutType
        FitContainer = 0
        FixedWithNavigationBox = 1
    End Enum

    Public Enum eTabStripAlignment
        Top = 0
    End Enum

    Public Enum eTabStripStyle
        Office2007 = 0
        OneNote
        VS2005Document
    End Enum

    Public Enum eWatermarkBehavior
        HideOnFocus = 0
        HideNonEmpty = 1
        HideNonInteractive = 2
    End Enum

    Public Enum eDockSide
        None = 0
        Document
    End Enum

    ''' <summary>A colour given directly or by a part of the colour scheme.</summary>
    <ComponentModel.TypeConverter(GetType(ComponentModel.ExpandableObjectConverter))>
    Public Class ColorEx
        Public Property Color As Color = Color.Empty
        ''' <summary>
        ''' ColorSchemePart is only stored and never turned into a colour here; in the suite, a part
        ''' other than None takes its colour from the active colour scheme.
        ''' </summary>
        Public Property ColorSchemePart As eColorSchemePart = eColorSchemePart.None
    End Class

    ''' <summary>The look of a panel (PanelEx, TabControlPanel): background, border, text.</summary>
    <ComponentModel.TypeConverter(GetType(ComponentModel.ExpandableObjectConverter))>
    Public Class ItemStyle
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property Border As eBorderType = eBorderType.None
        Public Property BorderSide As eBorderSide = eBorderSide.Left Or eBorderSide.Right Or eBorderSide.Top Or eBorderSide.Bottom
        Public Property Font As Font
        Public Property GradientAngle As Integer
        Public Property MarginLeft As Integer
    End Class

    ''' <summary>The look of an element (background, borders, corners, text alignment).</summary>
    <ComponentModel.TypeConverter(GetType(ComponentModel.ExpandableObjectConverter))>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType = eCornerType.Inherit
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

    ''' <summary>The corner shape of a button; the radius is kept.</summary>
    Public Class RoundRectangleShapeDescriptor
        Public Property CornerSize As Integer = 2
        Public Sub New()
        End Sub
        Public Sub New(cornerSize As Integer)
            Me.CornerSize = cornerSize
        End Sub
    End Class

End Namespace
