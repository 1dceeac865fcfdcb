' A user control that pairs two radio options with either a number box or a date editor, depending
' on RadioTextType. Setting RadioTextType shows one editor, hides the other and relabels both
' options. Checking optGubun0 makes both editors read-only, zeroes Count and clears the date.
' Checking optGubun1 makes them editable again. Count and Ymd check which option is checked, so
' set Value or Use before them.
Imports System.ComponentModel
Imports pelnodexModCommon.modCommon
Imports DevExpress.XtraEditors

Public Class RadioTextGroupControl

    Private _radioTextType As RadioTextType = RadioTextType.입원
    Private _value As String = "0"
    Private _count As Integer
    Private _use As Boolean

    Private _DateClear As Boolean

    Private Sub ChangeControlsProps()

        ' dte0 is shown only for 투석 and txtValue0 for every other type, so exactly one editor is
        ' visible.
        dte0.Visible = _radioTextType = RadioTextType.투석
        txtValue0.Visible = _radioTextType <> RadioTextType.투석

        Select Case _radioTextType
            Case RadioTextType.입원
                optGubun1.Text = "월 8회 이상"
                optGubun0.Text = "월 8회 미만"

            Case RadioTextType.투석
                optGubun1.Text = "혈액투석일자"
                optGubun0.Text = "모름"

            Case Else
                optGubun1.Text = "주2회 이상이면서 월8회 이상"
                optGubun0.Text = "주2회 미만이거나 월8회 미만"

        End Select

    End Sub

    ''' <summary>
    ''' Both options share this handler, and it also fires for the option being unchecked; the
    ''' rb.Checked test runs the body once per switch.
    ''' </summary>
    Private Sub rb1_CheckedChanged(sender As Object, e As EventArgs) Handles optGubun1.CheckedChanged, optGubun0.CheckedChanged
        Dim rb = CType(sender, RadioButton)

        If rb.Checked Then
            txtValue0.ReadOnly = optGubun0.Checked
            dte0.ReadOnly = optGubun0.Checked

            If rb Is optGubun0 Then
                ' Count's setter also empties txtValue0.
                Count = 0
                dte0.EditValue = Nothing
            End If
        End If
    End Sub

    Public Sub New()

        InitializeComponent()

        ' The setter returns early when the new type equals the current one, so the default 입원
        ' captions must be applied here.
        ChangeControlsProps()


    End Sub

    Public Property Use() As Boolean
        Get
            Return _use
        End Get
        Set(Value As Boolean)
            _use = Value

            ' Checking optGubun0 fires the handler, which clears the count and date.
            If Not Value Then
                Me.optGubun0.Checked = True
            Else
                Me.optGubun1.Checked = True
            End If
        End Set
    End Property

    Public Sub DteClear()

        If Me.optGubun1.Checked Then
            Me.optGubun0.Checked = True
            dte0.EditValue = Nothing
        Else
            dte0.EditValue = Nothing
        End If

    End Sub

    Public Property TextCount() As Integer
        Get
            ' Val reads only a leading number, so "12a" gives 12 and an empty box gives 0.
            Return CInt(Val(Me.txtValue0.Text))
        End Get
        Set(Value As Integer)
            ' Zero is shown as an empty box rather than "0".
            Me.txtValue0.Text = If(Value = 0, "", Value)
        End Set
    End Property

    Public Property GroupTitle() As String
        Get
            Return Me.grb.Text
        End Get
        Set(Value As String)
            Me.grb.Text = Value
        End Set
    End Property

    <DefaultValue("입원")>
    Public Property RadioTextType As RadioTextType
        Get
            Return _radioTextType
        End Get
        Set(Value As RadioTextType)
            If _radioTextType = Value Then Return

            _radioTextType = Value
            ChangeControlsProps()
        End Set
    End Property


    Public Property Value() As String
        Get
            ' The result comes from the radio state, not _value; setting "2" checks optGubun0, so
            ' the getter returns "0".
            If Me.optGubun1.Checked Then
                Return "1"
            Else
                Return "0"
            End If
        End Get
        Set(Value As String)
            _value = Value
            If Value = "1" Then
                Me.optGubun1.Checked = True
            Else
                Me.optGubun0.Checked = True
            End If

        End Set
    End Property


    <DefaultValue(0)>
    Public Property Count() As Integer
        Get
            Return _count
        End Get
        Set(Value As Integer)
            ' While optGubun0 is checked, a positive count is forced to 0 (Count = 3 stores 0),
            ' and a negative count passes unchanged.
            If Me.Value = "0" Then
                If Value > 0 Then Value = 0

            End If

            _count = Value
            Me.txtValue0.Text = If(Value = 0, "", Value)
        End Set
    End Property

    Public Property Ymd() As String
        Get
            ' An empty date gives "", so a start date left out is asked for.
            If Me.dte0.EditValue Is Nothing Then Return ""
            ' Gives an eight-digit year-month-day string.
            Return Me.dte0.DateTime.ToString("yyyyMMdd")
        End Get
        Set(Value As String)

            ' While optGubun0 is checked, any input clears the date; otherwise getDate is called
            ' with Date.MinValue as its second argument.
            If Me.optGubun0.Checked Then
                Me.dte0.EditValue = Nothing
            Else
                Me.dte0.DateTime = getDate(Value, Date.MinValue)
            End If
        End Set
    End Property
End Class
