' Stand-in for the Spread grid control (FarPoint.Win.Spread.CellType): the cell types that say how
' a cell shows its value, turns typed text into a value and is edited, and the header renderers
' the designers set. See README.md in this folder.

Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace FarPoint.Win

    ''' <summary>The states of a check-box cell that each take an image.</summary>
    Public Enum CheckBoxPictureIndex
        UncheckedEnabled = 0
        CheckedEnabled = 1
        UncheckedDisabled = 2
        CheckedDisabled = 3
        UncheckedFocused = 4
        CheckedFocused = 5
        UncheckedMouseOver = 6
        CheckedMouseOver = 7
        UncheckedPressed = 8
        CheckedPressed = 9
    End Enum

End Namespace

Namespace FarPoint.Win.Spread.CellType

    ''' <summary>Anything a style can paint its cells with.</summary>
    Public Interface ICellRenderer
    End Interface

    ''' <summary>How a cell of this type is edited in place.</summary>
    Friend Enum EditorKind
        None
        Text
        Combo
        Check
        Button
        Options
    End Enum

    ''' <summary>What all cell types share: value to text, text to value, and drawing.</summary>
    Public MustInherit Class BaseCellType
        Implements ICellRenderer

        Friend Overridable ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Text
            End Get
        End Property

        ''' <summary>The text a cell of this type shows for a value.</summary>
        Friend Overridable Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToString("yyyy-MM-dd"), d.ToString("yyyy-MM-dd HH:mm:ss"))
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>The value a cell of this type keeps for typed text.</summary>
        Friend Overridable Function Parse(text As String) As Object
            Return text
        End Function

        ''' <summary>Whether a typed character may go into the cell's editor.</summary>
        Friend Overridable Function AcceptsChar(ch As Char) As Boolean
            Return True
        End Function

        ''' <summary>Draws the cell's content (background, borders and grid lines are drawn by the grid).</summary>
        Friend Overridable Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            DrawText(g, r, text, font, fore, h, v, wrap)
        End Sub

        Friend Shared Sub DrawText(g As Graphics, r As Rectangle, text As String, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            If String.IsNullOrEmpty(text) Then Return
            Dim flags = TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis Or TextFormatFlags.PreserveGraphicsClipping
            Select Case h
                Case CellHorizontalAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                Case CellHorizontalAlignment.Right : flags = flags Or TextFormatFlags.Right
                Case Else : flags = flags Or TextFormatFlags.Left
            End Select
            Select Case v
                Case CellVerticalAlignment.Top : flags = flags Or TextFormatFlags.Top
                Case CellVerticalAlignment.Bottom : flags = flags Or TextFormatFlags.Bottom
                Case Else : flags = flags Or TextFormatFlags.VerticalCenter
            End Select
            If wrap Then flags = flags Or TextFormatFlags.WordBreak Else flags = flags Or TextFormatFlags.SingleLine
            Dim inner = Rectangle.Inflate(r, -2, 0)
            TextRenderer.DrawText(g, text, font, inner, fore, flags)
        End Sub

        ''' <summary>The type's own name, as the code compares it (e.g. "CheckBoxCellType").</summary>
        Public Overrides Function ToString() As String
            Return Me.GetType().Name
        End Function
    End Class

    ''' <summary>Shows the value as text; numbers and dates keep their type.</summary>
    Public Class GeneralCellType
        Inherits BaseCellType

        Friend Overrides Function Parse(text As String) As Object
            Dim d As Double
            If text <> "" AndAlso Not text.StartsWith("0") AndAlso Double.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, d) Then Return d
            Return text
        End Function
    End Class

    ''' <summary>Plain text; Static cells only show their text.</summary>
    Public Class TextCellType
        Inherits BaseCellType

        Public Property MaxLength As Integer = 255
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean
        Public Property [Static] As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property PasswordChar As Char

        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return If([Static], EditorKind.None, EditorKind.Text)
            End Get
        End Property

        Friend Overrides Function Parse(text As String) As Object
            If MaxLength > 0 AndAlso text IsNot Nothing AndAlso text.Length > MaxLength Then text = text.Substring(0, MaxLength)
            Return text
        End Function

        Friend Overrides Function Format(value As Object) As String
            Dim s = MyBase.Format(value)
            If PasswordChar <> Nothing AndAlso PasswordChar <> ChrW(0) Then Return New String(PasswordChar, s.Length)
            Return s
        End Function
    End Class

    ''' <summary>Rich text: the value is RTF; the cell shows its text, each run in its own text and highlight colours.</summary>
    Public Class RichTextCellType
        Inherits TextCellType

        ''' <summary>A piece of the text with its colours (Empty: the cell's own).</summary>
        Private Class Run
            Public Text As String
            Public Fore As Color
            Public Back As Color
        End Class

        Friend Overrides Function Format(value As Object) As String
            Dim s = MyBase.Format(value)
            If Not s.StartsWith("{\rtf") Then Return s
            Return String.Concat(Runs(s).Select(Function(x) x.Text))
        End Function

        ''' <summary>Lays the runs out word by word (wrapping when asked), fills each highlight and draws each run in its colour.</summary>
        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            ' Only colours come from the RTF: bold, italic, font faces and sizes are dropped and
            ' every run is drawn in the cell's font, while Spread's rich-text cell renders them.
            Dim s = MyBase.Format(value)
            If Not s.StartsWith("{\rtf") Then
                MyBase.Paint(g, r, value, text, font, fore, h, v, wrap)
                Return
            End If
            Const flags = TextFormatFlags.NoPrefix Or TextFormatFlags.NoPadding Or TextFormatFlags.SingleLine Or TextFormatFlags.PreserveGraphicsClipping
            Dim inner = Rectangle.Inflate(r, -2, 0)
            Dim lineH = TextRenderer.MeasureText(g, "가", font, Size.Empty, flags).Height
            ' Each line is a list of (x, width, piece, run).
            Dim lines As New List(Of List(Of Tuple(Of Integer, Integer, String, Run))) From {New List(Of Tuple(Of Integer, Integer, String, Run))}
            Dim x = 0
            For Each run In Runs(s)
                For Each piece In Regex.Split(run.Text, "(\n| +)").Where(Function(p) p <> "")
                    If piece = vbLf Then
                        lines.Add(New List(Of Tuple(Of Integer, Integer, String, Run)))
                        x = 0
                        Continue For
                    End If
                    Dim w = TextRenderer.MeasureText(g, piece, font, Size.Empty, flags).Width
                    If wrap AndAlso x > 0 AndAlso x + w > inner.Width AndAlso piece.Trim() <> "" Then
                        lines.Add(New List(Of Tuple(Of Integer, Integer, String, Run)))
                        x = 0
                    End If
                    lines.Last().Add(Tuple.Create(x, w, piece, run))
                    x += w
                Next
            Next
            Dim y = inner.Top
            If v = CellVerticalAlignment.Center OrElse v = CellVerticalAlignment.General Then y += (inner.Height - lines.Count * lineH) \ 2
            If v = CellVerticalAlignment.Bottom Then y = inner.Bottom - lines.Count * lineH
            For Each line In lines
                Dim width = If(line.Count = 0, 0, line.Last().Item1 + line.Last().Item2)
                Dim left = inner.Left + If(h = CellHorizontalAlignment.Center, (inner.Width - width) \ 2, If(h = CellHorizontalAlignment.Right, inner.Width - width, 0))
                For Each p In line
                    Dim box As New Rectangle(left + p.Item1, y, p.Item2, lineH)
                    If Not p.Item4.Back.IsEmpty Then
                        Using b As New SolidBrush(p.Item4.Back)
                            g.FillRectangle(b, box)
                        End Using
                    End If
                    TextRenderer.DrawText(g, p.Item3, font, box, If(p.Item4.Fore.IsEmpty, fore, p.Item4.Fore), flags)
                Next
                y += lineH
            Next
        End Sub

        Private Shared ReadOnly ControlWord As New Regex("\G\\([a-z]+)(-?\d+)? ?")

        ''' <summary>
        ''' The text of RTF in runs of one text colour (\cf) and one highlight (\highlight, \cb): groups, \uN with \ucN,
        ''' \'hh bytes in the \ansicpg code page, \par \line \tab and escaped characters; other destinations are skipped.
        ''' </summary>
        Private Shared Function Runs(rtf As String) As List(Of Run)
            Dim result As New List(Of Run)
            Dim table As New List(Of Color)
            Dim entry = Color.Empty
            Dim codePage = 1252
            Dim bytes As New List(Of Byte)
            ' The state of each open group: text colour, highlight, skipped, in the colour table, characters after \u.
            Dim stack As New Stack(Of Integer())
            Dim st = {0, 0, 0, 0, 1}
            Dim skipChars = 0
            Dim add = Sub(t As String)
                          If skipChars > 0 Then
                              skipChars -= 1
                              Return
                          End If
                          If st(2) = 1 Then Return
                          Dim f = If(st(0) > 0 AndAlso st(0) < table.Count, table(st(0)), Color.Empty)
                          Dim b = If(st(1) > 0 AndAlso st(1) < table.Count, table(st(1)), Color.Empty)
                          If result.Count > 0 AndAlso result.Last().Fore = f AndAlso result.Last().Back = b Then
                              result.Last().Text &= t
                          Else
                              result.Add(New Run With {.Text = t, .Fore = f, .Back = b})
                          End If
                      End Sub
            Dim flush = Sub()
                            If bytes.Count = 0 Then Return
                            Dim t = System.Text.Encoding.GetEncoding(codePage).GetString(bytes.ToArray())
                            bytes.Clear()
                            For Each c In t
                                add(c)
                            Next
                        End Sub
            Dim i = 0
            While i < rtf.Length
                Dim ch = rtf(i)
                If ch = "\"c AndAlso i + 3 < rtf.Length AndAlso rtf(i + 1) = "'"c Then
                    If skipChars > 0 Then
                        skipChars -= 1
                    ElseIf st(2) = 0 Then
                        bytes.Add(Convert.ToByte(rtf.Substring(i + 2, 2), 16))
                    End If
                    i += 4
                    Continue While
                End If
                flush()
                If ch = "{"c Then
                    stack.Push(CType(st.Clone(), Integer()))
                    i += 1
                ElseIf ch = "}"c Then
                    If stack.Count > 0 Then st = stack.Pop()
                    i += 1
                ElseIf ch = vbCr OrElse ch = vbLf Then
                    i += 1
                ElseIf ch = "\"c AndAlso i + 1 < rtf.Length AndAlso Not Char.IsLetter(rtf(i + 1)) Then
                    Dim c = rtf(i + 1)
                    If c = "*"c Then
                        st(2) = 1
                    ElseIf c = "~"c Then
                        add(ChrW(160))
                    ElseIf c = "\"c OrElse c = "{"c OrElse c = "}"c Then
                        add(c)
                    End If
                    i += 2
                ElseIf ch = "\"c Then
                    Dim m = ControlWord.Match(rtf, i)
                    Dim word = m.Groups(1).Value
                    Dim n = If(m.Groups(2).Success, CInt(m.Groups(2).Value), -1)
                    i += m.Length
                    Select Case word
                        Case "u"
                            add(ChrW(If(n < 0, n + 65536, n)))
                            skipChars = st(4)
                        Case "uc" : st(4) = Math.Max(0, n)
                        Case "ansicpg" : codePage = n
                        Case "par", "line" : add(vbLf)
                        Case "tab" : add(vbTab)
                        Case "cf" : st(0) = Math.Max(0, n)
                        Case "highlight", "cb" : st(1) = Math.Max(0, n)
                        Case "plain" : st(0) = 0 : st(1) = 0
                        Case "colortbl" : st(3) = 1 : st(2) = 1
                        Case "red" : If st(3) = 1 Then entry = Color.FromArgb(n, entry.G, entry.B)
                        Case "green" : If st(3) = 1 Then entry = Color.FromArgb(entry.R, n, entry.B)
                        Case "blue" : If st(3) = 1 Then entry = Color.FromArgb(entry.R, entry.G, n)
                        Case "fonttbl", "stylesheet", "info", "pict", "header", "footer", "generator" : st(2) = 1
                    End Select
                Else
                    If st(3) = 1 AndAlso ch = ";"c Then
                        table.Add(entry)
                        entry = Color.Empty
                    Else
                        add(ch)
                    End If
                    i += 1
                End If
            End While
            flush()
            Return result
        End Function
    End Class

    ''' <summary>A number; typed text becomes a Double within the limits.</summary>
    Public Class NumberCellType
        Inherits BaseCellType

        Public Property DecimalPlaces As Integer = -1
        Public Property FixedPoint As Boolean = True
        Public Property ShowSeparator As Boolean
        Public Property MaximumValue As Double = 99999999999999.0
        Public Property MinimumValue As Double = -99999999999999.0

        Friend Overrides Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim d As Double
            If Not Double.TryParse(Convert.ToString(value, CultureInfo.CurrentCulture), NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, d) Then Return Convert.ToString(value)
            If DecimalPlaces < 0 Then Return If(ShowSeparator, d.ToString("#,##0.##########"), d.ToString(CultureInfo.CurrentCulture))
            If FixedPoint Then Return d.ToString(If(ShowSeparator, "N", "F") & DecimalPlaces)
            Return d.ToString(If(ShowSeparator, "#,##0.", "0.") & New String("#"c, DecimalPlaces))
        End Function

        Friend Overrides Function AcceptsChar(ch As Char) As Boolean
            Return Char.IsDigit(ch) OrElse ch = "."c OrElse ch = "-"c OrElse ch = ","c
        End Function

        Friend Overrides Function Parse(text As String) As Object
            Dim d As Double
            If text Is Nothing OrElse text.Trim() = "" Then Return Nothing
            If Not Double.TryParse(text, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, d) Then Return Nothing
            If d > MaximumValue Then d = MaximumValue
            If d < MinimumValue Then d = MinimumValue
            If DecimalPlaces >= 0 Then d = Math.Round(d, DecimalPlaces)
            Return d
        End Function
    End Class

    Public Enum DateTimeFormat
        ShortDate = 0
        LongDate = 1
        ShortDateWithTime = 2
        TimeOnly = 3
        UserDefined = 4
    End Enum

    ''' <summary>A date/time; typed text becomes a Date.</summary>
    Public Class DateTimeCellType
        Inherits BaseCellType

        Public Property DateTimeFormat As DateTimeFormat = DateTimeFormat.ShortDate
        Public Property UserDefinedFormat As String = ""
        ''' <summary>
        ''' Calendar, CalendarSurroundingDaysColor, MaximumTime, TimeDefault and DateDefault are
        ''' kept but unused. The cell keeps the inherited Text editor, while Spread's date-time cell
        ''' offers a drop-down calendar.
        ''' </summary>
        Public Property Calendar As Calendar
        Public Property CalendarSurroundingDaysColor As Color
        Public Property MaximumTime As TimeSpan = New TimeSpan(0, 23, 59, 59, 999)
        Public Property TimeDefault As Date
        Public Property DateDefault As Date

        Private Function Pattern() As String
            Select Case DateTimeFormat
                Case DateTimeFormat.LongDate : Return "D"
                Case DateTimeFormat.ShortDateWithTime : Return "yyyy-MM-dd HH:mm"
                Case DateTimeFormat.TimeOnly : Return "HH:mm:ss"
                Case DateTimeFormat.UserDefined : Return If(UserDefinedFormat = "", "yyyy-MM-dd", UserDefinedFormat)
                ' ShortDate gives the fixed yyyy-MM-dd here, while Spread shows it in the current
                ' culture's short date pattern.
                Case Else : Return "yyyy-MM-dd"
            End Select
        End Function

        Friend Overrides Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim d As Date
            If TypeOf value Is Date Then
                d = CDate(value)
            ElseIf Not Date.TryParse(Convert.ToString(value), d) Then
                Return Convert.ToString(value)
            End If
            Return d.ToString(Pattern())
        End Function

        Friend Overrides Function AcceptsChar(ch As Char) As Boolean
            Return Char.IsDigit(ch) OrElse "-/.: ".IndexOf(ch) >= 0
        End Function

        Friend Overrides Function Parse(text As String) As Object
            Dim d As Date
            If text Is Nothing OrElse text.Trim() = "" Then Return Nothing
            If Date.TryParseExact(text, Pattern(), CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse Date.TryParse(text, d) Then Return d
            Return Nothing
        End Function
    End Class

    ''' <summary>The images a check-box cell draws for each state (Nothing draws the plain box).</summary>
    Public Class CheckBoxPicture
        Private ReadOnly _images(9) As Image

        Default Public Property Item(index As CheckBoxPictureIndex) As Image
            Get
                Return _images(index)
            End Get
            Set(value As Image)
                _images(index) = value
            End Set
        End Property

        Public Property [True] As Image
            Get
                Return _images(CheckBoxPictureIndex.CheckedEnabled)
            End Get
            Set(value As Image)
                _images(CheckBoxPictureIndex.CheckedEnabled) = value
            End Set
        End Property

        Public Property [False] As Image
            Get
                Return _images(CheckBoxPictureIndex.UncheckedEnabled)
            End Get
            Set(value As Image)
                _images(CheckBoxPictureIndex.UncheckedEnabled) = value
            End Set
        End Property

        Public Property TrueDisabled As Image
            Get
                Return _images(CheckBoxPictureIndex.CheckedDisabled)
            End Get
            Set(value As Image)
                _images(CheckBoxPictureIndex.CheckedDisabled) = value
            End Set
        End Property

        Public Property FalseDisabled As Image
            Get
                Return _images(CheckBoxPictureIndex.UncheckedDisabled)
            End Get
            Set(value As Image)
                _images(CheckBoxPictureIndex.UncheckedDisabled) = value
            End Set
        End Property

        Public Property TruePressed As Image
            Get
                Return _images(CheckBoxPictureIndex.CheckedPressed)
            End Get
            Set(value As Image)
                _images(CheckBoxPictureIndex.CheckedPressed) = value
            End Set
        End Property

        Public Property FalsePressed As Image
            Get
                Return _images(CheckBoxPictureIndex.UncheckedPressed)
            End Get
            Set(value As Image)
                _images(CheckBoxPictureIndex.UncheckedPressed) = value
            End Set
        End Property
    End Class

    ''' <summary>A check box; its value is a Boolean, toggled by a click or the space bar.</summary>
    Public Class CheckBoxCellType
        Inherits BaseCellType

        Public Property Caption As String = ""
        ''' <summary>
        ''' ThreeState is kept but unused: IsChecked and Parse only ever give True or False, so
        ''' there is no indeterminate state as in Spread's three-state check box.
        ''' </summary>
        Public Property ThreeState As Boolean
        Public ReadOnly Property Picture As New CheckBoxPicture()

        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Check
            End Get
        End Property

        ''' <summary>True for True, non-zero numbers and "True"/"1"/"Y" text.</summary>
        Friend Shared Function IsChecked(value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            Dim s = Convert.ToString(value).Trim()
            If s = "" Then Return False
            Dim d As Double
            If Double.TryParse(s, d) Then Return d <> 0
            Return s.Equals("True", StringComparison.OrdinalIgnoreCase) OrElse s.Equals("Y", StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Overrides Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return If(IsChecked(value), "True", "False")
        End Function

        Friend Overrides Function Parse(text As String) As Object
            Return IsChecked(text)
        End Function

        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            Dim isOn = IsChecked(value)
            ' Only the two Enabled images are ever drawn. The disabled, focused, mouse-over and
            ' pressed images set on Picture are kept but unused, while Spread draws the one for
            ' the cell's state.
            Dim img = Picture(If(isOn, CheckBoxPictureIndex.CheckedEnabled, CheckBoxPictureIndex.UncheckedEnabled))
            Dim size = If(img IsNot Nothing, Math.Min(img.Height, r.Height - 2), Math.Min(13, r.Height - 2))
            Dim capW = If(Caption <> "", TextRenderer.MeasureText(Caption, font).Width + 2, 0)
            Dim x As Integer
            Select Case h
                Case CellHorizontalAlignment.Left : x = r.Left + 3
                Case CellHorizontalAlignment.Right : x = r.Right - size - capW - 3
                Case Else : x = r.Left + (r.Width - size - capW) \ 2
            End Select
            Dim box As New Rectangle(x, r.Top + (r.Height - size) \ 2, size, size)
            If img IsNot Nothing Then
                g.DrawImage(img, box)
            Else
                ControlPaint.DrawCheckBox(g, box, If(isOn, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
            End If
            If Caption <> "" Then
                DrawText(g, New Rectangle(box.Right + 2, r.Top, Math.Max(0, r.Right - box.Right - 2), r.Height), Caption, font, fore, CellHorizontalAlignment.Left, v, False)
            End If
        End Sub
    End Class

    ''' <summary>What a list cell keeps as its value: the item's index, its text or its ItemData.</summary>
    Public Enum EditorValue
        Index = 0
        [String] = 1
        ItemData = 2
    End Enum

    ''' <summary>Common to cells that pick one of a list of items.</summary>
    Public MustInherit Class ListCellTypeBase
        Inherits BaseCellType

        Public Property Items As String() = New String() {}
        Public Property ItemData As String() = New String() {}
        Public Property EditorValue As EditorValue = EditorValue.String

        ''' <summary>Index of the item a value stands for, or -1.</summary>
        Friend Function IndexOfValue(value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            Dim s = Convert.ToString(value)
            Select Case EditorValue
                Case EditorValue.Index
                    Dim i As Integer
                    If Integer.TryParse(s, i) AndAlso i >= 0 AndAlso Items IsNot Nothing AndAlso i < Items.Length Then Return i
                Case EditorValue.ItemData
                    If ItemData IsNot Nothing Then
                        Dim i = Array.IndexOf(ItemData, s)
                        If i >= 0 Then Return i
                    End If
            End Select
            If Items Is Nothing Then Return -1
            Return Array.IndexOf(Items, s)
        End Function

        ''' <summary>The value kept when item i is chosen.</summary>
        Friend Function ValueOfIndex(i As Integer) As Object
            If i < 0 Then Return Nothing
            Select Case EditorValue
                Case EditorValue.Index : Return i
                Case EditorValue.ItemData : Return If(ItemData IsNot Nothing AndAlso i < ItemData.Length, ItemData(i), Items(i))
                Case Else : Return Items(i)
            End Select
        End Function

        Friend Overrides Function Format(value As Object) As String
            Dim i = IndexOfValue(value)
            If i >= 0 Then Return Items(i)
            Return MyBase.Format(value)
        End Function

        Friend Overrides Function Parse(text As String) As Object
            Dim i = If(Items Is Nothing, -1, Array.IndexOf(Items, text))
            If i >= 0 Then Return ValueOfIndex(i)
            Return text
        End Function
    End Class

    ''' <summary>A drop-down list of items, edited with a combo box.</summary>
    Public Class ComboBoxCellType
        Inherits ListCellTypeBase

        Public Property Editable As Boolean
        Public Property AllowEditorVerticalAlign As Boolean
        Public Property ButtonAlign As ButtonAlign = ButtonAlign.Right
        Public Property MaxDrop As Integer = 8

        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Combo
            End Get
        End Property

        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            Dim bw = Math.Min(16, r.Width \ 3)
            Dim btn = If(ButtonAlign = ButtonAlign.Left, New Rectangle(r.Left, r.Top, bw, r.Height), New Rectangle(r.Right - bw, r.Top, bw, r.Height))
            Dim textRect = If(ButtonAlign = ButtonAlign.Left, New Rectangle(r.Left + bw, r.Top, r.Width - bw, r.Height), New Rectangle(r.Left, r.Top, r.Width - bw, r.Height))
            DrawText(g, textRect, text, font, fore, h, v, False)
            If bw > 4 Then ControlPaint.DrawComboButton(g, btn, ButtonState.Flat)
        End Sub
    End Class

    ''' <summary>A list of items shown in the cell; the chosen one is the value.</summary>
    Public Class ListBoxCellType
        Inherits ListCellTypeBase

        ''' <summary>
        ''' This cell is edited with the combo editor and painted as plain text by the inherited
        ''' Paint, while Spread's list-box cell shows its items as a list inside the cell.
        ''' </summary>
        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Combo
            End Get
        End Property
    End Class

    ''' <summary>A row of option (radio) buttons; a click picks one.</summary>
    Public Class MultiOptionCellType
        Inherits ListCellTypeBase

        Public Property Orientation As RadioOrientation = RadioOrientation.Vertical

        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Options
            End Get
        End Property

        ''' <summary>The rectangle of option i within the cell.</summary>
        Friend Function OptionRect(r As Rectangle, i As Integer) As Rectangle
            Dim n = Math.Max(1, If(Items Is Nothing, 0, Items.Length))
            If Orientation = RadioOrientation.Horizontal Then
                Dim w = r.Width \ n
                Return New Rectangle(r.Left + i * w, r.Top, w, r.Height)
            End If
            Dim hgt = r.Height \ n
            Return New Rectangle(r.Left, r.Top + i * hgt, r.Width, hgt)
        End Function

        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            If Items Is Nothing Then Return
            Dim sel = IndexOfValue(value)
            For i = 0 To Items.Length - 1
                Dim o = OptionRect(r, i)
                Dim size = Math.Min(12, o.Height - 2)
                Dim dot As New Rectangle(o.Left + 2, o.Top + (o.Height - size) \ 2, size, size)
                ControlPaint.DrawRadioButton(g, dot, If(i = sel, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
                DrawText(g, New Rectangle(dot.Right + 1, o.Top, Math.Max(0, o.Right - dot.Right - 1), o.Height), Items(i), font, fore, CellHorizontalAlignment.Left, v, False)
            Next
        End Sub
    End Class

    ''' <summary>A button; a click raises the grid's ButtonClicked.</summary>
    Public Class ButtonCellType
        Inherits BaseCellType

        Public Property Text As String = ""

        Friend Overrides ReadOnly Property Editor As EditorKind
            Get
                Return EditorKind.Button
            End Get
        End Property

        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, text As String, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            ControlPaint.DrawButton(g, Rectangle.Inflate(r, -1, -1), ButtonState.Normal)
            DrawText(g, r, If(Me.Text <> "", Me.Text, text), font, fore, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, False)
        End Sub
    End Class

    ''' <summary>The cells of the filter bar (kept; the stand-in shows no filter bar).</summary>
    Public Class FilterBarCellType
        Inherits BaseCellType

        Public Property FormatString As String = ""
    End Class

    ''' <summary>Header look the designers set (kept; the stand-in paints headers flat).</summary>
    Public Class EnhancedColumnHeaderRenderer
        Implements ICellRenderer

        Public Property Name As String = ""
        Public Property ActiveBackgroundColor As Color
        Public Property AllowGradient As Boolean
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property DarkColor As Color
        Public Property LightColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Property NormalGridLineColor As Color
        Public Property SelectedActiveBackgroundColor As Color
        Public Property SelectedBackgroundColor As Color
        Public Property SelectedGridLineColor As Color
        Public Property TextRotationAngle As Double
    End Class

    Public Class EnhancedRowHeaderRenderer
        Inherits EnhancedColumnHeaderRenderer
    End Class

    ''' <summary>Sheet-corner look the designers set (kept; the stand-in paints the corner flat).</summary>
    Public Class FlatCornerHeaderRenderer
        Implements ICellRenderer
        Public Property ActiveForeColor As Color
        Public Property ActiveMouseOverForeColor As Color
        Public Property GridLineColor As Color
        Public Property NormalTriangleColor As Color
    End Class

    Public Class FlatCornerFooterRenderer
        Inherits FlatCornerHeaderRenderer
    End Class

End Namespace
