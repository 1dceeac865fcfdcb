' Stand-in for the Spread grid control: FpSpread, the grid control itself. It draws the active
' sheet (headers, cells, check boxes, combo values, spans, selection, sheet tabs), scrolls,
' edits text/number/date/combo cells in place with a TextBox/ComboBox overlay and raises the
' grid's events. Built on System.Windows.Forms; see README.md in this folder.

Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread

    Public Class FpSpread
        Inherits Control
        Implements ISupportInitialize

        Public Event CellClick As EventHandler(Of CellClickEventArgs)
        Public Event CellDoubleClick As EventHandler(Of CellClickEventArgs)
        Public Event ButtonClicked As EventHandler(Of EditorNotifyEventArgs)
        Public Event EditChange As EventHandler(Of EditorNotifyEventArgs)
        Public Event ComboSelChange As EventHandler(Of EditorNotifyEventArgs)
        Public Event DialogKey As EventHandler(Of DialogKeyEventArgs)
        Public Event EditModeOn As EventHandler
        Public Event EditModeOff As EventHandler
        Public Event Change As EventHandler(Of ChangeEventArgs)
        Public Event LeaveCell As EventHandler(Of LeaveCellEventArgs)
        Public Event SelectionChanged As EventHandler(Of SelectionChangedEventArgs)
        Public Event SheetTabClick As EventHandler(Of SheetTabClickEventArgs)
        Public Event ActiveSheetChanged As EventHandler
        Public Event LeftChange As EventHandler(Of LeftChangeEventArgs)
        Public Event TopChange As EventHandler(Of TopChangeEventArgs)
        Public Event ColumnWidthChanged As EventHandler(Of ColumnWidthChangedEventArgs)

        Private ReadOnly _sheets As SheetViewCollection
        Private _active As Integer
        Private ReadOnly _h As New HSpreadScrollBar()
        Private ReadOnly _v As New VSpreadScrollBar()
        Private ReadOnly _maps As New Dictionary(Of String, InputMap)
        ' Scroll position of each sheet: first row and first column shown.
        Private ReadOnly _top As New Dictionary(Of SheetView, Integer)
        Private ReadOnly _left As New Dictionary(Of SheetView, Integer)
        Private _editor As Control
        Private _editRow, _editCol As Integer
        Private _anchorRow, _anchorCol As Integer
        Private _resizeCol As Integer = -1
        Private _resizeStartX, _resizeStartW As Integer
        Private _layingOut As Boolean

        Public Sub New()
            _sheets = New SheetViewCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = SystemColors.Window
            _h.Visible = False
            _v.Visible = False
            _h.TabStop = False
            _v.TabStop = False
            AddHandler _h.Scroll, AddressOf OnHScroll
            AddHandler _v.Scroll, AddressOf OnVScroll
            Controls.Add(_h)
            Controls.Add(_v)
        End Sub

        Public Sub New(legacy As LegacyBehaviors)
            Me.New()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _layingOut = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _layingOut = False
            SheetsChanged()
        End Sub

#Region "Designer-set properties (kept)"
        Public ReadOnly Property HorizontalScrollBar As HSpreadScrollBar
            Get
                Return _h
            End Get
        End Property

        Public ReadOnly Property VerticalScrollBar As VSpreadScrollBar
            Get
                Return _v
            End Get
        End Property

        Private _hPolicy As ScrollBarPolicy = ScrollBarPolicy.AsNeeded
        Private _vPolicy As ScrollBarPolicy = ScrollBarPolicy.AsNeeded
        Private _tabPolicy As TabStripPolicy = TabStripPolicy.AsNeeded

        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
            Get
                Return _hPolicy
            End Get
            Set(value As ScrollBarPolicy)
                _hPolicy = value
                UpdateScrollBars()
            End Set
        End Property

        Public Property VerticalScrollBarPolicy As ScrollBarPolicy
            Get
                Return _vPolicy
            End Get
            Set(value As ScrollBarPolicy)
                _vPolicy = value
                UpdateScrollBars()
            End Set
        End Property

        Public Property TabStripPolicy As TabStripPolicy
            Get
                Return _tabPolicy
            End Get
            Set(value As TabStripPolicy)
                _tabPolicy = value
                UpdateScrollBars()
            End Set
        End Property

        Public Property TabStripRatio As Double = 0.5
        Public Property TabStripInsertTab As Boolean = True
        Public ReadOnly Property TabStrip As New TabStrip()
        Public Property FocusRenderer As IFocusIndicatorRenderer
        Public Property Skin As SpreadSkin
        Public Property TextTipAppearance As New TipAppearance()
        Public Property TextTipPolicy As TextTipPolicy = TextTipPolicy.Off
        Public Property NamedStyles As New NamedStyleCollection()
        Public Property BorderStyle As BorderStyle = BorderStyle.Fixed3D
        Public Property RetainSelectionBlock As Boolean = True
        ''' <summary>When True, editing a cell starts with its text selected, so typing replaces it.</summary>
        Public Property EditModeReplace As Boolean
#End Region

        Private ReadOnly _cursors As New Dictionary(Of CursorType, Cursor)

        ''' <summary>The mouse cursor shown over cells of a kind (Normal, LockedCell).</summary>
        Public Sub SetCursor(type As CursorType, cursor As Cursor)
            _cursors(type) = cursor
        End Sub

