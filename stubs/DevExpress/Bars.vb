' Stand-in for the DevExpress WinForms suite (see README): bar manager, bar items and the popup
' menu (shown as a ContextMenuStrip), and the fluent design form with its title bar and container.

Imports System.ComponentModel

Namespace DevExpress.XtraBars

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    ''' <summary>A command of a bar or menu; ItemClick is raised when the user picks it.</summary>
    Public Class BarItem
        Inherits Component

        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)

        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""

        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarItems
        Inherits ObjectModel.Collection(Of BarItem)

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>Keeps the bar items of a form.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Form As Control
        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public Property MaxItemId As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>An edge area of the form where bars dock; without bars it takes no room.</summary>
    Public Class BarDockControl
        Inherits Control

        Private _manager As BarManager

        Public Property Manager As BarManager
            Get
                Return _manager
            End Get
            Set(value As BarManager)
                _manager = value
                If value IsNot Nothing AndAlso Not value.DockControls.Contains(Me) Then value.DockControls.Add(Me)
            End Set
        End Property
    End Class

    ''' <summary>Links an item into a menu (the designer's way of listing a menu's items).</summary>
    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Class LinksInfo
        Inherits ObjectModel.Collection(Of LinkPersistInfo)

        Public Sub AddRange(links As LinkPersistInfo())
            For Each l In links
                Add(l)
            Next
        End Sub
    End Class

    ''' <summary>A context menu of bar items; ShowPopup opens it and a picked item raises its ItemClick.</summary>
    Public Class PopupMenu
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Manager As BarManager
        Public Property Name As String = ""
        Public ReadOnly Property LinksPersistInfo As New LinksInfo

        Public Sub ShowPopup(position As Point)
            Dim menu As New ContextMenuStrip()
            For Each link In LinksPersistInfo
                Dim item = link.Item
                Dim mi As New ToolStripMenuItem(item.Caption)
                AddHandler mi.Click, Sub() item.PerformClick()
                menu.Items.Add(mi)
            Next
            AddHandler menu.Closed, Sub() menu.BeginInvoke(New MethodInvoker(AddressOf menu.Dispose))
            menu.Show(position)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.FluentDesignSystem

    ''' <summary>The form's icon: Icon is put on the form; Image is shown in the title bar.</summary>
    Public Class IconOptions
        Private ReadOnly _form As Form
        Private _icon As Icon

        Friend Sub New(form As Form)
            _form = form
        End Sub

        Public Property Image As Image

        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(value As Icon)
                _icon = value
                If value IsNot Nothing Then _form.Icon = value
            End Set
        End Property
    End Class

    ''' <summary>A form laid out as a title bar (FluentDesignFormControl) over a content area (ControlContainer).</summary>
    Public Class FluentDesignForm
        Inherits Form

        Public Property ControlContainer As FluentDesignFormContainer
        Public Property FluentDesignFormControl As FluentDesignFormControl
        Private ReadOnly _iconOptions As IconOptions
        Private WithEvents _appearance As New DevExpress.Utils.AppearanceObject

        Public Sub New()
            _iconOptions = New IconOptions(Me)
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            _appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property IconOptions As IconOptions
            Get
                Return _iconOptions
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If FluentDesignFormControl IsNot Nothing Then FluentDesignFormControl.Invalidate()
        End Sub
    End Class

    Public Class FluentDesignFormContainer
        Inherits Panel

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
    End Class

    ''' <summary>The title bar of a fluent design form: docked at the top, it shows the form's caption.</summary>
    Public Class FluentDesignFormControl
        Inherits Control
        Implements ISupportInitialize

        Private _form As FluentDesignForm

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.FromArgb(214, 226, 240)
        End Sub

        Public Property FluentDesignForm As FluentDesignForm
            Get
                Return _form
            End Get
            Set(value As FluentDesignForm)
                _form = value
                Dock = DockStyle.Top
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _form Is Nothing Then Return
            Dim x = 8
            If _form.IconOptions.Image IsNot Nothing Then
                Dim s = Math.Min(Height - 8, 20)
                e.Graphics.DrawImage(_form.IconOptions.Image, New Rectangle(x, (Height - s) \ 2, s, s))
                x += s + 6
            End If
            TextRenderer.DrawText(e.Graphics, _form.Text, _form.Font, New Rectangle(x, 0, Width - x, Height), ForeColor,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
