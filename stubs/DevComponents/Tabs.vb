' Stand-in for the DevComponents control suite (DevComponents.DotNetBar), built on System.Windows.Forms (see README).
' Tabs: a strip of tabs (TabStrip) and the tab controls built on it (TabControl, SuperTabControl). Choosing a tab,
' by a press on it or through SelectedTab/SelectedTabIndex, shows the tab's attached panel, hides the others and
' raises SelectedTabChanged.

Namespace DevComponents.DotNetBar

    ''' <summary>The tab that was selected and the tab that is selected now.</summary>
    Public Class TabStripTabChangedEventArgs
        Inherits EventArgs

        Public Sub New(oldTab As TabItem, newTab As TabItem)
            Me.OldTab = oldTab
            Me.NewTab = newTab
        End Sub

        Public ReadOnly Property OldTab As TabItem
        Public ReadOnly Property NewTab As TabItem
    End Class

    Public Delegate Sub TabStripTabChangedEventHandler(sender As Object, e As TabStripTabChangedEventArgs)

    ''' <summary>One tab; its AttachedControl is shown while it is selected.</summary>
    Public Class TabItem
        Inherits BaseItem

        Private _visible As Boolean = True
        Private _text As String = ""

        Public Sub New()
        End Sub

        Public Sub New(container As ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Friend Owner As TabStrip

        Public Property AttachedControl As Control
            Get
                Return _attached
            End Get
            Set(value As Control)
                _attached = value
                If Owner IsNot Nothing Then Owner.ShowAttached()
            End Set
        End Property
        Private _attached As Control

        Public Overrides Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Public Overrides Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>A tab of a SuperTabControl.</summary>
    Public Class SuperTabItem
        Inherits TabItem

        Public Sub New()
        End Sub

        Public Sub New(container As ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Public Property FixedTabSize As Size
        Public Property TextAlignment As eItemAlignment
    End Class

    ''' <summary>The tabs of a strip, in order; a tab can also be found by its Name.</summary>
    Public Class TabsCollection
        Inherits ObjectModel.Collection(Of TabItem)

        Private ReadOnly _owner As TabStrip

        Friend Sub New(owner As TabStrip)
            _owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As TabItem
            Get
                Return Me.FirstOrDefault(Function(t) t.Name = name)
            End Get
        End Property

        Public Sub AddRange(items As BaseItem())
            For Each entry In items.OfType(Of TabItem)()
                Add(entry)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TabItem)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.OnTabsChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As TabItem)
            MyBase.SetItem(index, item)
            item.Owner = _owner
            _owner.OnTabsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            _owner.OnTabsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each page In Me
                page.Owner = Nothing
            Next
            MyBase.ClearItems()
            _owner.OnTabsChanged()
        End Sub
    End Class

    ''' <summary>A row of tabs. A press on a tab selects it and raises the tab's Click.</summary>
    Public Class TabStrip
        Inherits Control

        Private _selected As TabItem
        Private _wanted As TabItem
        Private _wantedIndex As Integer = -1
        Private _selectedTabFont As Font

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            Tabs = New TabsCollection(Me)
            Height = 26
        End Sub

        Public ReadOnly Property Tabs As TabsCollection
        Public Property AutoSelectAttachedControl As Boolean = True
        ''' <summary>
        ''' CanReorderTabs is only stored here. This stub handles no dragging, so tabs keep the
        ''' order they were added in. In the suite, setting it lets the user drag tabs into a new
        ''' order with the mouse.
        ''' </summary>
        Public Property CanReorderTabs As Boolean
        ''' <summary>
        ''' CloseButtonVisible is only stored. This stub never draws a close button on the strip,
        ''' which the suite shows when it is set.
        ''' </summary>
        Public Property CloseButtonVisible As Boolean
        ''' <summary>
        ''' Style and TabLayoutType are only stored. This stub always paints plain rectangular tabs
        ''' in one row, each sized to its text, while the suite draws and lays out its tabs
        ''' according to them.
        ''' </summary>
        Public Property Style As eTabStripStyle
        ''' <summary>
        ''' TabAlignment is ignored. This stub always runs the strip along the top, where the suite
        ''' can also place the tabs at the bottom, left or right.
        ''' </summary>
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabLayoutType As eTabLayoutType

        ''' <summary>The tab control that shows this strip, when there is one.</summary>
        Friend Host As Control

        Public Event SelectedTabChanged As TabStripTabChangedEventHandler

        Public Property SelectedTabFont As Font
            Get
                Return If(_selectedTabFont, New Font(Font, FontStyle.Bold))
            End Get
            Set(value As Font)
                _selectedTabFont = value
                Invalidate()
            End Set
        End Property

        Public Property SelectedTab As TabItem
            Get
                Return _selected
            End Get
            Set(value As TabItem)
                If value IsNot Nothing AndAlso Not Tabs.Contains(value) Then
                    ' Set before the tabs are added (designer order): taken up when the tab arrives.
                    _wanted = value
                    Return
                End If
                Choose(value)
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return If(_selected Is Nothing, -1, Tabs.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Tabs.Count Then
                    Choose(Tabs(value))
                Else
                    _wantedIndex = value
                End If
            End Set
        End Property

        Private Sub Choose(page As TabItem)
            _wanted = Nothing
            _wantedIndex = -1
            If page Is _selected Then Return
            Dim old = _selected
            _selected = page
            ShowAttached()
            Invalidate()
            If old IsNot Nothing Then
                Dim e As New TabStripTabChangedEventArgs(old, page)
                RaiseEvent SelectedTabChanged(Me, e)
                If TypeOf Host Is TabControl Then DirectCast(Host, TabControl).RaiseSelectedTabChanged(e)
            End If
        End Sub

        Friend Sub OnTabsChanged()
            If _selected IsNot Nothing AndAlso Not Tabs.Contains(_selected) Then _selected = Nothing
            If _wanted IsNot Nothing AndAlso Tabs.Contains(_wanted) Then
                _selected = _wanted
                _wanted = Nothing
            ElseIf _wantedIndex >= 0 AndAlso _wantedIndex < Tabs.Count Then
                _selected = Tabs(_wantedIndex)
                _wantedIndex = -1
            ElseIf _selected Is Nothing AndAlso Tabs.Count > 0 Then
                _selected = Tabs(0)
            End If
            ShowAttached()
            Invalidate()
        End Sub

        Friend Sub ShowAttached()
            If Not AutoSelectAttachedControl Then Return
            For Each page In Tabs
                If page.AttachedControl Is Nothing Then Continue For
                If page Is _selected Then
                    page.AttachedControl.Visible = True
                    page.AttachedControl.BringToFront()
                Else
                    page.AttachedControl.Visible = False
                End If
            Next
        End Sub

        ''' <summary>The place of each shown tab on the strip.</summary>
        Private Function TabBounds() As List(Of KeyValuePair(Of TabItem, Rectangle))
            Dim places As New List(Of KeyValuePair(Of TabItem, Rectangle))
            Dim x As Integer = 2
            Using g = CreateGraphics()
                For Each page In Tabs
                    If Not page.Visible Then Continue For
                    Dim font = If(page Is _selected, SelectedTabFont, Me.Font)
                    Dim width = TextRenderer.MeasureText(g, page.Text, font).Width + 16
                    If TypeOf page Is SuperTabItem AndAlso DirectCast(page, SuperTabItem).FixedTabSize.Width > 0 Then
                        width = DirectCast(page, SuperTabItem).FixedTabSize.Width
                    End If
                    places.Add(New KeyValuePair(Of TabItem, Rectangle)(page, New Rectangle(x, 2, width, Height - 2)))
                    x += width
                Next
            End Using
            Return places
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Using back As New SolidBrush(BackColor)
                g.FillRectangle(back, ClientRectangle)
            End Using
            g.DrawLine(SystemPens.ControlDark, 0, Height - 1, Width, Height - 1)
            For Each place In TabBounds()
                Dim page = place.Key
                Dim r = place.Value
                Dim chosen = page Is _selected
                g.FillRectangle(If(chosen, SystemBrushes.Window, SystemBrushes.Control), r.X, r.Y, r.Width - 1, r.Height - 1)
                g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height - 1)
                If chosen Then g.DrawLine(SystemPens.Window, r.X + 1, r.Bottom - 1, r.Right - 2, r.Bottom - 1)
                TextRenderer.DrawText(g, page.Text, If(chosen, SelectedTabFont, Font), r,
                                      If(page.Enabled AndAlso Enabled, ForeColor, SystemColors.GrayText),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            For Each place In TabBounds()
                If place.Value.Contains(e.Location) AndAlso place.Key.Enabled Then
                    SelectedTab = place.Key
                    place.Key.RaiseClick()
                    Exit For
                End If
            Next
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If TypeOf Host Is TabControl Then DirectCast(Host, TabControl).RaiseClick(e)
        End Sub
    End Class

    ''' <summary>Tabs over a stack of TabControlPanels: the strip runs along the top, the selected tab's panel
    ''' fills the rest.</summary>
    Public Class TabControl
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Private ReadOnly _strip As New TabStrip()

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            _strip.Host = Me
            _strip.TabStop = False
            Controls.Add(_strip)
            Size = New Size(200, 100)
        End Sub

        Public ReadOnly Property Tabs As TabsCollection
            Get
                Return _strip.Tabs
            End Get
        End Property

        Public ReadOnly Property ColorScheme As New TabColorScheme
        Public Property CanReorderTabs As Boolean
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType

        Public Event SelectedTabChanged As TabStripTabChangedEventHandler

        Public Property SelectedTab As TabItem
            Get
                Return _strip.SelectedTab
            End Get
            Set(value As TabItem)
                _strip.SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return _strip.SelectedTabIndex
            End Get
            Set(value As Integer)
                _strip.SelectedTabIndex = value
            End Set
        End Property

        Public Property SelectedTabFont As Font
            Get
                Return _strip.SelectedTabFont
            End Get
            Set(value As Font)
                _strip.SelectedTabFont = value
            End Set
        End Property

        ''' <summary>The font of the tabs that are not selected.</summary>
        Public Property TabFont As Font
            Get
                Return _strip.Font
            End Get
            Set(value As Font)
                _strip.Font = value
            End Set
        End Property

        Friend Sub RaiseSelectedTabChanged(e As TabStripTabChangedEventArgs)
            RaiseEvent SelectedTabChanged(Me, e)
        End Sub

        Friend Sub RaiseClick(e As EventArgs)
            OnClick(e)
        End Sub

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim top = _strip.Height
                Return New Rectangle(0, top, ClientSize.Width, Math.Max(0, ClientSize.Height - top))
            End Get
        End Property

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            _strip.SetBounds(0, 0, ClientSize.Width, _strip.Height)
            MyBase.OnLayout(levent)
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            _strip.BackColor = BackColor
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            _strip.ShowAttached()
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Colours of a tab control's strip.</summary>
    <ComponentModel.TypeConverter(GetType(ComponentModel.ExpandableObjectConverter))>
    Public Class TabColorScheme
        ''' <summary>
        ''' TabBackground is never read. This stub paints the strip with its BackColor, taken from
        ''' the TabControl, whereas the suite's colour scheme colours the tabs.
        ''' </summary>
        Public Property TabBackground As Color = Color.Empty
    End Class

    ''' <summary>The page a tab shows.</summary>
    Public Class TabControlPanel
        Inherits PanelEx

        Public Property TabItem As TabItem
    End Class

    ''' <summary>A tab control whose tabs are SuperTabItems.</summary>
    Public Class SuperTabControl
        Inherits TabControl

        ''' <summary>
        ''' ControlBox, ReorderTabsEnabled and TabStyle are only stored. This stub draws no menu or
        ''' close box at the end of the strip and never reorders or restyles its tabs, unlike the
        ''' suite's SuperTabControl.
        ''' </summary>
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabStyle As eSuperTabStyle
    End Class

    ''' <summary>The menu and close boxes at the end of a SuperTabControl's strip; shown or hidden by Visible.</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property MenuBox As New ButtonItem
        Public ReadOnly Property CloseBox As New ButtonItem
    End Class

    ''' <summary>The page a SuperTabItem shows.</summary>
    Public Class SuperTabControlPanel
        Inherits TabControlPanel
    End Class

End Namespace
