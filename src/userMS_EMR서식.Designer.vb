<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userMS_EMR서식
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userMS_EMR서식))
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.chkTabletPC = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.diNew클릭변환높이비율 = New DevComponents.Editors.DoubleInput()
        Me.chk서식등록출력시저장 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk작성일자표시 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.chkWeb연동동의서서명사용연동 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TextView1 = New elveNix.TextView()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        CType(Me.diNew클릭변환높이비율, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX10.Location = New System.Drawing.Point(12, 13)
        Me.TextInjecter1.SetMultiText(Me.LabelX10, "New클릭에서 만든 서식 e클릭으로 변환 시 서식 높이 비율 조정")
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(243, 21)
        Me.LabelX10.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 86
        Me.LabelX10.Text = "New클릭 서식 변환 높이 비율 설정"
        '
        'chkTabletPC
        '
        Me.chkTabletPC.AutoSize = True
        Me.chkTabletPC.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkTabletPC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkTabletPC.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkTabletPC.Location = New System.Drawing.Point(12, 9)
        Me.TextInjecter1.SetMultiText(Me.chkTabletPC, "태블릿PC 또는 동의서 사용 시 체크하는 설정")
        Me.chkTabletPC.Name = "chkTabletPC"
        Me.chkTabletPC.Size = New System.Drawing.Size(115, 21)
        Me.chkTabletPC.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkTabletPC.TabIndex = 89
        Me.chkTabletPC.Text = "태블릿PC 사용"
        Me.chkTabletPC.TextColor = System.Drawing.Color.Black
        '
        'diNew클릭변환높이비율
        '
        '
        '
        '
        Me.diNew클릭변환높이비율.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.diNew클릭변환높이비율.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.diNew클릭변환높이비율.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.diNew클릭변환높이비율.Increment = 1.0R
        Me.diNew클릭변환높이비율.Location = New System.Drawing.Point(261, 13)
        Me.diNew클릭변환높이비율.MaxValue = 2.0R
        Me.diNew클릭변환높이비율.MinValue = 1.0R
        Me.TextInjecter1.SetMultiText(Me.diNew클릭변환높이비율, Nothing)
        Me.diNew클릭변환높이비율.Name = "diNew클릭변환높이비율"
        Me.diNew클릭변환높이비율.ShowUpDown = True
        Me.diNew클릭변환높이비율.Size = New System.Drawing.Size(57, 22)
        Me.diNew클릭변환높이비율.TabIndex = 88
        Me.diNew클릭변환높이비율.Value = 1.0R
        '
        'chk서식등록출력시저장
        '
        Me.chk서식등록출력시저장.AutoSize = True
        Me.chk서식등록출력시저장.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk서식등록출력시저장.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk서식등록출력시저장.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk서식등록출력시저장.Location = New System.Drawing.Point(12, 16)
        Me.TextInjecter1.SetMultiText(Me.chk서식등록출력시저장, "서식 출력 시 저장하는 설정")
        Me.chk서식등록출력시저장.Name = "chk서식등록출력시저장"
        Me.chk서식등록출력시저장.Size = New System.Drawing.Size(229, 21)
        Me.chk서식등록출력시저장.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk서식등록출력시저장.TabIndex = 91
        Me.chk서식등록출력시저장.Text = "서식 출력 시 자동 저장 기능 사용"
        Me.chk서식등록출력시저장.TextColor = System.Drawing.Color.Black
        '
        'chk작성일자표시
        '
        Me.chk작성일자표시.AutoSize = True
        Me.chk작성일자표시.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk작성일자표시.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk작성일자표시.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk작성일자표시.Location = New System.Drawing.Point(12, 43)
        Me.TextInjecter1.SetMultiText(Me.chk작성일자표시, "서식별등록, 작성리스트에 작성일시 표시")
        Me.chk작성일자표시.Name = "chk작성일자표시"
        Me.chk작성일자표시.Size = New System.Drawing.Size(107, 21)
        Me.chk작성일자표시.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk작성일자표시.TabIndex = 95
        Me.chk작성일자표시.Text = "작성일자표시"
        Me.chk작성일자표시.TextColor = System.Drawing.Color.Black
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(356, 82)
        Me.GroupControl1.TabIndex = 96
        Me.GroupControl1.Text = "New클릭 서식 변환 높이 비율 설정"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.LabelX10)
        Me.Panel1.Controls.Add(Me.diNew클릭변환높이비율)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel1, Nothing)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(352, 51)
        Me.Panel1.TabIndex = 70
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl3.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl3.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl3.Controls.Add(Me.Panel3)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 190)
        Me.GroupControl3.LookAndFeel.SkinName = "WXI"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl3, Nothing)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(356, 109)
        Me.GroupControl3.TabIndex = 98
        Me.GroupControl3.Text = "기타 설정"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.chk작성일자표시)
        Me.Panel3.Controls.Add(Me.chk서식등록출력시저장)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel3, Nothing)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(352, 78)
        Me.Panel3.TabIndex = 70
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl10.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl10.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl10.Controls.Add(Me.Panel11)
        Me.GroupControl10.Location = New System.Drawing.Point(3, 89)
        Me.GroupControl10.LookAndFeel.SkinName = "WXI"
        Me.GroupControl10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl10, Nothing)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(356, 97)
        Me.GroupControl10.TabIndex = 137
        Me.GroupControl10.Text = "서식 관련 설정"
        '
        'Panel11
        '
        Me.Panel11.AutoScroll = True
        Me.Panel11.Controls.Add(Me.chkWeb연동동의서서명사용연동)
        Me.Panel11.Controls.Add(Me.chkTabletPC)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel11, Nothing)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(352, 66)
        Me.Panel11.TabIndex = 70
        '
        'chkWeb연동동의서서명사용연동
        '
        Me.chkWeb연동동의서서명사용연동.AutoSize = True
        Me.chkWeb연동동의서서명사용연동.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkWeb연동동의서서명사용연동.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkWeb연동동의서서명사용연동.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkWeb연동동의서서명사용연동.Location = New System.Drawing.Point(12, 36)
        Me.TextInjecter1.SetMultiText(Me.chkWeb연동동의서서명사용연동, "체크해야할사항" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " - 테블릿 PC 사용 권한이 체크 되어있어야 동의 서용가능" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " - 웹으로 동의서 화면을 화면" &
        "공유 후  서명 요청이 사용가능하게 하는 기능")
        Me.chkWeb연동동의서서명사용연동.Name = "chkWeb연동동의서서명사용연동"
        Me.chkWeb연동동의서서명사용연동.Size = New System.Drawing.Size(222, 21)
        Me.chkWeb연동동의서서명사용연동.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkWeb연동동의서서명사용연동.TabIndex = 114
        Me.chkWeb연동동의서서명사용연동.Text = "Web연동 동의서 서명 사용 연동"
        Me.chkWeb연동동의서서명사용연동.TextColor = System.Drawing.Color.Black
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 449)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(731, 0)
        Me.TextView1.TabIndex = 99
        '
        'userMS_EMR서식
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "userMS_EMR서식"
        Me.Size = New System.Drawing.Size(731, 449)
        CType(Me.diNew클릭변환높이비율, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkTabletPC As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents diNew클릭변환높이비율 As DevComponents.Editors.DoubleInput
    Friend WithEvents chk서식등록출력시저장 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk작성일자표시 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents TextView1 As TextView
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents chkWeb연동동의서서명사용연동 As DevComponents.DotNetBar.Controls.CheckBoxX

End Class
