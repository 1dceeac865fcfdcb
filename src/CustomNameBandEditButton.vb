' A user control around the txt and btn child controls. TxtValue and BtnValue read and write their
' Text directly, a btn click is re-raised as ButtonClicked, and TipText attaches a tooltip to
' lblTip and shows that label only when the tip has text.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Design

Public Class CustomNameBandEditButton

#Region "이벤트 접수"
    Public Event ButtonClicked(sender As CustomNameBandEditButton)

#End Region

    <Editor(GetType(MultilineStringEditor), GetType(UITypeEditor))>
    Public Property TipText As String
        Get
            Return _tipText
        End Get
        Set(value As String)
            _tipText = value
            ' Clears any earlier tooltip so only the current text stays attached to lblTip.
            tip.RemoveAll()
            tip.SetToolTip(lblTip, _tipText)
            ' VB string comparison treats Nothing as equal to "", so both an unset TipText and a
            ' blank one such as "  " (which trims to "") hide the label.
            lblTip.Visible = _tipText?.Trim() <> ""
        End Set
    End Property
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        tip.InitialDelay = 100
        tip.AutoPopDelay = 20000
        tip.ToolTipTitle = "▣ Format 정보"
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub

    Public Property TxtValue As String
        Get
            Return txt.Text
        End Get
        Set(value As String)
            txt.Text = value
        End Set
    End Property

    Public Property BtnValue As String
        Get
            Return btn.Text
        End Get
        Set(value As String)
            btn.Text = value
        End Set
    End Property

    Private Sub btn_Click(sender As Object, e As EventArgs) Handles btn.Click
        RaiseEvent ButtonClicked(Me)
    End Sub

    Dim _tipText As String
End Class
