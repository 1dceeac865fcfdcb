''' <summary>
''' Shows a question label beside a yes/no pair and reports the answer both as a Boolean in Yes and
''' as the text "1" or "0" in Value, driven by whether chkYes1 or chkNo0 is checked. Use enables or
''' disables the whole control and forces the no answer when turned off.
''' </summary>
Public Class YesOrNoControl
    Private _yes As Boolean, _use As Boolean
    Private _ChekClear As ClearType = ClearType.[False]

    Private Sub SetTitleMaximumSize()
        ' Width is capped at the control's width while a height of 0 leaves height unlimited; Load
        ' and every SizeChanged reapply it so the question follows the current width.
        Label1.MaximumSize = New Size(Me.Width, 0)
    End Sub
    Private Sub YesOrNoControl_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged
        SetTitleMaximumSize()
    End Sub

    Private Sub YesOrNoControl_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        SetTitleMaximumSize()
    End Sub

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
    End Sub

    Public Property Question As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal value As String)
            Label1.Text = value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(False)>
    Public Property Yes As Boolean
        Get
            Return _yes
        End Get
        Set(ByVal Value As Boolean)
            _yes = Value
            If _yes Then chkYes1.Checked = True Else chkNo0.Checked = True
        End Set
    End Property

    <System.ComponentModel.DefaultValue(False)>
    Public Property ChekClear() As ClearType
        Get
            Return _ChekClear
        End Get
        Set(ByVal Value As ClearType)

        End Set
    End Property

    Public Property Use As Boolean
        Get
            Return _use
        End Get
        Set(ByVal Value As Boolean)
            _use = Value
            Me.Enabled = Value
            ' Disabling always leaves a definite no answer checked.
            If Not Value Then chkNo0.Checked = True
        End Set
    End Property

    Public Property Value As String
        Get
            ' Assigning to the property name inside Get sets its return value: "1" only when
            ' chkYes1 is checked, otherwise "0", including when neither box is checked.
            Value = "1"
            If Not chkYes1.Checked Then Value = "0"
        End Get
        Set(ByVal Value As String)
            ' Only the exact text "1" means yes; any other value, including empty text, checks
            ' chkNo0.
            If Value = "1" Then chkYes1.Checked = True Else chkNo0.Checked = True
        End Set
    End Property

End Class
