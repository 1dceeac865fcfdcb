' Stand-in for the DevExpress WinForms suite (see README): the tab control with hideable pages
' and custom header buttons, built on TabControl.

Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTab.Buttons
Imports DevExpress.XtraTab.ViewInfo

Namespace DevExpress.XtraTab

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Class PageAppearance
        ''' <summary>
        ''' Header is never applied here, so tab headers keep TabControl's own drawing, while
        ''' DevExpress paints a page's header with these settings. Only PageClient is put on the
        ''' page, by the handler in New.
        ''' </summary>
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    ''' <summary>A tab page; PageVisible False takes it off its tab control until it is set True again.</summary>
    Public Class XtraTabPage
        Inherits TabPage

        Friend Owner As XtraTabControl
        Private _pageVisible As Boolean = True
        Private ReadOnly _appearance As New PageAppearance

        Public Sub New()
            AddHandler _appearance.PageClient.Changed, Sub() _appearance.PageClient.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As PageAppearance
            Get
                Return _appearance
            End Get
        End Property

        ''' <summary>
        ''' Nothing here reads TabPageWidth, so every header takes TabControl's size, while
        ''' DevExpress gives the page's header this width.
        ''' </summary>
        Public Property TabPageWidth As Integer

        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                If _pageVisible = value Then Return
                _pageVisible = value
                If Owner IsNot Nothing Then Owner.ShowPage(Me)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Tab control whose pages are XtraTabPages. SelectedPageChanged is raised whenever another page
    ''' becomes the selected one; CustomHeaderButtons are shown at the right end of the tab row and
    ''' raise CustomHeaderButtonClick.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Event SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs)
        Public Event CustomHeaderButtonClick(sender As Object, e As CustomHeaderButtonEventArgs)

        ''' <summary>Every page in order, the hidden ones too.</summary>
        Private ReadOnly _allPages As New List(Of XtraTabPage)
        Private _lastPage As XtraTabPage
        Private _pendingSelect As XtraTabPage
        Private _showing As Boolean
        Private _initializing As Boolean
        Private WithEvents _headerButtons As New CustomHeaderButtonCollection
        ''' <summary>
        ''' Nothing listens to this appearance, so its font and colours never reach the control,
        ''' while DevExpress draws the control with them.
        ''' </summary>
        Private ReadOnly _appearance As New AppearanceObject
        Private _strip As FlowLayoutPanel

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public ReadOnly Property CustomHeaderButtons As CustomHeaderButtonCollection
            Get
                Return _headerButtons
            End Get
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso Not TabPages.Contains(value) Then
                    ' The designer names the page before it adds the pages.
                    _pendingSelect = value
                    Return
                End If
                SelectedTab = value
                CheckPageChanged()
            End Set
        End Property

        ''' <summary>Index of the selected page among all pages, hidden ones included.</summary>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return _allPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= _allPages.Count Then Return
                SelectedTabPage = _allPages(value)
            End Set
        End Property

        ''' <summary>Raises SelectedPageChanged when the selected page is another than last time; not while the designer builds the control.</summary>
        Private Sub CheckPageChanged()
            Dim page = SelectedTabPage
            If _initializing Then _lastPage = page : Return
            If page Is _lastPage Then Return
            Dim prev = _lastPage
            _lastPage = page
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, page))
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not _showing Then CheckPageChanged()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, XtraTabPage)
            If page Is Nothing OrElse _showing Then Return
            If Not _allPages.Contains(page) Then _allPages.Add(page)
            page.Owner = Me
        End Sub

        Protected Overrides Sub OnControlRemoved(e As ControlEventArgs)
            MyBase.OnControlRemoved(e)
            Dim page = TryCast(e.Control, XtraTabPage)
            If page Is Nothing OrElse _showing Then Return
            _allPages.Remove(page)
            page.Owner = Nothing
        End Sub

        ''' <summary>Puts a page on or takes it off the tab row, at its place among all pages.</summary>
        Friend Sub ShowPage(page As XtraTabPage)
            Dim shown = TabPages.Contains(page)
            If page.PageVisible = shown Then Return
            _showing = True
            Try
                If page.PageVisible Then
                    Dim at = _allPages.Take(_allPages.IndexOf(page)).Count(Function(p) TabPages.Contains(p))
                    TabPages.Insert(at, page)
                Else
                    ' Hiding takes the page out of the inherited TabPages, so TabPages lists
                    ' visible pages only. In DevExpress, TabPages keeps hidden pages and only
                    ' their headers go. SelectedTabPageIndex still counts hidden pages, through
                    ' _allPages.
                    TabPages.Remove(page)
                End If
            Finally
                _showing = False
            End Try
            CheckPageChanged()
        End Sub

        ''' <summary>Applies what the designer set before the pages were added: hidden pages and the selected page.</summary>
        Private Sub ApplyPending()
            For Each p In _allPages.ToList()
                If Not p.PageVisible Then ShowPage(p)
            Next
            If _pendingSelect IsNot Nothing AndAlso TabPages.Contains(_pendingSelect) Then
                Dim p = _pendingSelect
                _pendingSelect = Nothing
                SelectedTab = p
            End If
            _lastPage = SelectedTabPage
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyPending()
            _initializing = False
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _pendingSelect IsNot Nothing OrElse _allPages.Any(Function(p) Not p.PageVisible AndAlso TabPages.Contains(p)) Then ApplyPending()
            PlaceStrip()
        End Sub

#Region "Custom header buttons"

        Private Sub HeaderButtonsChanged(sender As Object, e As EventArgs) Handles _headerButtons.CollectionChanged
            BuildStrip()
        End Sub

        ''' <summary>The header buttons live in a small strip on the parent, laid over the right end of the tab row.</summary>
        Private Sub BuildStrip()
            If _strip Is Nothing Then
                _strip = New FlowLayoutPanel With {.FlowDirection = FlowDirection.RightToLeft, .WrapContents = False,
                    .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Margin = System.Windows.Forms.Padding.Empty, .Padding = System.Windows.Forms.Padding.Empty,
                    .BackColor = Color.Transparent}
                AddHandler _strip.SizeChanged, Sub() PlaceStrip()
            End If
            _strip.Controls.Clear()
            ' RightToLeft flow: the last button goes in first so the buttons read in their own order.
            For i = _headerButtons.Count - 1 To 0 Step -1
                Dim hb = _headerButtons(i)
                ' Each header button shows text only and its ImageOptions are not used, while
                ' DevExpress draws the button's image.
                Dim b As New Button With {.Text = ButtonText(hb), .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                    .Visible = hb.Visible, .Enabled = hb.Enabled, .Tag = hb, .Margin = New System.Windows.Forms.Padding(1, 0, 1, 0),
                    .Font = Font, .Height = Math.Max(18, ItemSize.Height - 2), .FlatStyle = FlatStyle.System}
                If hb.Width > 0 Then b.AutoSize = False : b.Width = hb.Width
                AddHandler b.Click, AddressOf HeaderButtonClicked
                _strip.Controls.Add(b)
            Next
            PlaceStrip()
        End Sub

        ''' <summary>A glyph button shows its caption; the predefined kinds show their sign.</summary>
        Private Shared Function ButtonText(hb As CustomHeaderButton) As String
            Select Case hb.Kind
                Case ButtonPredefines.Delete : Return "✕"
                Case ButtonPredefines.Combo : Return "▾"
                ' Any other predefined kind, such as Ellipsis, shows its Caption here, whereas
                ' DevExpress draws each predefined kind's own glyph.
                Case Else : Return hb.Caption
            End Select
        End Function

        Private Sub HeaderButtonClicked(sender As Object, e As EventArgs)
            Dim hb = CType(CType(sender, Control).Tag, CustomHeaderButton)
            RaiseEvent CustomHeaderButtonClick(Me, New CustomHeaderButtonEventArgs(hb))
        End Sub

        Private Sub HeaderButtonChanged(hb As CustomHeaderButton) Handles _headerButtons.ButtonChanged
            If _strip Is Nothing Then Return
            For Each b As Control In _strip.Controls
                If b.Tag Is hb Then b.Text = ButtonText(hb) : b.Visible = hb.Visible : b.Enabled = hb.Enabled
            Next
            PlaceStrip()
        End Sub

        Private Sub PlaceStrip()
            If _strip Is Nothing Then Return
            If _strip.Parent IsNot Parent Then
                If _strip.Parent IsNot Nothing Then _strip.Parent.Controls.Remove(_strip)
                If Parent IsNot Nothing Then Parent.Controls.Add(_strip)
            End If
            If Parent Is Nothing Then Return
            _strip.Visible = Visible AndAlso _headerButtons.Any(Function(b) b.Visible)
            _strip.Enabled = Enabled
            _strip.Location = New Point(Right - _strip.Width - 2, Top + 1)
            _strip.BringToFront()
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            PlaceStrip()
        End Sub

        Protected Overrides Sub OnLocationChanged(e As EventArgs)
            MyBase.OnLocationChanged(e)
            PlaceStrip()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            PlaceStrip()
        End Sub

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            PlaceStrip()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            PlaceStrip()
        End Sub

#End Region

    End Class

End Namespace

Namespace DevExpress.XtraTab.Buttons

    ''' <summary>A button at the right end of a tab control's tab row.</summary>
    Public Class CustomHeaderButton
        Inherits EditorButton

        Public Sub New(kind As ButtonPredefines)
            MyBase.New(kind)
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       imageOptions As EditorButtonImageOptions, appearance As AppearanceObject,
                       toolTip As String, tag As Object, superTip As Object)
            MyBase.New(kind, caption, width, enabled, visible, imageOptions, appearance, toolTip, tag, superTip)
        End Sub
    End Class

    ''' <summary>The header buttons of a tab control; a change to a button is passed to the control.</summary>
    Public Class CustomHeaderButtonCollection
        Inherits NotifyingCollection(Of CustomHeaderButton)

        Friend Event ButtonChanged(button As CustomHeaderButton)

        Protected Overrides Sub InsertItem(index As Integer, item As CustomHeaderButton)
            AddHandler item.Changed, AddressOf ItemChanged
            MyBase.InsertItem(index, item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            RemoveHandler Me(index).Changed, AddressOf ItemChanged
            MyBase.RemoveItem(index)
        End Sub

        Private Sub ItemChanged(sender As Object, e As EventArgs)
            RaiseEvent ButtonChanged(CType(sender, CustomHeaderButton))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab.ViewInfo

    Public Class CustomHeaderButtonEventArgs
        Inherits EventArgs

        Public Sub New(button As CustomHeaderButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As CustomHeaderButton
    End Class

End Namespace
