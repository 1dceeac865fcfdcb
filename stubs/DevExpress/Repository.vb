' Stand-in for the DevExpress WinForms suite (see README): the Properties objects of the editors.
' Each holds an editor's settings and tells its editor (Changed) when one changes.

Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Implements ISupportInitialize

        ''' <summary>Raised with the name of the setting that changed.</summary>
        Public Event Changed(name As String)

        Private WithEvents _appearance As New AppearanceObject
        Private WithEvents _appearanceFocused As New AppearanceObject
        Private _readOnly As Boolean
        Private _nullText As String = ""

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property AppearanceFocused As AppearanceObject
            Get
                Return _appearanceFocused
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Private _autoHeight As Boolean = True

        ''' <summary>False keeps the editor at the height it is given instead of its font's height.</summary>
        Public Property AutoHeight As Boolean
            Get
                Return _autoHeight
            End Get
            Set(value As Boolean)
                _autoHeight = value : OnChanged(NameOf(AutoHeight))
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnChanged(NameOf([ReadOnly]))
            End Set
        End Property

        ''' <summary>Text shown while the value is empty.</summary>
        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(value As String)
                _nullText = If(value, "") : OnChanged(NameOf(NullText))
            End Set
        End Property

        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo

        Protected Sub OnChanged(name As String)
            RaiseEvent Changed(name)
        End Sub

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            OnChanged(NameOf(Appearance))
        End Sub

        Private Sub AppearanceFocusedChanged(sender As Object, e As EventArgs) Handles _appearanceFocused.Changed
            OnChanged(NameOf(AppearanceFocused))
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, so Changed is raised for each setting
        ''' even during initialization, unlike DevExpress, which holds change notices back until
        ''' EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _passwordChar As Char
        Private _nullValuePrompt As String = ""
        Private WithEvents _maskSettings As New Mask.MaskSettings

        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value : OnChanged(NameOf(PasswordChar))
            End Set
        End Property

        ''' <summary>Grey hint shown while the editor is empty.</summary>
        Public Property NullValuePrompt As String
            Get
                Return _nullValuePrompt
            End Get
            Set(value As String)
                _nullValuePrompt = If(value, "") : OnChanged(NameOf(NullValuePrompt))
            End Set
        End Property

        Public ReadOnly Property MaskSettings As Mask.MaskSettings
            Get
                Return _maskSettings
            End Get
        End Property

        Private Sub MaskChanged(sender As Object, e As EventArgs) Handles _maskSettings.Changed
            OnChanged(NameOf(MaskSettings))
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private WithEvents _buttons As New EditorButtonCollection
        Private _textEditStyle As TextEditStyles = TextEditStyles.Standard

        Public ReadOnly Property Buttons As EditorButtonCollection
            Get
                Return _buttons
            End Get
        End Property

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value : OnChanged(NameOf(TextEditStyle))
            End Set
        End Property

        Private Sub ButtonsChanged(sender As Object, e As EventArgs) Handles _buttons.CollectionChanged
            OnChanged(NameOf(Buttons))
        End Sub
    End Class

    ''' <summary>Settings of a ComboBoxEdit; Items is the editor's own list.</summary>
    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private ReadOnly _items As ComboBoxItemCollection

        ''' <summary>
        ''' The only constructor is Friend and takes the editor's own list, so outside code cannot
        ''' create a standalone instance as it can with DevExpress's public parameterless
        ''' constructor.
        ''' </summary>
        Friend Sub New(list As ComboBox.ObjectCollection)
            _items = New ComboBoxItemCollection(list)
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Private _minValue As Decimal
        Private _maxValue As Decimal
        Private _isFloatValue As Boolean = True

        ''' <summary>Lowest value; with MaxValue both 0 the range is open.</summary>
        Public Property MinValue As Decimal
            Get
                Return _minValue
            End Get
            Set(value As Decimal)
                _minValue = value : OnChanged(NameOf(MinValue))
            End Set
        End Property

        Public Property MaxValue As Decimal
            Get
                Return _maxValue
            End Get
            Set(value As Decimal)
                _maxValue = value : OnChanged(NameOf(MaxValue))
            End Set
        End Property

        Public Property IsFloatValue As Boolean
            Get
                Return _isFloatValue
            End Get
            Set(value As Boolean)
                _isFloatValue = value : OnChanged(NameOf(IsFloatValue))
            End Set
        End Property
    End Class

    Public Class CheckBoxOptions
        Public Event Changed As EventHandler
        Private _style As CheckBoxStyle

        Public Property Style As CheckBoxStyle
            Get
                Return _style
            End Get
            Set(value As CheckBoxStyle)
                _style = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""
        Private _radioGroupIndex As Integer = -1
        Private WithEvents _checkBoxOptions As New CheckBoxOptions

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : OnChanged(NameOf(Caption))
            End Set
        End Property

        ''' <summary>Check edits of one parent with the same index (0 or more) behave as one set of radio buttons.</summary>
        Public Property RadioGroupIndex As Integer
            Get
                Return _radioGroupIndex
            End Get
            Set(value As Integer)
                _radioGroupIndex = value : OnChanged(NameOf(RadioGroupIndex))
            End Set
        End Property

        Public ReadOnly Property CheckBoxOptions As CheckBoxOptions
            Get
                Return _checkBoxOptions
            End Get
        End Property

        Private Sub OptionsChanged(sender As Object, e As EventArgs) Handles _checkBoxOptions.Changed
            OnChanged(NameOf(CheckBoxOptions))
        End Sub
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private WithEvents _items As New RadioGroupItemCollection
        Private _itemsLayout As RadioGroupItemsLayout

        Public ReadOnly Property Items As RadioGroupItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property ItemsLayout As RadioGroupItemsLayout
            Get
                Return _itemsLayout
            End Get
            Set(value As RadioGroupItemsLayout)
                _itemsLayout = value : OnChanged(NameOf(ItemsLayout))
            End Set
        End Property

        Private Sub ItemsChanged(sender As Object, e As EventArgs) Handles _items.CollectionChanged
            OnChanged(NameOf(Items))
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        ''' <summary>
        ''' These are plain auto-properties that raise no Changed in this stub, unlike DevExpress,
        ''' where changing them updates the editor.
        ''' </summary>
        Public Property ShowMenu As Boolean = True
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
    End Class

End Namespace