#Region "Sheets"
        Public ReadOnly Property Sheets As SheetViewCollection
            Get
                Return _sheets
            End Get
        End Property

        Public Property ActiveSheetIndex As Integer
            Get
                If _sheets.Count = 0 Then Return -1
                Return Math.Min(_active, _sheets.Count - 1)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= _sheets.Count OrElse value = _active Then Return
                StopCellEditing()
                _active = value
                UpdateScrollBars()
                Invalidate()
                RaiseEvent ActiveSheetChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ActiveSheet As SheetView
            Get
                Dim i = ActiveSheetIndex
                Return If(i < 0, Nothing, _sheets(i))
            End Get
            Set(value As SheetView)
                Dim i = _sheets.IndexOf(value)
                If i >= 0 Then ActiveSheetIndex = i
            End Set
        End Property

        Friend Sub SheetsChanged()
            If _active >= _sheets.Count Then _active = Math.Max(0, _sheets.Count - 1)
            UpdateScrollBars()
            Invalidate()
        End Sub

        ''' <summary>A change to the shown sheet: scroll bars are laid out again before the next paint.</summary>
        Friend Sub SheetChanged(sheet As SheetView)
            If sheet Is ActiveSheet Then
                _layoutDirty = True
                Invalidate()
            End If
        End Sub

        Private _layoutDirty As Boolean

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            UpdateScrollBars()
        End Sub
#End Region

#Region "Layout"
        Private ReadOnly Property TopRow(s As SheetView) As Integer
            Get
                Dim v As Integer
                _top.TryGetValue(s, v)
                Return Math.Max(0, Math.Min(v, Math.Max(0, s.RowCount - 1)))
            End Get
        End Property

        Private ReadOnly Property LeftCol(s As SheetView) As Integer
            Get
                Dim v As Integer
                _left.TryGetValue(s, v)
                Return Math.Max(0, Math.Min(v, Math.Max(0, s.ColumnCount - 1)))
            End Get
        End Property

        Private Function HeaderHeight(s As SheetView) As Integer
            If Not s.ColumnHeader.Visible Then Return 0
            Dim h = 0
            For r = 0 To s.ColHead.RowTotal - 1
                If s.ColHead.RowShown(r) Then h += s.ColHead.RowHeight(r)
            Next
            Return h
        End Function

        Private Function RowHeaderWidth(s As SheetView) As Integer
            If Not s.RowHeader.Visible Then Return 0
            Dim w = 0
            For c = 0 To s.RowHead.ColTotal - 1
                If s.RowHead.ColShown(c) Then w += s.RowHead.ColWidth(c)
            Next
            Return w
        End Function

        Private ReadOnly Property ShowsTabs As Boolean
            Get
                Return _tabPolicy = TabStripPolicy.Always OrElse (_tabPolicy = TabStripPolicy.AsNeeded AndAlso _sheets.Count > 1)
            End Get
        End Property

        ''' <summary>The part of the control the cells (and headers) take.</summary>
        Private Function CellsBounds() As Rectangle
            Dim r = ClientRectangle
            If _v.Visible Then r.Width -= _v.Width
            If _h.Visible OrElse ShowsTabs Then r.Height -= SystemInformation.HorizontalScrollBarHeight
            Return r
        End Function

        Private Function DataBounds(s As SheetView) As Rectangle
            Dim b = CellsBounds()
            Dim hh = HeaderHeight(s)
            Dim rw = RowHeaderWidth(s)
            Return New Rectangle(b.Left + rw, b.Top + hh, Math.Max(0, b.Width - rw), Math.Max(0, b.Height - hh))
        End Function

        Private Sub UpdateScrollBars()
            If _layingOut Then Return
            _layoutDirty = False
            Dim s = ActiveSheet
            If s Is Nothing Then
                _h.Visible = False
                _v.Visible = False
                Return
            End If
            Dim client = ClientRectangle
            Dim sbH = SystemInformation.HorizontalScrollBarHeight
            Dim sbW = SystemInformation.VerticalScrollBarWidth
            Dim totalH = 0
            For r = 0 To s.RowCount - 1
                If s.Data.RowShown(r) Then totalH += s.Data.RowHeight(r)
            Next
            Dim totalW = 0
            For c = 0 To s.ColumnCount - 1
                If s.Data.ColShown(c) Then totalW += s.Data.ColWidth(c)
            Next
            Dim availH = client.Height - HeaderHeight(s) - If(ShowsTabs, sbH, 0)
            Dim availW = client.Width - RowHeaderWidth(s)
            Dim needV = _vPolicy = ScrollBarPolicy.Always OrElse (_vPolicy = ScrollBarPolicy.AsNeeded AndAlso totalH > availH)
            If needV Then availW -= sbW
            Dim needH = _hPolicy = ScrollBarPolicy.Always OrElse (_hPolicy = ScrollBarPolicy.AsNeeded AndAlso totalW > availW)
            If needH AndAlso Not ShowsTabs Then availH -= sbH
            If Not needV AndAlso _vPolicy = ScrollBarPolicy.AsNeeded AndAlso totalH > availH Then
                needV = True
                availW -= sbW
            End If
            _v.Visible = needV
            _h.Visible = needH
            Dim tabsW = If(ShowsTabs, CInt(client.Width * If(needH, TabStripRatio, 1.0)), 0)
            If needV Then _v.SetBounds(client.Right - sbW, client.Top, sbW, client.Height - If(needH OrElse ShowsTabs, sbH, 0))
            If needH Then _h.SetBounds(client.Left + tabsW, client.Bottom - sbH, Math.Max(0, client.Width - tabsW - If(needV, sbW, 0)), sbH)
            _v.Minimum = 0
            _v.Maximum = Math.Max(0, s.RowCount - 1)
            _v.LargeChange = Math.Max(1, availH \ CInt(SheetView.DefaultRowHeight))
            _v.Value = Math.Min(TopRow(s), _v.Maximum)
            _h.Minimum = 0
            _h.Maximum = Math.Max(0, s.ColumnCount - 1)
            _h.LargeChange = Math.Max(1, Math.Min(s.ColumnCount, 3))
            _h.Value = Math.Min(LeftCol(s), _h.Maximum)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            UpdateScrollBars()
            PlaceEditor()
            Invalidate()
        End Sub

        Private Sub OnHScroll(sender As Object, e As ScrollEventArgs)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            SetViewportLeftColumn(0, e.NewValue)
        End Sub

        Private Sub OnVScroll(sender As Object, e As ScrollEventArgs)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            SetViewportTopRow(0, e.NewValue)
        End Sub

        Public Sub SetViewportTopRow(viewportIndex As Integer, row As Integer)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            Dim old = TopRow(s)
            _top(s) = Math.Max(0, Math.Min(row, Math.Max(0, s.RowCount - 1)))
            UpdateScrollBars()
            PlaceEditor()
            Invalidate()
            If old <> TopRow(s) Then RaiseEvent TopChange(Me, New TopChangeEventArgs(old, TopRow(s)))
        End Sub

        Public Sub SetViewportLeftColumn(viewportIndex As Integer, column As Integer)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            Dim old = LeftCol(s)
            _left(s) = Math.Max(0, Math.Min(column, Math.Max(0, s.ColumnCount - 1)))
            UpdateScrollBars()
            PlaceEditor()
            Invalidate()
            If old <> LeftCol(s) Then RaiseEvent LeftChange(Me, New LeftChangeEventArgs(old, LeftCol(s)))
        End Sub

        ''' <summary>
        ''' Both SetActiveViewport overloads have empty bodies, and the viewport index given to the
        ''' scroll methods is ignored, so this stub always has one viewport per sheet. Spread itself
        ''' can split a sheet into several row and column viewports, each with its own scroll
        ''' position.
        ''' </summary>
        Public Sub SetActiveViewport(rowViewportIndex As Integer, columnViewportIndex As Integer)
        End Sub

        Public Sub SetActiveViewport(sheetIndex As Integer, rowViewportIndex As Integer, columnViewportIndex As Integer)
        End Sub

        Public Function GetViewportTopRow(viewportIndex As Integer) As Integer
            Return If(ActiveSheet Is Nothing, 0, TopRow(ActiveSheet))
        End Function

        Public Function GetViewportLeftColumn(viewportIndex As Integer) As Integer
            Return If(ActiveSheet Is Nothing, 0, LeftCol(ActiveSheet))
        End Function

        ''' <summary>The grid has one row viewport.</summary>
        Public Function GetRowViewportCount() As Integer
            Return 1
        End Function

        Public Function GetColumnViewportCount() As Integer
            Return 1
        End Function

        ''' <summary>Scrolls so that (row, column) is shown.</summary>
        Public Sub ShowCell(row As Integer, column As Integer)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            Dim db = DataBounds(s)
            If row < TopRow(s) Then
                _top(s) = row
            Else
                Dim y = 0
                Dim first = TopRow(s)
                For r = first To row
                    If s.Data.RowShown(r) Then y += s.Data.RowHeight(r)
                Next
                While y > db.Height AndAlso first < row
                    If s.Data.RowShown(first) Then y -= s.Data.RowHeight(first)
                    first += 1
                End While
                _top(s) = first
            End If
            If column < LeftCol(s) Then
                _left(s) = column
            Else
                Dim x = 0
                Dim first = LeftCol(s)
                For c = first To column
                    If s.Data.ColShown(c) Then x += s.Data.ColWidth(c)
                Next
                While x > db.Width AndAlso first < column
                    If s.Data.ColShown(first) Then x -= s.Data.ColWidth(first)
                    first += 1
                End While
                _left(s) = first
            End If
            UpdateScrollBars()
            Invalidate()
        End Sub

        ''' <summary>
        ''' Both position arguments are ignored here. The sheet only scrolls as far as ShowCell
        ''' needs to bring the active cell into view, whereas Spread places the cell at the
        ''' requested vertical and horizontal position.
        ''' </summary>
        Public Sub ShowActiveCell(vertical As Object, horizontal As Object)
            Dim s = ActiveSheet
            If s IsNot Nothing Then ShowCell(s.ActiveRowIndex, s.ActiveColumnIndex)
        End Sub

        Friend Sub ActiveCellMoved(sheet As SheetView)
            If sheet IsNot ActiveSheet OrElse _layingOut Then Return
            If Not IsHandleCreated Then Return
            ShowCell(sheet.ActiveRowIndex, sheet.ActiveColumnIndex)
        End Sub

        ''' <summary>Left edge of column c of the data area (may be left of the view for earlier columns).</summary>
        Private Function ColX(s As SheetView, a As CellArea, c As Integer) As Integer
            If TypeOf a Is RowHeaderArea Then
                Dim x0 = CellsBounds().Left
                For i = 0 To c - 1
                    If a.ColShown(i) Then x0 += a.ColWidth(i)
                Next
                Return x0
            End If
            Dim x = DataBounds(s).Left
            Dim lc = LeftCol(s)
            If c >= lc Then
                For i = lc To c - 1
                    If a.ColShown(i) Then x += a.ColWidth(i)
                Next
            Else
                For i = c To lc - 1
                    If a.ColShown(i) Then x -= a.ColWidth(i)
                Next
            End If
            Return x
        End Function

        Private Function RowY(s As SheetView, a As CellArea, r As Integer) As Integer
            If TypeOf a Is ColumnHeaderArea Then
                Dim y0 = CellsBounds().Top
                For i = 0 To r - 1
                    If a.RowShown(i) Then y0 += a.RowHeight(i)
                Next
                Return y0
            End If
            Dim y = DataBounds(s).Top
            Dim tr = TopRow(s)
            If r >= tr Then
                For i = tr To r - 1
                    If a.RowShown(i) Then y += a.RowHeight(i)
                Next
            Else
                For i = r To tr - 1
                    If a.RowShown(i) Then y -= a.RowHeight(i)
                Next
            End If
            Return y
        End Function

        ''' <summary>The rectangle of cell (r, c) of an area, or of the whole span it lies in.</summary>
        Private Function CellRect(s As SheetView, a As CellArea, r As Integer, c As Integer) As Rectangle
            Dim sp = a.SpanAt(r, c)
            Dim r1 = r, c1 = c, r2 = r, c2 = c
            If sp IsNot Nothing Then
                r1 = sp.Row : c1 = sp.Col : r2 = sp.Row + sp.RowCount - 1 : c2 = sp.Col + sp.ColCount - 1
            End If
            r2 = Math.Min(r2, a.RowTotal - 1)
            c2 = Math.Min(c2, a.ColTotal - 1)
            Dim x = ColX(s, a, c1)
            Dim y = RowY(s, a, r1)
            Dim w = 0, h = 0
            For i = c1 To c2
                If a.ColShown(i) Then w += a.ColWidth(i)
            Next
            For i = r1 To r2
                If a.RowShown(i) Then h += a.RowHeight(i)
            Next
            Return New Rectangle(x, y, w, h)
        End Function

        ''' <summary>Visible rows of the data area from the top row: (index, y, height).</summary>
        Private Function VisibleRows(s As SheetView, bottom As Integer) As List(Of Integer)
            Dim list As New List(Of Integer)
            Dim y = DataBounds(s).Top
            Dim r = TopRow(s)
            While r < s.RowCount AndAlso y < bottom
                If s.Data.RowShown(r) Then
                    list.Add(r)
                    y += s.Data.RowHeight(r)
                End If
                r += 1
            End While
            Return list
        End Function

        Private Function VisibleCols(s As SheetView, right As Integer) As List(Of Integer)
            Dim list As New List(Of Integer)
            Dim x = DataBounds(s).Left
            Dim c = LeftCol(s)
            While c < s.ColumnCount AndAlso x < right
                If s.Data.ColShown(c) Then
                    list.Add(c)
                    x += s.Data.ColWidth(c)
                End If
                c += 1
            End While
            Return list
        End Function
