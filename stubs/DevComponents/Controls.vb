' Stand-in for the DevComponents control suite (DevComponents.DotNetBar), built on System.Windows.Forms (see README).
' Labels, buttons and panels: each is the nearest WinForms control; the suite's style settings are kept.

Namespace DevComponents.DotNetBar

    ''' <summary>A label whose text is placed by TextAlignment (across) and TextLineAlignment (down).</summary>
    Public Class LabelX
        Inherits Label

        Private _textAlignment As StringAlignment = StringAlignment.Near
        Private _textLineAlignment As StringAlignment = StringAlignment.Center

        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' Symbol, SymbolSize and SymbolColor are only stored here; the label draws no symbol,
        ''' whereas DotNetBar's LabelX draws the symbol glyph beside its text.
        ''' </summary>
        Public Property Symbol As String = ""
        Public Property SymbolSize As Single
        Public Property SymbolColor As Color = Color.Empty

        ''' <summary>Whether the text is drawn bold.</summary>
        Public Property FontBold As Boolean
            Get
                Return Font.Bold
            End Get
            Set(value As Boolean)
                Font = New Font(Font, If(value, Font.Style Or FontStyle.Bold, Font.Style And Not FontStyle.Bold))
            End Set
        End Property

        Public Property TextAlignment As StringAlignment
            Get
                Return _textAlignment
            End Get
            Set(value As StringAlignment)
                _textAlignment = value
                TextAlign = Placement(_textAlignment, _textLineAlignment)
            End Set
        End Property

        Public Property TextLineAlignment As StringAlignment
            Get
                Return _textLineAlignment
            End Get
            Set(value As StringAlignment)
                _textLineAlignment = value
                TextAlign = Placement(_textAlignment, _textLineAlignment)
            End Set
        End Property

        Friend Shared Function Placement(across As StringAlignment, down As StringAlignment) As ContentAlignment
            Dim row As Integer = If(down = StringAlignment.Near, 0, If(down = StringAlignment.Center, 1, 2))
            Dim col As Integer = If(across = StringAlignment.Near, 0, If(across = StringAlignment.Center, 1, 2))
            ' ContentAlignment is a bit per cell: TopLeft = 1 ... BottomRight = &H400, four bits per row.
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function
    End Class

    ''' <summary>A push button. With sub-items and AutoExpandOnClick a press opens them as a menu whose entries
    ''' raise their own Click; otherwise a press raises the button's Click.</summary>
    Public Class ButtonX
        Inherits Button

        Private _menu As ContextMenuStrip
        Private ReadOnly _items As New ButtonItem()

        ''' <summary>
        ''' ColorTable, Shape and Style are only stored, so the button keeps the plain WinForms
        ''' look; DotNetBar's ButtonX colours and shapes itself from them.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Shape As RoundRectangleShapeDescriptor
        Public Property Style As eDotNetBarStyle
        ''' <summary>
        ''' Symbol, SymbolSize, SymbolColor, SymbolSet and ImagePosition are kept but never drawn,
        ''' whereas DotNetBar's ButtonX paints the symbol glyph at the chosen position.
        ''' </summary>
        Public Property Symbol As String = ""
        Public Property SymbolSize As Single
        Public Property SymbolColor As Color = Color.Empty
        Public Property SymbolSet As eSymbolSet
        Public Property ImagePosition As eImagePosition
        Public Property AutoExpandOnClick As Boolean

        Public ReadOnly Property SubItems As SubItemsCollection
            Get
                Return _items.SubItems
            End Get
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If AutoExpandOnClick AndAlso SubItems.Count > 0 Then
                If _menu Is Nothing Then _menu = ItemMenu.Create(_items)
                _menu.Show(Me, New Point(0, Height))
                Return
            End If
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _menu IsNot Nothing Then _menu.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A button that picks a colour: a press opens the colour dialog, the chosen colour is shown in
    ''' SelectedColorImageRectangle and kept in SelectedColor.</summary>
    Public Class ColorPickerButton
        Inherits ButtonX

        Private _selectedColor As Color = Color.Empty

        Public Property SelectedColorImageRectangle As Rectangle

        Public Property SelectedColor As Color
            Get
                Return _selectedColor
            End Get
            Set(value As Color)
                If value = _selectedColor Then Return
                _selectedColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' A press here opens the standard WinForms ColorDialog at once, whereas DotNetBar's
        ''' ColorPickerButton first drops down its own colour palette.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            Using dialog As New ColorDialog()
                If Not _selectedColor.IsEmpty Then dialog.Color = _selectedColor
                If dialog.ShowDialog(FindForm()) = DialogResult.OK Then SelectedColor = dialog.Color
            End Using
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim box = SelectedColorImageRectangle
            If box.IsEmpty Then box = New Rectangle(2, 2, 12, 12)
            If Not _selectedColor.IsEmpty Then
                Using brush As New SolidBrush(_selectedColor)
                    e.Graphics.FillRectangle(brush, box)
                End Using
            End If
            e.Graphics.DrawRectangle(SystemPens.ControlDark, box)
        End Sub
    End Class

    ''' <summary>A panel that paints its Style: background colour, border and its text.</summary>
    Public Class PanelEx
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public ReadOnly Property Style As New ItemStyle
        Public Property CanvasColor As Color = SystemColors.Control
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color = Color.Empty

        <ComponentModel.Browsable(True), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim back = Style.BackColor1.Color
            If Not Enabled AndAlso Not DisabledBackColor.IsEmpty Then back = DisabledBackColor
            If back.IsEmpty OrElse back.A = 0 Then Return
            Dim back2 = Style.BackColor2.Color
            Dim area = ClientRectangle
            If area.Width <= 0 OrElse area.Height <= 0 Then Return
            If back2.IsEmpty OrElse back2.A = 0 OrElse back2 = back Then
                Using brush As New SolidBrush(back)
                    e.Graphics.FillRectangle(brush, area)
                End Using
            Else
                Using brush As New Drawing2D.LinearGradientBrush(area, back, back2, Style.GradientAngle)
                    e.Graphics.FillRectangle(brush, area)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Style.Border <> eBorderType.None Then
                Dim edge = If(Style.BorderColor.Color.IsEmpty, SystemColors.ControlDark, Style.BorderColor.Color)
                Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
                Using pen As New Pen(edge)
                    If (Style.BorderSide And eBorderSide.Left) <> 0 Then e.Graphics.DrawLine(pen, r.Left, r.Top, r.Left, r.Bottom)
                    If (Style.BorderSide And eBorderSide.Right) <> 0 Then e.Graphics.DrawLine(pen, r.Right, r.Top, r.Right, r.Bottom)
                    If (Style.BorderSide And eBorderSide.Top) <> 0 Then e.Graphics.DrawLine(pen, r.Left, r.Top, r.Right, r.Top)
                    If (Style.BorderSide And eBorderSide.Bottom) <> 0 Then e.Graphics.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom)
                End Using
            End If
            If Text <> "" Then
                Dim fore = If(Style.ForeColor.Color.IsEmpty, ForeColor, Style.ForeColor.Color)
                Dim area As New Rectangle(Style.MarginLeft + Padding.Left, Padding.Top, Width - Style.MarginLeft - Padding.Horizontal, Height - Padding.Vertical)
                Using format As New StringFormat() With {.Alignment = Style.Alignment, .LineAlignment = StringAlignment.Center},
                      brush As New SolidBrush(fore)
                    e.Graphics.DrawString(Text, If(Style.Font, Font), brush, area, format)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>A splitter bar; its colours are kept settings.</summary>
    Public Class ExpandableSplitter
        Inherits Splitter

        ''' <summary>
        ''' Every colour and scheme part in this class is only stored; the WinForms Splitter base
        ''' paints none of them, whereas DotNetBar's ExpandableSplitter uses them for its
        ''' background, grip and expand button.
        ''' </summary>
        Public Property Style As eSplitterStyle
        Public Property BackColor2 As Color = Color.Empty
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property ExpandFillColor As Color = Color.Empty
        Public Property ExpandFillColorSchemePart As eColorSchemePart
        Public Property ExpandLineColor As Color = Color.Empty
        Public Property ExpandLineColorSchemePart As eColorSchemePart
        Public Property GripDarkColor As Color = Color.Empty
        Public Property GripDarkColorSchemePart As eColorSchemePart
        Public Property GripLightColor As Color = Color.Empty
        Public Property GripLightColorSchemePart As eColorSchemePart
        Public Property HotBackColor As Color = Color.Empty
        Public Property HotBackColor2 As Color = Color.Empty
        Public Property HotBackColor2SchemePart As eColorSchemePart
        Public Property HotBackColorSchemePart As eColorSchemePart
        Public Property HotExpandFillColor As Color = Color.Empty
        Public Property HotExpandFillColorSchemePart As eColorSchemePart
        Public Property HotExpandLineColor As Color = Color.Empty
        Public Property HotExpandLineColorSchemePart As eColorSchemePart
        Public Property HotGripDarkColor As Color = Color.Empty
        Public Property HotGripDarkColorSchemePart As eColorSchemePart
        Public Property HotGripLightColor As Color = Color.Empty
        Public Property HotGripLightColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>A panel that holds items; its layout settings are kept.</summary>
    Public Class ItemPanel
        Inherits Panel

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LayoutOrientation As eOrientation
        Public Property LicenseKey As String = ""
    End Class

End Namespace
