' Stand-in for the Spread grid control: the event arguments, key maps, scroll-bar, tab-strip,
' tip and skin settings the grid and its designers use. Renderers and skins are kept and not
' drawn. See README.md in this folder.

Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread

    Public Enum ScrollBarPolicy
        AsNeeded = 0
        Always = 1
        Never = 2
    End Enum

    Public Enum TextTipPolicy
        Off = 0
        Floating = 1
        Fixed = 2
    End Enum

    Public Enum TabStripPolicy
        AsNeeded = 0
        Always = 1
        Never = 2
    End Enum

    Public Enum CursorType
        Normal = 0
        LockedCell = 1
    End Enum

    ''' <summary>Older behaviours a grid can be asked to keep (kept; no effect).</summary>
    <Flags>
    Public Enum LegacyBehaviors
        None = 0
    End Enum

    Public Enum InputMapMode
        WhenFocused = 0
        WhenAncestorOfFocused = 1
    End Enum

#Region "Event arguments"
    ''' <summary>A click on a cell (or a header cell, with ColumnHeader/RowHeader set).</summary>
    Public Class CellClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property View As FpSpread
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property X As Integer
        Public ReadOnly Property Y As Integer
        Public ReadOnly Property Button As MouseButtons
        Public ReadOnly Property ColumnHeader As Boolean
        Public ReadOnly Property RowHeader As Boolean
        Public Property Cancel As Boolean

        Public Sub New(view As FpSpread, row As Integer, column As Integer, x As Integer, y As Integer, button As MouseButtons, columnHeader As Boolean, rowHeader As Boolean)
            Me.View = view
            Me.Row = row
            Me.Column = column
            Me.X = x
            Me.Y = y
            Me.Button = button
            Me.ColumnHeader = columnHeader
            Me.RowHeader = rowHeader
        End Sub

        Public ReadOnly Property Location As Point
            Get
                Return New Point(X, Y)
            End Get
        End Property
    End Class

    ''' <summary>A cell's editor did something: a button or check box was clicked, text changed.</summary>
    Public Class EditorNotifyEventArgs
        Inherits EventArgs

        Public ReadOnly Property View As FpSpread
        Public ReadOnly Property EditingControl As Control
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer

        Public Sub New(view As FpSpread, editingControl As Control, row As Integer, column As Integer)
            Me.View = view
            Me.EditingControl = editingControl
            Me.Row = row
            Me.Column = column
        End Sub
    End Class

    ''' <summary>A key the grid acts on itself (Enter, Tab, arrows …), raised before it acts; Handled stops it.</summary>
    Public Class DialogKeyEventArgs
        Inherits KeyEventArgs

        Public Sub New(keyData As Keys)
            MyBase.New(keyData)
        End Sub
    End Class

    Public Class SheetTabClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property SheetTabIndex As Integer
        Public Property Cancel As Boolean

        Public Sub New(sheetTabIndex As Integer)
            Me.SheetTabIndex = sheetTabIndex
        End Sub
    End Class

    ''' <summary>A cell's value was changed by the user.</summary>
    Public Class ChangeEventArgs
        Inherits EventArgs

        Public ReadOnly Property View As FpSpread
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer

        Public Sub New(view As FpSpread, row As Integer, column As Integer)
            Me.View = view
            Me.Row = row
            Me.Column = column
        End Sub
    End Class

    ''' <summary>The active cell is about to move from (Row, Column) to (NewRow, NewColumn); Cancel keeps it.</summary>
    Public Class LeaveCellEventArgs
        Inherits EventArgs

        Public ReadOnly Property View As FpSpread
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property NewRow As Integer
        Public ReadOnly Property NewColumn As Integer
        Public Property Cancel As Boolean

        Public Sub New(view As FpSpread, row As Integer, column As Integer, newRow As Integer, newColumn As Integer)
            Me.View = view
            Me.Row = row
            Me.Column = column
            Me.NewRow = newRow
            Me.NewColumn = newColumn
        End Sub
    End Class

    Public Class SelectionChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property View As FpSpread
        Public ReadOnly Property Range As CellRange

        Public Sub New(view As FpSpread, range As CellRange)
            Me.View = view
            Me.Range = range
        End Sub
    End Class

    Public Class LeftChangeEventArgs
        Inherits EventArgs

        Public ReadOnly Property OldLeft As Integer
        Public ReadOnly Property NewLeft As Integer

        Public Sub New(oldLeft As Integer, newLeft As Integer)
            Me.OldLeft = oldLeft
            Me.NewLeft = newLeft
        End Sub
    End Class

    Public Class TopChangeEventArgs
        Inherits EventArgs

        Public ReadOnly Property OldTop As Integer
        Public ReadOnly Property NewTop As Integer

        Public Sub New(oldTop As Integer, newTop As Integer)
            Me.OldTop = oldTop
            Me.NewTop = newTop
        End Sub
    End Class

    Public Class ColumnWidthChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property Column As Integer

        Public Sub New(column As Integer)
            Me.Column = column
        End Sub
    End Class
#End Region

