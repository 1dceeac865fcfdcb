' Stand-in for the DevExpress WinForms suite (see README): the editors and plain controls of
' XtraEditors, each built on the nearest System.Windows.Forms control.

Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum ImageAlignToText
        None
        LeftCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum LineLocation
        [Default]
        Center
    End Enum

    Public Enum LabelLineOrientation
        [Default]
        Horizontal
    End Enum

    Public Enum RadioGroupItemsLayout
        [Default]
        Flow
    End Enum

    Public Class XtraUserControl
        Inherits UserControl

        Private WithEvents _appearance As New AppearanceObject

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            _appearance.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>A label; sized to its text by default, with an optional picture and a drawn line.</summary>
    Public Class LabelControl
        Inherits Label

        Private WithEvents _appearance As New AppearanceObject
        Private WithEvents _imageOptions As New DevExpress.Utils.ImageOptions
        Private _autoSizeMode As LabelAutoSizeMode
        Private _imageAlignToText As ImageAlignToText
        Private _lineVisible As Boolean

        Public Sub New()
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property ImageOptions As DevExpress.Utils.ImageOptions
            Get
                Return _imageOptions
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        ''' <summary>Horizontal and Default size the label to its text; None keeps the given size; Vertical keeps the width and wraps.</summary>
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
                If value = LabelAutoSizeMode.Vertical Then FitHeight()
            End Set
        End Property

        Public Property ImageAlignToText As ImageAlignToText
            Get
                Return _imageAlignToText
            End Get
            Set(value As ImageAlignToText)
                _imageAlignToText = value
                ShowImage()
            End Set
        End Property

        Public Property LineVisible As Boolean
            Get
                Return _lineVisible
            End Get
            Set(value As Boolean)
                _lineVisible = value : Invalidate()
            End Set
        End Property

        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public Property LineStyle As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            _appearance.ApplyTo(Me)
        End Sub

        Private Sub ImageChanged(sender As Object, e As EventArgs) Handles _imageOptions.Changed
            ShowImage()
        End Sub

        ''' <summary>A picture beside the text is put at the side ImageAlignToText names, the text after it.</summary>
        Private Sub ShowImage()
            Dim pic = _imageOptions.Picture()
            _leftImage = Nothing
            If pic IsNot Nothing AndAlso _imageAlignToText = ImageAlignToText.LeftCenter Then
                ' Label would draw the picture inside the padding: it is drawn at the edge in OnPaint instead.
                _leftImage = pic
                Image = Nothing
                Padding = New Padding(pic.Width + 3, Padding.Top, Padding.Right, Padding.Bottom)
            Else
                Image = pic
                If pic IsNot Nothing Then ImageAlign = _imageOptions.Alignment
            End If
            Invalidate()
        End Sub
        Private _leftImage As Image

        Private Sub FitHeight()
            If _autoSizeMode <> LabelAutoSizeMode.Vertical OrElse Width <= 0 Then Return
            Dim h = TextRenderer.MeasureText(Text, Font, New Size(Width - Padding.Horizontal, Integer.MaxValue), TextFormatFlags.WordBreak).Height
            Height = h + Padding.Vertical
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FitHeight()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _leftImage IsNot Nothing Then e.Graphics.DrawImage(_leftImage, 0, (Height - _leftImage.Height) \ 2, _leftImage.Width, _leftImage.Height)
            If _lineVisible Then
                ' A horizontal line through the middle, after the text.
                Dim x0 = Math.Min(Width, TextRenderer.MeasureText(Text, Font).Width + 4)
                Using pen As New Pen(SystemColors.ControlDark)
                    pen.DashStyle = LineStyle
                    e.Graphics.DrawLine(pen, x0, Height \ 2, Width, Height \ 2)
                End Using
            End If
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Private WithEvents _appearance As New AppearanceObject
        Private WithEvents _imageOptions As New DevExpress.Utils.ImageOptions

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property ImageOptions As DevExpress.Utils.ImageOptions
            Get
                Return _imageOptions
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            _appearance.ApplyTo(Me)
        End Sub

        Private Sub ImageChanged(sender As Object, e As EventArgs) Handles _imageOptions.Changed
            Image = _imageOptions.Picture()
            If Image IsNot Nothing Then
                ImageAlign = _imageOptions.Alignment
                If ImageAlign <> ContentAlignment.MiddleCenter Then TextImageRelation = TextImageRelation.ImageBeforeText
            End If
        End Sub
    End Class

    ''' <summary>A button that opens its DropDownControl (a PopupMenu) under itself when pressed.</summary>
    Public Class DropDownButton
        Inherits SimpleButton

        Public Property DropDownControl As Object

        ''' <summary>
        ''' Any click on this button opens the menu; the library's DropDownButton by default opens
        ''' it only from the arrow part, and a click on the main part raises Click alone.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim menu = TryCast(DropDownControl, DevExpress.XtraBars.PopupMenu)
            If menu IsNot Nothing Then menu.ShowPopup(PointToScreen(New Point(0, Height)))
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            ' The arrow of the drop-down part.
            Dim x = Width - 12, y = Height \ 2 - 1
            Using b As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                pevent.Graphics.FillPolygon(b, {New Point(x, y), New Point(x + 7, y), New Point(x + 3, y + 4)})
            End Using
        End Sub
    End Class

    ''' <summary>One-line text editor: EditValue is its text; Properties holds mask, password char and read-only state.</summary>
    Public Class TextEdit
        Inherits TextBox

        Private WithEvents _properties As RepositoryItemTextEdit
        Private _normalBackColor As Color = Color.Empty

        Public Sub New()
            _properties = CreateProperties()
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit()
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                ' The getter returns the text shown, so a number or date given to EditValue comes
                ' back as its formatted string; the library's TextEdit keeps the assigned object
                ' in EditValue and shows its text separately.
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", _properties.DisplayFormat.Format(value))
            End Set
        End Property


        Private Sub PropertiesChanged(name As String) Handles _properties.Changed
            Select Case name
                Case NameOf(RepositoryItem.Appearance)
                    _properties.Appearance.ApplyTo(Me)
                Case NameOf(RepositoryItem.ReadOnly)
                    [ReadOnly] = _properties.ReadOnly
                Case NameOf(RepositoryItemTextEdit.PasswordChar)
                    PasswordChar = _properties.PasswordChar
                Case NameOf(RepositoryItem.AutoHeight)
                    AutoSize = _properties.AutoHeight
            End Select
        End Sub

        ''' <summary>A numeric mask lets only digits, sign and decimal point through.</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If _properties.MaskSettings.IsNumeric AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
                Dim m = _properties.MaskSettings.MaskExpression
                Dim allowDot = m = "" OrElse Not (m.StartsWith("d", StringComparison.OrdinalIgnoreCase) OrElse m.Contains("00") AndAlso Not m.Contains("."))
                If Not (e.KeyChar = "-"c OrElse (e.KeyChar = "."c AndAlso allowDot)) Then e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If _properties.AppearanceFocused.Options.UseBackColor Then
                _normalBackColor = BackColor
                BackColor = _properties.AppearanceFocused.BackColor
            End If
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            If Not _normalBackColor.IsEmpty Then
                BackColor = _normalBackColor
                _normalBackColor = Color.Empty
            End If
        End Sub

        ''' <summary>The hint of Properties.NullValuePrompt, drawn over the empty box.</summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            Const WM_PAINT As Integer = &HF
            If m.Msg = WM_PAINT AndAlso TextLength = 0 AndAlso Not Focused AndAlso _properties.NullValuePrompt <> "" Then
                Using g = CreateGraphics()
                    TextRenderer.DrawText(g, _properties.NullValuePrompt, Font, ClientRectangle, SystemColors.GrayText, BackColor,
                                          TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Drop-down list: Properties.Items is its list, EditValue the chosen item (or the typed text);
    ''' TextEditStyle DisableTextEditor makes it a pick-only list, which still shows any text that code gives it.
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Public Event EditValueChanged As EventHandler
        Private WithEvents _properties As RepositoryItemComboBox

        Private _givenText As String = ""

        Public Sub New()
            _properties = New RepositoryItemComboBox(Items)
        End Sub

        ' A pick-only list keeps a text that is none of its items, as DevExpress does.
        Public Overrides Property Text As String
            Get
                If SelectedIndex < 0 AndAlso DropDownStyle = ComboBoxStyle.DropDownList Then Return _givenText
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If DropDownStyle <> ComboBoxStyle.DropDownList OrElse FindStringExact(value) >= 0 Then Return
                SelectedIndex = -1
                _givenText = If(value, "")
                Invalidate()
                OnTextChanged(EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                If SelectedIndex >= 0 Then Return SelectedItem
                If Text = "" Then Return Nothing
                Return Text
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    SelectedIndex = -1
                    Text = ""
                    Return
                End If
                Dim i = Items.IndexOf(value)
                If i < 0 Then i = FindStringExact(value.ToString())
                If i >= 0 Then
                    SelectedIndex = i
                Else
                    SelectedIndex = -1
                    Text = value.ToString()
                End If
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If SelectedIndex >= 0 Then _givenText = ""
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If SelectedIndex < 0 Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If _properties.ReadOnly Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            MyBase.OnDropDown(e)
            If _properties.ReadOnly Then DroppedDown = False
        End Sub

        ' The list draws only its chosen item; a given text is drawn here.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If SelectedIndex >= 0 OrElse _givenText = "" Then Return
            Dim area = New Rectangle(3, 0, Width - SystemInformation.VerticalScrollBarWidth - 6, Height)
            TextRenderer.DrawText(e.Graphics, _givenText, Font, area, If(Focused, SystemColors.HighlightText, ForeColor),
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End Sub

        Private Sub PropertiesChanged(name As String) Handles _properties.Changed
            Select Case name
                Case NameOf(RepositoryItem.Appearance)
                    _properties.Appearance.ApplyTo(Me)
                Case NameOf(RepositoryItemButtonEdit.TextEditStyle)
                    DropDownStyle = If(_properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            End Select
        End Sub
    End Class

    ''' <summary>A drop-down list of check boxes; src only asks whether a control is one.</summary>
    Public Class CheckedComboBoxEdit
        Inherits ComboBox
    End Class

    ''' <summary>
    ''' A check box whose caption is Properties.Caption. Check edits of one parent that share a
    ''' Properties.RadioGroupIndex work as radio buttons: checking one unchecks the others.
    ''' </summary>
    Public Class CheckEdit
        Inherits CheckBox

        Private WithEvents _properties As New RepositoryItemCheckEdit

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Checked = False
                ElseIf TypeOf value Is Boolean Then
                    Checked = CBool(value)
                Else
                    Dim s = value.ToString().Trim()
                    Checked = s = "1" OrElse s.Equals("True", StringComparison.OrdinalIgnoreCase) OrElse s.Equals("Y", StringComparison.OrdinalIgnoreCase)
                End If
            End Set
        End Property

        Private ReadOnly Property InRadioGroup As Boolean
            Get
                Return _properties.RadioGroupIndex >= 0
            End Get
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso InRadioGroup AndAlso Parent IsNot Nothing Then
                For Each c In Parent.Controls.OfType(Of CheckEdit)()
                    If c IsNot Me AndAlso c.Properties.RadioGroupIndex = _properties.RadioGroupIndex Then c.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub

        ''' <summary>
        ''' Click is raised while Checked still holds the state before the click; then the state turns.
        ''' A checked radio-style edit stays checked when clicked again; a read-only one never changes.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            If Not AutoCheck Then MyBase.OnClick(e) : Return
            Dim keep = _properties.ReadOnly OrElse (InRadioGroup AndAlso Checked)
            AutoCheck = False
            Try
                MyBase.OnClick(e)
            Finally
                AutoCheck = True
            End Try
            If Not keep Then Checked = Not Checked
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            If InRadioGroup OrElse _properties.CheckBoxOptions.Style = CheckBoxStyle.SvgRadioButton1 Then
                ' Radio-style check edits show a round glyph.
                pevent.Graphics.Clear(AppearanceObject.ShownBackColor(Me))
                Dim glyph = RadioButtonRenderer.GetGlyphSize(pevent.Graphics, VisualStyles.RadioButtonState.CheckedNormal)
                Dim top = (Height - glyph.Height) \ 2
                RadioButtonRenderer.DrawRadioButton(pevent.Graphics, New Point(0, top),
                    If(Checked, VisualStyles.RadioButtonState.CheckedNormal, VisualStyles.RadioButtonState.UncheckedNormal))
                TextRenderer.DrawText(pevent.Graphics, Text, Font, New Rectangle(glyph.Width + 3, 0, Width - glyph.Width - 3, Height),
                                      If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            Else
                MyBase.OnPaint(pevent)
            End If
        End Sub

        Private Sub PropertiesChanged(name As String) Handles _properties.Changed
            Select Case name
                Case NameOf(RepositoryItemCheckEdit.Caption)
                    Text = _properties.Caption
                Case NameOf(RepositoryItem.Appearance)
                    _properties.Appearance.ApplyTo(Me)
                Case Else
                    Invalidate()
            End Select
        End Sub
    End Class

    ''' <summary>
    ''' A list whose items carry a check box each. Items holds CheckedListBoxItem values; ItemCheck is
    ''' raised after an item's state changed, DrawItem before an item is drawn (its Appearance may be changed).
    ''' </summary>
    Public Class CheckedListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Shadows Event ItemCheck(sender As Object, e As ItemCheckEventArgs)
        Public Shadows Event DrawItem(sender As Object, e As ListBoxDrawItemEventArgs)

        Private ReadOnly _items As CheckedListBoxItemCollection

        Public Sub New()
            _items = New CheckedListBoxItemCollection(Me)
            DrawMode = DrawMode.OwnerDrawFixed
            ItemHeight = 18
            IntegralHeight = False
        End Sub

        Public Property CheckOnClick As Boolean

        Public Shadows ReadOnly Property Items As CheckedListBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property ItemCount As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public ReadOnly Property CheckedItems As List(Of CheckedListBoxItem)
            Get
                Return _items.Where(Function(i) i.CheckState = CheckState.Checked).ToList()
            End Get
        End Property

        Public Sub CheckAll()
            For Each i In _items
                i.CheckState = CheckState.Checked
            Next
        End Sub

        Public Sub UnCheckAll()
            For Each i In _items
                i.CheckState = CheckState.Unchecked
            Next
        End Sub

        Friend Sub ListInsert(index As Integer, item As CheckedListBoxItem)
            MyBase.Items.Insert(index, item)
        End Sub

        Friend Sub ListRemoveAt(index As Integer)
            MyBase.Items.RemoveAt(index)
        End Sub

        Friend Sub ListClear()
            MyBase.Items.Clear()
        End Sub

        Friend Sub ListSet(index As Integer, item As CheckedListBoxItem)
            MyBase.Items(index) = item
        End Sub

        Friend Sub OnItemCheckChanged(item As CheckedListBoxItem)
            Dim index = _items.IndexOf(item)
            If index < 0 Then Return
            Invalidate(GetItemRectangle(index))
            RaiseEvent ItemCheck(Me, New ItemCheckEventArgs(index, item.CheckState))
        End Sub

        Private Shared Function GlyphWidth() As Integer
            Return 16
        End Function

        Private Sub Toggle(index As Integer)
            If index < 0 OrElse index >= _items.Count Then Return
            Dim item = _items(index)
            item.CheckState = If(item.CheckState = CheckState.Checked, CheckState.Unchecked, CheckState.Checked)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim index = IndexFromPoint(e.Location)
            If index < 0 Then Return
            If CheckOnClick OrElse e.X < GlyphWidth() + 2 Then Toggle(index)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.KeyChar = " "c Then Toggle(SelectedIndex) : e.Handled = True
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            If e.Index < 0 OrElse e.Index >= _items.Count Then Return
            Dim item = _items(e.Index)
            Dim args As New ListBoxDrawItemEventArgs(item.ToString())
            RaiseEvent DrawItem(Me, args)
            Dim selected = (e.State And DrawItemState.Selected) = DrawItemState.Selected
            Using back As New SolidBrush(If(selected, SystemColors.Highlight, If(args.Appearance.Options.UseBackColor, args.Appearance.BackColor, BackColor)))
                e.Graphics.FillRectangle(back, e.Bounds)
            End Using
            Dim state = If(item.CheckState = CheckState.Checked, VisualStyles.CheckBoxState.CheckedNormal,
                        If(item.CheckState = CheckState.Indeterminate, VisualStyles.CheckBoxState.MixedNormal, VisualStyles.CheckBoxState.UncheckedNormal))
            Dim glyph = CheckBoxRenderer.GetGlyphSize(e.Graphics, state)
            CheckBoxRenderer.DrawCheckBox(e.Graphics, New Point(e.Bounds.X + 2, e.Bounds.Y + (e.Bounds.Height - glyph.Height) \ 2), state)
            Dim fore = If(selected, SystemColors.HighlightText, If(args.Appearance.Options.UseForeColor, args.Appearance.ForeColor, ForeColor))
            Dim textRect As New Rectangle(e.Bounds.X + GlyphWidth() + 4, e.Bounds.Y, e.Bounds.Width - GlyphWidth() - 4, e.Bounds.Height)
            TextRenderer.DrawText(e.Graphics, args.Item, If(args.Appearance.Font, Font), textRect, fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ListBoxDrawItemEventArgs
        Inherits EventArgs

        Public Sub New(item As Object)
            Me.Item = item
            Appearance = New AppearanceObject()
        End Sub

        ''' <summary>The item's text.</summary>
        Public ReadOnly Property Item As Object
        ''' <summary>Colours and font to draw this item with; a handler may change them.</summary>
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    ''' <summary>Shows a colour (Color / EditValue) with its RGB values; a click opens the colour dialog.</summary>
    Public Class ColorEdit
        Inherits Control

        Private _color As Color = Color.Empty

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            Size = New Size(120, 20)
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemColorEdit

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                If _color = value Then Return
                _color = value
                Invalidate()
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _color
            End Get
            Set(value As Object)
                If TypeOf value Is Color Then
                    Color = CType(value, Color)
                ElseIf TypeOf value Is Integer Then
                    Color = Color.FromArgb(CInt(value))
                Else
                    Color = Color.Empty
                End If
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            ' A click opens the standard Windows colour dialog here; the library's ColorEdit drops
            ' down its own colour picker under the box instead.
            If Properties.ReadOnly Then Return
            Using dlg As New ColorDialog With {.Color = If(_color.IsEmpty, Color.White, _color), .FullOpen = True}
                If dlg.ShowDialog(FindForm()) = DialogResult.OK Then Color = dlg.Color
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim swatch As New Rectangle(3, 3, Height - 6, Height - 6)
            If Not _color.IsEmpty Then
                Using b As New SolidBrush(_color)
                    e.Graphics.FillRectangle(b, swatch)
                End Using
            End If
            e.Graphics.DrawRectangle(SystemPens.ControlDark, swatch)
            Dim txt = If(_color.IsEmpty, "", $"{_color.R}, {_color.G}, {_color.B}")
            TextRenderer.DrawText(e.Graphics, txt, Font, New Rectangle(swatch.Right + 4, 0, Width - swatch.Right - 20, Height), ForeColor,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            ControlPaint.DrawComboButton(e.Graphics, New Rectangle(Width - 17, 1, 16, Height - 2), ButtonState.Normal)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
    End Class

    ''' <summary>
    ''' A date picker whose EditValue may be empty (Nothing, shown blank); DateTime is the date or
    ''' Date.MinValue when empty. ReadOnly keeps the date from being changed.
    ''' </summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Private WithEvents _properties As New RepositoryItemDateEdit
        Private _isNull As Boolean
        Private _setting As Boolean
        Private _readOnly As Boolean

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            _isNull = True
            ShowFormat()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If _isNull Then Return Nothing
                Return Value
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) OrElse (TypeOf value Is String AndAlso CStr(value).Trim() = "") Then
                    SetNull()
                Else
                    DateTime = CDate(value)
                End If
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return If(_isNull, Date.MinValue, Value)
            End Get
            Set(value As Date)
                If value < MinDate OrElse value > MaxDate Then SetNull() : Return
                _setting = True
                Try
                    _isNull = False
                    Me.Value = value
                    ShowFormat()
                Finally
                    _setting = False
                End Try
            End Set
        End Property

        Private Sub SetNull()
            If _isNull Then Return
            _isNull = True
            ShowFormat()
        End Sub

        Private Function DisplayFormatString() As String
            Dim f = _properties.DisplayFormat
            If f.FormatType = FormatType.DateTime AndAlso f.FormatString <> "" Then Return f.FormatString
            ' When no date format is set, this stub shows yyyy-MM-dd; the library's DateEdit falls
            ' back to the current culture's short date pattern.
            Return "yyyy-MM-dd"
        End Function

        Private Sub ShowFormat()
            CustomFormat = If(_isNull, " ", DisplayFormatString())
        End Sub

        Private _lastValue As Date

        Protected Overrides Sub OnValueChanged(eventargs As EventArgs)
            If _setting Then
                _lastValue = Value
                MyBase.OnValueChanged(eventargs)
                Return
            End If
            If _readOnly Then
                ' A read-only editor takes the picked date back.
                _setting = True
                Try
                    Value = _lastValue
                Finally
                    _setting = False
                End Try
                Return
            End If
            _lastValue = Value
            _isNull = False
            ShowFormat()
            MyBase.OnValueChanged(eventargs)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If _readOnly Then e.SuppressKeyPress = True : e.Handled = True : Return
            If (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back) Then SetNull() : e.Handled = True : Return
            MyBase.OnKeyDown(e)
        End Sub

        Private Sub PropertiesChanged(name As String) Handles _properties.Changed
            Select Case name
                Case NameOf(RepositoryItem.Appearance)
                    _properties.Appearance.ApplyTo(Me)
                Case NameOf(RepositoryItem.ReadOnly)
                    _readOnly = _properties.ReadOnly
            End Select
        End Sub
    End Class

    ''' <summary>A number box with up/down arrows; Properties.MinValue/MaxValue bound it (both 0: no bound).</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Private WithEvents _properties As New RepositoryItemSpinEdit

        Public Sub New()
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
            DecimalPlaces = 0
        End Sub

        Public ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = If(value Is Nothing OrElse IsDBNull(value), 0D, CDec(value))
            End Set
        End Property


        Private Sub PropertiesChanged(name As String) Handles _properties.Changed
            Select Case name
                Case NameOf(RepositoryItemSpinEdit.MinValue), NameOf(RepositoryItemSpinEdit.MaxValue)
                    If _properties.MinValue = 0D AndAlso _properties.MaxValue = 0D Then
                        Minimum = Decimal.MinValue : Maximum = Decimal.MaxValue
                    ElseIf _properties.MinValue <= _properties.MaxValue Then
                        Minimum = Decimal.MinValue
                        Maximum = _properties.MaxValue
                        Minimum = _properties.MinValue
                    End If
                Case NameOf(RepositoryItemSpinEdit.IsFloatValue)
                    DecimalPlaces = If(_properties.IsFloatValue, 2, 0)
                Case NameOf(RepositoryItem.Appearance)
                    _properties.Appearance.ApplyTo(Me)
                Case NameOf(RepositoryItem.ReadOnly)
                    [ReadOnly] = _properties.ReadOnly
            End Select
        End Sub
    End Class

    ''' <summary>
    ''' A set of radio buttons made from Properties.Items; SelectedIndex is the checked one and
    ''' EditValue its item's Value.
    ''' </summary>
    Public Class RadioGroup
        Inherits Panel

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler
        Private WithEvents _properties As New RepositoryItemRadioGroup
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _selectedIndex As Integer = -1
        Private _pendingValue As Object

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _properties
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= _buttons.Count Then value = -1
                If value = _selectedIndex Then Return
                _selectedIndex = value
                For i = 0 To _buttons.Count - 1
                    _buttons(i).Checked = i = value
                Next
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If _selectedIndex < 0 Then Return _pendingValue
                Return _properties.Items(_selectedIndex).Value
            End Get
            Set(value As Object)
                _pendingValue = value
                SelectedIndex = _properties.Items.GetItemIndexByValue(value)
            End Set
        End Property

        Private Sub PropertiesChanged(name As String) Handles _properties.Changed
            Select Case name
                Case NameOf(RepositoryItemRadioGroup.Items)
                    BuildButtons()
                Case NameOf(RepositoryItemRadioGroup.ItemsLayout)
                    PerformLayout()
                Case NameOf(RepositoryItem.Appearance)
                    _properties.Appearance.ApplyTo(Me)
            End Select
        End Sub

        Private Sub BuildButtons()
            For Each b In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            _selectedIndex = -1
            For Each item In _properties.Items
                Dim b As New RadioButton With {.Text = item.Description, .AutoSize = True, .Tag = item}
                AddHandler b.CheckedChanged, AddressOf ButtonCheckedChanged
                _buttons.Add(b)
                Controls.Add(b)
            Next
            If _pendingValue IsNot Nothing Then
                Dim i = _properties.Items.GetItemIndexByValue(_pendingValue)
                If i >= 0 Then _selectedIndex = i : _buttons(i).Checked = True
            End If
            PerformLayout()
        End Sub

        Private Sub ButtonCheckedChanged(sender As Object, e As EventArgs)
            Dim b = CType(sender, RadioButton)
            If b.Checked Then SelectedIndex = _buttons.IndexOf(b)
        End Sub

        ''' <summary>Flow puts the buttons side by side at their own width; the default layout gives each an equal share of the width.</summary>
        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If _buttons.Count = 0 Then Return
            Dim area = DisplayRectangle
            Dim x = area.X + 3
            If _properties.ItemsLayout = RadioGroupItemsLayout.Flow Then
                For Each b In _buttons
                    b.Location = New Point(x, area.Y + (area.Height - b.Height) \ 2)
                    x += b.Width + 6
                Next
            Else
                Dim w = Math.Max(1, (area.Width - 6) \ _buttons.Count), h = area.Height
                For i = 0 To _buttons.Count - 1
                    Dim b = _buttons(i)
                    b.AutoSize = False
                    b.Size = New Size(Math.Max(1, w - 4), Math.Min(h, Math.Max(b.PreferredSize.Height, Font.Height + 4)))
                    b.Location = New Point(area.X + 3 + i * w, area.Y + (h - b.Height) \ 2)
                Next
            End If
        End Sub
    End Class

    Public Class PictureEdit
        Inherits PictureBox

        Public ReadOnly Property Properties As New RepositoryItemPictureEdit
    End Class

    ''' <summary>
    ''' A framed group with a caption bar: the caption is drawn with AppearanceCaption's font, the
    ''' children keep the group's own font.
    ''' </summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Private WithEvents _appearance As New AppearanceObject
        Private WithEvents _appearanceCaption As New AppearanceObject
        Private _showCaption As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property AppearanceCaption As AppearanceObject
            Get
                Return _appearanceCaption
            End Get
        End Property

        Public ReadOnly Property CaptionImageOptions As New DevExpress.Utils.ImageOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value : PerformLayout() : Invalidate()
            End Set
        End Property

        Private ReadOnly Property CaptionFont As Font
            Get
                Return If(_appearanceCaption.Options.UseFont AndAlso _appearanceCaption.Font IsNot Nothing, _appearanceCaption.Font, Font)
            End Get
        End Property

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return If(_showCaption, Math.Max(21, CaptionFont.Height + 6), 1)
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(2, CaptionHeight + 1, Math.Max(0, Width - 4), Math.Max(0, Height - CaptionHeight - 3))
            End Get
        End Property

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            _appearance.ApplyTo(Me)
        End Sub

        Private Sub CaptionChanged(sender As Object, e As EventArgs) Handles _appearanceCaption.Changed
            PerformLayout()
            Invalidate()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.Clear(AppearanceObject.ShownBackColor(Me))
            Dim border = SystemColors.ControlDark
            If _showCaption Then
                Dim bar As New Rectangle(0, 0, Width - 1, CaptionHeight)
                Using b As New SolidBrush(ControlPaint.Light(SystemColors.Control, 0.3!))
                    g.FillRectangle(b, bar)
                End Using
                Dim fore = If(_appearanceCaption.Options.UseForeColor, _appearanceCaption.ForeColor, ForeColor)
                TextRenderer.DrawText(g, Text, CaptionFont, New Rectangle(6, 0, Width - 12, CaptionHeight), If(Enabled, fore, SystemColors.GrayText),
                                      TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                Using p As New Pen(border)
                    g.DrawLine(p, 0, CaptionHeight, Width - 1, CaptionHeight)
                End Using
            End If
            Using p As New Pen(border)
                g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A panel drawn with a thin border unless BorderStyle is NoBorder.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private WithEvents _appearance As New AppearanceObject
        Private _borderStyle As BorderStyles = BorderStyles.Default

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            _appearance.ApplyTo(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>The items of a CheckedListBoxControl; Add(value) makes an unchecked item of a value.</summary>
    Public Class CheckedListBoxItemCollection
        Inherits ObjectModel.Collection(Of CheckedListBoxItem)

        Private ReadOnly _owner As CheckedListBoxControl

        Friend Sub New(owner As CheckedListBoxControl)
            _owner = owner
        End Sub

        Public Overloads Function Add(value As Object) As Integer
            MyBase.Add(New CheckedListBoxItem(value))
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            If _owner IsNot Nothing Then _owner.ListInsert(index, item)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As CheckedListBoxItem)
            MyBase.SetItem(index, item)
            item.Owner = _owner
            If _owner IsNot Nothing Then _owner.ListSet(index, item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            If _owner IsNot Nothing Then _owner.ListRemoveAt(index)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each i In Me
                i.Owner = Nothing
            Next
            MyBase.ClearItems()
            If _owner IsNot Nothing Then _owner.ListClear()
        End Sub
    End Class

End Namespace
