' Stand-in for the DevExpress WinForms suite (see README): appearance, look-and-feel, image options
' and formats the designers set. Font and colours are put on the owning control; skin settings are kept.

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum WordWrap
        [Default]
        NoWrap
        Wrap
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
    End Enum

    ''' <summary>Which of an appearance's settings are in force.</summary>
    Public Class AppearanceOptions
        Friend Event Changed As EventHandler
        Private _useFont, _useBackColor, _useForeColor, _useTextOptions, _useBorderColor As Boolean

        Public Property UseFont As Boolean
            Get
                Return _useFont
            End Get
            Set(value As Boolean)
                _useFont = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseBackColor As Boolean
            Get
                Return _useBackColor
            End Get
            Set(value As Boolean)
                _useBackColor = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseForeColor As Boolean
            Get
                Return _useForeColor
            End Get
            Set(value As Boolean)
                _useForeColor = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseTextOptions As Boolean
            Get
                Return _useTextOptions
            End Get
            Set(value As Boolean)
                _useTextOptions = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseBorderColor As Boolean
            Get
                Return _useBorderColor
            End Get
            Set(value As Boolean)
                _useBorderColor = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class TextOptions
        Friend Event Changed As EventHandler
        Private _hAlignment As HorzAlignment
        Private _wordWrap As WordWrap

        Public Property HAlignment As HorzAlignment
            Get
                Return _hAlignment
            End Get
            Set(value As HorzAlignment)
                _hAlignment = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property WordWrap As WordWrap
            Get
                Return _wordWrap
            End Get
            Set(value As WordWrap)
                _wordWrap = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Font, colours and text alignment of a control part. Setting a value switches its Use option on,
    ''' and every change raises Changed so that the owner can show it.
    ''' </summary>
    Public Class AppearanceObject
        Public Event Changed As EventHandler
        Private _font As Font
        Private _backColor, _foreColor, _borderColor As Color
        Private WithEvents _options As New AppearanceOptions
        Private WithEvents _textOptions As New TextOptions

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : _options.UseFont = value IsNot Nothing
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value : _options.UseBackColor = Not value.IsEmpty
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : _options.UseForeColor = Not value.IsEmpty
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value : _options.UseBorderColor = Not value.IsEmpty
            End Set
        End Property
        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return _options
            End Get
        End Property
        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _textOptions
            End Get
        End Property

        Private Sub PartChanged(sender As Object, e As EventArgs) Handles _options.Changed, _textOptions.Changed
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Puts the settings in force on a control: font, colours and, for labels and text boxes, alignment.</summary>
        Friend Sub ApplyTo(c As Control)
            ' Only the font, the fore and back colours and the horizontal alignment reach the
            ' control. BorderColor and TextOptions.WordWrap are kept but never applied, while
            ' DevExpress draws borders and wraps text by them.
            If c Is Nothing Then Return
            If _options.UseFont AndAlso _font IsNot Nothing Then c.Font = _font
            If _options.UseForeColor AndAlso Not _foreColor.IsEmpty Then c.ForeColor = _foreColor
            If _options.UseBackColor AndAlso Not _backColor.IsEmpty Then c.BackColor = _backColor
            If _options.UseTextOptions AndAlso _textOptions.HAlignment <> HorzAlignment.Default Then
                If TypeOf c Is TextBoxBase Then
                    Dim t = TryCast(c, TextBox)
                    If t IsNot Nothing Then t.TextAlign = ToHorizontal(_textOptions.HAlignment)
                ElseIf TypeOf c Is Label Then
                    CType(c, Label).TextAlign = ToContent(_textOptions.HAlignment)
                ElseIf TypeOf c Is ButtonBase Then
                    CType(c, ButtonBase).TextAlign = ToContent(_textOptions.HAlignment)
                End If
            End If
        End Sub

        ''' <summary>The colour a control shows: its own, or where that is transparent the first opaque parent's (else SystemColors.Control).</summary>
        Friend Shared Function ShownBackColor(c As Control) As Color
            Do While c IsNot Nothing AndAlso c.BackColor.A < 255
                c = c.Parent
            Loop
            Return If(c Is Nothing, SystemColors.Control, c.BackColor)
        End Function

        Friend Shared Function ToHorizontal(a As HorzAlignment) As HorizontalAlignment
            Select Case a
                Case HorzAlignment.Center : Return HorizontalAlignment.Center
                Case HorzAlignment.Far : Return HorizontalAlignment.Right
                Case Else : Return HorizontalAlignment.Left
            End Select
        End Function

        Friend Shared Function ToContent(a As HorzAlignment) As ContentAlignment
            Select Case a
                Case HorzAlignment.Center : Return ContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return ContentAlignment.MiddleRight
                Case Else : Return ContentAlignment.MiddleLeft
            End Select
        End Function
    End Class

    ''' <summary>The picture a control or button shows next to its text; Changed tells the owner to show it.</summary>
    Public Class ImageOptions
        Public Event Changed As EventHandler
        Private _image As Image
        Private _alignment As ContentAlignment = ContentAlignment.MiddleCenter

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Alignment As ContentAlignment
            Get
                Return _alignment
            End Get
            Set(value As ContentAlignment)
                _alignment = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Private _svgImage As Svg.SvgImage
        Private _svgImageSize As Size

        Public Property SvgImage As Svg.SvgImage
            Get
                Return _svgImage
            End Get
            Set(value As Svg.SvgImage)
                _svgImage = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SvgImageSize As Size
            Get
                Return _svgImageSize
            End Get
            Set(value As Size)
                _svgImageSize = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The picture to show: Image, or else the SvgImage's picture at SvgImageSize.</summary>
        Friend Function Picture() As Image
            If _image IsNot Nothing Then Return _image
            If _svgImage Is Nothing OrElse _svgImage.Picture Is Nothing Then Return Nothing
            If _svgImageSize.IsEmpty OrElse _svgImageSize = _svgImage.Picture.Size Then Return _svgImage.Picture
            Return New Bitmap(_svgImage.Picture, _svgImageSize)
        End Function
    End Class

    <Serializable>
    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>How a value is shown or edited: a format kind and a .NET format string.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        Friend Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType <> FormatType.None AndAlso FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                Return CType(value, IFormattable).ToString(FormatString, Nothing)
            End If
            Return value.ToString()
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>
    ''' A vector image of the designers' resources. The stand-in draws no vector data: an SvgImage
    ''' made from a picture (the module's resources are pictures) is shown as that picture.
    ''' </summary>
    <Serializable>
    Public Class SvgImage
        Friend ReadOnly Picture As Image

        Public Sub New()
        End Sub

        Public Sub New(picture As Image)
            Me.Picture = picture
        End Sub

        Public Shared Widening Operator CType(picture As Image) As SvgImage
            Return If(picture Is Nothing, Nothing, New SvgImage(picture))
        End Operator
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    ''' <summary>The skin a control asks for; kept, the stand-in draws every control with its WinForms look.</summary>
    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property SkinMaskColor As Color
    End Class

End Namespace