#Region "Key maps"
    ''' <summary>A key with its modifiers.</summary>
    Public Class Keystroke
        Public ReadOnly Property KeyCode As Keys
        Public ReadOnly Property Modifiers As Keys

        Public Sub New(keyCode As Keys, modifiers As Keys)
            Me.KeyCode = keyCode
            Me.Modifiers = modifiers
        End Sub

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim k = TryCast(obj, Keystroke)
            Return k IsNot Nothing AndAlso k.KeyCode = KeyCode AndAlso k.Modifiers = Modifiers
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return KeyCode Or Modifiers
        End Function
    End Class

    ''' <summary>Something the grid does for a key.</summary>
    Public Class SpreadAction
        Public ReadOnly Property Name As String
        Friend Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public NotInheritable Class SpreadActions
        Private Sub New()
        End Sub
        ''' <summary>The key does nothing.</summary>
        Public Shared ReadOnly None As New SpreadAction("None")
        Public Shared ReadOnly StartEditing As New SpreadAction("StartEditing")
        ''' <summary>The key ends editing and the active cell stays.</summary>
        Public Shared ReadOnly StopEditing As New SpreadAction("StopEditing")
    End Class

    ''' <summary>Keys mapped to what the grid does for them, overriding its own moves.</summary>
    Public Class InputMap
        Private ReadOnly _map As New Dictionary(Of Keystroke, SpreadAction)

        Public Sub Put(keystroke As Keystroke, action As SpreadAction)
            _map(keystroke) = action
        End Sub

        Public Function [Get](keystroke As Keystroke) As SpreadAction
            Dim a As SpreadAction = Nothing
            _map.TryGetValue(keystroke, a)
            Return a
        End Function
    End Class
#End Region

#Region "Scroll bars, focus, tips, tabs, skins (kept settings)"
    Public Interface IScrollBarRenderer
    End Interface

    Public Class FlatScrollBarRenderer
        Implements IScrollBarRenderer
        Public Property ArrowColor As Color
        Public Property BackColor As Color
        Public Property BorderActiveColor As Color
        Public Property TrackBarBackColor As Color
    End Class

    Public Class EnhancedScrollBarRenderer
        Implements IScrollBarRenderer
        Public Property ArrowColor As Color
        Public Property ArrowHoveredColor As Color
        Public Property ArrowSelectedColor As Color
        Public Property ButtonBackgroundColor As Color
        Public Property ButtonBorderColor As Color
        Public Property ButtonHoveredBackgroundColor As Color
        Public Property ButtonHoveredBorderColor As Color
        Public Property ButtonSelectedBackgroundColor As Color
        Public Property ButtonSelectedBorderColor As Color
        Public Property TrackBarBackgroundColor As Color
        Public Property TrackBarSelectedBackgroundColor As Color
    End Class

    ''' <summary>Which buttons a scroll bar shows, as a comma-separated list (kept).</summary>
    Public Class FpScrollBarButtonCollection
        Public ReadOnly Property Names As String()
        Public Sub New(names As String)
            Me.Names = If(names, "").Split(","c)
        End Sub
    End Class

    Public Class HSpreadScrollBar
        Inherits HScrollBar
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Renderer As IScrollBarRenderer
    End Class

    Public Class VSpreadScrollBar
        Inherits VScrollBar
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Renderer As IScrollBarRenderer
    End Class

    Public Interface IFocusIndicatorRenderer
    End Interface

    ''' <summary>The frame drawn round the active cell; its thickness is used.</summary>
    Public Class EnhancedFocusIndicatorRenderer
        Implements IFocusIndicatorRenderer
        Public Property Thickness As Integer = 2
        Public Sub New()
        End Sub
        Public Sub New(thickness As Integer)
            Me.Thickness = thickness
        End Sub
    End Class

    ''' <summary>The look of the text tips (kept).</summary>
    Public Class TipAppearance
        Public Property BackColor As Color = SystemColors.Info
        Public Property ForeColor As Color = SystemColors.InfoText
        Public Property Font As Font
    End Class

    Public Class SheetTab
        Public Property Font As Font
    End Class

    Public Class TabStrip
        Public ReadOnly Property DefaultSheetTab As New SheetTab()
    End Class

    Public Class SpreadSkin
        Public ReadOnly Property Name As String
        Friend Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public NotInheritable Class DefaultSpreadSkins
        Private Sub New()
        End Sub
        Public Shared ReadOnly Office2007 As New SpreadSkin("Office2007")
        Public Shared ReadOnly Office2016White As New SpreadSkin("Office2016White")
    End Class
#End Region

    ''' <summary>The sheets of a grid.</summary>
    Public Class SheetViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of SheetView)

        Private ReadOnly _owner As FpSpread

        Friend Sub New(owner As FpSpread)
            _owner = owner
        End Sub

        Public Sub AddRange(sheets As SheetView())
            For Each s In sheets
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As SheetView)
            MyBase.InsertItem(index, item)
            item.Owners.Remove(_owner)
            item.Owners.Add(_owner)
            _owner.SheetsChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As SheetView)
            Me(index).Owners.Remove(_owner)
            MyBase.SetItem(index, item)
            item.Owners.Remove(_owner)
            item.Owners.Add(_owner)
            _owner.SheetsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owners.Remove(_owner)
            MyBase.RemoveItem(index)
            _owner.SheetsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each s In Me
                s.Owners.Remove(_owner)
            Next
            MyBase.ClearItems()
            _owner.SheetsChanged()
        End Sub

        Public Shadows Function Add(sheet As SheetView) As SheetView
            MyBase.Add(sheet)
            Return sheet
        End Function

        ' The sheet of that name (Nothing when none).
        Default Public Overloads ReadOnly Property Item(name As String) As SheetView
            Get
                Return Me.FirstOrDefault(Function(s) String.Equals(s.SheetName, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace
