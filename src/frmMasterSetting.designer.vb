<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMasterSetting
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMasterSetting))
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.btnRefresh = New DevComponents.DotNetBar.ButtonX()
        Me.cmbSearch = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtSearch = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPassword = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.tabMaster = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS진료실 = New elveNix.UserMS_진료실()
        Me.tabi진료실 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel21 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_공통항목 = New elveNix.UserMS_공통항목()
        Me.tabi공통항목 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel17 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabLink = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel7 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_MediTong1 = New elveNix.userMS_연동관련()
        Me.Tab연동 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel18 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_통화매니저 = New elveNix.userMS_통화매니저()
        Me.Tab통화메니저 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel16 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_실손보험청구 = New elveNix.UserMS_실손보험청구()
        Me.Tab메디홈 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.tabi연동관련 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel15 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabPrint = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel40 = New DevComponents.DotNetBar.TabControlPanel()
        Me.userMS_출력 = New elveNix.UserMS_출력()
        Me.Tab출력 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel12 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_네임밴드 = New elveNix.UserMS_커스텀출력()
        Me.Tab커스텀출력 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel22 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_처방바코드1 = New elveNix.UserMS_처방바코드()
        Me.Tab바코드 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.tabi출력 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel14 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_기간설정1 = New elveNix.UserMS_기간설정()
        Me.tabi기간설정 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel13 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_정신과 = New elveNix.UserMS_정신과()
        Me.tabi정신과 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS기타 = New elveNix.userMS_개발()
        Me.tabi개발 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel9 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_청구 = New elveNix.userMS_청구()
        Me.tabi계산청구 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel8 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_공통서식 = New elveNix.UserMS_공통서식()
        Me.tabi공통서식 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.Tab음성호출 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_음성호출 = New elveNix.UserMS_음성호출()
        Me.tabi음성호출 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel10 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_EMR서식 = New elveNix.userMS_EMR서식()
        Me.tabiEMR서식 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS지원실 = New elveNix.userMS_지원실()
        Me.tabi지원실 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS병동 = New elveNix.UserMS병동()
        Me.tabi병동 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel11 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_원무과 = New elveNix.userMS_원무과()
        Me.tabi원무과 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.Tab약봉지커스텀출력 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.UserMS_약봉지커스텀출력1 = New elveNix.UserMS_약봉지커스텀출력()
        Me.PanelEx1.SuspendLayout()
        CType(Me.tabMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMaster.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.TabControlPanel21.SuspendLayout()
        Me.TabControlPanel17.SuspendLayout()
        CType(Me.TabLink, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabLink.SuspendLayout()
        Me.TabControlPanel7.SuspendLayout()
        Me.TabControlPanel18.SuspendLayout()
        Me.TabControlPanel16.SuspendLayout()
        Me.TabControlPanel15.SuspendLayout()
        CType(Me.TabPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPrint.SuspendLayout()
        Me.TabControlPanel40.SuspendLayout()
        Me.TabControlPanel12.SuspendLayout()
        Me.TabControlPanel22.SuspendLayout()
        Me.TabControlPanel14.SuspendLayout()
        Me.TabControlPanel13.SuspendLayout()
        Me.TabControlPanel5.SuspendLayout()
        Me.TabControlPanel9.SuspendLayout()
        Me.TabControlPanel8.SuspendLayout()
        Me.Tab음성호출.SuspendLayout()
        Me.TabControlPanel10.SuspendLayout()
        Me.TabControlPanel4.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.TabControlPanel11.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx1.Controls.Add(Me.btnRefresh)
        Me.PanelEx1.Controls.Add(Me.cmbSearch)
        Me.PanelEx1.Controls.Add(Me.txtSearch)
        Me.PanelEx1.Controls.Add(Me.txtPassword)
        Me.PanelEx1.Controls.Add(Me.btnExit)
        Me.PanelEx1.Controls.Add(Me.btnSave)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1236, 35)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'btnRefresh
        '
        Me.btnRefresh.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.BackColor = System.Drawing.Color.SlateGray
        Me.btnRefresh.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnRefresh.Location = New System.Drawing.Point(1118, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnRefresh.Size = New System.Drawing.Size(56, 29)
        Me.btnRefresh.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnRefresh.TabIndex = 72
        Me.btnRefresh.Text = "취소(&C)"
        Me.btnRefresh.TextColor = System.Drawing.Color.White
        '
        'cmbSearch
        '
        Me.cmbSearch.DisplayMember = "Text"
        Me.cmbSearch.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearch.FormattingEnabled = True
        Me.cmbSearch.ItemHeight = 17
        Me.cmbSearch.Location = New System.Drawing.Point(260, 6)
        Me.cmbSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Size = New System.Drawing.Size(122, 23)
        Me.cmbSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbSearch.TabIndex = 71
        '
        'txtSearch
        '
        Me.txtSearch.Border.Class = "TextBoxBorder"
        Me.txtSearch.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSearch.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtSearch.Location = New System.Drawing.Point(388, 7)
        Me.txtSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.PreventEnterBeep = True
        Me.txtSearch.Size = New System.Drawing.Size(589, 21)
        Me.txtSearch.TabIndex = 70
        Me.txtSearch.Visible = False
        Me.txtSearch.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonInteractive
        Me.txtSearch.WatermarkText = "검색어를 입력해주세요."
        '
        'txtPassword
        '
        Me.txtPassword.Border.Class = "TextBoxBorder"
        Me.txtPassword.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPassword.Location = New System.Drawing.Point(12, 7)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.PreventEnterBeep = True
        Me.txtPassword.Size = New System.Drawing.Size(100, 22)
        Me.txtPassword.TabIndex = 66
        Me.txtPassword.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonInteractive
        Me.txtPassword.WatermarkText = "비밀번호"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.BackColor = System.Drawing.Color.Maroon
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Location = New System.Drawing.Point(1176, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnExit.Size = New System.Drawing.Size(56, 29)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnExit.TabIndex = 63
        Me.btnExit.Text = "종료(&X)"
        Me.btnExit.TextColor = System.Drawing.Color.White
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSave.Location = New System.Drawing.Point(1060, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnSave.Size = New System.Drawing.Size(56, 29)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnSave.TabIndex = 62
        Me.btnSave.Text = "저장(&S)"
        Me.btnSave.TextColor = System.Drawing.Color.White
        '
        'tabMaster
        '
        Me.tabMaster.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.tabMaster.CanReorderTabs = True
        Me.tabMaster.Controls.Add(Me.TabControlPanel15)
        Me.tabMaster.Controls.Add(Me.TabControlPanel1)
        Me.tabMaster.Controls.Add(Me.TabControlPanel21)
        Me.tabMaster.Controls.Add(Me.TabControlPanel17)
        Me.tabMaster.Controls.Add(Me.TabControlPanel14)
        Me.tabMaster.Controls.Add(Me.TabControlPanel13)
        Me.tabMaster.Controls.Add(Me.TabControlPanel5)
        Me.tabMaster.Controls.Add(Me.TabControlPanel9)
        Me.tabMaster.Controls.Add(Me.TabControlPanel8)
        Me.tabMaster.Controls.Add(Me.Tab음성호출)
        Me.tabMaster.Controls.Add(Me.TabControlPanel10)
        Me.tabMaster.Controls.Add(Me.TabControlPanel4)
        Me.tabMaster.Controls.Add(Me.TabControlPanel3)
        Me.tabMaster.Controls.Add(Me.TabControlPanel11)
        Me.tabMaster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMaster.Location = New System.Drawing.Point(0, 35)
        Me.tabMaster.Name = "tabMaster"
        Me.tabMaster.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabMaster.SelectedTabIndex = 1
        Me.tabMaster.Size = New System.Drawing.Size(1236, 808)
        Me.tabMaster.Style = DevComponents.DotNetBar.eTabStripStyle.Office2007
        Me.tabMaster.TabIndex = 8
        Me.tabMaster.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tabMaster.Tabs.Add(Me.tabi진료실)
        Me.tabMaster.Tabs.Add(Me.tabi원무과)
        Me.tabMaster.Tabs.Add(Me.tabi병동)
        Me.tabMaster.Tabs.Add(Me.tabi지원실)
        Me.tabMaster.Tabs.Add(Me.tabiEMR서식)
        Me.tabMaster.Tabs.Add(Me.tabi음성호출)
        Me.tabMaster.Tabs.Add(Me.tabi공통서식)
        Me.tabMaster.Tabs.Add(Me.tabi계산청구)
        Me.tabMaster.Tabs.Add(Me.tabi개발)
        Me.tabMaster.Tabs.Add(Me.tabi정신과)
        Me.tabMaster.Tabs.Add(Me.tabi기간설정)
        Me.tabMaster.Tabs.Add(Me.tabi출력)
        Me.tabMaster.Tabs.Add(Me.tabi연동관련)
        Me.tabMaster.Tabs.Add(Me.tabi공통항목)
        Me.tabMaster.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.UserMS진료실)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.tabi진료실
        '
        'UserMS진료실
        '
        Me.UserMS진료실.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS진료실.Location = New System.Drawing.Point(1, 1)
        Me.UserMS진료실.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UserMS진료실.Name = "UserMS진료실"
        Me.UserMS진료실.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS진료실.TabIndex = 0
        '
        'tabi진료실
        '
        Me.tabi진료실.AttachedControl = Me.TabControlPanel1
        Me.tabi진료실.Name = "tabi진료실"
        Me.tabi진료실.Text = "진료실"
        '
        'TabControlPanel21
        '
        Me.TabControlPanel21.Controls.Add(Me.UserMS_공통항목)
        Me.TabControlPanel21.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel21.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel21.Name = "TabControlPanel21"
        Me.TabControlPanel21.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel21.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel21.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel21.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel21.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel21.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel21.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel21.Style.GradientAngle = 90
        Me.TabControlPanel21.TabIndex = 534
        Me.TabControlPanel21.TabItem = Me.tabi공통항목
        '
        'UserMS_공통항목
        '
        Me.UserMS_공통항목.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_공통항목.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_공통항목.Name = "UserMS_공통항목"
        Me.UserMS_공통항목.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS_공통항목.TabIndex = 0
        '
        'tabi공통항목
        '
        Me.tabi공통항목.AttachedControl = Me.TabControlPanel21
        Me.tabi공통항목.Name = "tabi공통항목"
        Me.tabi공통항목.Text = "공통항목"
        '
        'TabControlPanel17
        '
        Me.TabControlPanel17.Controls.Add(Me.TabLink)
        Me.TabControlPanel17.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel17.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel17.Name = "TabControlPanel17"
        Me.TabControlPanel17.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel17.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel17.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel17.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel17.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel17.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel17.Style.GradientAngle = 90
        Me.TabControlPanel17.TabIndex = 329
        Me.TabControlPanel17.TabItem = Me.tabi연동관련
        '
        'TabLink
        '
        Me.TabLink.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TabLink.CanReorderTabs = True
        Me.TabLink.Controls.Add(Me.TabControlPanel7)
        Me.TabLink.Controls.Add(Me.TabControlPanel18)
        Me.TabLink.Controls.Add(Me.TabControlPanel16)
        Me.TabLink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabLink.Location = New System.Drawing.Point(1, 1)
        Me.TabLink.Name = "TabLink"
        Me.TabLink.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabLink.SelectedTabIndex = 1
        Me.TabLink.Size = New System.Drawing.Size(1234, 781)
        Me.TabLink.Style = DevComponents.DotNetBar.eTabStripStyle.Office2007
        Me.TabLink.TabIndex = 13
        Me.TabLink.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabLink.Tabs.Add(Me.Tab연동)
        Me.TabLink.Tabs.Add(Me.Tab메디홈)
        Me.TabLink.Tabs.Add(Me.Tab통화메니저)
        Me.TabLink.Text = "TabControl1"
        '
        'TabControlPanel7
        '
        Me.TabControlPanel7.Controls.Add(Me.UserMS_MediTong1)
        Me.TabControlPanel7.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel7.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel7.Name = "TabControlPanel7"
        Me.TabControlPanel7.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel7.Size = New System.Drawing.Size(1234, 756)
        Me.TabControlPanel7.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel7.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel7.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel7.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel7.Style.GradientAngle = 90
        Me.TabControlPanel7.TabIndex = 234
        Me.TabControlPanel7.TabItem = Me.Tab연동
        '
        'UserMS_MediTong1
        '
        Me.UserMS_MediTong1.BackColor = System.Drawing.SystemColors.Control
        Me.UserMS_MediTong1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_MediTong1.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_MediTong1.Name = "UserMS_MediTong1"
        Me.UserMS_MediTong1.Size = New System.Drawing.Size(1232, 754)
        Me.UserMS_MediTong1.TabIndex = 12
        '
        'Tab연동
        '
        Me.Tab연동.AttachedControl = Me.TabControlPanel7
        Me.Tab연동.Name = "Tab연동"
        Me.Tab연동.Text = "연동관련"
        '
        'TabControlPanel18
        '
        Me.TabControlPanel18.Controls.Add(Me.UserMS_통화매니저)
        Me.TabControlPanel18.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel18.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel18.Name = "TabControlPanel18"
        Me.TabControlPanel18.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel18.Size = New System.Drawing.Size(1234, 756)
        Me.TabControlPanel18.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel18.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel18.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel18.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel18.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel18.Style.GradientAngle = 90
        Me.TabControlPanel18.TabIndex = 570
        Me.TabControlPanel18.TabItem = Me.Tab통화메니저
        '
        'UserMS_통화매니저
        '
        Me.UserMS_통화매니저.BackColor = System.Drawing.Color.White
        Me.UserMS_통화매니저.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_통화매니저.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_통화매니저.Name = "UserMS_통화매니저"
        Me.UserMS_통화매니저.Size = New System.Drawing.Size(1232, 754)
        Me.UserMS_통화매니저.TabIndex = 0
        '
        'Tab통화메니저
        '
        Me.Tab통화메니저.AttachedControl = Me.TabControlPanel18
        Me.Tab통화메니저.Name = "Tab통화메니저"
        Me.Tab통화메니저.Text = "통화매니저"
        '
        'TabControlPanel16
        '
        Me.TabControlPanel16.Controls.Add(Me.UserMS_실손보험청구)
        Me.TabControlPanel16.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel16.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel16.Name = "TabControlPanel16"
        Me.TabControlPanel16.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel16.Size = New System.Drawing.Size(1234, 756)
        Me.TabControlPanel16.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel16.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel16.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel16.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel16.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel16.Style.GradientAngle = 90
        Me.TabControlPanel16.TabIndex = 566
        Me.TabControlPanel16.TabItem = Me.Tab메디홈
        '
        'UserMS_실손보험청구
        '
        Me.UserMS_실손보험청구.BackColor = System.Drawing.Color.Transparent
        Me.UserMS_실손보험청구.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_실손보험청구.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_실손보험청구.Name = "UserMS_실손보험청구"
        Me.UserMS_실손보험청구.Size = New System.Drawing.Size(1232, 754)
        Me.UserMS_실손보험청구.TabIndex = 0
        '
        'Tab메디홈
        '
        Me.Tab메디홈.AttachedControl = Me.TabControlPanel16
        Me.Tab메디홈.Name = "Tab메디홈"
        Me.Tab메디홈.Text = "메디홈(실손보험청구)"
        '
        'tabi연동관련
        '
        Me.tabi연동관련.AttachedControl = Me.TabControlPanel17
        Me.tabi연동관련.Name = "tabi연동관련"
        Me.tabi연동관련.Text = "연동관련"
        '
        'TabControlPanel15
        '
        Me.TabControlPanel15.Controls.Add(Me.TabPrint)
        Me.TabControlPanel15.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel15.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel15.Name = "TabControlPanel15"
        Me.TabControlPanel15.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel15.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel15.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel15.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel15.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel15.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel15.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel15.Style.GradientAngle = 90
        Me.TabControlPanel15.TabIndex = 234
        Me.TabControlPanel15.TabItem = Me.tabi출력
        '
        'TabPrint
        '
        Me.TabPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TabPrint.CanReorderTabs = True
        Me.TabPrint.Controls.Add(Me.TabControlPanel2)
        Me.TabPrint.Controls.Add(Me.TabControlPanel22)
        Me.TabPrint.Controls.Add(Me.TabControlPanel40)
        Me.TabPrint.Controls.Add(Me.TabControlPanel12)
        Me.TabPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPrint.Location = New System.Drawing.Point(1, 1)
        Me.TabPrint.Name = "TabPrint"
        Me.TabPrint.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabPrint.SelectedTabIndex = 1
        Me.TabPrint.Size = New System.Drawing.Size(1234, 781)
        Me.TabPrint.Style = DevComponents.DotNetBar.eTabStripStyle.Office2007
        Me.TabPrint.TabIndex = 9
        Me.TabPrint.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabPrint.Tabs.Add(Me.Tab출력)
        Me.TabPrint.Tabs.Add(Me.Tab커스텀출력)
        Me.TabPrint.Tabs.Add(Me.Tab바코드)
        Me.TabPrint.Tabs.Add(Me.Tab약봉지커스텀출력)
        Me.TabPrint.Text = "TabControl1"
        '
        'TabControlPanel40
        '
        Me.TabControlPanel40.Controls.Add(Me.userMS_출력)
        Me.TabControlPanel40.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel40.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel40.Name = "TabControlPanel40"
        Me.TabControlPanel40.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel40.Size = New System.Drawing.Size(1234, 756)
        Me.TabControlPanel40.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel40.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel40.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel40.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel40.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel40.Style.GradientAngle = 90
        Me.TabControlPanel40.TabIndex = 234
        Me.TabControlPanel40.TabItem = Me.Tab출력
        '
        'userMS_출력
        '
        Me.userMS_출력.BackColor = System.Drawing.SystemColors.Control
        Me.userMS_출력.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userMS_출력.Location = New System.Drawing.Point(1, 1)
        Me.userMS_출력.Name = "userMS_출력"
        Me.userMS_출력.Size = New System.Drawing.Size(1232, 754)
        Me.userMS_출력.TabIndex = 0
        '
        'Tab출력
        '
        Me.Tab출력.AttachedControl = Me.TabControlPanel40
        Me.Tab출력.Name = "Tab출력"
        Me.Tab출력.Text = "출력"
        '
        'TabControlPanel12
        '
        Me.TabControlPanel12.Controls.Add(Me.UserMS_네임밴드)
        Me.TabControlPanel12.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel12.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel12.Name = "TabControlPanel12"
        Me.TabControlPanel12.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel12.Size = New System.Drawing.Size(1234, 756)
        Me.TabControlPanel12.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel12.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel12.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel12.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel12.Style.GradientAngle = 90
        Me.TabControlPanel12.TabIndex = 562
        Me.TabControlPanel12.TabItem = Me.Tab커스텀출력
        '
        'UserMS_네임밴드
        '
        Me.UserMS_네임밴드.BackColor = System.Drawing.Color.Transparent
        Me.UserMS_네임밴드.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_네임밴드.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_네임밴드.Name = "UserMS_네임밴드"
        Me.UserMS_네임밴드.Size = New System.Drawing.Size(1232, 754)
        Me.UserMS_네임밴드.TabIndex = 0
        '
        'Tab커스텀출력
        '
        Me.Tab커스텀출력.AttachedControl = Me.TabControlPanel12
        Me.Tab커스텀출력.Name = "Tab커스텀출력"
        Me.Tab커스텀출력.Text = "커스텀출력"
        '
        'TabControlPanel22
        '
        Me.TabControlPanel22.Controls.Add(Me.UserMS_처방바코드1)
        Me.TabControlPanel22.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel22.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel22.Name = "TabControlPanel22"
        Me.TabControlPanel22.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel22.Size = New System.Drawing.Size(1234, 756)
        Me.TabControlPanel22.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel22.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel22.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel22.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel22.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel22.Style.GradientAngle = 90
        Me.TabControlPanel22.TabIndex = 566
        Me.TabControlPanel22.TabItem = Me.Tab바코드
        '
        'UserMS_처방바코드1
        '
        Me.UserMS_처방바코드1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_처방바코드1.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_처방바코드1.Name = "UserMS_처방바코드1"
        Me.UserMS_처방바코드1.Size = New System.Drawing.Size(1232, 754)
        Me.UserMS_처방바코드1.TabIndex = 0
        '
        'Tab바코드
        '
        Me.Tab바코드.AttachedControl = Me.TabControlPanel22
        Me.Tab바코드.Name = "Tab바코드"
        Me.Tab바코드.Text = "바코드"
        '
        'tabi출력
        '
        Me.tabi출력.AttachedControl = Me.TabControlPanel15
        Me.tabi출력.Name = "tabi출력"
        Me.tabi출력.Text = "출력"
        '
        'TabControlPanel14
        '
        Me.TabControlPanel14.Controls.Add(Me.UserMS_기간설정1)
        Me.TabControlPanel14.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel14.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel14.Name = "TabControlPanel14"
        Me.TabControlPanel14.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel14.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel14.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel14.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel14.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel14.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel14.Style.GradientAngle = 90
        Me.TabControlPanel14.TabIndex = 194
        Me.TabControlPanel14.TabItem = Me.tabi기간설정
        '
        'UserMS_기간설정1
        '
        Me.UserMS_기간설정1.BackColor = System.Drawing.SystemColors.Control
        Me.UserMS_기간설정1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_기간설정1.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_기간설정1.Name = "UserMS_기간설정1"
        Me.UserMS_기간설정1.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS_기간설정1.TabIndex = 0
        '
        'tabi기간설정
        '
        Me.tabi기간설정.AttachedControl = Me.TabControlPanel14
        Me.tabi기간설정.Name = "tabi기간설정"
        Me.tabi기간설정.Text = "기간설정"
        '
        'TabControlPanel13
        '
        Me.TabControlPanel13.Controls.Add(Me.UserMS_정신과)
        Me.TabControlPanel13.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel13.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel13.Name = "TabControlPanel13"
        Me.TabControlPanel13.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel13.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel13.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel13.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel13.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel13.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel13.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel13.Style.GradientAngle = 90
        Me.TabControlPanel13.TabIndex = 154
        Me.TabControlPanel13.TabItem = Me.tabi정신과
        '
        'UserMS_정신과
        '
        Me.UserMS_정신과.BackColor = System.Drawing.SystemColors.Control
        Me.UserMS_정신과.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_정신과.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_정신과.Name = "UserMS_정신과"
        Me.UserMS_정신과.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS_정신과.TabIndex = 0
        '
        'tabi정신과
        '
        Me.tabi정신과.AttachedControl = Me.TabControlPanel13
        Me.tabi정신과.Name = "tabi정신과"
        Me.tabi정신과.Text = "정신과"
        '
        'TabControlPanel5
        '
        Me.TabControlPanel5.Controls.Add(Me.UserMS기타)
        Me.TabControlPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel5.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel5.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel5.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel5.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel5.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel5.Style.GradientAngle = 90
        Me.TabControlPanel5.TabIndex = 20
        Me.TabControlPanel5.TabItem = Me.tabi개발
        '
        'UserMS기타
        '
        Me.UserMS기타.BackColor = System.Drawing.SystemColors.Control
        Me.UserMS기타.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS기타.Location = New System.Drawing.Point(1, 1)
        Me.UserMS기타.Name = "UserMS기타"
        Me.UserMS기타.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS기타.TabIndex = 0
        '
        'tabi개발
        '
        Me.tabi개발.AttachedControl = Me.TabControlPanel5
        Me.tabi개발.Name = "tabi개발"
        Me.tabi개발.Text = "개발"
        '
        'TabControlPanel9
        '
        Me.TabControlPanel9.Controls.Add(Me.UserMS_청구)
        Me.TabControlPanel9.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel9.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel9.Name = "TabControlPanel9"
        Me.TabControlPanel9.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel9.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel9.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel9.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel9.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel9.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel9.Style.GradientAngle = 90
        Me.TabControlPanel9.TabIndex = 42
        Me.TabControlPanel9.TabItem = Me.tabi계산청구
        '
        'UserMS_청구
        '
        Me.UserMS_청구.BackColor = System.Drawing.SystemColors.Control
        Me.UserMS_청구.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_청구.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_청구.Name = "UserMS_청구"
        Me.UserMS_청구.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS_청구.TabIndex = 0
        '
        'tabi계산청구
        '
        Me.tabi계산청구.AttachedControl = Me.TabControlPanel9
        Me.tabi계산청구.Name = "tabi계산청구"
        Me.tabi계산청구.Text = "계산,청구"
        '
        'TabControlPanel8
        '
        Me.TabControlPanel8.Controls.Add(Me.UserMS_공통서식)
        Me.TabControlPanel8.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel8.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel8.Name = "TabControlPanel8"
        Me.TabControlPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel8.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel8.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel8.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel8.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel8.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel8.Style.GradientAngle = 90
        Me.TabControlPanel8.TabIndex = 38
        Me.TabControlPanel8.TabItem = Me.tabi공통서식
        '
        'UserMS_공통서식
        '
        Me.UserMS_공통서식.BackColor = System.Drawing.SystemColors.Control
        Me.UserMS_공통서식.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_공통서식.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_공통서식.Name = "UserMS_공통서식"
        Me.UserMS_공통서식.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS_공통서식.TabIndex = 0
        '
        'tabi공통서식
        '
        Me.tabi공통서식.AttachedControl = Me.TabControlPanel8
        Me.tabi공통서식.Name = "tabi공통서식"
        Me.tabi공통서식.Text = "공통서식"
        '
        'Tab음성호출
        '
        Me.Tab음성호출.Controls.Add(Me.UserMS_음성호출)
        Me.Tab음성호출.DisabledBackColor = System.Drawing.Color.Empty
        Me.Tab음성호출.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab음성호출.Location = New System.Drawing.Point(0, 25)
        Me.Tab음성호출.Name = "Tab음성호출"
        Me.Tab음성호출.Padding = New System.Windows.Forms.Padding(1)
        Me.Tab음성호출.Size = New System.Drawing.Size(1236, 783)
        Me.Tab음성호출.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Tab음성호출.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Tab음성호출.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.Tab음성호출.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Tab음성호출.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.Tab음성호출.Style.GradientAngle = 90
        Me.Tab음성호출.TabIndex = 31
        Me.Tab음성호출.TabItem = Me.tabi음성호출
        '
        'UserMS_음성호출
        '
        Me.UserMS_음성호출.BackColor = System.Drawing.SystemColors.Control
        Me.UserMS_음성호출.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_음성호출.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_음성호출.Name = "UserMS_음성호출"
        Me.UserMS_음성호출.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS_음성호출.TabIndex = 0
        '
        'tabi음성호출
        '
        Me.tabi음성호출.AttachedControl = Me.Tab음성호출
        Me.tabi음성호출.Name = "tabi음성호출"
        Me.tabi음성호출.Text = "음성호출"
        Me.tabi음성호출.Visible = False
        '
        'TabControlPanel10
        '
        Me.TabControlPanel10.Controls.Add(Me.UserMS_EMR서식)
        Me.TabControlPanel10.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel10.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel10.Name = "TabControlPanel10"
        Me.TabControlPanel10.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel10.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel10.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel10.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel10.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel10.Style.GradientAngle = 90
        Me.TabControlPanel10.TabIndex = 64
        Me.TabControlPanel10.TabItem = Me.tabiEMR서식
        '
        'UserMS_EMR서식
        '
        Me.UserMS_EMR서식.BackColor = System.Drawing.SystemColors.Control
        Me.UserMS_EMR서식.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_EMR서식.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_EMR서식.Name = "UserMS_EMR서식"
        Me.UserMS_EMR서식.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS_EMR서식.TabIndex = 0
        '
        'tabiEMR서식
        '
        Me.tabiEMR서식.AttachedControl = Me.TabControlPanel10
        Me.tabiEMR서식.Name = "tabiEMR서식"
        Me.tabiEMR서식.Text = "EMR서식"
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.UserMS지원실)
        Me.TabControlPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 16
        Me.TabControlPanel4.TabItem = Me.tabi지원실
        '
        'UserMS지원실
        '
        Me.UserMS지원실.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS지원실.Location = New System.Drawing.Point(1, 1)
        Me.UserMS지원실.Name = "UserMS지원실"
        Me.UserMS지원실.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS지원실.TabIndex = 0
        '
        'tabi지원실
        '
        Me.tabi지원실.AttachedControl = Me.TabControlPanel4
        Me.tabi지원실.Name = "tabi지원실"
        Me.tabi지원실.Text = "지원실"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.UserMS병동)
        Me.TabControlPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 12
        Me.TabControlPanel3.TabItem = Me.tabi병동
        '
        'UserMS병동
        '
        Me.UserMS병동.BackColor = System.Drawing.SystemColors.Control
        Me.UserMS병동.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS병동.Location = New System.Drawing.Point(1, 1)
        Me.UserMS병동.Name = "UserMS병동"
        Me.UserMS병동.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS병동.TabIndex = 0
        '
        'tabi병동
        '
        Me.tabi병동.AttachedControl = Me.TabControlPanel3
        Me.tabi병동.Name = "tabi병동"
        Me.tabi병동.Text = "병동"
        '
        'TabControlPanel11
        '
        Me.TabControlPanel11.Controls.Add(Me.UserMS_원무과)
        Me.TabControlPanel11.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel11.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel11.Name = "TabControlPanel11"
        Me.TabControlPanel11.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel11.Size = New System.Drawing.Size(1236, 783)
        Me.TabControlPanel11.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel11.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel11.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel11.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel11.Style.GradientAngle = 90
        Me.TabControlPanel11.TabIndex = 83
        Me.TabControlPanel11.TabItem = Me.tabi원무과
        '
        'UserMS_원무과
        '
        Me.UserMS_원무과.BackColor = System.Drawing.Color.Transparent
        Me.UserMS_원무과.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_원무과.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_원무과.Name = "UserMS_원무과"
        Me.UserMS_원무과.Size = New System.Drawing.Size(1234, 781)
        Me.UserMS_원무과.TabIndex = 0
        '
        'tabi원무과
        '
        Me.tabi원무과.AttachedControl = Me.TabControlPanel11
        Me.tabi원무과.Name = "tabi원무과"
        Me.tabi원무과.Text = "원무과"
        '
        'Tab약봉지커스텀출력
        '
        Me.Tab약봉지커스텀출력.AttachedControl = Me.TabControlPanel2
        Me.Tab약봉지커스텀출력.Name = "Tab약봉지커스텀출력"
        Me.Tab약봉지커스텀출력.Text = "약봉지커스텀출력"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.UserMS_약봉지커스텀출력1)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(1234, 756)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Bottom) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 570
        Me.TabControlPanel2.TabItem = Me.Tab약봉지커스텀출력
        '
        'UserMS_약봉지커스텀출력1
        '
        Me.UserMS_약봉지커스텀출력1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserMS_약봉지커스텀출력1.Location = New System.Drawing.Point(1, 1)
        Me.UserMS_약봉지커스텀출력1.Name = "UserMS_약봉지커스텀출력1"
        Me.UserMS_약봉지커스텀출력1.Size = New System.Drawing.Size(1232, 754)
        Me.UserMS_약봉지커스텀출력1.TabIndex = 1
        '
        'frmMasterSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1236, 843)
        Me.Controls.Add(Me.tabMaster)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMasterSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "관리자설정"
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.tabMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMaster.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel21.ResumeLayout(False)
        Me.TabControlPanel17.ResumeLayout(False)
        CType(Me.TabLink, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabLink.ResumeLayout(False)
        Me.TabControlPanel7.ResumeLayout(False)
        Me.TabControlPanel18.ResumeLayout(False)
        Me.TabControlPanel16.ResumeLayout(False)
        Me.TabControlPanel15.ResumeLayout(False)
        CType(Me.TabPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPrint.ResumeLayout(False)
        Me.TabControlPanel40.ResumeLayout(False)
        Me.TabControlPanel12.ResumeLayout(False)
        Me.TabControlPanel22.ResumeLayout(False)
        Me.TabControlPanel14.ResumeLayout(False)
        Me.TabControlPanel13.ResumeLayout(False)
        Me.TabControlPanel5.ResumeLayout(False)
        Me.TabControlPanel9.ResumeLayout(False)
        Me.TabControlPanel8.ResumeLayout(False)
        Me.Tab음성호출.ResumeLayout(False)
        Me.TabControlPanel10.ResumeLayout(False)
        Me.TabControlPanel4.ResumeLayout(False)
        Me.TabControlPanel3.ResumeLayout(False)
        Me.TabControlPanel11.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents tabMaster As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi진료실 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi병동 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi지원실 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel5 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi개발 As DevComponents.DotNetBar.TabItem
    Friend WithEvents Tab음성호출 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi음성호출 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel8 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi공통서식 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel9 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi계산청구 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel10 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabiEMR서식 As DevComponents.DotNetBar.TabItem
    Friend WithEvents UserMS지원실 As elveNix.userMS_지원실
    Friend WithEvents UserMS기타 As elveNix.userMS_개발
    Friend WithEvents UserMS진료실 As elveNix.UserMS_진료실
    Friend WithEvents UserMS병동 As elveNix.UserMS병동
    Friend WithEvents UserMS_EMR서식 As elveNix.userMS_EMR서식
    Friend WithEvents UserMS_청구 As elveNix.userMS_청구
    Friend WithEvents UserMS_실손보험청구 As elveNix.UserMS_실손보험청구
    Friend WithEvents UserMS_공통서식 As elveNix.UserMS_공통서식
    Friend WithEvents UserMS_음성호출 As elveNix.UserMS_음성호출
    Friend WithEvents TabControlPanel11 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi원무과 As DevComponents.DotNetBar.TabItem
    Friend WithEvents UserMS_원무과 As elveNix.userMS_원무과
    Friend WithEvents UserMS_네임밴드 As elveNix.UserMS_커스텀출력
    Friend WithEvents TabControlPanel13 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi정신과 As DevComponents.DotNetBar.TabItem
    Friend WithEvents UserMS_정신과 As elveNix.UserMS_정신과
    Friend WithEvents TabControlPanel14 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents UserMS_기간설정1 As elveNix.UserMS_기간설정
    Friend WithEvents tabi기간설정 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel15 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi출력 As DevComponents.DotNetBar.TabItem
    Friend WithEvents userMS_출력 As elveNix.UserMS_출력
    Friend WithEvents TabControlPanel17 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents UserMS_MediTong1 As elveNix.userMS_연동관련
    Friend WithEvents tabi연동관련 As DevComponents.DotNetBar.TabItem
    Friend WithEvents UserMS_통화매니저 As elveNix.userMS_통화매니저
    Friend WithEvents UserMS_처방바코드1 As elveNix.UserMS_처방바코드
    Friend WithEvents txtPassword As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TabControlPanel21 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi공통항목 As DevComponents.DotNetBar.TabItem
    Friend WithEvents UserMS_공통항목 As elveNix.UserMS_공통항목
    Friend WithEvents TabPrint As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel40 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Tab출력 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel12 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Tab커스텀출력 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel22 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Tab바코드 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabLink As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel7 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Tab연동 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel18 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Tab통화메니저 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel16 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Tab메디홈 As DevComponents.DotNetBar.TabItem
    Friend WithEvents cmbSearch As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents txtSearch As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnRefresh As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Tab약봉지커스텀출력 As DevComponents.DotNetBar.TabItem
    Friend WithEvents UserMS_약봉지커스텀출력1 As elveNix.UserMS_약봉지커스텀출력
End Class
