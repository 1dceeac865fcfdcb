' Stand-in for the DevComponents control suite (DevComponents.DotNetBar), built on System.Windows.Forms (see README).
' Items: the entries of drop-down buttons and context menus. They are shown as a real ContextMenuStrip whose
' entries raise the item's Click.

Namespace DevComponents.DotNetBar

    ''' <summary>An entry of a button's or a context menu's list.</summary>
    <ComponentModel.ToolboxItem(False), ComponentModel.DesignTimeVisible(False)>
    Public Class BaseItem
        Inherits ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Tag As Object
        Public Property Enabled As Boolean = True
        Public Overridable Property Visible As Boolean = True
        Public Property BeginGroup As Boolean
        Public Property GlobalItem As Boolean = True
        Public ReadOnly Property SubItems As New SubItemsCollection

        Public Event Click As EventHandler

        ''' <summary>Raises Click, as a press on the item does.</summary>
        Friend Sub RaiseClick()
            OnClick(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        ''' <summary>The menu entry that shows this item, or Nothing when the item has no entry of its own.</summary>
        Friend Overridable Function CreateMenuItem() As ToolStripItem
            Return Nothing
        End Function
    End Class

    ''' <summary>The list of an item's (or a bar's) sub-items.</summary>
    Public Class SubItemsCollection
        Inherits ObjectModel.Collection(Of BaseItem)

        Public Sub AddRange(items As BaseItem())
            For Each entry In items
                Add(entry)
            Next
        End Sub
    End Class

    ''' <summary>A command entry; with sub-items it opens them as a menu.</summary>
    Public Class ButtonItem
        Inherits BaseItem

        Public Sub New()
        End Sub

        Public Sub New(container As ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Public Property AutoExpandOnClick As Boolean

        Friend Overrides Function CreateMenuItem() As ToolStripItem
            Dim entry As New ToolStripMenuItem(Text) With {.Name = Name, .Enabled = Enabled, .Tag = Me}
            If SubItems.Count > 0 Then
                ItemMenu.Fill(entry.DropDownItems, SubItems)
            Else
                AddHandler entry.Click, Sub() RaiseClick()
            End If
            Return entry
        End Function
    End Class

    ''' <summary>An entry with a check mark; the screens only place it in a list, so it has no menu entry here.</summary>
    Public Class CheckBoxItem
        Inherits BaseItem
    End Class

    ''' <summary>A container of items laid out as a gallery; it has no menu entry of its own.</summary>
    Public Class GalleryContainer
        Inherits BaseItem

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public Property MinimumSize As Size
    End Class

    ''' <summary>Builds the entries of a ContextMenuStrip from items, each time the menu opens.</summary>
    Friend Module ItemMenu

        Friend Sub Fill(entries As ToolStripItemCollection, items As IEnumerable(Of BaseItem))
            entries.Clear()
            For Each source In items
                If Not source.Visible Then Continue For
                Dim entry = source.CreateMenuItem()
                If entry Is Nothing Then Continue For
                If source.BeginGroup AndAlso entries.Count > 0 Then entries.Add(New ToolStripSeparator())
                entries.Add(entry)
            Next
        End Sub

        ''' <summary>A ContextMenuStrip that lists the sub-items of owner as they stand when it opens.</summary>
        Friend Function Create(owner As BaseItem) As ContextMenuStrip
            Dim menu As New ContextMenuStrip()
            ' One placeholder entry lets the strip open; Opening replaces it with the current items.
            menu.Items.Add(New ToolStripMenuItem(owner.Text))
            AddHandler menu.Opening, Sub(sender, e)
                                         Fill(menu.Items, owner.SubItems)
                                         e.Cancel = menu.Items.Count = 0
                                     End Sub
            Return menu
        End Function

    End Module

    ''' <summary>Holds the context menus of a form; it is not shown itself.</summary>
    Public Class ContextMenuBar
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Private ReadOnly _menus As New Dictionary(Of BaseItem, ContextMenuStrip)

        Public Sub New()
            Visible = False
        End Sub

        Public ReadOnly Property Items As New SubItemsCollection
        Public Property AntiAlias As Boolean
        Public Property DockSide As eDockSide
        Public Property IsMaximized As Boolean
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        ''' <summary>Makes item's sub-items the context menu of control.</summary>
        Public Sub SetContextMenuEx(control As Control, item As BaseItem)
            Dim menu As ContextMenuStrip = Nothing
            If Not _menus.TryGetValue(item, menu) Then
                menu = ItemMenu.Create(item)
                _menus(item) = menu
            End If
            control.ContextMenuStrip = menu
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each menu In _menus.Values
                    menu.Dispose()
                Next
                _menus.Clear()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
