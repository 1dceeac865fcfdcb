' Stand-in for the DevComponents control suite (DevComponents.DotNetBar.Controls), built on System.Windows.Forms (see README).
' Check boxes, combo boxes, text boxes, progress bar, group panel and line.

Namespace DevComponents.DotNetBar

    ''' <summary>A small button inside an input control (ButtonCustom, ButtonDropDown …). When the control gives it
    ''' a real button, Visible and Text show on that button and a press raises the control's event.</summary>
    <ComponentModel.TypeConverter(GetType(ComponentModel.ExpandableObjectConverter))>
    Public Class InputButtonSettings
        Private ReadOnly _button As Button

        ''' <summary>
        ''' Without a button (the default here), the settings are only stored: Visible, Text and
        ''' Symbol then change nothing on screen.
        ''' </summary>
        Friend Sub New(Optional button As Button = Nothing)
            _button = button
        End Sub

        ''' <summary>
        ''' Shortcut is only stored in this stub and no key is bound to the button, unlike the
        ''' suite, where typing the shortcut key presses the button.
        ''' </summary>
        Public Property Shortcut As eShortcut

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If _button IsNot Nothing Then _button.Visible = value
            End Set
        End Property
        Private _visible As Boolean

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                ShowCaption()
            End Set
        End Property
        Private _text As String = ""

        ''' <summary>A picture-font glyph; the button shows "…" for it when it has no text.</summary>
        Public Property Symbol As String
            Get
                Return _symbol
            End Get
            Set(value As String)
                _symbol = value
                ShowCaption()
            End Set
        End Property
        Private _symbol As String = ""

        Private Sub ShowCaption()
            If _button Is Nothing Then Return
            ' Where the suite draws the Symbol glyph from its picture font, this stub shows "…"
            ' instead, and only when there is no text; Text "Go" with a symbol set shows "Go". The
            ' width is the measured caption plus 8 pixels, but never under 20.
            _button.Text = If(_text <> "", _text, If(_symbol <> "", "…", ""))
            _button.Width = Math.Max(20, TextRenderer.MeasureText(_button.Text, _button.Font).Width + 8)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A check box; with CheckBoxStyle RadioButton it is drawn and acts as a radio button: a press
    ''' checks it and unchecks the other radio-style CheckBoxX of the same container.</summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Private _checkBoxStyle As eCheckBoxStyle = eCheckBoxStyle.CheckBox

        ''' <summary>
        ''' BackgroundStyle is kept but never read when painting, unlike the suite, which draws the
        ''' control's background and border from it.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' Style is only stored; the stub always draws in the plain Windows look.
        ''' </summary>
        Public Property Style As eDotNetBarStyle

        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return _checkBoxStyle
            End Get
            Set(value As eCheckBoxStyle)
                _checkBoxStyle = value
                AutoCheck = value <> eCheckBoxStyle.RadioButton
                Invalidate()
            End Set
        End Property

        ''' <summary>"Y" when checked, "N" when not; setting "Y" checks the box.</summary>
        Public Property CheckValue As Object
            Get
                Return If(Checked, "Y", "N")
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso String.Equals(value.ToString(), "Y", StringComparison.OrdinalIgnoreCase)
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Private ReadOnly Property IsRadio As Boolean
            Get
                Return _checkBoxStyle = eCheckBoxStyle.RadioButton
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If IsRadio AndAlso Not Checked Then Checked = True
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If IsRadio AndAlso Checked AndAlso Parent IsNot Nothing Then
                For Each other In Parent.Controls.OfType(Of CheckBoxX)()
                    If other IsNot Me AndAlso other.IsRadio AndAlso other.Checked Then other.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            If Not IsRadio Then
                MyBase.OnPaint(pevent)
                Return
            End If
            InvokePaintBackground(Me, pevent)
            Const glyph As Integer = 13
            Dim mark As New Rectangle(0, (Height - glyph) \ 2, glyph, glyph)
            Dim state = If(Checked, ButtonState.Checked, ButtonState.Normal)
            If Not Enabled Then state = state Or ButtonState.Inactive
            ControlPaint.DrawRadioButton(pevent.Graphics, mark, state)
            Dim area As New Rectangle(glyph + 3, 0, Width - glyph - 3, Height)
            TextRenderer.DrawText(pevent.Graphics, Text, Font, area, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            If Focused AndAlso ShowFocusCues Then ControlPaint.DrawFocusRectangle(pevent.Graphics, area)
        End Sub
    End Class

    ''' <summary>A combo box; drawn items show their display text.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        ''' <summary>
        ''' Style and DisabledBackColor are only stored: a disabled box keeps the standard ComboBox
        ''' colours, unlike the suite, which paints it with DisabledBackColor when that is set.
        ''' </summary>
        Public Property Style As eDotNetBarStyle
        Public Property DisabledBackColor As Color = Color.Empty

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor,
                                      TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>A text box with two optional buttons inside (ButtonCustom, ButtonCustom2) that raise
    ''' ButtonCustomClick/ButtonCustom2Click, and a grey watermark text shown while it is empty.</summary>
    Public Class TextBoxX
        Inherits TextBox

        Private ReadOnly _custom As New EdgeButton() With {.Dock = DockStyle.Right, .Visible = False, .Cursor = Cursors.Default, .TabStop = False}
        Private ReadOnly _custom2 As New EdgeButton() With {.Dock = DockStyle.Right, .Visible = False, .Cursor = Cursors.Default, .TabStop = False}
        Private ReadOnly _watermark As New WatermarkView() With {.Visible = False, .Cursor = Cursors.IBeam}
        Private _watermarkBehavior As eWatermarkBehavior = eWatermarkBehavior.HideOnFocus

        Public Sub New()
            ButtonCustom = New InputButtonSettings(_custom)
            ButtonCustom2 = New InputButtonSettings(_custom2)
            Controls.Add(_custom)
            Controls.Add(_custom2)
            Controls.Add(_watermark)
            AddHandler _custom.Click, Sub() RaiseEvent ButtonCustomClick(Me, EventArgs.Empty)
            AddHandler _custom2.Click, Sub() RaiseEvent ButtonCustom2Click(Me, EventArgs.Empty)
            ' A press on the watermark is a press on the text box.
            AddHandler _watermark.MouseDown, Sub(sender, e)
                                                  Focus()
                                                  OnMouseDown(Shifted(e))
                                              End Sub
            AddHandler _watermark.MouseUp, Sub(sender, e) OnMouseUp(Shifted(e))
            AddHandler _watermark.Click, Sub(sender, e) OnClick(e)
            AddHandler _watermark.MouseClick, Sub(sender, e) OnMouseClick(Shifted(e))
        End Sub

        ''' <summary>
        ''' Border is only stored and no border is drawn from it; the suite draws the text box
        ''' border from this style.
        ''' </summary>
        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As InputButtonSettings
        Public Property PreventEnterBeep As Boolean
        ''' <summary>
        ''' DisabledBackColor is only stored: a disabled box keeps the TextBox colours, whereas the
        ''' suite uses this colour for a disabled box when it is set.
        ''' </summary>
        Public Property DisabledBackColor As Color = Color.Empty

        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler

        Public Property WatermarkText As String
            Get
                Return _watermark.Text
            End Get
            Set(value As String)
                _watermark.Text = value
                ShowWatermark()
            End Set
        End Property

        Public Property WatermarkBehavior As eWatermarkBehavior
            Get
                Return _watermarkBehavior
            End Get
            Set(value As eWatermarkBehavior)
                _watermarkBehavior = value
                ShowWatermark()
            End Set
        End Property

        Private Function Shifted(e As MouseEventArgs) As MouseEventArgs
            Return New MouseEventArgs(e.Button, e.Clicks, e.X + _watermark.Left, e.Y + _watermark.Top, e.Delta)
        End Function

        Private Sub ShowWatermark()
            Dim show = _watermark.Text <> "" AndAlso Text = "" AndAlso
                       (_watermarkBehavior <> eWatermarkBehavior.HideOnFocus OrElse Not Focused)
            Dim right = ClientSize.Width - 1
            If _custom.Visible Then right = Math.Min(right, _custom.Left)
            If _custom2.Visible Then right = Math.Min(right, _custom2.Left)
            _watermark.Font = Font
            _watermark.Bounds = New Rectangle(1, 0, Math.Max(0, right - 1), ClientSize.Height)
            _watermark.Visible = show
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ShowWatermark()
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            ShowWatermark()
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            ShowWatermark()
            MyBase.OnLostFocus(e)
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            ShowWatermark()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso PreventEnterBeep AndAlso Not Multiline Then e.SuppressKeyPress = True
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    ''' <summary>The grey watermark text over an empty text box (a plain control, so that searches for labels
    ''' do not take it for one).</summary>
    Friend Class WatermarkView
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.ResizeRedraw, True)
            TabStop = False
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, SystemColors.GrayText,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    ''' <summary>A button small enough to sit inside a text box: drawn as a plain raised box with its text.</summary>
    Friend Class EdgeButton
        Inherits Button

        Private _down As Boolean

        Protected Overrides Sub OnMouseDown(mevent As MouseEventArgs)
            _down = True
            Invalidate()
            MyBase.OnMouseDown(mevent)
        End Sub

        Protected Overrides Sub OnMouseUp(mevent As MouseEventArgs)
            _down = False
            Invalidate()
            MyBase.OnMouseUp(mevent)
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            ControlPaint.DrawButton(pevent.Graphics, ClientRectangle, If(_down, ButtonState.Pushed, ButtonState.Normal))
            TextRenderer.DrawText(pevent.Graphics, Text, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
        End Sub
    End Class

    ''' <summary>A rich text box.</summary>
    Public Class RichTextBoxEx
        Inherits RichTextBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>A progress bar that draws its own bar and, with TextVisible, its Text over it.</summary>
    Public Class ProgressBarX
        Inherits ProgressBar

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>
        ''' BackgroundStyle and Style are ignored by OnPaint below, which always draws a flat bar,
        ''' unlike the suite's styled rendering.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(value As Boolean)
                _textVisible = value
                Invalidate()
            End Set
        End Property
        Private _textVisible As Boolean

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

        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(value As Integer)
                MyBase.Value = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim area = ClientRectangle
            e.Graphics.FillRectangle(SystemBrushes.Window, area)
            Dim span = Maximum - Minimum
            If span > 0 Then
                Dim done = CInt(CLng(area.Width) * (MyBase.Value - Minimum) \ span)
                Using brush As New SolidBrush(If(ForeColor = SystemColors.ControlText, SystemColors.Highlight, ForeColor))
                    e.Graphics.FillRectangle(brush, New Rectangle(area.X, area.Y, done, area.Height))
                End Using
            End If
            e.Graphics.DrawRectangle(SystemPens.ControlDark, New Rectangle(0, 0, Width - 1, Height - 1))
            If _textVisible AndAlso Text <> "" Then
                TextRenderer.DrawText(e.Graphics, Text, Font, area, SystemColors.ControlText,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    ''' <summary>A titled frame around controls; its Style settings are kept.</summary>
    Public Class GroupPanel
        Inherits GroupBox

        ''' <summary>
        ''' Style, StyleMouseDown, StyleMouseOver, CanvasColor and ColorSchemeStyle are only stored;
        ''' the panel draws as a plain GroupBox frame, unlike the suite, which paints its
        ''' background, border and rounded corners from Style.
        ''' </summary>
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public Property CanvasColor As Color = SystemColors.Control
        Public Property ColorSchemeStyle As eDotNetBarStyle
        ''' <summary>
        ''' DisabledBackColor is only stored and not applied when the panel is disabled.
        ''' </summary>
        Public Property DisabledBackColor As Color = Color.Empty
    End Class

    ''' <summary>A straight line across the middle of its bounds (down the middle when it is taller than wide).</summary>
    Public Class Line
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pen As New Pen(If(ForeColor = SystemColors.ControlText, SystemColors.ControlDark, ForeColor))
                If Width >= Height Then
                    e.Graphics.DrawLine(pen, 0, Height \ 2, Width, Height \ 2)
                Else
                    e.Graphics.DrawLine(pen, Width \ 2, 0, Width \ 2, Height)
                End If
            End Using
        End Sub
    End Class

End Namespace
