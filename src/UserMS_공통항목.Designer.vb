<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMS_공통항목
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_공통항목))
        Dim ComboBoxCellType1 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Me.chkHochulY = New DevExpress.XtraEditors.CheckEdit()
        Me.chkHochulN = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkDCMsg = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.optBsCodeDisp4 = New System.Windows.Forms.RadioButton()
        Me.optBsCodeDisp0 = New System.Windows.Forms.RadioButton()
        Me.optBsCodeDisp3 = New System.Windows.Forms.RadioButton()
        Me.optBsCodeDisp1 = New System.Windows.Forms.RadioButton()
        Me.optBsCodeDisp2 = New System.Windows.Forms.RadioButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pbIcon = New System.Windows.Forms.PictureBox()
        Me.btnIconClear = New System.Windows.Forms.Button()
        Me.grp환자특정정보 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.chk환자특정정보현재입원자기준 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Chk마지막식이자동입력 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.grp식이표시 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TextView1 = New TextView()
        Me.TextInjecter1 = New TextInjecter(Me.components)
        Me.grp기초검사설정 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.spr기초검사 = New FarPoint.Win.Spread.FpSpread()
        Me.spr기초검사_Sheet1 = New FarPoint.Win.Spread.SheetView()
        CType(Me.chkHochulY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHochulN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.pbIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp환자특정정보, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp환자특정정보.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.grp식이표시, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp식이표시.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.grp기초검사설정, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp기초검사설정.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.spr기초검사, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr기초검사_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkHochulY
        '
        Me.chkHochulY.Location = New System.Drawing.Point(18, 14)
        Me.TextInjecter1.SetMultiText(Me.chkHochulY, "사용권한 별로 프로그램 권한 체크 사용함")
        Me.chkHochulY.Name = "chkHochulY"
        Me.chkHochulY.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHochulY.Properties.Appearance.Options.UseFont = True
        Me.chkHochulY.Properties.Caption = "체크함(Y)"
        Me.chkHochulY.Properties.CheckBoxOptions.Style = CType(2, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkHochulY.Properties.RadioGroupIndex = 1
        Me.chkHochulY.Size = New System.Drawing.Size(79, 22)
        Me.chkHochulY.TabIndex = 93
        Me.chkHochulY.TabStop = False
        '
        'chkHochulN
        '
        Me.chkHochulN.Location = New System.Drawing.Point(103, 14)
        Me.TextInjecter1.SetMultiText(Me.chkHochulN, "사용권한 별로 프로그램 권한 체크 사용안함")
        Me.chkHochulN.Name = "chkHochulN"
        Me.chkHochulN.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHochulN.Properties.Appearance.Options.UseFont = True
        Me.chkHochulN.Properties.Caption = "체크안함(N)"
        Me.chkHochulN.Properties.CheckBoxOptions.Style = CType(2, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.chkHochulN.Properties.RadioGroupIndex = 1
        Me.chkHochulN.Size = New System.Drawing.Size(101, 22)
        Me.chkHochulN.TabIndex = 94
        Me.chkHochulN.TabStop = False
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl2.Controls.Add(Me.Panel2)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl2.LookAndFeel.SkinName = "WXI"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl2, Nothing)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(343, 81)
        Me.GroupControl2.TabIndex = 101
        Me.GroupControl2.Text = "프로그램 호출 시 사용 권한별 체크"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.chkHochulN)
        Me.Panel2.Controls.Add(Me.chkHochulY)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel2, Nothing)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(339, 50)
        Me.Panel2.TabIndex = 70
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 90)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(343, 77)
        Me.GroupControl1.TabIndex = 126
        Me.GroupControl1.Text = "메세지 설정"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.chkDCMsg)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel1, Nothing)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(339, 46)
        Me.Panel1.TabIndex = 70
        '
        'chkDCMsg
        '
        Me.chkDCMsg.AutoSize = True
        Me.chkDCMsg.BackColor = System.Drawing.Color.Transparent
        Me.chkDCMsg.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDCMsg.Location = New System.Drawing.Point(18, 12)
        Me.TextInjecter1.SetMultiText(Me.chkDCMsg, "처방일에 쪽지 가게 설정, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "기본은 현재일 기준으로 쪽지 감")
        Me.chkDCMsg.Name = "chkDCMsg"
        Me.chkDCMsg.Size = New System.Drawing.Size(244, 18)
        Me.chkDCMsg.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDCMsg.TabIndex = 82
        Me.chkDCMsg.Text = "D/C, 추가처방 메세지 처방일자별 알림"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl3.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl3.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl3.Controls.Add(Me.Panel3)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 171)
        Me.GroupControl3.LookAndFeel.SkinName = "WXI"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl3, Nothing)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(540, 97)
        Me.GroupControl3.TabIndex = 130
        Me.GroupControl3.Text = "병실표시 설정"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel3, Nothing)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(536, 66)
        Me.Panel3.TabIndex = 70
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.optBsCodeDisp4)
        Me.Panel4.Controls.Add(Me.optBsCodeDisp0)
        Me.Panel4.Controls.Add(Me.optBsCodeDisp3)
        Me.Panel4.Controls.Add(Me.optBsCodeDisp1)
        Me.Panel4.Controls.Add(Me.optBsCodeDisp2)
        Me.Panel4.Location = New System.Drawing.Point(8, 6)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(518, 51)
        Me.Panel4.TabIndex = 91
        '
        'optBsCodeDisp4
        '
        Me.optBsCodeDisp4.AutoSize = True
        Me.optBsCodeDisp4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optBsCodeDisp4.Location = New System.Drawing.Point(360, 14)
        Me.TextInjecter1.SetMultiText(Me.optBsCodeDisp4, Nothing)
        Me.optBsCodeDisp4.Name = "optBsCodeDisp4"
        Me.optBsCodeDisp4.Size = New System.Drawing.Size(123, 21)
        Me.optBsCodeDisp4.TabIndex = 4
        Me.optBsCodeDisp4.Text = "1병동 100호 1번"
        Me.optBsCodeDisp4.UseVisualStyleBackColor = True
        '
        'optBsCodeDisp0
        '
        Me.optBsCodeDisp0.AutoSize = True
        Me.optBsCodeDisp0.Checked = True
        Me.optBsCodeDisp0.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optBsCodeDisp0.Location = New System.Drawing.Point(9, 14)
        Me.TextInjecter1.SetMultiText(Me.optBsCodeDisp0, Nothing)
        Me.optBsCodeDisp0.Name = "optBsCodeDisp0"
        Me.optBsCodeDisp0.Size = New System.Drawing.Size(65, 21)
        Me.optBsCodeDisp0.TabIndex = 3
        Me.optBsCodeDisp0.TabStop = True
        Me.optBsCodeDisp0.Text = "기본값"
        Me.optBsCodeDisp0.UseVisualStyleBackColor = True
        '
        'optBsCodeDisp3
        '
        Me.optBsCodeDisp3.AutoSize = True
        Me.optBsCodeDisp3.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optBsCodeDisp3.Location = New System.Drawing.Point(255, 14)
        Me.TextInjecter1.SetMultiText(Me.optBsCodeDisp3, Nothing)
        Me.optBsCodeDisp3.Name = "optBsCodeDisp3"
        Me.optBsCodeDisp3.Size = New System.Drawing.Size(99, 21)
        Me.optBsCodeDisp3.TabIndex = 2
        Me.optBsCodeDisp3.Text = "100/0100/01"
        Me.optBsCodeDisp3.UseVisualStyleBackColor = True
        '
        'optBsCodeDisp1
        '
        Me.optBsCodeDisp1.AutoSize = True
        Me.optBsCodeDisp1.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optBsCodeDisp1.Location = New System.Drawing.Point(74, 14)
        Me.TextInjecter1.SetMultiText(Me.optBsCodeDisp1, Nothing)
        Me.optBsCodeDisp1.Name = "optBsCodeDisp1"
        Me.optBsCodeDisp1.Size = New System.Drawing.Size(60, 21)
        Me.optBsCodeDisp1.TabIndex = 0
        Me.optBsCodeDisp1.Text = "100호"
        Me.optBsCodeDisp1.UseVisualStyleBackColor = True
        '
        'optBsCodeDisp2
        '
        Me.optBsCodeDisp2.AutoSize = True
        Me.optBsCodeDisp2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optBsCodeDisp2.Location = New System.Drawing.Point(145, 14)
        Me.TextInjecter1.SetMultiText(Me.optBsCodeDisp2, Nothing)
        Me.optBsCodeDisp2.Name = "optBsCodeDisp2"
        Me.optBsCodeDisp2.Size = New System.Drawing.Size(98, 21)
        Me.optBsCodeDisp2.TabIndex = 1
        Me.optBsCodeDisp2.Text = "1병동 100호"
        Me.optBsCodeDisp2.UseVisualStyleBackColor = True
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl4.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl4.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl4.Controls.Add(Me.Panel5)
        Me.GroupControl4.Location = New System.Drawing.Point(350, 3)
        Me.GroupControl4.LookAndFeel.SkinName = "WXI"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl4, Nothing)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(193, 166)
        Me.GroupControl4.TabIndex = 131
        Me.GroupControl4.Text = "아이콘 설정"
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.pbIcon)
        Me.Panel5.Controls.Add(Me.btnIconClear)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel5, Nothing)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(189, 135)
        Me.Panel5.TabIndex = 70
        '
        'pbIcon
        '
        Me.pbIcon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbIcon.Location = New System.Drawing.Point(15, 17)
        Me.TextInjecter1.SetMultiText(Me.pbIcon, "더블클릭시 아이콘 설정가능, e클릭 아이콘 변경할 수 있음")
        Me.pbIcon.Name = "pbIcon"
        Me.pbIcon.Size = New System.Drawing.Size(111, 100)
        Me.pbIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIcon.TabIndex = 78
        Me.pbIcon.TabStop = False
        '
        'btnIconClear
        '
        Me.btnIconClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIconClear.ForeColor = System.Drawing.Color.Red
        Me.btnIconClear.Location = New System.Drawing.Point(142, 17)
        Me.TextInjecter1.SetMultiText(Me.btnIconClear, "설정된 아이콘 제거")
        Me.btnIconClear.Name = "btnIconClear"
        Me.btnIconClear.Size = New System.Drawing.Size(22, 23)
        Me.btnIconClear.TabIndex = 80
        Me.btnIconClear.Text = "X"
        Me.btnIconClear.UseVisualStyleBackColor = True
        '
        'grp환자특정정보
        '
        Me.grp환자특정정보.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp환자특정정보.AppearanceCaption.Options.UseFont = True
        Me.grp환자특정정보.CaptionImageOptions.SvgImage = CType(resources.GetObject("grp환자특정정보.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.grp환자특정정보.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.grp환자특정정보.Controls.Add(Me.Panel6)
        Me.grp환자특정정보.Enabled = False
        Me.grp환자특정정보.Location = New System.Drawing.Point(5, 274)
        Me.grp환자특정정보.LookAndFeel.SkinName = "WXI"
        Me.grp환자특정정보.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.grp환자특정정보, Nothing)
        Me.grp환자특정정보.Name = "grp환자특정정보"
        Me.grp환자특정정보.Size = New System.Drawing.Size(343, 69)
        Me.grp환자특정정보.TabIndex = 133
        Me.grp환자특정정보.Text = "환자 특정 정보"
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.chk환자특정정보현재입원자기준)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel6, Nothing)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(339, 38)
        Me.Panel6.TabIndex = 70
        '
        'chk환자특정정보현재입원자기준
        '
        Me.chk환자특정정보현재입원자기준.AutoSize = True
        Me.chk환자특정정보현재입원자기준.BackColor = System.Drawing.Color.Transparent
        Me.chk환자특정정보현재입원자기준.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk환자특정정보현재입원자기준.Location = New System.Drawing.Point(18, 12)
        Me.TextInjecter1.SetMultiText(Me.chk환자특정정보현재입원자기준, "환자특정정보 입원일자 기준으로 표시")
        Me.chk환자특정정보현재입원자기준.Name = "chk환자특정정보현재입원자기준"
        Me.chk환자특정정보현재입원자기준.Size = New System.Drawing.Size(158, 18)
        Me.chk환자특정정보현재입원자기준.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk환자특정정보현재입원자기준.TabIndex = 82
        Me.chk환자특정정보현재입원자기준.Text = "입원일자 기준으로 표시"
        '
        'Chk마지막식이자동입력
        '
        Me.Chk마지막식이자동입력.AutoSize = True
        Me.Chk마지막식이자동입력.BackColor = System.Drawing.Color.Transparent
        Me.Chk마지막식이자동입력.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Chk마지막식이자동입력.Location = New System.Drawing.Point(14, 10)
        Me.TextInjecter1.SetMultiText(Me.Chk마지막식이자동입력, "환자가 재입원 했을 때 병동 및 진료실의 식이 기록을 마지막 식이 기록으로 가져오고 싶으면 설정 (단, 식이 기록은" &
        " 입원일 기준 한달 전까지만 유효)")
        Me.Chk마지막식이자동입력.Name = "Chk마지막식이자동입력"
        Me.Chk마지막식이자동입력.Size = New System.Drawing.Size(291, 18)
        Me.Chk마지막식이자동입력.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Chk마지막식이자동입력.TabIndex = 83
        Me.Chk마지막식이자동입력.Text = "마지막식이 자동입력 (입원일 기준 한달 전까지)"
        '
        'grp식이표시
        '
        Me.grp식이표시.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp식이표시.AppearanceCaption.Options.UseFont = True
        Me.grp식이표시.CaptionImageOptions.SvgImage = CType(resources.GetObject("grp식이표시.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.grp식이표시.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.grp식이표시.Controls.Add(Me.Panel7)
        Me.grp식이표시.Location = New System.Drawing.Point(7, 349)
        Me.grp식이표시.LookAndFeel.SkinName = "WXI"
        Me.grp식이표시.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.grp식이표시, Nothing)
        Me.grp식이표시.Name = "grp식이표시"
        Me.grp식이표시.Size = New System.Drawing.Size(343, 69)
        Me.grp식이표시.TabIndex = 134
        Me.grp식이표시.Text = "식이 표시"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.Chk마지막식이자동입력)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel7, Nothing)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(339, 38)
        Me.Panel7.TabIndex = 70
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 537)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(967, 0)
        Me.TextView1.TabIndex = 132
        '
        'grp기초검사설정
        '
        Me.grp기초검사설정.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp기초검사설정.AppearanceCaption.Options.UseFont = True
        Me.grp기초검사설정.CaptionImageOptions.SvgImage = CType(resources.GetObject("grp기초검사설정.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.grp기초검사설정.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.grp기초검사설정.Controls.Add(Me.Panel8)
        Me.grp기초검사설정.Location = New System.Drawing.Point(354, 274)
        Me.grp기초검사설정.LookAndFeel.SkinName = "WXI"
        Me.grp기초검사설정.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.grp기초검사설정, Nothing)
        Me.grp기초검사설정.Name = "grp기초검사설정"
        Me.grp기초검사설정.Size = New System.Drawing.Size(496, 255)
        Me.grp기초검사설정.TabIndex = 135
        Me.grp기초검사설정.Text = "기초검사 설정"
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.spr기초검사)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel8, Nothing)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(492, 224)
        Me.Panel8.TabIndex = 70
        '
        'spr기초검사
        '
        Me.spr기초검사.AccessibleDescription = "spr기초검사, Sheet1, Row 0, Column 0"
        Me.spr기초검사.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr기초검사.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spr기초검사.EditModeReplace = True
        Me.spr기초검사.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr기초검사.Location = New System.Drawing.Point(0, 0)
        Me.spr기초검사.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.spr기초검사, Nothing)
        Me.spr기초검사.Name = "spr기초검사"
        Me.spr기초검사.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr기초검사_Sheet1})
        Me.spr기초검사.Size = New System.Drawing.Size(492, 224)
        Me.spr기초검사.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.spr기초검사.TabIndex = 6
        '
        'spr기초검사_Sheet1
        '
        Me.spr기초검사_Sheet1.Reset()
        Me.spr기초검사_Sheet1.SheetName = "Sheet1"
        Me.spr기초검사_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr기초검사_Sheet1.ColumnCount = 4
        Me.spr기초검사_Sheet1.RowCount = 10
        Me.spr기초검사_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.spr기초검사_Sheet1.ColumnFooter.Columns.Default.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr기초검사_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.spr기초검사_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.spr기초검사_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr기초검사_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.ColumnFooter.Rows.Default.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr기초검사_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.spr기초검사_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.spr기초검사_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr기초검사_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "기초검사 항목"
        Me.spr기초검사_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "최고치"
        Me.spr기초검사_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "최저치"
        Me.spr기초검사_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "색표시 옵션"
        Me.spr기초검사_Sheet1.ColumnHeader.Columns.Default.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr기초검사_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.spr기초검사_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.spr기초검사_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr기초검사_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.ColumnHeader.Rows.Default.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.Columns.Get(0).Label = "기초검사 항목"
        Me.spr기초검사_Sheet1.Columns.Get(0).Tag = "기초검사항목"
        Me.spr기초검사_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr기초검사_Sheet1.Columns.Get(0).Width = 105.0!
        Me.spr기초검사_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr기초검사_Sheet1.Columns.Get(1).Label = "최고치"
        Me.spr기초검사_Sheet1.Columns.Get(1).Tag = "최고치"
        Me.spr기초검사_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr기초검사_Sheet1.Columns.Get(1).Width = 80.0!
        Me.spr기초검사_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spr기초검사_Sheet1.Columns.Get(2).Label = "최저치"
        Me.spr기초검사_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr기초검사_Sheet1.Columns.Get(2).Width = 80.0!
        ComboBoxCellType1.AllowEditorVerticalAlign = True
        ComboBoxCellType1.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType1.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.[String]
        ComboBoxCellType1.Items = New String() {"0 색표시 X", "1 최고치 이상, 최저치 이하"}
        Me.spr기초검사_Sheet1.Columns.Get(3).CellType = ComboBoxCellType1
        Me.spr기초검사_Sheet1.Columns.Get(3).Label = "색표시 옵션"
        Me.spr기초검사_Sheet1.Columns.Get(3).Tag = "색표시옵션"
        Me.spr기초검사_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr기초검사_Sheet1.Columns.Get(3).Width = 172.0!
        Me.spr기초검사_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.DefaultStyle.Locked = False
        Me.spr기초검사_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.spr기초검사_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr기초검사_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.spr기초검사_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.spr기초검사_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr기초검사_Sheet1.FilterBar.DefaultStyle.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr기초검사_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.spr기초검사_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.spr기초검사_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr기초검사_Sheet1.FilterBarHeaderStyle.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.Protect = True
        Me.spr기초검사_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.spr기초검사_Sheet1.RowHeader.Columns.Default.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr기초검사_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.spr기초검사_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.spr기초검사_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr기초검사_Sheet1.RowHeader.DefaultStyle.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.RowHeader.Rows.Default.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr기초검사_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr기초검사_Sheet1.SheetCornerStyle.Locked = False
        Me.spr기초검사_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.spr기초검사_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr기초검사_Sheet1.SheetCornerStyle.VisualStyles = CType(0, FarPoint.Win.VisualStyles)
        Me.spr기초검사_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'UserMS_공통항목
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grp기초검사설정)
        Me.Controls.Add(Me.grp식이표시)
        Me.Controls.Add(Me.grp환자특정정보)
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "UserMS_공통항목"
        Me.Size = New System.Drawing.Size(967, 537)
        CType(Me.chkHochulY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHochulN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.pbIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp환자특정정보, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp환자특정정보.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.grp식이표시, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp식이표시.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.grp기초검사설정, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp기초검사설정.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.spr기초검사, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr기초검사_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents chkHochulY As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkHochulN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents chkDCMsg As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents optBsCodeDisp4 As RadioButton
    Friend WithEvents optBsCodeDisp0 As RadioButton
    Friend WithEvents optBsCodeDisp3 As RadioButton
    Friend WithEvents optBsCodeDisp1 As RadioButton
    Friend WithEvents optBsCodeDisp2 As RadioButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel5 As Panel
    Friend WithEvents pbIcon As PictureBox
    Friend WithEvents btnIconClear As Button
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents TextView1 As TextView
    Friend WithEvents grp환자특정정보 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel6 As Panel
    Friend WithEvents chk환자특정정보현재입원자기준 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Chk마지막식이자동입력 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents grp식이표시 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel7 As Panel
    Friend WithEvents grp기초검사설정 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel8 As Panel
    Friend WithEvents spr기초검사 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr기초검사_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
