<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userMS_개발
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userMS_개발))
        Me.btnBackupIconAdd = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.chkEMR인증 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.grpEMR인증 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.grpChung = New DevExpress.XtraEditors.GroupControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.grp타사데이터변환 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.chk타사DUR종료 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.chkInnoDB = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.grpCalculate = New DevExpress.XtraEditors.GroupControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.chkChungTest = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk정신과협진조제료산정안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.msk정신과협진조제료산정시점 = New System.Windows.Forms.MaskedTextBox()
        CType(Me.grpEMR인증, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEMR인증.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.grpChung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChung.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grp타사데이터변환, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp타사데이터변환.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.grpCalculate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalculate.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBackupIconAdd
        '
        Me.btnBackupIconAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBackupIconAdd.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnBackupIconAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnBackupIconAdd.Location = New System.Drawing.Point(24, 33)
        Me.btnBackupIconAdd.Name = "btnBackupIconAdd"
        Me.btnBackupIconAdd.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnBackupIconAdd.Size = New System.Drawing.Size(105, 39)
        Me.btnBackupIconAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnBackupIconAdd.TabIndex = 84
        Me.btnBackupIconAdd.Text = "바탕화면에 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "바로가기 생성"
        Me.btnBackupIconAdd.TextColor = System.Drawing.Color.White
        '
        'LabelX12
        '
        Me.LabelX12.AutoSize = True
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX12.Location = New System.Drawing.Point(3, 3)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(88, 21)
        Me.LabelX12.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX12.SymbolSize = 10.0!
        Me.LabelX12.TabIndex = 87
        Me.LabelX12.Text = "백업 설정"
        '
        'chkEMR인증
        '
        Me.chkEMR인증.AutoSize = True
        Me.chkEMR인증.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkEMR인증.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkEMR인증.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkEMR인증.Location = New System.Drawing.Point(106, 7)
        Me.chkEMR인증.Name = "chkEMR인증"
        Me.chkEMR인증.Size = New System.Drawing.Size(54, 21)
        Me.chkEMR인증.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkEMR인증.TabIndex = 99
        Me.chkEMR인증.Text = "사용"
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
        Me.LabelX3.Location = New System.Drawing.Point(3, 7)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(85, 21)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 98
        Me.LabelX3.Text = "EMR인증"
        '
        'grpEMR인증
        '
        Me.grpEMR인증.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpEMR인증.AppearanceCaption.Options.UseFont = True
        Me.grpEMR인증.CaptionImageOptions.SvgImage = CType(resources.GetObject("grpEMR인증.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.grpEMR인증.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.grpEMR인증.Controls.Add(Me.Panel1)
        Me.grpEMR인증.Location = New System.Drawing.Point(3, 3)
        Me.grpEMR인증.LookAndFeel.SkinName = "WXI"
        Me.grpEMR인증.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpEMR인증.Name = "grpEMR인증"
        Me.grpEMR인증.Size = New System.Drawing.Size(197, 68)
        Me.grpEMR인증.TabIndex = 128
        Me.grpEMR인증.Text = "EMR 인증 설정"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Controls.Add(Me.chkEMR인증)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(193, 37)
        Me.Panel1.TabIndex = 70
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl4.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl4.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl4.Controls.Add(Me.Panel3)
        Me.GroupControl4.Location = New System.Drawing.Point(5, 420)
        Me.GroupControl4.LookAndFeel.SkinName = "WXI"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(195, 112)
        Me.GroupControl4.TabIndex = 130
        Me.GroupControl4.Text = "백업 설정"
        Me.GroupControl4.Visible = False
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.LabelX12)
        Me.Panel3.Controls.Add(Me.btnBackupIconAdd)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 29)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(191, 81)
        Me.Panel3.TabIndex = 70
        '
        'grpChung
        '
        Me.grpChung.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpChung.AppearanceCaption.Options.UseFont = True
        Me.grpChung.CaptionImageOptions.SvgImage = CType(resources.GetObject("grpChung.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.grpChung.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.grpChung.Controls.Add(Me.Panel2)
        Me.grpChung.Location = New System.Drawing.Point(3, 93)
        Me.grpChung.LookAndFeel.SkinName = "WXI"
        Me.grpChung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpChung.Name = "grpChung"
        Me.grpChung.Size = New System.Drawing.Size(195, 108)
        Me.grpChung.TabIndex = 131
        Me.grpChung.Text = "청구설정"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.LabelX1)
        Me.Panel2.Controls.Add(Me.chkChungTest)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 29)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(191, 77)
        Me.Panel2.TabIndex = 70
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
        Me.LabelX1.Location = New System.Drawing.Point(3, 7)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(97, 21)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 98
        Me.LabelX1.Text = "테스트-EDI"
        '
        'grp타사데이터변환
        '
        Me.grp타사데이터변환.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grp타사데이터변환.AppearanceCaption.Options.UseFont = True
        Me.grp타사데이터변환.CaptionImageOptions.SvgImage = CType(resources.GetObject("grp타사데이터변환.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.grp타사데이터변환.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.grp타사데이터변환.Controls.Add(Me.Panel4)
        Me.grp타사데이터변환.Location = New System.Drawing.Point(3, 221)
        Me.grp타사데이터변환.LookAndFeel.SkinName = "WXI"
        Me.grp타사데이터변환.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp타사데이터변환.Name = "grp타사데이터변환"
        Me.grp타사데이터변환.Size = New System.Drawing.Size(195, 108)
        Me.grp타사데이터변환.TabIndex = 132
        Me.grp타사데이터변환.Text = "타사데이터변환"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.LabelX2)
        Me.Panel4.Controls.Add(Me.chk타사DUR종료)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(191, 77)
        Me.Panel4.TabIndex = 70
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
        Me.LabelX2.Location = New System.Drawing.Point(3, 7)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(112, 21)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 98
        Me.LabelX2.Text = "타사DUR종료"
        '
        'chk타사DUR종료
        '
        Me.chk타사DUR종료.AutoSize = True
        Me.chk타사DUR종료.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk타사DUR종료.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk타사DUR종료.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk타사DUR종료.Location = New System.Drawing.Point(121, 7)
        Me.chk타사DUR종료.Name = "chk타사DUR종료"
        Me.chk타사DUR종료.Size = New System.Drawing.Size(54, 21)
        Me.chk타사DUR종료.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chk타사DUR종료.TabIndex = 99
        Me.chk타사DUR종료.Text = "사용"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel5)
        Me.GroupControl1.Location = New System.Drawing.Point(252, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(197, 68)
        Me.GroupControl1.TabIndex = 133
        Me.GroupControl1.Text = "데이터베이스 설정"
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.LabelX4)
        Me.Panel5.Controls.Add(Me.chkInnoDB)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(2, 29)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(193, 37)
        Me.Panel5.TabIndex = 70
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
        Me.LabelX4.Location = New System.Drawing.Point(3, 7)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(131, 21)
        Me.LabelX4.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 98
        Me.LabelX4.Text = "InnoDB사용여부"
        '
        'chkInnoDB
        '
        Me.chkInnoDB.AutoSize = True
        Me.chkInnoDB.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkInnoDB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkInnoDB.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkInnoDB.Location = New System.Drawing.Point(136, 7)
        Me.chkInnoDB.Name = "chkInnoDB"
        Me.chkInnoDB.Size = New System.Drawing.Size(54, 21)
        Me.chkInnoDB.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkInnoDB.TabIndex = 99
        Me.chkInnoDB.Text = "사용"
        '
        'grpCalculate
        '
        Me.grpCalculate.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpCalculate.AppearanceCaption.Options.UseFont = True
        Me.grpCalculate.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.grpCalculate.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.grpCalculate.Controls.Add(Me.Panel6)
        Me.grpCalculate.Location = New System.Drawing.Point(252, 93)
        Me.grpCalculate.LookAndFeel.SkinName = "WXI"
        Me.grpCalculate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalculate.Name = "grpCalculate"
        Me.grpCalculate.Size = New System.Drawing.Size(317, 108)
        Me.grpCalculate.TabIndex = 134
        Me.grpCalculate.Text = "정신과협진 조제료 산정 시점"
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.msk정신과협진조제료산정시점)
        Me.Panel6.Controls.Add(Me.LabelX6)
        Me.Panel6.Controls.Add(Me.chk정신과협진조제료산정안함)
        Me.Panel6.Controls.Add(Me.LabelX5)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(2, 29)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(313, 77)
        Me.Panel6.TabIndex = 70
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
        Me.LabelX5.Location = New System.Drawing.Point(3, 7)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(83, 21)
        Me.LabelX5.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 98
        Me.LabelX5.Text = "사용여부"
        '
        'chkChungTest
        '
        Me.chkChungTest.AutoSize = True
        Me.chkChungTest.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkChungTest.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkChungTest.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkChungTest.Location = New System.Drawing.Point(106, 7)
        Me.chkChungTest.Name = "chkChungTest"
        Me.chkChungTest.Size = New System.Drawing.Size(54, 21)
        Me.chkChungTest.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkChungTest.TabIndex = 99
        Me.chkChungTest.Text = "사용"
        '
        'chk정신과협진조제료산정안함
        '
        Me.chk정신과협진조제료산정안함.AutoSize = True
        Me.chk정신과협진조제료산정안함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk정신과협진조제료산정안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk정신과협진조제료산정안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk정신과협진조제료산정안함.Location = New System.Drawing.Point(92, 7)
        Me.chk정신과협진조제료산정안함.Name = "chk정신과협진조제료산정안함"
        Me.chk정신과협진조제료산정안함.Size = New System.Drawing.Size(54, 21)
        Me.chk정신과협진조제료산정안함.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chk정신과협진조제료산정안함.TabIndex = 100
        Me.chk정신과협진조제료산정안함.Text = "사용"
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
        Me.LabelX6.Location = New System.Drawing.Point(3, 28)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(83, 21)
        Me.LabelX6.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 101
        Me.LabelX6.Text = "산정일자"
        '
        'msk정신과협진조제료산정시점
        '
        Me.msk정신과협진조제료산정시점.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.msk정신과협진조제료산정시점.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msk정신과협진조제료산정시점.Location = New System.Drawing.Point(92, 29)
        Me.msk정신과협진조제료산정시점.Mask = "0000-00-00"
        Me.msk정신과협진조제료산정시점.Name = "msk정신과협진조제료산정시점"
        Me.msk정신과협진조제료산정시점.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.msk정신과협진조제료산정시점.Size = New System.Drawing.Size(107, 25)
        Me.msk정신과협진조제료산정시점.TabIndex = 102
        Me.msk정신과협진조제료산정시점.ValidatingType = GetType(Date)
        '
        'userMS_개발
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.grpCalculate)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.grp타사데이터변환)
        Me.Controls.Add(Me.grpChung)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.grpEMR인증)
        Me.Name = "userMS_개발"
        Me.Size = New System.Drawing.Size(1272, 535)
        CType(Me.grpEMR인증, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEMR인증.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.grpChung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChung.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.grp타사데이터변환, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp타사데이터변환.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.grpCalculate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCalculate.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBackupIconAdd As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkEMR인증 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents grpEMR인증 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents grpChung As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents grp타사데이터변환 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chk타사DUR종료 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkInnoDB As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents grpCalculate As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkChungTest As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chk정신과협진조제료산정안함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents msk정신과협진조제료산정시점 As System.Windows.Forms.MaskedTextBox
End Class
