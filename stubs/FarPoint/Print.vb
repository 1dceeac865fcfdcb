' Stand-in for the Spread grid control: printing a sheet through System.Drawing.Printing as its
' PrintInfo says (header/footer codes, margins, orientation, grid, smart-print rules, pages by
' rows and columns, preview or printer dialog). See README.md in this folder.

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions

Namespace FarPoint.Win.Spread

    Public Enum PrintOrientation
        Auto = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Enum PrintType
        All = 0
        CurrentPage = 1
        CellRange = 2
        PageRange = 3
    End Enum

    ''' <summary>Whether a header prints: as the sheet shows it (Inherit), always (Show) or never (Hide).</summary>
    Public Enum PrintHeader
        Inherit = 0
        Show = 1
        Hide = 2
    End Enum

    <Flags>
    Public Enum Centering
        None = 0
        Horizontal = 1
        Vertical = 2
        Both = 3
    End Enum

    Public Enum ResetOption
        None = 0
        Current = 1
        All = 2
    End Enum

    ''' <summary>Page margins in hundredths of an inch.</summary>
    Public Class PrintMargin
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property Header As Integer
        Public Property Footer As Integer
    End Class

    ''' <summary>A step smart printing may take to fit the sheet on the pages asked for.</summary>
    Public MustInherit Class SmartPrintRule
        Public Property ResetOption As ResetOption
    End Class

    ''' <summary>Turn the page to landscape when the sheet is wider than a portrait page.</summary>
    Public Class LandscapeRule
        Inherits SmartPrintRule
        Public Sub New(resetOption As ResetOption)
            Me.ResetOption = resetOption
        End Sub
    End Class

    ''' <summary>Scale from StartFactor towards EndFactor in Interval steps until the sheet fits.</summary>
    Public Class ScaleRule
        Inherits SmartPrintRule
        Public Property StartFactor As Single
        Public Property EndFactor As Single
        Public Property Interval As Single

        Public Sub New(resetOption As ResetOption, startFactor As Single, endFactor As Single, interval As Single)
            Me.ResetOption = resetOption
            Me.StartFactor = startFactor
            Me.EndFactor = endFactor
            Me.Interval = interval
        End Sub
    End Class

    Public Class SmartPrintRulesCollection
        Inherits System.Collections.ObjectModel.Collection(Of SmartPrintRule)
    End Class

    ''' <summary>How a sheet prints.</summary>
    Public Class PrintInfo
        Public Property Header As String = ""
        Public Property Footer As String = ""
        Public Property JobName As String = ""
        Public Property Printer As String = ""
        Public Property FirstPageNumber As Integer = 1
        Public Property Margin As New PrintMargin()
        Public Property Opacity As Integer = 255
        Public Property Orientation As PrintOrientation = PrintOrientation.Auto
        Public Property PrintType As PrintType = PrintType.All
        Public Property ShowBorder As Boolean = True
        Public Property ShowColor As Boolean = True
        Public Property ShowGrid As Boolean = True
        Public Property ShowShadows As Boolean
        Public Property ShowColumnHeader As PrintHeader = PrintHeader.Inherit
        Public Property ShowRowHeader As PrintHeader = PrintHeader.Inherit
        Public Property ZoomFactor As Single = 1.0F
        Public Property SmartPrintRules As New SmartPrintRulesCollection()
        Public Property SmartPrintPagesWide As Integer = 1
        Public Property SmartPrintPagesTall As Integer = 1
        Public Property UseSmartPrint As Boolean
        Public Property UseMax As Boolean = True
        Public Property Centering As Centering = Centering.None
        ''' <summary>Shows a print preview instead of printing.</summary>
        Public Property Preview As Boolean
        ''' <summary>Lets the user pick the printer first.</summary>
        Public Property ShowPrintDialog As Boolean
    End Class

    Public Class PrintMessageBoxEventArgs
        Inherits EventArgs
        Public Property BeginPrinting As Boolean
        Public Property Message As String = ""
    End Class

    Public Delegate Sub PrintMessageBoxEventHandler(sender As Object, e As PrintMessageBoxEventArgs)

    ''' <summary>Lays a sheet out on pages and prints it.</summary>
    Friend Class SheetPrinter
        Private ReadOnly _sheet As SheetView
        Private ReadOnly _info As PrintInfo
        Private ReadOnly _font As Font
        Private _rows As List(Of Integer)
        Private _cols As List(Of Integer)
        Private _scale As Single = 1
        Private _rowPages, _colPages As List(Of List(Of Integer))
        Private _page As Integer
        Private _landscape As Boolean

        Private Sub New(spread As FpSpread, sheet As SheetView)
            _sheet = sheet
            _info = sheet.PrintInfo
            _font = spread.Font
        End Sub

        Friend Shared Sub Print(spread As FpSpread, sheet As SheetView)
            Dim p As New SheetPrinter(spread, sheet)
            Using doc As New PrintDocument()
                doc.DocumentName = If(p._info.JobName <> "", p._info.JobName, sheet.SheetName)
                If p._info.Printer <> "" Then doc.PrinterSettings.PrinterName = p._info.Printer
                Dim m = p._info.Margin
                doc.DefaultPageSettings.Margins = New Margins(Math.Max(m.Left, 10), Math.Max(m.Right, 10), Math.Max(m.Top, 10), Math.Max(m.Bottom, 10))
                AddHandler doc.BeginPrint, AddressOf p.OnBeginPrint
                AddHandler doc.PrintPage, AddressOf p.OnPrintPage
                AddHandler doc.EndPrint, AddressOf p.OnEndPrint
                ' Mono's preview draws every page on an upright sheet of the paper size: a landscape
                ' page gets the sheet turned instead, so that the preview shows it as it prints.
                AddHandler doc.QueryPageSettings, Sub(s, e)
                                                      If Not e.PageSettings.Landscape OrElse Not doc.PrintController.IsPreview Then Return
                                                      e.PageSettings.PaperSize = New PaperSize(e.PageSettings.PaperSize.PaperName, e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
                                                      e.PageSettings.Landscape = False
                                                  End Sub
                If p._info.ShowPrintDialog Then
                    Using dlg As New PrintDialog() With {.Document = doc, .UseEXDialog = True}
                        If dlg.ShowDialog() <> DialogResult.OK Then Return
                    End Using
                End If
                If p._info.Preview Then
                    Using pv As New PrintPreviewDialog() With {.Document = doc, .WindowState = FormWindowState.Maximized}
                        ' Mono's preview only writes "do print here" for its print button (the tool bar
                        ' button tagged 0) and leaves its preview controller on the document.
                        For Each tb In pv.Controls.OfType(Of ToolBar)()
                            AddHandler tb.ButtonClick, Sub(s, e)
                                                           If Not Equals(e.Button.Tag, 0) Then Return
                                                           doc.PrintController = New StandardPrintController()
                                                           doc.Print()
                                                       End Sub
                        Next
                        pv.ShowDialog()
                    End Using
                Else
                    doc.Print()
                End If
            End Using
        End Sub

        Private ReadOnly Property ColHeadShown As Boolean
            Get
                Return _info.ShowColumnHeader = PrintHeader.Show OrElse (_info.ShowColumnHeader = PrintHeader.Inherit AndAlso _sheet.ColumnHeader.Visible)
            End Get
        End Property

        Private ReadOnly Property RowHeadShown As Boolean
            Get
                Return _info.ShowRowHeader = PrintHeader.Show OrElse (_info.ShowRowHeader = PrintHeader.Inherit AndAlso _sheet.RowHeader.Visible)
            End Get
        End Property

        Private Function RowHeadWidth() As Integer
            If Not RowHeadShown Then Return 0
            Return Enumerable.Range(0, _sheet.RowHead.ColTotal).Where(Function(c) _sheet.RowHead.ColShown(c)).Sum(Function(c) _sheet.RowHead.ColWidth(c))
        End Function

        Private Function ColHeadHeight() As Integer
            If Not ColHeadShown Then Return 0
            Return Enumerable.Range(0, _sheet.ColHead.RowTotal).Where(Function(r) _sheet.ColHead.RowShown(r)).Sum(Function(r) _sheet.ColHead.RowHeight(r))
        End Function

        Private Sub OnBeginPrint(sender As Object, e As PrintEventArgs)
            Dim last = _sheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data)
            _rows = Enumerable.Range(0, Math.Max(0, last + 1)).Where(Function(r) _sheet.Data.RowShown(r)).ToList()
            _cols = Enumerable.Range(0, _sheet.ColumnCount).Where(Function(c) _sheet.Data.ColShown(c)).ToList()
            _page = 0
            Dim ps = CType(sender, PrintDocument).DefaultPageSettings
            _landscape = ps.Landscape
            If _info.Orientation <> PrintOrientation.Auto Then ps.Landscape = _info.Orientation = PrintOrientation.Landscape
            _scale = _info.ZoomFactor
            ' Smart print: the rules in turn until the sheet fits the pages wide and tall. A rule
            ' that does not make it fit puts back its own change (Current) or every rule's (All).
            If _info.UseSmartPrint Then
                Dim land0 = ps.Landscape, scale0 = _scale
                For Each rule In _info.SmartPrintRules
                    If Paginate(ps) Then Exit For
                    Dim land = ps.Landscape, scale = _scale
                    If TypeOf rule Is LandscapeRule AndAlso _info.Orientation = PrintOrientation.Auto Then ps.Landscape = True
                    Dim sr = TryCast(rule, ScaleRule)
                    If sr IsNot Nothing Then
                        ' From the start factor towards the end factor in Interval steps.
                        Dim stepSize = Math.Max(0.001F, Math.Abs(sr.Interval)) * Math.Sign(sr.EndFactor - sr.StartFactor)
                        _scale = sr.StartFactor
                        While Not Paginate(ps) AndAlso Math.Abs(sr.EndFactor - _scale) > 0.0001 AndAlso stepSize <> 0
                            _scale = If(Math.Abs(sr.EndFactor - _scale) < Math.Abs(stepSize), sr.EndFactor, _scale + stepSize)
                        End While
                    End If
                    If Paginate(ps) OrElse rule.ResetOption = ResetOption.None Then Continue For
                    ps.Landscape = If(rule.ResetOption = ResetOption.All, land0, land)
                    _scale = If(rule.ResetOption = ResetOption.All, scale0, scale)
                Next
            End If
            Paginate(ps)
        End Sub

        ''' <summary>
        ''' Splits the rows by the page height (less the header and footer text and the column
        ''' header) and the columns by the page width (less the row header) at the current scale;
        ''' true when they fit the smart-print pages wide and tall.
        ''' </summary>
        Private Function Paginate(ps As PageSettings) As Boolean
            Dim area = ps.Bounds
            Dim mg = ps.Margins
            Dim pageW = If(ps.Landscape, Math.Max(area.Width, area.Height), Math.Min(area.Width, area.Height)) - mg.Left - mg.Right
            Dim pageH = If(ps.Landscape, Math.Min(area.Width, area.Height), Math.Max(area.Width, area.Height)) - mg.Top - mg.Bottom
            _rowPages = Split(_rows, Function(r) _sheet.Data.RowHeight(r), (pageH - HeaderTextHeight() - FooterTextHeight()) / _scale - ColHeadHeight())
            _colPages = Split(_cols, Function(c) _sheet.Data.ColWidth(c), pageW / _scale - RowHeadWidth())
            Return _colPages.Count <= Math.Max(1, _info.SmartPrintPagesWide) AndAlso _rowPages.Count <= Math.Max(1, _info.SmartPrintPagesTall)
        End Function

        ''' <summary>Items (rows or columns) in pages of at most room; an item larger than room has a page of its own.</summary>
        Private Shared Function Split(items As List(Of Integer), size As Func(Of Integer, Integer), room As Double) As List(Of List(Of Integer))
            Dim pages As New List(Of List(Of Integer)) From {New List(Of Integer)}
            Dim used = 0
            For Each i In items
                If used + size(i) > room AndAlso used > 0 Then
                    pages.Add(New List(Of Integer))
                    used = 0
                End If
                pages.Last().Add(i)
                used += size(i)
            Next
            Return pages
        End Function

        ''' <summary>
        ''' Puts the page orientation back as it was before the job. Mono hands the orientation to
        ''' the print spooler once more when the job ends, and the spooler would then turn every
        ''' page after the first again although the pages are already drawn landscape.
        ''' </summary>
        Private Sub OnEndPrint(sender As Object, e As PrintEventArgs)
            CType(sender, PrintDocument).DefaultPageSettings.Landscape = _landscape
        End Sub

        Private Function HeaderTextHeight() As Single
            If _info.Header = "" Then Return 0
            Return HeadLines(_info.Header, 1, 1).Sum(Function(l) l.Height) + 6
        End Function

        Private Function FooterTextHeight() As Single
            If _info.Footer = "" Then Return 0
            Return HeadLines(_info.Footer, 1, 1).Sum(Function(l) l.Height)
        End Function

        ''' <summary>One header/footer line: its left, centre and right parts ("l", "c", "r"), each with its font.</summary>
        Private Class HeadLine
            Public ReadOnly Parts As New Dictionary(Of String, KeyValuePair(Of String, Font))
            Public Height As Single
        End Class

        ''' <summary>
        ''' Header/footer codes laid out in lines: /n breaks the line, /l, /c and /r pick the left,
        ''' centre or right part; /fn"name" and /fz"size" set the font, /fb, /fi, /fu and /fk (1 on,
        ''' 0 off) bold, italic, underline and strikeout; /fs"n" saves the font as n and /f"n" takes
        ''' it back (a font never saved is the grid's); /cl"n" picks colour n of a colour list that
        ''' no screen gives, so text stays black. /p is the page, /pc the page count, /ds and /dl the
        ''' short and long date, /ts and /tl the short and long time, // a slash. Quotes around
        ''' numbers are optional. A part prints in the font in force where its text starts; the font
        ''' codes carry on to the following lines.
        ''' </summary>
        Private Function HeadLines(code As String, page As Integer, count As Integer) As List(Of HeadLine)
            Dim name = _font.FontFamily.Name
            Dim size = _font.SizeInPoints
            Dim style = FontStyle.Regular
            Dim saved As New Dictionary(Of String, Font)
            Dim line As New HeadLine()
            Dim lines As New List(Of HeadLine) From {line}
            Dim align = "c"
            For Each t In Regex.Split(code, "(//|/n|/cl""?\d+""?|/[lcr]|/fn""[^""]*""|/fz""?[\d.]+""?|/f[biuk][01]|/fs""?\d+""?|/f""?\d+""?|/pc|/p|/[dt][sl])")
                Dim n = Regex.Match(t, "\d+").Value
                If t = "/n" Then
                    line = New HeadLine()
                    lines.Add(line)
                ElseIf t = "/l" OrElse t = "/c" OrElse t = "/r" Then
                    align = t.Substring(1)
                ElseIf t.StartsWith("/fn""") Then
                    name = t.Substring(4, t.Length - 5)
                ElseIf t.StartsWith("/fz") Then
                    Single.TryParse(t.Substring(3).Trim(""""c), size)
                ElseIf Regex.IsMatch(t, "^/f[biuk][01]$") Then
                    Dim f = If(t(2) = "b"c, FontStyle.Bold, If(t(2) = "i"c, FontStyle.Italic, If(t(2) = "u"c, FontStyle.Underline, FontStyle.Strikeout)))
                    style = If(t(3) = "1"c, style Or f, style And Not f)
                ElseIf t.StartsWith("/fs") Then
                    saved(n) = New Font(name, Math.Max(1, size), style)
                ElseIf Regex.IsMatch(t, "^/f""?\d") Then
                    Dim f As Font = Nothing
                    If Not saved.TryGetValue(n, f) Then f = New Font(_font, FontStyle.Regular)
                    name = f.FontFamily.Name
                    size = f.SizeInPoints
                    style = f.Style
                ElseIf t <> "" AndAlso Not t.StartsWith("/cl") Then
                    Dim text = t
                    Select Case t
                        Case "//" : text = "/"
                        Case "/p" : text = CStr(page)
                        Case "/pc" : text = CStr(count)
                        Case "/ds" : text = Now.ToShortDateString()
                        Case "/dl" : text = Now.ToLongDateString()
                        Case "/ts" : text = Now.ToShortTimeString()
                        Case "/tl" : text = Now.ToLongTimeString()
                    End Select
                    If line.Parts.ContainsKey(align) Then
                        line.Parts(align) = New KeyValuePair(Of String, Font)(line.Parts(align).Key & text, line.Parts(align).Value)
                    Else
                        line.Parts(align) = New KeyValuePair(Of String, Font)(text, New Font(name, Math.Max(1, size), style))
                    End If
                End If
            Next
            For Each l In lines
                l.Height = If(l.Parts.Count = 0, _font.GetHeight(100), l.Parts.Values.Max(Function(p) p.Value.GetHeight(100))) + 2
            Next
            Return lines
        End Function

        ''' <summary>Draws header/footer lines from the top of bounds down.</summary>
        Private Sub DrawHeadLines(g As Graphics, lines As List(Of HeadLine), bounds As RectangleF)
            Dim y = bounds.Top
            For Each l In lines
                For Each p In l.Parts
                    Using sf As New StringFormat() With {.LineAlignment = StringAlignment.Center}
                        sf.Alignment = If(p.Key = "l", StringAlignment.Near, If(p.Key = "r", StringAlignment.Far, StringAlignment.Center))
                        DrawText(g, p.Value.Key, p.Value.Value, Color.Black, New RectangleF(bounds.Left, y, bounds.Width, l.Height), sf)
                    End Using
                Next
                y += l.Height
            Next
        End Sub

        ''' <summary>
        ''' Draws text as glyph outlines, clipped to box. A printer page under Mono places text
        ''' drawn into a box wrongly and rounds outline points to whole page units when drawn at
        ''' scale 1, so the outlines are laid out ten times larger and drawn scaled down. (A
        ''' printed page counts in hundredths of an inch.)
        ''' </summary>
        Private Shared Sub DrawText(g As Graphics, text As String, font As Font, color As Color, box As RectangleF, sf As StringFormat)
            If String.IsNullOrEmpty(text) Then Return
            Using gp As New GraphicsPath(), b As New SolidBrush(color)
                gp.AddString(text, font.FontFamily, CInt(font.Style), font.SizeInPoints * 100 / 72 * 10, New RectangleF(box.X * 10, box.Y * 10, box.Width * 10, box.Height * 10), sf)
                Dim st = g.Save()
                g.IntersectClip(box)
                g.ScaleTransform(0.1F, 0.1F)
                g.FillPath(b, gp)
                g.Restore(st)
            End Using
        End Sub

        Private Sub OnPrintPage(sender As Object, e As PrintPageEventArgs)
            ' Pages run down the rows of the first columns, then over to the next columns (the
            ' grid's page order Auto leaves the order to the grid).
            Dim rows = _rowPages(_page Mod _rowPages.Count)
            Dim cols = _colPages(_page \ _rowPages.Count)
            _page += 1
            Dim g = e.Graphics
            Dim mb = e.MarginBounds
            Dim pageNo = _info.FirstPageNumber + _page - 1
            Dim top As Single = mb.Top
            Dim pageCount = _rowPages.Count * _colPages.Count + _info.FirstPageNumber - 1
            If _info.Header <> "" Then
                DrawHeadLines(g, HeadLines(_info.Header, pageNo, pageCount), New RectangleF(mb.Left, mb.Top, mb.Width, HeaderTextHeight()))
                top += HeaderTextHeight()
            End If
            If _info.Footer <> "" Then
                DrawHeadLines(g, HeadLines(_info.Footer, pageNo, pageCount), New RectangleF(mb.Left, mb.Bottom - FooterTextHeight(), mb.Width, FooterTextHeight()))
            End If
            Dim width = (RowHeadWidth() + cols.Sum(Function(c) _sheet.Data.ColWidth(c))) * _scale
            Dim left As Single = mb.Left
            If (_info.Centering And Centering.Horizontal) <> 0 AndAlso width < mb.Width Then left += (mb.Width - width) / 2
            Dim st = g.Save()
            g.TranslateTransform(left, top)
            g.ScaleTransform(_scale, _scale)
            Dim x0 = RowHeadWidth()
            Dim y = 0
            ' Column header rows.
            If ColHeadShown Then
                For hr = 0 To _sheet.ColHead.RowTotal - 1
                    If Not _sheet.ColHead.RowShown(hr) Then Continue For
                    Dim h = _sheet.ColHead.RowHeight(hr)
                    Dim x = x0
                    For Each c In cols
                        Dim w = _sheet.Data.ColWidth(c)
                        Dim sp = _sheet.ColHead.SpanAt(hr, c)
                        ' A span prints once over its rows and over its columns on this page, from the
                        ' first of them, with the text of its first cell.
                        If sp Is Nothing OrElse (sp.Row = hr AndAlso c = cols.First(Function(i) i >= sp.Col)) Then
                            Dim c0 = If(sp Is Nothing, c, sp.Col)
                            Dim sw = If(sp Is Nothing, w, cols.Where(Function(i) i >= c AndAlso i < sp.Col + sp.ColCount).Sum(Function(i) _sheet.Data.ColWidth(i)))
                            Dim sh = If(sp Is Nothing, h, Enumerable.Range(hr, Math.Min(sp.RowCount, _sheet.ColHead.RowTotal - hr)).Where(Function(i) _sheet.ColHead.RowShown(i)).Sum(Function(i) _sheet.ColHead.RowHeight(i)))
                            Dim text = If(hr = _sheet.ColHead.RowTotal - 1, _sheet.ColumnLabel(c0), _sheet.ColHead.GetText(hr, c0))
                            DrawCell(g, New Rectangle(x, y, sw, sh), text, _sheet.ColHead.EffFont(hr, c0), Color.Empty, Color.FromArgb(236, 236, 236), CellHorizontalAlignment.Center)
                        End If
                        x += w
                    Next
                    y += h
                Next
            End If
            ' Rows of this page.
            For Each r In rows
                Dim h = _sheet.Data.RowHeight(r)
                If RowHeadShown Then DrawCell(g, New Rectangle(0, y, x0, h), _sheet.RowLabel(r), Nothing, Color.Empty, Color.FromArgb(236, 236, 236), CellHorizontalAlignment.Center)
                Dim x = x0
                For Each c In cols
                    Dim w = _sheet.Data.ColWidth(c)
                    Dim sp = _sheet.Data.SpanAt(r, c)
                    ' A span prints over its columns on this page, from the first of them.
                    If sp Is Nothing OrElse (sp.Row = r AndAlso (sp.Col = c OrElse c = cols(0))) Then
                        Dim sw = w
                        If sp IsNot Nothing Then sw = cols.Where(Function(i) i >= c AndAlso i < sp.Col + sp.ColCount).Sum(Function(i) _sheet.Data.ColWidth(i))
                        Dim back = If(_info.ShowColor, _sheet.Data.EffBack(r, c), Color.Empty)
                        Dim fore = If(_info.ShowColor, _sheet.Data.EffFore(r, c), Color.Empty)
                        Dim ct = _sheet.Data.EffCellType(r, c)
                        Dim value = _sheet.Data.GetValue(r, c)
                        Dim ha = _sheet.Data.EffHAlign(r, c)
                        ' As on the screen: numbers in General cells go to the right.
                        If ha = CellHorizontalAlignment.General AndAlso (TypeOf value Is Double OrElse TypeOf value Is Integer OrElse TypeOf value Is Decimal OrElse TypeOf value Is Long OrElse TypeOf value Is Single) Then ha = CellHorizontalAlignment.Right
                        If TypeOf ct Is CellType.CheckBoxCellType Then
                            ' A check box prints as its box, as on the screen.
                            DrawCell(g, New Rectangle(x, y, sw, h), "", Nothing, fore, back, ha)
                            ct.Paint(g, New Rectangle(x, y, sw, h), value, "", If(_sheet.Data.EffFont(r, c), _font), fore, ha, CellVerticalAlignment.Center, False)
                        Else
                            DrawCell(g, New Rectangle(x, y, sw, h), ct.Format(value), _sheet.Data.EffFont(r, c), fore, back, ha)
                        End If
                    End If
                    x += w
                Next
                y += h
            Next
            g.Restore(st)
            e.HasMorePages = _page < _rowPages.Count * _colPages.Count AndAlso _info.PrintType <> PrintType.CurrentPage
        End Sub

        Private Sub DrawCell(g As Graphics, r As Rectangle, text As String, font As Font, fore As Color, back As Color, h As CellHorizontalAlignment)
            If Not back.IsEmpty Then
                Using b As New SolidBrush(back)
                    g.FillRectangle(b, r)
                End Using
            End If
            If _info.ShowGrid OrElse _info.ShowBorder Then g.DrawRectangle(Pens.Gray, r)
            Using sf As New StringFormat() With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                sf.Alignment = If(h = CellHorizontalAlignment.Center, StringAlignment.Center, If(h = CellHorizontalAlignment.Right, StringAlignment.Far, StringAlignment.Near))
                DrawText(g, text, If(font, _font), If(fore.IsEmpty, Color.Black, fore), RectangleF.Inflate(r, -2, 0), sf)
            End Using
        End Sub
    End Class

End Namespace
