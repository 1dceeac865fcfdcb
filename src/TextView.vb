''' <summary>
''' Shows a caption in lbTooptipText for whichever hooked control the mouse is over. EventControls
''' walks a container's control tree once and hooks MouseEnter and MouseLeave. On enter,
''' SelectedMouseEnter is raised before MultiText is read, so a subscriber can set the caption text.
''' On leave, the label is hidden and MultiText is cleared.
''' </summary>
Public Class TextView
#Region "이벤트 접수"
    Public Event SelectedMouseEnter(control As Control)

#End Region

    ''' <summary>
    ''' Contorl이 Load 된 이후:True
    ''' </summary>
    Dim _loaded As Boolean

    ''' <summary>
    ''' Designer에서 바인딩 시키는 중으로 간주
    ''' </summary>
    ''' <param name="container"></param>
    Public Sub EventControls(container As Control)
        For Each c As Control In container.Controls
            If TypeOf c Is DevExpress.XtraEditors.GroupControl Then
                Dim cGroup = CType(c, DevExpress.XtraEditors.GroupControl)
                AddHandler c.MouseEnter, AddressOf Control_MouseEnter
                AddHandler c.MouseLeave, AddressOf Control_MouseLeave
                EventControls(cGroup)
            ElseIf TypeOf c Is Panel Then
                Dim cPanel = CType(c, Panel)
                ' Panels are only recursed into and get no handlers, so hovering a panel's bare
                ' surface leaves the caption unchanged.
                EventControls(cPanel)
            Else
                AddHandler c.MouseEnter, AddressOf Control_MouseEnter
                AddHandler c.MouseLeave, AddressOf Control_MouseLeave

                If TypeOf c Is ContainerControl Then
                    EventControls(CType(c, ContainerControl))
                End If

            End If
        Next
    End Sub

    Private Sub Control_MouseLeave(sender As Object, e As EventArgs)

        lbTooptipText.Visible = False
        lbTooptipText.Text = ""
        MultiText = ""

    End Sub

    Private Sub Control_MouseEnter(sender As Object, e As EventArgs)
        Dim selectCtrl As Control = CType(sender, Control)
        RaiseEvent SelectedMouseEnter(selectCtrl)
        ' A subscriber that never assigns MultiText shows no caption, because the last leave
        ' already reset it to "".
        If String.IsNullOrWhiteSpace(MultiText) = False Then
            lbTooptipText.Visible = True
            lbTooptipText.Text =
                String.Format("▶ {0} ◀", MultiText)
        End If
    End Sub

    Private Sub TextView_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        If _loaded = True Then
            ' A height of 0 sets no height limit, so the label wraps at the control's width.
            ' _loaded skips resizes raised during InitializeComponent.
            lbTooptipText.MaximumSize = New Size(Me.Size.Width, 0)
        End If

    End Sub
    Public Property MultiText As String
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        _loaded = True


    End Sub
End Class
