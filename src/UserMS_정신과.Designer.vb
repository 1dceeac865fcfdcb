<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserMS_정신과
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_정신과))
        Me.rgNotAutoProg = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chkNSsendY = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.chkNSsendN = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.chkGubunA = New DevExpress.XtraEditors.CheckEdit()
        Me.chkGubunP = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.chkSetting_일괄등록사용안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.TextView1 = New elveNix.TextView()
        Me.chk_진료실의사지시기록정신치료내역자동입력 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        CType(Me.rgNotAutoProg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNSsendY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNSsendN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGubunA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGubunP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'rgNotAutoProg
        '
        Me.rgNotAutoProg.Location = New System.Drawing.Point(240, 12)
        Me.TextInjecter1.SetMultiText(Me.rgNotAutoProg, Nothing)
        Me.rgNotAutoProg.Name = "rgNotAutoProg"
        Me.rgNotAutoProg.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.rgNotAutoProg.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.rgNotAutoProg.Properties.Appearance.Options.UseBackColor = True
        Me.rgNotAutoProg.Properties.Appearance.Options.UseFont = True
        Me.rgNotAutoProg.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "모두 사용"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "모두 사용안함"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "외래만 사용안함"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "입원만 사용안함")})
        Me.rgNotAutoProg.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Flow
        Me.rgNotAutoProg.Size = New System.Drawing.Size(419, 34)
        Me.rgNotAutoProg.TabIndex = 66
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 22)
        Me.TextInjecter1.SetMultiText(Me.LabelControl1, "정신과 기록지 작성 후 경과기록 작성하려고 하면 코드 및 명칭이 자동으로 뜨게 설정 할 수 있음")
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(220, 15)
        Me.LabelControl1.TabIndex = 67
        Me.LabelControl1.Text = "정신과기록지 작성 시 경과기록 자동입력"
        '
        'chkNSsendY
        '
        Me.chkNSsendY.Location = New System.Drawing.Point(183, 14)
        Me.TextInjecter1.SetMultiText(Me.chkNSsendY, Nothing)
        Me.chkNSsendY.Name = "chkNSsendY"
        Me.chkNSsendY.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkNSsendY.Properties.Appearance.Options.UseFont = True
        Me.chkNSsendY.Properties.Caption = "전송함"
        Me.chkNSsendY.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadioButton1
        Me.chkNSsendY.Properties.RadioGroupIndex = 2
        Me.chkNSsendY.Size = New System.Drawing.Size(63, 22)
        Me.chkNSsendY.TabIndex = 69
        Me.chkNSsendY.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(16, 16)
        Me.TextInjecter1.SetMultiText(Me.LabelControl2, "격리강박 모니터링 작성 시 전송간호기록에 전송할건지 여부를 선택")
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(159, 15)
        Me.LabelControl2.TabIndex = 70
        Me.LabelControl2.Text = "모니터링 간호기록 전송여부 :"
        '
        'chkNSsendN
        '
        Me.chkNSsendN.EditValue = True
        Me.chkNSsendN.Location = New System.Drawing.Point(261, 14)
        Me.TextInjecter1.SetMultiText(Me.chkNSsendN, Nothing)
        Me.chkNSsendN.Name = "chkNSsendN"
        Me.chkNSsendN.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkNSsendN.Properties.Appearance.Options.UseFont = True
        Me.chkNSsendN.Properties.Caption = "전송안함"
        Me.chkNSsendN.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadioButton1
        Me.chkNSsendN.Properties.RadioGroupIndex = 2
        Me.chkNSsendN.Size = New System.Drawing.Size(76, 22)
        Me.chkNSsendN.TabIndex = 71
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(52, 44)
        Me.TextInjecter1.SetMultiText(Me.LabelControl3, "전송간호기록에 기본 입력 구분을 간호문제로 할지 간호활동으로 할지 설정")
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(123, 15)
        Me.LabelControl3.TabIndex = 72
        Me.LabelControl3.Text = "입력구분 기본값 설정 :"
        '
        'chkGubunA
        '
        Me.chkGubunA.Location = New System.Drawing.Point(261, 42)
        Me.TextInjecter1.SetMultiText(Me.chkGubunA, Nothing)
        Me.chkGubunA.Name = "chkGubunA"
        Me.chkGubunA.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkGubunA.Properties.Appearance.Options.UseFont = True
        Me.chkGubunA.Properties.Caption = "간호활동"
        Me.chkGubunA.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadioButton1
        Me.chkGubunA.Properties.RadioGroupIndex = 3
        Me.chkGubunA.Size = New System.Drawing.Size(76, 22)
        Me.chkGubunA.TabIndex = 74
        Me.chkGubunA.TabStop = False
        '
        'chkGubunP
        '
        Me.chkGubunP.EditValue = True
        Me.chkGubunP.Location = New System.Drawing.Point(183, 42)
        Me.TextInjecter1.SetMultiText(Me.chkGubunP, Nothing)
        Me.chkGubunP.Name = "chkGubunP"
        Me.chkGubunP.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkGubunP.Properties.Appearance.Options.UseFont = True
        Me.chkGubunP.Properties.Caption = "간호문제"
        Me.chkGubunP.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadioButton1
        Me.chkGubunP.Properties.RadioGroupIndex = 3
        Me.chkGubunP.Size = New System.Drawing.Size(77, 22)
        Me.chkGubunP.TabIndex = 73
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl3.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl3.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl3.Controls.Add(Me.Panel1)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 118)
        Me.GroupControl3.LookAndFeel.SkinName = "WXI"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl3, Nothing)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(674, 167)
        Me.GroupControl3.TabIndex = 131
        Me.GroupControl3.Text = "기타 설정"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.chk_진료실의사지시기록정신치료내역자동입력)
        Me.Panel1.Controls.Add(Me.LabelX11)
        Me.Panel1.Controls.Add(Me.chkSetting_일괄등록사용안함)
        Me.Panel1.Controls.Add(Me.rgNotAutoProg)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel1, Nothing)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(670, 136)
        Me.Panel1.TabIndex = 70
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = True
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX11.Location = New System.Drawing.Point(3, 74)
        Me.TextInjecter1.SetMultiText(Me.LabelX11, Nothing)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(142, 21)
        Me.LabelX11.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX11.SymbolSize = 10.0!
        Me.LabelX11.TabIndex = 86
        Me.LabelX11.Text = "개인정신치료 설정"
        '
        'chkSetting_일괄등록사용안함
        '
        Me.chkSetting_일괄등록사용안함.AutoSize = True
        Me.chkSetting_일괄등록사용안함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkSetting_일괄등록사용안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSetting_일괄등록사용안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkSetting_일괄등록사용안함.Location = New System.Drawing.Point(16, 101)
        Me.TextInjecter1.SetMultiText(Me.chkSetting_일괄등록사용안함, "개인정신치료를 일괄적으로 등록할 수 있는데 해당 기능을 사용안하게 설정")
        Me.chkSetting_일괄등록사용안함.Name = "chkSetting_일괄등록사용안함"
        Me.chkSetting_일괄등록사용안함.Size = New System.Drawing.Size(139, 21)
        Me.chkSetting_일괄등록사용안함.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSetting_일괄등록사용안함.TabIndex = 81
        Me.chkSetting_일괄등록사용안함.Text = "일괄등록 사용안함"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl2.Controls.Add(Me.Panel3)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl2.LookAndFeel.SkinName = "WXI"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl2, Nothing)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(674, 109)
        Me.GroupControl2.TabIndex = 132
        Me.GroupControl2.Text = "격리강박 기록지 관련 설정"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.chkNSsendY)
        Me.Panel3.Controls.Add(Me.LabelControl2)
        Me.Panel3.Controls.Add(Me.chkGubunA)
        Me.Panel3.Controls.Add(Me.chkNSsendN)
        Me.Panel3.Controls.Add(Me.chkGubunP)
        Me.Panel3.Controls.Add(Me.LabelControl3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel3, Nothing)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(670, 78)
        Me.Panel3.TabIndex = 70
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 514)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(750, 0)
        Me.TextView1.TabIndex = 133
        '
        'chk_진료실의사지시기록정신치료내역자동입력
        '
        Me.chk_진료실의사지시기록정신치료내역자동입력.AutoSize = True
        Me.chk_진료실의사지시기록정신치료내역자동입력.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk_진료실의사지시기록정신치료내역자동입력.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk_진료실의사지시기록정신치료내역자동입력.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk_진료실의사지시기록정신치료내역자동입력.Location = New System.Drawing.Point(240, 52)
        Me.TextInjecter1.SetMultiText(Me.chk_진료실의사지시기록정신치료내역자동입력, "격리강박(NN100)을 수가산정하여 저장했을 경우, 코드 및 명칭이 자동으로 의사지시기록에 입력되도록 하는 기능" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.chk_진료실의사지시기록정신치료내역자동입력.Name = "chk_진료실의사지시기록정신치료내역자동입력"
        Me.chk_진료실의사지시기록정신치료내역자동입력.Size = New System.Drawing.Size(425, 21)
        Me.chk_진료실의사지시기록정신치료내역자동입력.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk_진료실의사지시기록정신치료내역자동입력.TabIndex = 87
        Me.chk_진료실의사지시기록정신치료내역자동입력.Text = "격리강박 수가산정 저장시 의사지시기록에 정신치료내역 자동입력"
        '
        'UserMS_정신과
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl3)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "UserMS_정신과"
        Me.Size = New System.Drawing.Size(750, 514)
        CType(Me.rgNotAutoProg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNSsendY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNSsendN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGubunA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGubunP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rgNotAutoProg As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkNSsendY As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkNSsendN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkGubunA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGubunP As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel3 As Panel
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkSetting_일괄등록사용안함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents TextView1 As TextView
    Friend WithEvents chk_진료실의사지시기록정신치료내역자동입력 As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
