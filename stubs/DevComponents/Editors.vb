' Stand-in for the DevComponents control suite (DevComponents.Editors), built on System.Windows.Forms (see README).
' Number and date inputs: they hold and return their Value.

Namespace DevComponents.Editors

    Public Enum eHorizontalAlignment
        Left = 0
        Right
    End Enum

    ''' <summary>A whole-number input with optional up/down buttons; MinValue/MaxValue bound its Value.</summary>
    Public Class IntegerInput
        Inherits NumericUpDown

        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
            DecimalPlaces = 0
        End Sub

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New DotNetBar.InputButtonSettings()
        Public Property AllowEmptyState As Boolean = True
        ''' <summary>
        ''' ShowUpDown is only stored; NumericUpDown always shows its spin buttons, whereas
        ''' DotNetBar's IntegerInput and DoubleInput hide them while ShowUpDown is False.
        ''' </summary>
        Public Property ShowUpDown As Boolean

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(value As Integer)
                MyBase.Value = Math.Min(Maximum, Math.Max(Minimum, value))
            End Set
        End Property

        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(value As Integer)
                Minimum = value
            End Set
        End Property

        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(value As Integer)
                Maximum = value
            End Set
        End Property
    End Class

    ''' <summary>A decimal-number input; MinValue/MaxValue bound its Value, Increment is the up/down step.</summary>
    Public Class DoubleInput
        Inherits NumericUpDown

        Public Sub New()
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
            DecimalPlaces = 2
        End Sub

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New DotNetBar.InputButtonSettings()
        Public Property AllowEmptyState As Boolean = True
        Public Property ShowUpDown As Boolean

        Public Shadows Property Value As Double
            Get
                Return CDbl(MyBase.Value)
            End Get
            Set(value As Double)
                MyBase.Value = Math.Min(Maximum, Math.Max(Minimum, CDec(value)))
            End Set
        End Property

        Public Shadows Property Increment As Double
            Get
                Return CDbl(MyBase.Increment)
            End Get
            Set(value As Double)
                MyBase.Increment = CDec(value)
            End Set
        End Property

        Public Property MinValue As Double
            Get
                Return CDbl(Minimum)
            End Get
            Set(value As Double)
                Minimum = CDec(value)
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return CDbl(Maximum)
            End Get
            Set(value As Double)
                Maximum = CDec(value)
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    ''' <summary>A date input with a drop-down calendar; Value and Text hold the date.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ComponentModel.ISupportInitialize

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        ''' <summary>The latest date that can be chosen; later dates are held at the latest the picker takes.</summary>
        Public Shadows Property MaxDate As Date
            Get
                Return MyBase.MaxDate
            End Get
            Set(value As Date)
                ' The WinForms picker throws when MaxDate is set past
                ' DateTimePicker.MaximumDateTime, so the stub clamps to that limit instead.
                MyBase.MaxDate = If(value > MaximumDateTime, MaximumDateTime, value)
            End Set
        End Property

        ''' <summary>The date as text in the picker's format; setting it takes any date text (like "9998-12-31").</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim d As Date
                If Date.TryParse(value, d) OrElse Date.TryParse(value, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then
                    Me.Value = If(d > MaxDate, MaxDate, If(d < MinDate, MinDate, d))
                Else
                    MyBase.Text = value
                End If
            End Set
        End Property

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonDropDown As New DotNetBar.InputButtonSettings() With {.Visible = True}
        Public ReadOnly Property MonthCalendar As New MonthCalendarSettings
        ''' <summary>
        ''' AllowEmptyState is only stored; a DateTimePicker always holds a date, whereas
        ''' DotNetBar's DateTimeInput can be left empty while this is True.
        ''' </summary>
        Public Property AllowEmptyState As Boolean = True
        Public Property InputHorizontalAlignment As eHorizontalAlignment
        Public Property Style As DotNetBar.eDotNetBarStyle

        ''' <summary>True while the drop-down calendar is open; setting it is kept by the designers only.</summary>
        Public Property IsPopupCalendarOpen As Boolean
            Get
                Return _open
            End Get
            Set(value As Boolean)
            End Set
        End Property
        ''' <summary>
        ''' Only OnDropDown and OnCloseUp change this flag, and the IsPopupCalendarOpen setter
        ''' ignores its value, so setting it opens nothing, whereas DotNetBar opens the calendar
        ''' when it is set to True.
        ''' </summary>
        Private _open As Boolean

        Protected Overrides Sub OnDropDown(eventargs As EventArgs)
            _open = True
            MyBase.OnDropDown(eventargs)
        End Sub

        Protected Overrides Sub OnCloseUp(eventargs As EventArgs)
            _open = False
            MyBase.OnCloseUp(eventargs)
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The settings of a DateTimeInput's drop-down calendar.</summary>
    <ComponentModel.TypeConverter(GetType(ComponentModel.ExpandableObjectConverter))>
    Public Class MonthCalendarSettings
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New DotNetBar.ElementStyle
        Public Property CalendarDimensions As Size = New Size(1, 1)
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public Property DisplayMonth As Date
        Public Property MaxDate As Date = Date.MaxValue
        Public Property MonthlyMarkedDates As Date()
    End Class

End Namespace
