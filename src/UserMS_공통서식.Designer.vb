<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMS_공통서식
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_공통서식))
        Me.chkCFPart = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.gb_cfPart = New System.Windows.Forms.GroupBox()
        Me.chkCF08 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.chkCF07 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCF06 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCF05 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCF04 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCF03 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCF02 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCF01 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCFAll = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ChkListBox = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.LblAdd = New DevExpress.XtraEditors.LabelControl()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.chkAdCfAll = New DevExpress.XtraEditors.CheckEdit()
        Me.btnNumSort = New System.Windows.Forms.Button()
        Me.chkSignPad = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMuhak = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.TextView1 = New elveNix.TextView()
        Me.gb_cfPart.SuspendLayout()
        CType(Me.ChkListBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAdCfAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSignPad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMuhak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkCFPart
        '
        Me.chkCFPart.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCFPart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCFPart.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkCFPart.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCFPart.Location = New System.Drawing.Point(107, 22)
        Me.TextInjecter1.SetMultiText(Me.chkCFPart, "공통서식을 부분적으로 선택하여 사용 가능한 설정")
        Me.chkCFPart.Name = "chkCFPart"
        Me.chkCFPart.Size = New System.Drawing.Size(79, 23)
        Me.chkCFPart.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCFPart.TabIndex = 51
        Me.chkCFPart.Text = "부분사용"
        '
        'gb_cfPart
        '
        Me.gb_cfPart.BackColor = System.Drawing.Color.Transparent
        Me.gb_cfPart.Controls.Add(Me.chkCF08)
        Me.gb_cfPart.Controls.Add(Me.LabelControl2)
        Me.gb_cfPart.Controls.Add(Me.chkCF07)
        Me.gb_cfPart.Controls.Add(Me.chkCF06)
        Me.gb_cfPart.Controls.Add(Me.chkCF05)
        Me.gb_cfPart.Controls.Add(Me.chkCF04)
        Me.gb_cfPart.Controls.Add(Me.chkCF03)
        Me.gb_cfPart.Controls.Add(Me.chkCF02)
        Me.gb_cfPart.Controls.Add(Me.chkCF01)
        Me.gb_cfPart.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.gb_cfPart.Location = New System.Drawing.Point(19, 51)
        Me.TextInjecter1.SetMultiText(Me.gb_cfPart, Nothing)
        Me.gb_cfPart.Name = "gb_cfPart"
        Me.gb_cfPart.Size = New System.Drawing.Size(185, 233)
        Me.gb_cfPart.TabIndex = 49
        Me.gb_cfPart.TabStop = False
        Me.gb_cfPart.Text = "사용설정"
        '
        'chkCF08
        '
        Me.chkCF08.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCF08.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCF08.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCF08.Location = New System.Drawing.Point(13, 190)
        Me.TextInjecter1.SetMultiText(Me.chkCF08, Nothing)
        Me.chkCF08.Name = "chkCF08"
        Me.chkCF08.Size = New System.Drawing.Size(185, 23)
        Me.chkCF08.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCF08.TabIndex = 59
        Me.chkCF08.Text = "중증도 판정도구"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(14, 22)
        Me.TextInjecter1.SetMultiText(Me.LabelControl2, Nothing)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 15)
        Me.LabelControl2.TabIndex = 58
        Me.LabelControl2.Text = "※ 기본 공통 서식"
        '
        'chkCF07
        '
        Me.chkCF07.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCF07.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCF07.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCF07.Location = New System.Drawing.Point(13, 169)
        Me.TextInjecter1.SetMultiText(Me.chkCF07, Nothing)
        Me.chkCF07.Name = "chkCF07"
        Me.chkCF07.Size = New System.Drawing.Size(185, 23)
        Me.chkCF07.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCF07.TabIndex = 55
        Me.chkCF07.Text = "CDR"
        '
        'chkCF06
        '
        Me.chkCF06.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCF06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCF06.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCF06.Location = New System.Drawing.Point(13, 148)
        Me.TextInjecter1.SetMultiText(Me.chkCF06, Nothing)
        Me.chkCF06.Name = "chkCF06"
        Me.chkCF06.Size = New System.Drawing.Size(185, 23)
        Me.chkCF06.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCF06.TabIndex = 54
        Me.chkCF06.Text = "GDS"
        '
        'chkCF05
        '
        Me.chkCF05.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCF05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCF05.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCF05.Location = New System.Drawing.Point(13, 127)
        Me.TextInjecter1.SetMultiText(Me.chkCF05, Nothing)
        Me.chkCF05.Name = "chkCF05"
        Me.chkCF05.Size = New System.Drawing.Size(185, 23)
        Me.chkCF05.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCF05.TabIndex = 53
        Me.chkCF05.Text = "MMSE"
        '
        'chkCF04
        '
        Me.chkCF04.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCF04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCF04.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCF04.Location = New System.Drawing.Point(13, 105)
        Me.TextInjecter1.SetMultiText(Me.chkCF04, Nothing)
        Me.chkCF04.Name = "chkCF04"
        Me.chkCF04.Size = New System.Drawing.Size(185, 23)
        Me.chkCF04.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCF04.TabIndex = 52
        Me.chkCF04.Text = "통증정도 평가기록지"
        '
        'chkCF03
        '
        Me.chkCF03.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCF03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCF03.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCF03.Location = New System.Drawing.Point(13, 83)
        Me.TextInjecter1.SetMultiText(Me.chkCF03, Nothing)
        Me.chkCF03.Name = "chkCF03"
        Me.chkCF03.Size = New System.Drawing.Size(185, 23)
        Me.chkCF03.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCF03.TabIndex = 51
        Me.chkCF03.Text = "욕창위험도 평가기록지"
        '
        'chkCF02
        '
        Me.chkCF02.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCF02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCF02.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCF02.Location = New System.Drawing.Point(13, 61)
        Me.TextInjecter1.SetMultiText(Me.chkCF02, Nothing)
        Me.chkCF02.Name = "chkCF02"
        Me.chkCF02.Size = New System.Drawing.Size(185, 23)
        Me.chkCF02.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCF02.TabIndex = 50
        Me.chkCF02.Text = "낙상사고 발생보고서"
        '
        'chkCF01
        '
        Me.chkCF01.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCF01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCF01.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCF01.Location = New System.Drawing.Point(13, 40)
        Me.TextInjecter1.SetMultiText(Me.chkCF01, Nothing)
        Me.chkCF01.Name = "chkCF01"
        Me.chkCF01.Size = New System.Drawing.Size(185, 23)
        Me.chkCF01.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCF01.TabIndex = 49
        Me.chkCF01.Text = "낙상위험도 평가도구"
        '
        'chkCFAll
        '
        Me.chkCFAll.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCFAll.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCFAll.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkCFAll.Checked = True
        Me.chkCFAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCFAll.CheckValue = "Y"
        Me.chkCFAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCFAll.Location = New System.Drawing.Point(19, 22)
        Me.TextInjecter1.SetMultiText(Me.chkCFAll, "공통서식을 전체사용 가능한 설정")
        Me.chkCFAll.Name = "chkCFAll"
        Me.chkCFAll.Size = New System.Drawing.Size(82, 23)
        Me.chkCFAll.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkCFAll.TabIndex = 50
        Me.chkCFAll.Text = "전체사용"
        '
        'ChkListBox
        '
        Me.ChkListBox.Location = New System.Drawing.Point(221, 91)
        Me.TextInjecter1.SetMultiText(Me.ChkListBox, Nothing)
        Me.ChkListBox.Name = "ChkListBox"
        Me.ChkListBox.Size = New System.Drawing.Size(187, 192)
        Me.ChkListBox.TabIndex = 56
        '
        'LblAdd
        '
        Me.LblAdd.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.LblAdd.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblAdd.Appearance.Options.UseFont = True
        Me.LblAdd.Appearance.Options.UseForeColor = True
        Me.LblAdd.Location = New System.Drawing.Point(221, 70)
        Me.TextInjecter1.SetMultiText(Me.LblAdd, "공통 서식을 추가할 수 있음. 관리자계정으로 로그인하여 병동>공통서식에서 점검표 생성가능함. 순서 변경 가능")
        Me.LblAdd.Name = "LblAdd"
        Me.LblAdd.Size = New System.Drawing.Size(72, 17)
        Me.LblAdd.TabIndex = 57
        Me.LblAdd.Text = "※ 추가 서식"
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.Color.White
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(414, 91)
        Me.TextInjecter1.SetMultiText(Me.btnUp, Nothing)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(48, 94)
        Me.btnUp.TabIndex = 59
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.Color.White
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(414, 189)
        Me.TextInjecter1.SetMultiText(Me.btnDown, Nothing)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(48, 94)
        Me.btnDown.TabIndex = 60
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'chkAdCfAll
        '
        Me.chkAdCfAll.Location = New System.Drawing.Point(300, 68)
        Me.TextInjecter1.SetMultiText(Me.chkAdCfAll, Nothing)
        Me.chkAdCfAll.Name = "chkAdCfAll"
        Me.chkAdCfAll.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkAdCfAll.Properties.Appearance.Options.UseFont = True
        Me.chkAdCfAll.Properties.Caption = "전체사용"
        Me.chkAdCfAll.Size = New System.Drawing.Size(75, 22)
        Me.chkAdCfAll.TabIndex = 61
        '
        'btnNumSort
        '
        Me.btnNumSort.BackColor = System.Drawing.Color.White
        Me.btnNumSort.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnNumSort.Location = New System.Drawing.Point(379, 67)
        Me.TextInjecter1.SetMultiText(Me.btnNumSort, Nothing)
        Me.btnNumSort.Name = "btnNumSort"
        Me.btnNumSort.Size = New System.Drawing.Size(83, 23)
        Me.btnNumSort.TabIndex = 62
        Me.btnNumSort.Text = "순서정렬"
        Me.btnNumSort.UseVisualStyleBackColor = False
        '
        'chkSignPad
        '
        Me.chkSignPad.Location = New System.Drawing.Point(221, 25)
        Me.TextInjecter1.SetMultiText(Me.chkSignPad, "공통서식에서 사인패드 사용하여 서명 할 때 설정. 보통 공인인증 사용하는경우 설정")
        Me.chkSignPad.Name = "chkSignPad"
        Me.chkSignPad.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSignPad.Properties.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.chkSignPad.Properties.Appearance.Options.UseFont = True
        Me.chkSignPad.Properties.Appearance.Options.UseForeColor = True
        Me.chkSignPad.Properties.Caption = "사인패드사용"
        Me.chkSignPad.Size = New System.Drawing.Size(107, 22)
        Me.chkSignPad.TabIndex = 63
        '
        'chkMuhak
        '
        Me.chkMuhak.Location = New System.Drawing.Point(334, 25)
        Me.TextInjecter1.SetMultiText(Me.chkMuhak, "해당 설정과 MMSE-K 공통서식 상단 무학 체크시에 4점 가산 됨. 최대점수 30점 (BLUE 및 RED는 해당안됨)")
        Me.chkMuhak.Name = "chkMuhak"
        Me.chkMuhak.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMuhak.Properties.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.chkMuhak.Properties.Appearance.Options.UseFont = True
        Me.chkMuhak.Properties.Appearance.Options.UseForeColor = True
        Me.chkMuhak.Properties.Caption = "MMSE 작성 시 무학인 경우 가산점수 포함 여부(체크 시 4점 가산)"
        Me.chkMuhak.Size = New System.Drawing.Size(385, 22)
        Me.chkMuhak.TabIndex = 64
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(351, 44)
        Me.TextInjecter1.SetMultiText(Me.LabelControl1, Nothing)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(364, 15)
        Me.LabelControl1.TabIndex = 65
        Me.LabelControl1.Text = "(Blue나 Red는 적용되지 않습니다. (MMSE-K 혹은 K-MMSE만 적용))"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel2)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(745, 364)
        Me.GroupControl1.TabIndex = 101
        Me.GroupControl1.Text = "공통서식 설정"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.chkCFAll)
        Me.Panel2.Controls.Add(Me.LabelControl1)
        Me.Panel2.Controls.Add(Me.ChkListBox)
        Me.Panel2.Controls.Add(Me.chkMuhak)
        Me.Panel2.Controls.Add(Me.gb_cfPart)
        Me.Panel2.Controls.Add(Me.chkSignPad)
        Me.Panel2.Controls.Add(Me.LblAdd)
        Me.Panel2.Controls.Add(Me.btnNumSort)
        Me.Panel2.Controls.Add(Me.chkCFPart)
        Me.Panel2.Controls.Add(Me.chkAdCfAll)
        Me.Panel2.Controls.Add(Me.btnUp)
        Me.Panel2.Controls.Add(Me.btnDown)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel2, Nothing)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(741, 333)
        Me.Panel2.TabIndex = 70
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 493)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(782, 0)
        Me.TextView1.TabIndex = 102
        '
        'UserMS_공통서식
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl1)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "UserMS_공통서식"
        Me.Size = New System.Drawing.Size(782, 493)
        Me.gb_cfPart.ResumeLayout(False)
        Me.gb_cfPart.PerformLayout()
        CType(Me.ChkListBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAdCfAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSignPad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMuhak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkCFPart As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents gb_cfPart As GroupBox
    Friend WithEvents chkCF07 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkCF06 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkCF05 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkCF04 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkCF03 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkCF02 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkCF01 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkCFAll As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblAdd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkListBox As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnUp As Button
    Friend WithEvents btnDown As Button
    Friend WithEvents chkAdCfAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnNumSort As Button
    Friend WithEvents chkCF08 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSignPad As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMuhak As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents TextView1 As TextView
End Class
