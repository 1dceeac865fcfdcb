' Stand-in for the DevExpress WinForms suite (see README): editor buttons, list items, event
' arguments and enums of the editors.

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>
    ''' Only three button kinds are defined here. The DevExpress enum has many more, such as
    ''' Ellipsis and Close, and code that names those will not compile against this stub.
    ''' </summary>
    Public Enum ButtonPredefines
        Glyph
        Combo
        Delete
    End Enum

    ''' <summary>
    ''' The DevExpress enum also has HideTextEditor, which this stub leaves out.
    ''' </summary>
    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum CheckBoxStyle
        [Default]
        SvgRadioButton1
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
        Never
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Class EditorButtonImageOptions
        Inherits DevExpress.Utils.ImageOptions
    End Class

    ''' <summary>A button of an editor or of a tab header: its kind, caption and whether it shows.</summary>
    Public Class EditorButton
        Public Event Changed As EventHandler
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
            ImageOptions = New EditorButtonImageOptions()
            Appearance = New DevExpress.Utils.SerializableAppearanceObject()
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       imageOptions As EditorButtonImageOptions, appearance As DevExpress.Utils.AppearanceObject,
                       toolTip As String, tag As Object, superTip As Object)
            Me.Kind = kind
            _caption = If(caption, "")
            Me.Width = width
            _enabled = enabled
            _visible = visible
            Me.ImageOptions = If(imageOptions, New EditorButtonImageOptions())
            Me.Appearance = If(appearance, New DevExpress.Utils.SerializableAppearanceObject())
            Me.ToolTip = toolTip
            Me.Tag = tag
            Me.SuperTip = superTip
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Width As Integer = -1
        Public Property ImageOptions As EditorButtonImageOptions
        Public Property Appearance As DevExpress.Utils.AppearanceObject
        Public Property ToolTip As String
        Public Property Tag As Object
        Public Property SuperTip As Object

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>A list that tells its owner when it changes.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits ObjectModel.Collection(Of T)
        Public Event CollectionChanged As EventHandler
        Private _updating As Integer

        Public Sub AddRange(range As T())
            _updating += 1
            Try
                For Each x In range
                    Add(x)
                Next
            Finally
                _updating -= 1
            End Try
            OnChanged()
        End Sub

        Protected Sub OnChanged()
            If _updating = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits NotifyingCollection(Of EditorButton)
    End Class

    ''' <summary>One choice of a RadioGroup: the value it stands for and the text it shows.</summary>
    Public Class RadioGroupItem
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String = ""

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class RadioGroupItemCollection
        Inherits NotifyingCollection(Of RadioGroupItem)

        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
                If Me(i).Value IsNot Nothing AndAlso value IsNot Nothing AndAlso Me(i).Value.ToString() = value.ToString() Then Return i
            Next
            Return -1
        End Function
    End Class

    ''' <summary>An item of a CheckedListBoxControl: a value, the text it shows and its check state.</summary>
    Public Class CheckedListBoxItem
        Friend Owner As CheckedListBoxControl
        Private _checkState As CheckState

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object

        Public Property CheckState As CheckState
            Get
                Return _checkState
            End Get
            Set(value As CheckState)
                If _checkState = value Then Return
                _checkState = value
                If Owner IsNot Nothing Then Owner.OnItemCheckChanged(Me)
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return If(Value Is Nothing, "", Value.ToString())
        End Function
    End Class

    Public Class ItemCheckEventArgs
        Inherits EventArgs

        Public Sub New(index As Integer, state As CheckState)
            Me.Index = index
            Me.State = state
        End Sub

        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As CheckState
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    ''' <summary>The input mask of an editor as name/value settings ("mask", "MaskManagerType" …).</summary>
    Public Class MaskSettings
        Public Event Changed As EventHandler
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub [Set](name As String, value As Object)
            _values(name) = value
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Friend Function [Get](name As String) As Object
            Dim v As Object = Nothing
            _values.TryGetValue(name, v)
            Return v
        End Function

        Friend ReadOnly Property MaskExpression As String
            Get
                Return If(TryCast([Get]("mask"), String), "")
            End Get
        End Property

        ''' <summary>True when the mask takes numbers only (a numeric mask manager or a .NET numeric format).</summary>
        Friend ReadOnly Property IsNumeric As Boolean
            Get
                If TypeOf [Get]("MaskManagerType") Is Type AndAlso CType([Get]("MaskManagerType"), Type) Is GetType(DevExpress.Data.Mask.NumericMaskManager) Then Return True
                Dim m = MaskExpression
                Return m <> "" AndAlso "dDnNfF".Contains(m(0)) AndAlso (m.Length = 1 OrElse Char.IsDigit(m(1)))
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.Data.Mask

    ''' <summary>Names the numeric kind of input mask (MaskSettings "MaskManagerType").</summary>
    Public Class NumericMaskManager
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>The list of a ComboBoxEdit: its combo box's own items, with AddRange taking any collection.</summary>
    Public Class ComboBoxItemCollection
        Implements IEnumerable

        Private ReadOnly _list As ComboBox.ObjectCollection

        Friend Sub New(list As ComboBox.ObjectCollection)
            _list = list
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return _list(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Function Add(value As Object) As Integer
            Return _list.Add(value)
        End Function

        Public Function Contains(value As Object) As Boolean
            Return _list.Contains(value)
        End Function

        Public Sub AddRange(values As ICollection)
            Dim all(values.Count - 1) As Object
            values.CopyTo(all, 0)
            _list.AddRange(all)
        End Sub

        Public Sub Clear()
            _list.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

End Namespace
