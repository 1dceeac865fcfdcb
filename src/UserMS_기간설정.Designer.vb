<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserMS_기간설정
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_기간설정))
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.ii치매검사결과개월 = New DevComponents.Editors.IntegerInput()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ii퇴원후조회기간 = New DevComponents.Editors.IntegerInput()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.optViewer입원_1개월 = New System.Windows.Forms.RadioButton()
        Me.optViewer입원_입원일 = New System.Windows.Forms.RadioButton()
        Me.optIbDays = New System.Windows.Forms.RadioButton()
        Me.seIbDays = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.optViewer외래_1개월 = New System.Windows.Forms.RadioButton()
        Me.optViewer외래_최초내원일 = New System.Windows.Forms.RadioButton()
        Me.optWeDays = New System.Windows.Forms.RadioButton()
        Me.seWeDays = New DevExpress.XtraEditors.SpinEdit()
        Me.ii서식리스트조회년도 = New DevComponents.Editors.IntegerInput()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.TextView1 = New elveNix.TextView()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        CType(Me.ii치매검사결과개월, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii퇴원후조회기간, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.seIbDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.seWeDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ii서식리스트조회년도, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX5.Location = New System.Drawing.Point(216, 15)
        Me.TextInjecter1.SetMultiText(Me.LabelX5, Nothing)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(34, 21)
        Me.LabelX5.TabIndex = 106
        Me.LabelX5.Text = "개월"
        '
        'ii치매검사결과개월
        '
        '
        '
        '
        Me.ii치매검사결과개월.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii치매검사결과개월.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii치매검사결과개월.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii치매검사결과개월.Location = New System.Drawing.Point(177, 15)
        Me.ii치매검사결과개월.MaxValue = 99
        Me.ii치매검사결과개월.MinValue = 0
        Me.TextInjecter1.SetMultiText(Me.ii치매검사결과개월, Nothing)
        Me.ii치매검사결과개월.Name = "ii치매검사결과개월"
        Me.ii치매검사결과개월.ShowUpDown = True
        Me.ii치매검사결과개월.Size = New System.Drawing.Size(39, 22)
        Me.ii치매검사결과개월.TabIndex = 105
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX4.Location = New System.Drawing.Point(9, 15)
        Me.TextInjecter1.SetMultiText(Me.LabelX4, "병동>치매검사결과리스트 기본 6개월. 변경할 수 있음")
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(168, 21)
        Me.LabelX4.Symbol = ChrW(&HF069)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 104
        Me.LabelX4.Text = "치매검사결과 조회기간"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX1.Location = New System.Drawing.Point(297, 50)
        Me.TextInjecter1.SetMultiText(Me.LabelX1, Nothing)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(20, 21)
        Me.LabelX1.TabIndex = 109
        Me.LabelX1.Text = "일"
        '
        'ii퇴원후조회기간
        '
        '
        '
        '
        Me.ii퇴원후조회기간.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii퇴원후조회기간.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii퇴원후조회기간.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii퇴원후조회기간.Location = New System.Drawing.Point(256, 49)
        Me.ii퇴원후조회기간.MaxValue = 99
        Me.ii퇴원후조회기간.MinValue = 0
        Me.TextInjecter1.SetMultiText(Me.ii퇴원후조회기간, Nothing)
        Me.ii퇴원후조회기간.Name = "ii퇴원후조회기간"
        Me.ii퇴원후조회기간.ShowUpDown = True
        Me.ii퇴원후조회기간.Size = New System.Drawing.Size(39, 22)
        Me.ii퇴원후조회기간.TabIndex = 108
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX2.Location = New System.Drawing.Point(9, 49)
        Me.TextInjecter1.SetMultiText(Me.LabelX2, "퇴원당일은 조회되고 익일부터 조회안됨, 변경할 수 있음")
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(241, 21)
        Me.LabelX2.Symbol = ChrW(&HF069)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 107
        Me.LabelX2.Text = "열람 및 완료환자 퇴원 후 조회기간"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel2)
        Me.GroupControl1.Location = New System.Drawing.Point(6, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(616, 275)
        Me.GroupControl1.TabIndex = 110
        Me.GroupControl1.Text = "조회기간 설정"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.StackPanel2)
        Me.Panel2.Controls.Add(Me.LabelX6)
        Me.Panel2.Controls.Add(Me.LabelX3)
        Me.Panel2.Controls.Add(Me.StackPanel1)
        Me.Panel2.Controls.Add(Me.ii서식리스트조회년도)
        Me.Panel2.Controls.Add(Me.LabelX7)
        Me.Panel2.Controls.Add(Me.LabelX2)
        Me.Panel2.Controls.Add(Me.ii퇴원후조회기간)
        Me.Panel2.Controls.Add(Me.LabelX4)
        Me.Panel2.Controls.Add(Me.LabelX1)
        Me.Panel2.Controls.Add(Me.ii치매검사결과개월)
        Me.Panel2.Controls.Add(Me.LabelX5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel2, Nothing)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(612, 244)
        Me.Panel2.TabIndex = 70
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.Label17)
        Me.StackPanel2.Controls.Add(Me.optViewer입원_1개월)
        Me.StackPanel2.Controls.Add(Me.optViewer입원_입원일)
        Me.StackPanel2.Controls.Add(Me.optIbDays)
        Me.StackPanel2.Controls.Add(Me.seIbDays)
        Me.StackPanel2.Location = New System.Drawing.Point(9, 170)
        Me.TextInjecter1.SetMultiText(Me.StackPanel2, Nothing)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(343, 25)
        Me.StackPanel2.TabIndex = 88
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(3, 4)
        Me.TextInjecter1.SetMultiText(Me.Label17, Nothing)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 17)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "입원"
        '
        'optViewer입원_1개월
        '
        Me.optViewer입원_1개월.AutoSize = True
        Me.optViewer입원_1개월.Checked = True
        Me.optViewer입원_1개월.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optViewer입원_1개월.Location = New System.Drawing.Point(43, 2)
        Me.TextInjecter1.SetMultiText(Me.optViewer입원_1개월, Nothing)
        Me.optViewer입원_1개월.Name = "optViewer입원_1개월"
        Me.optViewer입원_1개월.Size = New System.Drawing.Size(59, 21)
        Me.optViewer입원_1개월.TabIndex = 3
        Me.optViewer입원_1개월.TabStop = True
        Me.optViewer입원_1개월.Text = "1개월"
        Me.optViewer입원_1개월.UseVisualStyleBackColor = True
        '
        'optViewer입원_입원일
        '
        Me.optViewer입원_입원일.AutoSize = True
        Me.optViewer입원_입원일.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optViewer입원_입원일.Location = New System.Drawing.Point(108, 2)
        Me.optViewer입원_입원일.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.TextInjecter1.SetMultiText(Me.optViewer입원_입원일, Nothing)
        Me.optViewer입원_입원일.Name = "optViewer입원_입원일"
        Me.optViewer입원_입원일.Size = New System.Drawing.Size(70, 21)
        Me.optViewer입원_입원일.TabIndex = 4
        Me.optViewer입원_입원일.Text = "입원일 "
        Me.optViewer입원_입원일.UseVisualStyleBackColor = True
        '
        'optIbDays
        '
        Me.optIbDays.AutoSize = True
        Me.optIbDays.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optIbDays.Location = New System.Drawing.Point(206, 2)
        Me.TextInjecter1.SetMultiText(Me.optIbDays, Nothing)
        Me.optIbDays.Name = "optIbDays"
        Me.optIbDays.Size = New System.Drawing.Size(52, 21)
        Me.optIbDays.TabIndex = 5
        Me.optIbDays.Text = "일수"
        Me.optIbDays.UseVisualStyleBackColor = True
        '
        'seIbDays
        '
        Me.seIbDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seIbDays.Location = New System.Drawing.Point(264, 0)
        Me.TextInjecter1.SetMultiText(Me.seIbDays, Nothing)
        Me.seIbDays.Name = "seIbDays"
        Me.seIbDays.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.seIbDays.Properties.Appearance.Options.UseFont = True
        Me.seIbDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seIbDays.Properties.IsFloatValue = False
        Me.seIbDays.Properties.MaskSettings.Set("mask", "N00")
        Me.seIbDays.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.seIbDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seIbDays.Size = New System.Drawing.Size(48, 26)
        Me.seIbDays.TabIndex = 88
        '
        'LabelX6
        '
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX6.Location = New System.Drawing.Point(9, 83)
        Me.TextInjecter1.SetMultiText(Me.LabelX6, "서식>서식리스트에서 조회기간 설정, 기본은 3년")
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(215, 21)
        Me.LabelX6.Symbol = ChrW(&HF069)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 92
        Me.LabelX6.Text = "EMR서식리스트 기본 조회기간"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX3.Location = New System.Drawing.Point(9, 117)
        Me.TextInjecter1.SetMultiText(Me.LabelX3, "외래, 입원 기본조회기간 설정. EMR뷰어 설정에서 컴퓨터별로도 설정할 수 있음")
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(171, 21)
        Me.LabelX3.Symbol = ChrW(&HF069)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 110
        Me.LabelX3.Text = "EMR뷰어 기본조회기간"
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.Label16)
        Me.StackPanel1.Controls.Add(Me.optViewer외래_1개월)
        Me.StackPanel1.Controls.Add(Me.optViewer외래_최초내원일)
        Me.StackPanel1.Controls.Add(Me.optWeDays)
        Me.StackPanel1.Controls.Add(Me.seWeDays)
        Me.StackPanel1.Location = New System.Drawing.Point(9, 143)
        Me.TextInjecter1.SetMultiText(Me.StackPanel1, Nothing)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(343, 25)
        Me.StackPanel1.TabIndex = 87
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(3, 4)
        Me.TextInjecter1.SetMultiText(Me.Label16, Nothing)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 17)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "외래"
        '
        'optViewer외래_1개월
        '
        Me.optViewer외래_1개월.AutoSize = True
        Me.optViewer외래_1개월.Checked = True
        Me.optViewer외래_1개월.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optViewer외래_1개월.Location = New System.Drawing.Point(43, 2)
        Me.TextInjecter1.SetMultiText(Me.optViewer외래_1개월, Nothing)
        Me.optViewer외래_1개월.Name = "optViewer외래_1개월"
        Me.optViewer외래_1개월.Size = New System.Drawing.Size(59, 21)
        Me.optViewer외래_1개월.TabIndex = 2
        Me.optViewer외래_1개월.TabStop = True
        Me.optViewer외래_1개월.Text = "1개월"
        Me.optViewer외래_1개월.UseVisualStyleBackColor = True
        '
        'optViewer외래_최초내원일
        '
        Me.optViewer외래_최초내원일.AutoSize = True
        Me.optViewer외래_최초내원일.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optViewer외래_최초내원일.Location = New System.Drawing.Point(108, 2)
        Me.TextInjecter1.SetMultiText(Me.optViewer외래_최초내원일, Nothing)
        Me.optViewer외래_최초내원일.Name = "optViewer외래_최초내원일"
        Me.optViewer외래_최초내원일.Size = New System.Drawing.Size(91, 21)
        Me.optViewer외래_최초내원일.TabIndex = 3
        Me.optViewer외래_최초내원일.Text = "최초내원일"
        Me.optViewer외래_최초내원일.UseVisualStyleBackColor = True
        '
        'optWeDays
        '
        Me.optWeDays.AutoSize = True
        Me.optWeDays.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optWeDays.Location = New System.Drawing.Point(205, 2)
        Me.TextInjecter1.SetMultiText(Me.optWeDays, Nothing)
        Me.optWeDays.Name = "optWeDays"
        Me.optWeDays.Size = New System.Drawing.Size(52, 21)
        Me.optWeDays.TabIndex = 4
        Me.optWeDays.Text = "일수"
        Me.optWeDays.UseVisualStyleBackColor = True
        '
        'seWeDays
        '
        Me.seWeDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seWeDays.Location = New System.Drawing.Point(263, 0)
        Me.TextInjecter1.SetMultiText(Me.seWeDays, Nothing)
        Me.seWeDays.Name = "seWeDays"
        Me.seWeDays.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.seWeDays.Properties.Appearance.Options.UseFont = True
        Me.seWeDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seWeDays.Properties.IsFloatValue = False
        Me.seWeDays.Properties.MaskSettings.Set("mask", "N00")
        Me.seWeDays.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.seWeDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seWeDays.Size = New System.Drawing.Size(48, 26)
        Me.seWeDays.TabIndex = 87
        '
        'ii서식리스트조회년도
        '
        Me.ii서식리스트조회년도.AllowEmptyState = False
        '
        '
        '
        Me.ii서식리스트조회년도.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ii서식리스트조회년도.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ii서식리스트조회년도.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ii서식리스트조회년도.Location = New System.Drawing.Point(235, 83)
        Me.ii서식리스트조회년도.MaxValue = 99
        Me.ii서식리스트조회년도.MinValue = 0
        Me.TextInjecter1.SetMultiText(Me.ii서식리스트조회년도, Nothing)
        Me.ii서식리스트조회년도.Name = "ii서식리스트조회년도"
        Me.ii서식리스트조회년도.ShowUpDown = True
        Me.ii서식리스트조회년도.Size = New System.Drawing.Size(39, 22)
        Me.ii서식리스트조회년도.TabIndex = 93
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX7.Location = New System.Drawing.Point(276, 84)
        Me.TextInjecter1.SetMultiText(Me.LabelX7, Nothing)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(20, 21)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 94
        Me.LabelX7.Text = "년"
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 506)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(666, 0)
        Me.TextView1.TabIndex = 111
        '
        'UserMS_기간설정
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl1)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "UserMS_기간설정"
        Me.Size = New System.Drawing.Size(666, 506)
        CType(Me.ii치매검사결과개월, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii퇴원후조회기간, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        Me.StackPanel2.PerformLayout()
        CType(Me.seIbDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.StackPanel1.PerformLayout()
        CType(Me.seWeDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ii서식리스트조회년도, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ii치매검사결과개월 As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ii퇴원후조회기간 As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Label17 As Label
    Friend WithEvents optViewer입원_1개월 As RadioButton
    Friend WithEvents optViewer입원_입원일 As RadioButton
    Friend WithEvents optIbDays As RadioButton
    Friend WithEvents seIbDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Label16 As Label
    Friend WithEvents optViewer외래_1개월 As RadioButton
    Friend WithEvents optViewer외래_최초내원일 As RadioButton
    Friend WithEvents optWeDays As RadioButton
    Friend WithEvents seWeDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ii서식리스트조회년도 As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextInjecter1 As elveNix.TextInjecter
    Friend WithEvents TextView1 As elveNix.TextView
End Class