#End Region

#Region "Painting"
        Private Shared ReadOnly GridLine As Color = Color.FromArgb(212, 212, 212)
        Private Shared ReadOnly HeaderBack As Color = Color.FromArgb(236, 236, 236)
        Private Shared ReadOnly HeaderLine As Color = Color.FromArgb(171, 171, 171)

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If _layoutDirty Then UpdateScrollBars()
            Dim g = e.Graphics
            Dim s = ActiveSheet
            g.Clear(If(s Is Nothing, SystemColors.AppWorkspace, s.GrayAreaBackColor))
            If s Is Nothing Then Return
            Dim cb = CellsBounds()
            Dim db = DataBounds(s)
            Dim rows = VisibleRows(s, cb.Bottom)
            Dim cols = VisibleCols(s, cb.Right)

            ' Data cells.
            g.SetClip(Rectangle.Intersect(db, e.ClipRectangle))
            PaintArea(g, s, s.Data, rows, cols, False)
            PaintSelection(g, s, rows, cols)
            g.ResetClip()

            ' Column header over the visible columns, row header beside the visible rows.
            If s.ColumnHeader.Visible Then
                g.SetClip(New Rectangle(db.Left, cb.Top, db.Width, db.Top - cb.Top))
                Dim hrows = Enumerable.Range(0, s.ColHead.RowTotal).Where(Function(r) s.ColHead.RowShown(r)).ToList()
                PaintArea(g, s, s.ColHead, hrows, cols, True)
                g.ResetClip()
            End If
            If s.RowHeader.Visible Then
                g.SetClip(New Rectangle(cb.Left, db.Top, db.Left - cb.Left, db.Height))
                Dim hcols = Enumerable.Range(0, s.RowHead.ColTotal).Where(Function(c) s.RowHead.ColShown(c)).ToList()
                PaintArea(g, s, s.RowHead, rows, hcols, True)
                g.ResetClip()
            End If
            If s.ColumnHeader.Visible AndAlso s.RowHeader.Visible Then
                Dim corner As New Rectangle(cb.Left, cb.Top, db.Left - cb.Left, db.Top - cb.Top)
                Using b As New SolidBrush(If(s.SheetCornerStyle.BackColor.IsEmpty, HeaderBack, s.SheetCornerStyle.BackColor))
                    g.FillRectangle(b, corner)
                End Using
                Using p As New Pen(HeaderLine)
                    g.DrawRectangle(p, corner.Left, corner.Top, corner.Width - 1, corner.Height - 1)
                End Using
            End If
            If ShowsTabs Then PaintTabs(g)
            If BorderStyle <> BorderStyle.None Then ControlPaint.DrawBorder(g, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub

        Private Sub PaintArea(g As Graphics, s As SheetView, a As CellArea, rows As List(Of Integer), cols As List(Of Integer), header As Boolean)
            Dim done As New HashSet(Of SpanData)
            For Each r In rows
                For Each c In cols
                    Dim sp = a.SpanAt(r, c)
                    If sp IsNot Nothing Then
                        If done.Contains(sp) Then Continue For
                        done.Add(sp)
                        PaintCell(g, s, a, sp.Row, sp.Col, CellRect(s, a, sp.Row, sp.Col), header)
                    Else
                        PaintCell(g, s, a, r, c, CellRect(s, a, r, c), header)
                    End If
                Next
            Next
        End Sub

        Private Sub PaintCell(g As Graphics, s As SheetView, a As CellArea, r As Integer, c As Integer, rect As Rectangle, header As Boolean)
            If rect.Width <= 0 OrElse rect.Height <= 0 Then Return
            Dim back = a.EffBack(r, c)
            If back.IsEmpty OrElse back = Color.Transparent Then back = If(header, HeaderBack, SystemColors.Window)
            Using b As New SolidBrush(back)
                g.FillRectangle(b, rect)
            End Using
            Dim fore = a.EffFore(r, c)
            If fore.IsEmpty Then fore = SystemColors.WindowText
            Dim font = If(a.EffFont(r, c), Me.Font)
            Dim h = a.EffHAlign(r, c)
            Dim v = a.EffVAlign(r, c)
            Dim value = a.GetValue(r, c)
            Dim text As String
            If header AndAlso TypeOf a Is ColumnHeaderArea AndAlso r = a.RowTotal - 1 AndAlso a Is s.ColHead Then
                text = s.ColumnLabel(c)
            ElseIf header AndAlso TypeOf a Is RowHeaderArea AndAlso c = a.ColTotal - 1 Then
                text = s.RowLabel(r)
            Else
                text = a.GetText(r, c)
            End If
            If h = CellHorizontalAlignment.General Then
                If header Then
                    h = CellHorizontalAlignment.Center
                ElseIf value IsNot Nothing AndAlso (TypeOf value Is Double OrElse TypeOf value Is Integer OrElse TypeOf value Is Decimal OrElse TypeOf value Is Long OrElse TypeOf value Is Single) Then
                    h = CellHorizontalAlignment.Right
                End If
            End If
            Dim ct = If(header, SheetView.PlainType, a.EffCellType(r, c))
            Dim wrap = TypeOf ct Is TextCellType AndAlso (CType(ct, TextCellType).WordWrap OrElse CType(ct, TextCellType).Multiline)
            Dim st = g.Save()
            g.IntersectClip(rect)
            ct.Paint(g, rect, value, text, font, fore, h, v, wrap)
            g.Restore(st)
            Using p As New Pen(If(header, HeaderLine, GridLine))
                g.DrawLine(p, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1)
                g.DrawLine(p, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
            End Using
            Dim border = a.EffBorder(r, c)
            If border IsNot Nothing Then border.Paint(g, rect)
            If Not header Then
                Dim d = a.CellAt(r, c, False)
                If d IsNot Nothing AndAlso d.Note <> "" Then
                    g.FillPolygon(Brushes.Red, {New Point(rect.Right - 6, rect.Top), New Point(rect.Right - 1, rect.Top), New Point(rect.Right - 1, rect.Top + 5)})
                End If
            ElseIf TypeOf a Is ColumnHeaderArea AndAlso r = a.RowTotal - 1 AndAlso c < s.ColumnCount Then
                Dim ind = s.ColList(c).SortIndicator
                If ind <> SortIndicator.None Then
                    Dim cx = rect.Right - 8, cy = rect.Top + rect.Height \ 2
                    Dim pts = If(ind = SortIndicator.Ascending,
                                 {New Point(cx - 4, cy + 2), New Point(cx + 4, cy + 2), New Point(cx, cy - 3)},
                                 {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 3)})
                    g.FillPolygon(Brushes.DimGray, pts)
                End If
            End If
        End Sub

        Private Sub PaintSelection(g As Graphics, s As SheetView, rows As List(Of Integer), cols As List(Of Integer))
            If s.RowCount = 0 OrElse s.ColumnCount = 0 Then Return
            Using b As New SolidBrush(Color.FromArgb(60, 51, 153, 255))
                For Each r In rows
                    For Each c In cols
                        If s.SelectionCount > 0 AndAlso s.IsSelected(r, c) AndAlso Not (r = s.ActiveRowIndex AndAlso c = s.ActiveColumnIndex AndAlso Not s.SelectsRows) Then
                            g.FillRectangle(b, CellRect(s, s.Data, r, c))
                        ElseIf s.SelectsRows AndAlso r = s.ActiveRowIndex Then
                            g.FillRectangle(b, CellRect(s, s.Data, r, c))
                        End If
                    Next
                Next
            End Using
            If _editor Is Nothing AndAlso Not s.SelectsRows Then
                Dim ar = CellRect(s, s.Data, s.ActiveRowIndex, s.ActiveColumnIndex)
                Dim th = If(TypeOf FocusRenderer Is EnhancedFocusIndicatorRenderer, CType(FocusRenderer, EnhancedFocusIndicatorRenderer).Thickness, 2)
                Using p As New Pen(Color.FromArgb(33, 115, 70), Math.Max(1, th))
                    p.Alignment = Drawing2D.PenAlignment.Inset
                    g.DrawRectangle(p, ar.Left, ar.Top, ar.Width - 1, ar.Height - 1)
                End Using
            End If
        End Sub

        Private Function TabRects() As List(Of Rectangle)
            Dim list As New List(Of Rectangle)
            Dim sbH = SystemInformation.HorizontalScrollBarHeight
            Dim x = ClientRectangle.Left + 2
            Dim f = If(TabStrip.DefaultSheetTab.Font, Me.Font)
            For Each sh In _sheets
                Dim w = If(sh.Visible, TextRenderer.MeasureText(sh.SheetName, f).Width + 16, 0)
                list.Add(New Rectangle(x, ClientRectangle.Bottom - sbH, w, sbH))
                x += w
            Next
            Return list
        End Function

        Private Sub PaintTabs(g As Graphics)
            Dim rects = TabRects()
            Dim f = If(TabStrip.DefaultSheetTab.Font, Me.Font)
            For i = 0 To _sheets.Count - 1
                If Not _sheets(i).Visible Then Continue For
                Dim rc = rects(i)
                g.FillRectangle(If(i = ActiveSheetIndex, Brushes.White, SystemBrushes.Control), rc)
                g.DrawRectangle(SystemPens.ControlDark, rc.Left, rc.Top, rc.Width - 1, rc.Height - 1)
                TextRenderer.DrawText(g, _sheets(i).SheetName, f, rc, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub
#End Region

#Region "Hit testing"
        Private Enum HitKind
            None
            Data
            ColumnHeader
            RowHeader
            Corner
            Tab
        End Enum

        Private Structure Hit
            Public Kind As HitKind
            Public Row As Integer
            Public Col As Integer
        End Structure

        Private Function HitTest(x As Integer, y As Integer) As Hit
            Dim res As New Hit With {.Kind = HitKind.None, .Row = -1, .Col = -1}
            Dim s = ActiveSheet
            If s Is Nothing Then Return res
            If ShowsTabs Then
                Dim rects = TabRects()
                For i = 0 To rects.Count - 1
                    If rects(i).Contains(x, y) Then Return New Hit With {.Kind = HitKind.Tab, .Row = i, .Col = -1}
                Next
            End If
            Dim cb = CellsBounds()
            Dim db = DataBounds(s)
            If Not cb.Contains(x, y) Then Return res
            Dim col = -1, row = -1
            If x >= db.Left Then
                Dim cx = db.Left
                Dim c = LeftCol(s)
                While c < s.ColumnCount
                    If s.Data.ColShown(c) Then
                        Dim w = s.Data.ColWidth(c)
                        If x < cx + w Then col = c : Exit While
                        cx += w
                    End If
                    c += 1
                End While
            Else
                Dim cx = cb.Left
                For c = 0 To s.RowHead.ColTotal - 1
                    If s.RowHead.ColShown(c) Then
                        Dim w = s.RowHead.ColWidth(c)
                        If x < cx + w Then col = c : Exit For
                        cx += w
                    End If
                Next
            End If
            If y >= db.Top Then
                Dim ry = db.Top
                Dim r = TopRow(s)
                While r < s.RowCount
                    If s.Data.RowShown(r) Then
                        Dim h = s.Data.RowHeight(r)
                        If y < ry + h Then row = r : Exit While
                        ry += h
                    End If
                    r += 1
                End While
            Else
                Dim ry = cb.Top
                For r = 0 To s.ColHead.RowTotal - 1
                    If s.ColHead.RowShown(r) Then
                        Dim h = s.ColHead.RowHeight(r)
                        If y < ry + h Then row = r : Exit For
                        ry += h
                    End If
                Next
            End If
            If x < db.Left AndAlso y < db.Top Then Return New Hit With {.Kind = HitKind.Corner, .Row = -1, .Col = -1}
            If row < 0 OrElse col < 0 Then Return res
            If y < db.Top Then Return New Hit With {.Kind = HitKind.ColumnHeader, .Row = row, .Col = col}
            If x < db.Left Then Return New Hit With {.Kind = HitKind.RowHeader, .Row = row, .Col = col}
            ' A click inside a span counts as a click on its top-left cell.
            Dim sp = s.Data.SpanAt(row, col)
            If sp IsNot Nothing Then row = sp.Row : col = sp.Col
            Return New Hit With {.Kind = HitKind.Data, .Row = row, .Col = col}
        End Function

        ''' <summary>The column whose right edge in the column header is under x (for resizing), or -1.</summary>
        Private Function ResizeColumnAt(x As Integer, y As Integer) As Integer
            Dim s = ActiveSheet
            If s Is Nothing OrElse Not s.ColumnHeader.Visible Then Return -1
            Dim db = DataBounds(s)
            If y >= db.Top OrElse y < CellsBounds().Top Then Return -1
            Dim cx = db.Left
            Dim c = LeftCol(s)
            While c < s.ColumnCount AndAlso cx <= x + 4
                If s.Data.ColShown(c) Then
                    cx += s.Data.ColWidth(c)
                    If Math.Abs(x - cx) <= 3 Then Return If(s.ColList(c).Resizable, c, -1)
                End If
                c += 1
            End While
            Return -1
        End Function
#End Region

#Region "Mouse"
        Private Function CanEdit(s As SheetView, r As Integer, c As Integer) As Boolean
            If s Is Nothing OrElse r < 0 OrElse c < 0 OrElse r >= s.RowCount OrElse c >= s.ColumnCount Then Return False
            If Not Enabled Then Return False
            Select Case s.OperationMode
                Case OperationMode.ReadOnly, OperationMode.SingleSelect, OperationMode.MultiSelect, OperationMode.ExtendedSelect
                    Return False
            End Select
            If s.Protect AndAlso s.Data.EffLocked(r, c) Then Return False
            Return True
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Not Focused AndAlso CanFocus Then Focus()
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            If e.Button = MouseButtons.Left Then
                Dim rc = ResizeColumnAt(e.X, e.Y)
                If rc >= 0 Then
                    _resizeCol = rc
                    _resizeStartX = e.X
                    _resizeStartW = s.Data.ColWidth(rc)
                    Return
                End If
            End If
            Dim hit = HitTest(e.X, e.Y)
            Select Case hit.Kind
                Case HitKind.Tab
                    Dim te As New SheetTabClickEventArgs(hit.Row)
                    RaiseEvent SheetTabClick(Me, te)
                    If Not te.Cancel Then ActiveSheetIndex = hit.Row
                Case HitKind.ColumnHeader
                    StopCellEditing()
                    Dim ce As New CellClickEventArgs(Me, hit.Row, hit.Col, e.X, e.Y, e.Button, True, False)
                    RaiseEvent CellClick(Me, ce)
                Case HitKind.RowHeader
                    StopCellEditing()
                    Dim ce As New CellClickEventArgs(Me, hit.Row, hit.Col, e.X, e.Y, e.Button, False, True)
                    RaiseEvent CellClick(Me, ce)
                    If Not ce.Cancel AndAlso e.Button = MouseButtons.Left AndAlso MoveActiveCell(s, hit.Row, s.ActiveColumnIndex) Then
                        s.SetSelection(New CellRange(hit.Row, -1, 1, -1))
                        RaiseSelectionChanged(s)
                    End If
                Case HitKind.Data
                    StopCellEditing()
                    Dim ce As New CellClickEventArgs(Me, hit.Row, hit.Col, e.X, e.Y, e.Button, False, False)
                    RaiseEvent CellClick(Me, ce)
                    If ce.Cancel OrElse e.Button <> MouseButtons.Left Then Return
                    If s Is ActiveSheet AndAlso hit.Row < s.RowCount AndAlso hit.Col < s.ColumnCount Then
                        ClickSelect(s, hit.Row, hit.Col)
                        ClickEditor(s, hit.Row, hit.Col, e.Location)
                    End If
            End Select
        End Sub

        ''' <summary>Moves the active cell and sets the selection for a click (Shift extends, Ctrl adds).</summary>
        Private Sub ClickSelect(s As SheetView, r As Integer, c As Integer)
            Dim shift = (ModifierKeys And Keys.Shift) = Keys.Shift
            Dim ctrl = (ModifierKeys And Keys.Control) = Keys.Control
            Dim multi = s.SelectionPolicy <> SelectionPolicy.Single AndAlso s.OperationMode <> OperationMode.SingleSelect
            Dim rowsOnly = s.SelectsRows
            If shift AndAlso multi Then
                Dim r1 = Math.Min(_anchorRow, r), r2 = Math.Max(_anchorRow, r)
                Dim c1 = Math.Min(_anchorCol, c), c2 = Math.Max(_anchorCol, c)
                Dim rng = If(rowsOnly, New CellRange(r1, -1, r2 - r1 + 1, -1), New CellRange(r1, c1, r2 - r1 + 1, c2 - c1 + 1))
                If Not MoveActiveCell(s, r, c, False) Then Return
                s.SetSelection(rng)
            ElseIf ctrl AndAlso multi Then
                If Not MoveActiveCell(s, r, c, False) Then Return
                s.AddSelection(r, If(rowsOnly, -1, c), 1, If(rowsOnly, -1, 1))
                _anchorRow = r : _anchorCol = c
            Else
                If Not MoveActiveCell(s, r, c) Then Return
                If rowsOnly Then s.SetSelection(New CellRange(r, -1, 1, -1))
                _anchorRow = r : _anchorCol = c
            End If
            RaiseSelectionChanged(s)
        End Sub

        ''' <summary>A click on a check box, option or button cell acts on it at once.</summary>
        Private Sub ClickEditor(s As SheetView, r As Integer, c As Integer, p As Point)
            Dim ct = s.Data.EffCellType(r, c)
            If Not CanEdit(s, r, c) Then Return
            Select Case ct.Editor
                Case EditorKind.Check
                    ToggleCheck(s, r, c)
                Case EditorKind.Button
                    RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(Me, Nothing, r, c))
                Case EditorKind.Options
                    Dim mo = CType(ct, MultiOptionCellType)
                    Dim rect = CellRect(s, s.Data, r, c)
                    For i = 0 To If(mo.Items Is Nothing, 0, mo.Items.Length) - 1
                        If mo.OptionRect(rect, i).Contains(p) Then
                            s.Data.SetValue(r, c, mo.ValueOfIndex(i))
                            RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(Me, Nothing, r, c))
                            RaiseEvent Change(Me, New ChangeEventArgs(Me, r, c))
                            Invalidate()
                            Exit For
                        End If
                    Next
                Case EditorKind.Combo
                    StartEditing(Nothing)
            End Select
        End Sub

        Private Sub ToggleCheck(s As SheetView, r As Integer, c As Integer)
            Dim isOn = CheckBoxCellType.IsChecked(s.Data.GetValue(r, c))
            s.Data.SetValue(r, c, Not isOn)
            Invalidate()
            RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(Me, Nothing, r, c))
            RaiseEvent Change(Me, New ChangeEventArgs(Me, r, c))
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            If _resizeCol >= 0 Then
                s.ColList(_resizeCol).Width = Math.Max(4, _resizeStartW + e.X - _resizeStartX)
                UpdateScrollBars()
                Invalidate()
                Return
            End If
            If ResizeColumnAt(e.X, e.Y) >= 0 Then
                Cursor = Cursors.VSplit
            Else
                Dim over = HitTest(e.X, e.Y)
                Dim kind = If(over.Kind = HitKind.Data AndAlso s.Protect AndAlso s.Data.EffLocked(over.Row, over.Col), CursorType.LockedCell, CursorType.Normal)
                Dim cur As Cursor = Nothing
                Cursor = If(_cursors.TryGetValue(kind, cur), cur, Cursors.Default)
            End If
            If e.Button = MouseButtons.Left AndAlso _editor Is Nothing AndAlso s.SelectionPolicy <> SelectionPolicy.Single Then
                Dim hit = HitTest(e.X, e.Y)
                If hit.Kind = HitKind.Data AndAlso (hit.Row <> s.ActiveRowIndex OrElse hit.Col <> s.ActiveColumnIndex) AndAlso hit.Row >= 0 Then
                    Dim r1 = Math.Min(_anchorRow, hit.Row), r2 = Math.Max(_anchorRow, hit.Row)
                    Dim c1 = Math.Min(_anchorCol, hit.Col), c2 = Math.Max(_anchorCol, hit.Col)
                    s.SetSelection(If(s.SelectsRows, New CellRange(r1, -1, r2 - r1 + 1, -1), New CellRange(r1, c1, r2 - r1 + 1, c2 - c1 + 1)))
                    RaiseSelectionChanged(s)
                End If
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If _resizeCol >= 0 Then
                Dim c = _resizeCol
                _resizeCol = -1
                RaiseEvent ColumnWidthChanged(Me, New ColumnWidthChangedEventArgs(c))
            End If
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            Dim hit = HitTest(e.X, e.Y)
            If hit.Kind <> HitKind.Data AndAlso hit.Kind <> HitKind.ColumnHeader AndAlso hit.Kind <> HitKind.RowHeader Then Return
            Dim ce As New CellClickEventArgs(Me, hit.Row, hit.Col, e.X, e.Y, e.Button, hit.Kind = HitKind.ColumnHeader, hit.Kind = HitKind.RowHeader)
            RaiseEvent CellDoubleClick(Me, ce)
            If ce.Cancel OrElse hit.Kind <> HitKind.Data OrElse s IsNot ActiveSheet Then Return
            If hit.Row = s.ActiveRowIndex AndAlso hit.Col = s.ActiveColumnIndex Then
                Dim k = s.Data.EffCellType(hit.Row, hit.Col).Editor
                If k = EditorKind.Text Then StartEditing(Nothing)
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            StopCellEditing()
            SetViewportTopRow(0, TopRow(s) - Math.Sign(e.Delta) * 3)
        End Sub

        Private Sub RaiseSelectionChanged(s As SheetView)
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(Me, s.GetSelection(0)))
        End Sub

        ''' <summary>Moves the active cell after LeaveCell (which may cancel it); False if cancelled.</summary>
        Private Function MoveActiveCell(s As SheetView, r As Integer, c As Integer, Optional clearSelection As Boolean = True) As Boolean
            If r = s.ActiveRowIndex AndAlso c = s.ActiveColumnIndex Then
                If clearSelection Then s.ClearSelection()
                Return True
            End If
            Dim le As New LeaveCellEventArgs(Me, s.ActiveRowIndex, s.ActiveColumnIndex, r, c)
            RaiseEvent LeaveCell(Me, le)
            If le.Cancel Then Return False
            s.SetActiveCell(r, c, clearSelection)
            Return True
        End Function
#End Region

#Region "Keyboard"
        Public Sub SetInputMap(mode As InputMapMode, operationMode As OperationMode, map As InputMap)
            _maps(mode.ToString() & "|" & operationMode.ToString()) = map
        End Sub

        Public Function GetInputMap(mode As InputMapMode, operationMode As OperationMode) As InputMap
            Dim m As InputMap = Nothing
            If Not _maps.TryGetValue(mode.ToString() & "|" & operationMode.ToString(), m) Then
                m = New InputMap()
                _maps(mode.ToString() & "|" & operationMode.ToString()) = m
            End If
            Return m
        End Function

        Private Function MappedAction(keyData As Keys) As SpreadAction
            Dim s = ActiveSheet
            If s Is Nothing Then Return Nothing
            Dim ks As New Keystroke(keyData And Keys.KeyCode, keyData And Keys.Modifiers)
            Dim m As InputMap = Nothing
            Dim mode = If(_editor IsNot Nothing, InputMapMode.WhenAncestorOfFocused, InputMapMode.WhenFocused)
            If _maps.TryGetValue(mode.ToString() & "|" & s.OperationMode.ToString(), m) Then Return m.Get(ks)
            Return Nothing
        End Function

        Private Shared Function IsGridKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Enter, Keys.Tab, Keys.Escape, Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End, Keys.F2
                    Return True
            End Select
            Return False
        End Function

        ''' <summary>
        ''' Every key the grid (or its cell editor) gets raises DialogKey first. The grid's own keys
        ''' (Enter, Tab, Escape, arrows, paging, F2) are then acted on and raise nothing else; other
        ''' keys go on to KeyDown.
        ''' </summary>
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If ActiveSheet Is Nothing Then Return MyBase.ProcessDialogKey(keyData)
            Dim code = keyData And Keys.KeyCode
            ' In an editor, arrows and Home/End move the caret; only Enter, Tab and Escape leave it.
            If _editor IsNot Nothing AndAlso code <> Keys.Enter AndAlso code <> Keys.Tab AndAlso code <> Keys.Escape Then
                If Not (TypeOf _editor Is TextBox AndAlso (code = Keys.Up OrElse code = Keys.Down) AndAlso Not CType(_editor, TextBox).Multiline) Then Return MyBase.ProcessDialogKey(keyData)
            End If
            If Not IsGridKey(keyData) Then Return MyBase.ProcessDialogKey(keyData)
            Dim de As New DialogKeyEventArgs(keyData)
            RaiseEvent DialogKey(Me, de)
            If de.Handled Then Return True
            DoGridKey(keyData)
            Return True
        End Function

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If IsGridKey(keyData) Then Return False
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            Dim de As New DialogKeyEventArgs(e.KeyData)
            RaiseEvent DialogKey(Me, de)
            If de.Handled Then
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            If e.KeyCode = Keys.Space AndAlso e.Modifiers = Keys.None AndAlso _editor Is Nothing Then
                If s.Data.EffCellType(s.ActiveRowIndex, s.ActiveColumnIndex).Editor = EditorKind.Check AndAlso CanEdit(s, s.ActiveRowIndex, s.ActiveColumnIndex) Then
                    ToggleCheck(s, s.ActiveRowIndex, s.ActiveColumnIndex)
                    e.Handled = True
                    e.SuppressKeyPress = True
                End If
            ElseIf e.KeyCode = Keys.Delete AndAlso _editor Is Nothing AndAlso CanEdit(s, s.ActiveRowIndex, s.ActiveColumnIndex) Then
                Dim k = s.Data.EffCellType(s.ActiveRowIndex, s.ActiveColumnIndex).Editor
                If k = EditorKind.Text OrElse k = EditorKind.Combo Then
                    s.Data.SetValue(s.ActiveRowIndex, s.ActiveColumnIndex, Nothing)
                    Invalidate()
                    RaiseEvent Change(Me, New ChangeEventArgs(Me, s.ActiveRowIndex, s.ActiveColumnIndex))
                End If
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse _editor IsNot Nothing Then Return
            If Char.IsControl(e.KeyChar) Then Return
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            Dim ct = s.Data.EffCellType(s.ActiveRowIndex, s.ActiveColumnIndex)
            If ct.Editor = EditorKind.Text AndAlso ct.AcceptsChar(e.KeyChar) AndAlso CanEdit(s, s.ActiveRowIndex, s.ActiveColumnIndex) Then
                StartEditing(e.KeyChar.ToString())
                e.Handled = True
            End If
        End Sub

        ''' <summary>What the grid does for its own keys, unless an input map says otherwise.</summary>
        Private Sub DoGridKey(keyData As Keys)
            Dim s = ActiveSheet
            If s Is Nothing Then Return
            Dim act = MappedAction(keyData)
            If act IsNot Nothing Then
                If act Is SpreadActions.StopEditing Then
                    StopCellEditing()
                ElseIf act Is SpreadActions.StartEditing Then
                    StartEditing(Nothing)
                End If
                Return
            End If
            Dim code = keyData And Keys.KeyCode
            Dim shift = (keyData And Keys.Shift) = Keys.Shift
            Dim r = s.ActiveRowIndex, c = s.ActiveColumnIndex
            Select Case code
                Case Keys.Escape
                    CancelEditing()
                    Return
                Case Keys.F2
                    If _editor Is Nothing Then StartEditing(Nothing)
                    Return
                Case Keys.Enter
                    StopCellEditing()
                    r = NextRow(s, r, If(shift, -1, 1))
                Case Keys.Tab
                    StopCellEditing()
                    c = NextCol(s, c, If(shift, -1, 1))
                Case Keys.Up
                    StopCellEditing()
                    r = NextRow(s, r, -1)
                Case Keys.Down
                    StopCellEditing()
                    r = NextRow(s, r, 1)
                Case Keys.Left
                    c = NextCol(s, c, -1)
                Case Keys.Right
                    c = NextCol(s, c, 1)
                Case Keys.PageUp
                    r = Math.Max(0, r - _v.LargeChange)
                Case Keys.PageDown
                    r = Math.Min(s.RowCount - 1, r + _v.LargeChange)
                Case Keys.Home
                    c = 0
                Case Keys.End
                    c = s.ColumnCount - 1
            End Select
            If r <> s.ActiveRowIndex OrElse c <> s.ActiveColumnIndex Then
                If MoveActiveCell(s, r, c) Then
                    _anchorRow = r : _anchorCol = c
                    If s.SelectsRows Then s.SetSelection(New CellRange(r, -1, 1, -1))
                    RaiseSelectionChanged(s)
                End If
            End If
        End Sub

        Private Shared Function NextRow(s As SheetView, r As Integer, dir As Integer) As Integer
            Dim n = r + dir
            While n >= 0 AndAlso n < s.RowCount AndAlso Not s.Data.RowShown(n)
                n += dir
            End While
            Return If(n < 0 OrElse n >= s.RowCount, r, n)
        End Function

        Private Shared Function NextCol(s As SheetView, c As Integer, dir As Integer) As Integer
            Dim n = c + dir
            While n >= 0 AndAlso n < s.ColumnCount AndAlso Not s.Data.ColShown(n)
                n += dir
            End While
            Return If(n < 0 OrElse n >= s.ColumnCount, c, n)
        End Function
#End Region

#Region "Editing"
        Public ReadOnly Property EditingControl As Control
            Get
                Return _editor
            End Get
        End Property

        ''' <summary>True while a cell is being edited; setting it starts or ends editing of the active cell.</summary>
        Public Property EditMode As Boolean
            Get
                Return _editor IsNot Nothing
            End Get
            Set(value As Boolean)
                If value Then StartEditing(Nothing) Else StopCellEditing()
            End Set
        End Property

        ''' <summary>Puts a TextBox or ComboBox over the active cell (typed starts it with that text).</summary>
        Friend Sub StartEditing(typed As String)
            Dim s = ActiveSheet
            If s Is Nothing OrElse _editor IsNot Nothing Then Return
            Dim r = s.ActiveRowIndex, c = s.ActiveColumnIndex
            If Not CanEdit(s, r, c) Then Return
            Dim ct = s.Data.EffCellType(r, c)
            Dim font = If(s.Data.EffFont(r, c), Me.Font)
            Select Case ct.Editor
                Case EditorKind.Text
                    Dim tb As New TextBox With {.BorderStyle = BorderStyle.None, .Font = font}
                    Dim tct = TryCast(ct, TextCellType)
                    If tct IsNot Nothing Then
                        tb.Multiline = tct.Multiline
                        If tct.MaxLength > 0 Then tb.MaxLength = tct.MaxLength
                        If tct.PasswordChar <> ChrW(0) Then tb.PasswordChar = tct.PasswordChar
                        tb.ReadOnly = tct.ReadOnly
                    End If
                    tb.Text = If(typed, s.Data.GetText(r, c))
                    AddHandler tb.TextChanged, Sub() RaiseEvent EditChange(Me, New EditorNotifyEventArgs(Me, tb, _editRow, _editCol))
                    ' Number and date cells take only the characters they can read.
                    AddHandler tb.KeyPress, Sub(o, ke)
                                                If Not Char.IsControl(ke.KeyChar) AndAlso Not ct.AcceptsChar(ke.KeyChar) Then ke.Handled = True
                                            End Sub
                    ' Focus moving elsewhere on the form ends the edit, keeping the text.
                    AddHandler tb.Leave, Sub()
                                             If _editor Is tb Then StopCellEditing()
                                         End Sub
                    _editor = tb
                Case EditorKind.Combo
                    Dim lct = CType(ct, ListCellTypeBase)
                    Dim cb As New ComboBox With {.Font = font, .FlatStyle = FlatStyle.Flat}
                    Dim combo = TryCast(ct, ComboBoxCellType)
                    cb.DropDownStyle = If(combo IsNot Nothing AndAlso combo.Editable, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                    If combo IsNot Nothing Then cb.MaxDropDownItems = Math.Max(1, combo.MaxDrop)
                    If lct.Items IsNot Nothing Then cb.Items.AddRange(lct.Items.Cast(Of Object).ToArray())
                    cb.SelectedIndex = lct.IndexOfValue(s.Data.GetValue(r, c))
                    If cb.SelectedIndex < 0 AndAlso cb.DropDownStyle = ComboBoxStyle.DropDown Then cb.Text = s.Data.GetText(r, c)
                    AddHandler cb.SelectionChangeCommitted, Sub()
                                                                RaiseEvent ComboSelChange(Me, New EditorNotifyEventArgs(Me, cb, _editRow, _editCol))
                                                                StopCellEditing()
                                                            End Sub
                    _editor = cb
                Case Else
                    Return
            End Select
            _editRow = r
            _editCol = c
            Controls.Add(_editor)
            PlaceEditor()
            _editor.Focus()
            If TypeOf _editor Is TextBox Then
                Dim tb = CType(_editor, TextBox)
                If typed Is Nothing AndAlso EditModeReplace Then tb.SelectAll() Else tb.SelectionStart = tb.TextLength
            ElseIf TypeOf _editor Is ComboBox AndAlso typed Is Nothing Then
                CType(_editor, ComboBox).DroppedDown = True
            End If
            Invalidate()
            RaiseEvent EditModeOn(Me, EventArgs.Empty)
        End Sub

        Private Sub PlaceEditor()
            If _editor Is Nothing OrElse ActiveSheet Is Nothing Then Return
            Dim rect = CellRect(ActiveSheet, ActiveSheet.Data, _editRow, _editCol)
            If TypeOf _editor Is TextBox Then rect.Inflate(-2, -2)
            _editor.Bounds = rect
        End Sub

        ''' <summary>Ends editing, keeping what was typed or picked.</summary>
        Public Sub StopCellEditing()
            EndEditing(True)
        End Sub

        Private Sub CancelEditing()
            EndEditing(False)
        End Sub

        Private Sub EndEditing(keep As Boolean)
            If _editor Is Nothing Then Return
            Dim ed = _editor
            Dim hadFocus = ed.ContainsFocus
            _editor = Nothing
            Dim s = ActiveSheet
            Dim changed = False
            If keep AndAlso s IsNot Nothing AndAlso _editRow < s.RowCount AndAlso _editCol < s.ColumnCount Then
                Dim ct = s.Data.EffCellType(_editRow, _editCol)
                Dim old = s.Data.GetValue(_editRow, _editCol)
                Dim nv As Object
                If TypeOf ed Is ComboBox AndAlso TypeOf ct Is ListCellTypeBase Then
                    Dim cb = CType(ed, ComboBox)
                    nv = If(cb.SelectedIndex >= 0, CType(ct, ListCellTypeBase).ValueOfIndex(cb.SelectedIndex), ct.Parse(cb.Text))
                Else
                    nv = ct.Parse(ed.Text)
                End If
                If Not Object.Equals(old, nv) AndAlso Not (ct.Format(old) = ct.Format(nv) AndAlso (old Is Nothing) = (nv Is Nothing)) Then
                    s.Data.SetValue(_editRow, _editCol, nv)
                    changed = True
                End If
            End If
            Controls.Remove(ed)
            ed.Dispose()
            If hadFocus AndAlso CanFocus Then Focus()
            Invalidate()
            RaiseEvent EditModeOff(Me, EventArgs.Empty)
            If changed Then RaiseEvent Change(Me, New ChangeEventArgs(Me, _editRow, _editCol))
        End Sub
#End Region

#Region "Excel and printing"
        ''' <summary>Writes every sheet's headers and cells to an Excel file (.xls or .xlsx by flags/extension).</summary>
        Public Function SaveExcel(fileName As String, flags As FarPoint.Excel.ExcelSaveFlags) As Boolean
            StopCellEditing()
            ' Only values, header text, spans, column widths, horizontal alignment and a text
            ' colour are written. The colour is rounded to the nearest of twelve palette colours.
            ' Cell backgrounds, fonts, borders and notes are not written, unlike Spread's own
            ' export, which keeps cell formatting unless DataOnly is set.
            Return ExcelWriter.Save(Me, fileName, flags)
        End Function

        Public Function SaveExcel(fileName As String) As Boolean
            Return SaveExcel(fileName, FarPoint.Excel.ExcelSaveFlags.NoFlagsSet)
        End Function

        ''' <summary>Prints a sheet as its PrintInfo says (-1 prints all sheets).</summary>
        Public Sub PrintSheet(sheetIndex As Integer)
            StopCellEditing()
            If sheetIndex < 0 Then
                For Each sh In _sheets
                    SheetPrinter.Print(Me, sh)
                Next
            ElseIf sheetIndex < _sheets.Count Then
                SheetPrinter.Print(Me, _sheets(sheetIndex))
            End If
        End Sub

        Public Sub PrintSheet(sheet As SheetView)
            StopCellEditing()
            SheetPrinter.Print(Me, sheet)
        End Sub
#End Region

    End Class

End Namespace
