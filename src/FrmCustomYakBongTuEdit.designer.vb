<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCustomYakBongTuEdit
    Inherits System.Windows.Forms.Form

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCustomYakBongTuEdit))
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.btnDelete = New DevComponents.DotNetBar.ButtonX()
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ebYsCode = New elveNix.CustomNameBandEditButton()
        Me.ebYsMyung = New elveNix.CustomNameBandEditButton()
        Me.ebIlto = New elveNix.CustomNameBandEditButton()
        Me.ebD = New elveNix.CustomNameBandEditButton()
        Me.ebYongbub = New elveNix.CustomNameBandEditButton()
        Me.ebChongto = New elveNix.CustomNameBandEditButton()
        Me.iiFontSize = New DevComponents.Editors.IntegerInput()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.gpnlAuto = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ebChart = New elveNix.CustomNameBandEditButton()
        Me.ebSuName = New elveNix.CustomNameBandEditButton()
        Me.ebSex = New elveNix.CustomNameBandEditButton()
        Me.ebAge = New elveNix.CustomNameBandEditButton()
        Me.ebBirth = New elveNix.CustomNameBandEditButton()
        Me.ebIbYmd = New elveNix.CustomNameBandEditButton()
        Me.ebBsCode = New elveNix.CustomNameBandEditButton()
        Me.ebDocName = New elveNix.CustomNameBandEditButton()
        Me.ebDocMyung = New elveNix.CustomNameBandEditButton()
        Me.ebJuso = New elveNix.CustomNameBandEditButton()
        Me.ebTel = New elveNix.CustomNameBandEditButton()
        Me.ebHpTel = New elveNix.CustomNameBandEditButton()
        Me.ebYY = New elveNix.CustomNameBandEditButton()
        Me.ebMM = New elveNix.CustomNameBandEditButton()
        Me.ebDD = New elveNix.CustomNameBandEditButton()
        Me.ebIlsu = New elveNix.CustomNameBandEditButton()
        Me.ebcYY = New elveNix.CustomNameBandEditButton()
        Me.ebcMM = New elveNix.CustomNameBandEditButton()
        Me.ebcDD = New elveNix.CustomNameBandEditButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ebcYaksaTitle = New elveNix.CustomNameBandEditButton()
        Me.ebcYaksaName = New elveNix.CustomNameBandEditButton()
        Me.ebcYaksaSign = New elveNix.CustomNameBandEditButton()
        Me.PanelEx1.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.iiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpnlAuto.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.lblInfo)
        Me.PanelEx1.Controls.Add(Me.btnExit)
        Me.PanelEx1.Controls.Add(Me.btnSave)
        Me.PanelEx1.Controls.Add(Me.btnDelete)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(684, 35)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 5
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(3, 0)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(414, 32)
        Me.lblInfo.TabIndex = 3
        Me.lblInfo.Text = "▣안내 - 환자정보와 처방정보는 같이 추가할 수 없습니다. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            (처방정보는 약봉투 출력 시 처방내역을 리스트로 출력합니다.)"
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Location = New System.Drawing.Point(621, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(60, 29)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "종료(&X)"
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSave.Location = New System.Drawing.Point(489, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(60, 29)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "저장(&S)"
        '
        'btnDelete
        '
        Me.btnDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDelete.Location = New System.Drawing.Point(555, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(60, 29)
        Me.btnDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDelete.TabIndex = 0
        Me.btnDelete.Text = "삭제(&D)"
        '
        'TabControl1
        '
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(684, 606)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.VS2005Document
        Me.TabControl1.TabIndex = 6
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.GroupPanel1)
        Me.TabControlPanel1.Controls.Add(Me.iiFontSize)
        Me.TabControlPanel1.Controls.Add(Me.Label2)
        Me.TabControlPanel1.Controls.Add(Me.gpnlAuto)
        Me.TabControlPanel1.Controls.Add(Me.Label1)
        Me.TabControlPanel1.Controls.Add(Me.txt)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(684, 581)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDarkDark
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(348, 38)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(328, 539)
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 5
        Me.GroupPanel1.Text = "처방정보"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Controls.Add(Me.ebYsCode)
        Me.FlowLayoutPanel2.Controls.Add(Me.ebYsMyung)
        Me.FlowLayoutPanel2.Controls.Add(Me.ebIlto)
        Me.FlowLayoutPanel2.Controls.Add(Me.ebD)
        Me.FlowLayoutPanel2.Controls.Add(Me.ebYongbub)
        Me.FlowLayoutPanel2.Controls.Add(Me.ebChongto)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(322, 515)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'ebYsCode
        '
        Me.ebYsCode.BackColor = System.Drawing.Color.White
        Me.ebYsCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebYsCode.BtnValue = "약수가코드"
        Me.ebYsCode.Location = New System.Drawing.Point(3, 3)
        Me.ebYsCode.Name = "ebYsCode"
        Me.ebYsCode.Size = New System.Drawing.Size(297, 28)
        Me.ebYsCode.TabIndex = 5
        Me.ebYsCode.Tag = "b"
        Me.ebYsCode.TipText = ""
        Me.ebYsCode.TxtValue = "{약수가코드}"
        '
        'ebYsMyung
        '
        Me.ebYsMyung.BackColor = System.Drawing.Color.White
        Me.ebYsMyung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebYsMyung.BtnValue = "약수가명칭"
        Me.ebYsMyung.Location = New System.Drawing.Point(3, 37)
        Me.ebYsMyung.Name = "ebYsMyung"
        Me.ebYsMyung.Size = New System.Drawing.Size(297, 28)
        Me.ebYsMyung.TabIndex = 7
        Me.ebYsMyung.Tag = "b"
        Me.ebYsMyung.TipText = ":00 (00글자수만큼 출력)"
        Me.ebYsMyung.TxtValue = "{약수가명칭:12}"
        '
        'ebIlto
        '
        Me.ebIlto.BackColor = System.Drawing.Color.White
        Me.ebIlto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebIlto.BtnValue = "일투"
        Me.ebIlto.Location = New System.Drawing.Point(3, 71)
        Me.ebIlto.Name = "ebIlto"
        Me.ebIlto.Size = New System.Drawing.Size(297, 28)
        Me.ebIlto.TabIndex = 8
        Me.ebIlto.Tag = "b"
        Me.ebIlto.TipText = "일투여량"
        Me.ebIlto.TxtValue = "{일투}"
        '
        'ebD
        '
        Me.ebD.BackColor = System.Drawing.Color.White
        Me.ebD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebD.BtnValue = "D"
        Me.ebD.Location = New System.Drawing.Point(3, 105)
        Me.ebD.Name = "ebD"
        Me.ebD.Size = New System.Drawing.Size(297, 28)
        Me.ebD.TabIndex = 9
        Me.ebD.Tag = "b"
        Me.ebD.TipText = "일투여횟수"
        Me.ebD.TxtValue = "{D}"
        '
        'ebYongbub
        '
        Me.ebYongbub.BackColor = System.Drawing.Color.White
        Me.ebYongbub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebYongbub.BtnValue = "용법"
        Me.ebYongbub.Location = New System.Drawing.Point(3, 139)
        Me.ebYongbub.Name = "ebYongbub"
        Me.ebYongbub.Size = New System.Drawing.Size(297, 28)
        Me.ebYongbub.TabIndex = 10
        Me.ebYongbub.Tag = "b"
        Me.ebYongbub.TipText = Nothing
        Me.ebYongbub.TxtValue = "{용법}"
        '
        'ebChongto
        '
        Me.ebChongto.BackColor = System.Drawing.Color.White
        Me.ebChongto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebChongto.BtnValue = "총투"
        Me.ebChongto.Location = New System.Drawing.Point(3, 173)
        Me.ebChongto.Name = "ebChongto"
        Me.ebChongto.Size = New System.Drawing.Size(297, 28)
        Me.ebChongto.TabIndex = 11
        Me.ebChongto.Tag = "b"
        Me.ebChongto.TipText = "처방내역 중 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "가장 큰 총투값 하나로 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "통일하여 표기"
        Me.ebChongto.TxtValue = "{총투}"
        '
        'iiFontSize
        '
        Me.iiFontSize.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iiFontSize.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iiFontSize.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iiFontSize.Location = New System.Drawing.Point(604, 11)
        Me.iiFontSize.Name = "iiFontSize"
        Me.iiFontSize.ShowUpDown = True
        Me.iiFontSize.Size = New System.Drawing.Size(41, 21)
        Me.iiFontSize.TabIndex = 4
        Me.iiFontSize.Value = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(525, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "▣ 폰트 크기"
        '
        'gpnlAuto
        '
        Me.gpnlAuto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpnlAuto.BackColor = System.Drawing.Color.Transparent
        Me.gpnlAuto.CanvasColor = System.Drawing.SystemColors.Control
        Me.gpnlAuto.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.gpnlAuto.Controls.Add(Me.FlowLayoutPanel1)
        Me.gpnlAuto.DisabledBackColor = System.Drawing.Color.Empty
        Me.gpnlAuto.Location = New System.Drawing.Point(14, 38)
        Me.gpnlAuto.Name = "gpnlAuto"
        Me.gpnlAuto.Size = New System.Drawing.Size(328, 539)
        Me.gpnlAuto.Style.BackColor = System.Drawing.Color.Transparent
        Me.gpnlAuto.Style.BackColor2 = System.Drawing.Color.White
        Me.gpnlAuto.Style.BackColorGradientAngle = 90
        Me.gpnlAuto.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gpnlAuto.Style.BorderBottomWidth = 1
        Me.gpnlAuto.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.gpnlAuto.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gpnlAuto.Style.BorderLeftWidth = 1
        Me.gpnlAuto.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gpnlAuto.Style.BorderRightWidth = 1
        Me.gpnlAuto.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gpnlAuto.Style.BorderTopWidth = 1
        Me.gpnlAuto.Style.CornerDiameter = 4
        Me.gpnlAuto.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.gpnlAuto.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.gpnlAuto.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.gpnlAuto.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.gpnlAuto.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gpnlAuto.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gpnlAuto.TabIndex = 2
        Me.gpnlAuto.Text = "환자정보"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Controls.Add(Me.ebChart)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebSuName)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebSex)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebAge)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebBirth)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebIbYmd)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebBsCode)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebDocName)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebDocMyung)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebJuso)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebTel)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebHpTel)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebYY)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebMM)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebDD)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebIlsu)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebcYY)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebcMM)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebcDD)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebcYaksaTitle)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebcYaksaName)
        Me.FlowLayoutPanel1.Controls.Add(Me.ebcYaksaSign)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(322, 515)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'ebChart
        '
        Me.ebChart.BackColor = System.Drawing.Color.White
        Me.ebChart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebChart.BtnValue = "차트번호"
        Me.ebChart.Location = New System.Drawing.Point(3, 3)
        Me.ebChart.Name = "ebChart"
        Me.ebChart.Size = New System.Drawing.Size(297, 28)
        Me.ebChart.TabIndex = 5
        Me.ebChart.Tag = "a"
        Me.ebChart.TipText = ""
        Me.ebChart.TxtValue = "{차트번호}"
        '
        'ebSuName
        '
        Me.ebSuName.BackColor = System.Drawing.Color.White
        Me.ebSuName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebSuName.BtnValue = "수진자명"
        Me.ebSuName.Location = New System.Drawing.Point(3, 37)
        Me.ebSuName.Name = "ebSuName"
        Me.ebSuName.Size = New System.Drawing.Size(297, 28)
        Me.ebSuName.TabIndex = 7
        Me.ebSuName.Tag = "a"
        Me.ebSuName.TipText = Nothing
        Me.ebSuName.TxtValue = "{수진자명}"
        '
        'ebSex
        '
        Me.ebSex.BackColor = System.Drawing.Color.White
        Me.ebSex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebSex.BtnValue = "성별"
        Me.ebSex.Location = New System.Drawing.Point(3, 71)
        Me.ebSex.Name = "ebSex"
        Me.ebSex.Size = New System.Drawing.Size(297, 28)
        Me.ebSex.TabIndex = 8
        Me.ebSex.Tag = "a"
        Me.ebSex.TipText = Nothing
        Me.ebSex.TxtValue = "{성별}"
        '
        'ebAge
        '
        Me.ebAge.BackColor = System.Drawing.Color.White
        Me.ebAge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebAge.BtnValue = "나이"
        Me.ebAge.Location = New System.Drawing.Point(3, 105)
        Me.ebAge.Name = "ebAge"
        Me.ebAge.Size = New System.Drawing.Size(297, 28)
        Me.ebAge.TabIndex = 9
        Me.ebAge.Tag = "a"
        Me.ebAge.TipText = Nothing
        Me.ebAge.TxtValue = "{나이}"
        '
        'ebBirth
        '
        Me.ebBirth.BackColor = System.Drawing.Color.White
        Me.ebBirth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebBirth.BtnValue = "생년월일"
        Me.ebBirth.Location = New System.Drawing.Point(3, 139)
        Me.ebBirth.Name = "ebBirth"
        Me.ebBirth.Size = New System.Drawing.Size(297, 28)
        Me.ebBirth.TabIndex = 10
        Me.ebBirth.Tag = "a"
        Me.ebBirth.TipText = Nothing
        Me.ebBirth.TxtValue = "{생년월일}"
        '
        'ebIbYmd
        '
        Me.ebIbYmd.BackColor = System.Drawing.Color.White
        Me.ebIbYmd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebIbYmd.BtnValue = "입원일자"
        Me.ebIbYmd.Location = New System.Drawing.Point(3, 173)
        Me.ebIbYmd.Name = "ebIbYmd"
        Me.ebIbYmd.Size = New System.Drawing.Size(297, 28)
        Me.ebIbYmd.TabIndex = 11
        Me.ebIbYmd.Tag = "a"
        Me.ebIbYmd.TipText = "yyyy => 2021" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MM => 01" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dd   => 31" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ex) yyyy년 MM월  => 2021년 01월"
        Me.ebIbYmd.TxtValue = "{입원일자}"
        '
        'ebBsCode
        '
        Me.ebBsCode.BackColor = System.Drawing.Color.White
        Me.ebBsCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebBsCode.BtnValue = "병실"
        Me.ebBsCode.Location = New System.Drawing.Point(3, 207)
        Me.ebBsCode.Name = "ebBsCode"
        Me.ebBsCode.Size = New System.Drawing.Size(297, 28)
        Me.ebBsCode.TabIndex = 12
        Me.ebBsCode.Tag = "a"
        Me.ebBsCode.TipText = " 0 : 000/0000/00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1 : 000/0000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 2 : 000" & _
            "병동 0000실" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 3 : 0000실"
        Me.ebBsCode.TxtValue = "{병실:0}"
        '
        'ebDocName
        '
        Me.ebDocName.BackColor = System.Drawing.Color.White
        Me.ebDocName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebDocName.BtnValue = "주치의"
        Me.ebDocName.Location = New System.Drawing.Point(3, 241)
        Me.ebDocName.Name = "ebDocName"
        Me.ebDocName.Size = New System.Drawing.Size(297, 28)
        Me.ebDocName.TabIndex = 13
        Me.ebDocName.Tag = "a"
        Me.ebDocName.TipText = Nothing
        Me.ebDocName.TxtValue = "{주치의}"
        '
        'ebDocMyung
        '
        Me.ebDocMyung.BackColor = System.Drawing.Color.White
        Me.ebDocMyung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebDocMyung.BtnValue = "진료실명칭"
        Me.ebDocMyung.Location = New System.Drawing.Point(3, 275)
        Me.ebDocMyung.Name = "ebDocMyung"
        Me.ebDocMyung.Size = New System.Drawing.Size(297, 28)
        Me.ebDocMyung.TabIndex = 14
        Me.ebDocMyung.Tag = "a"
        Me.ebDocMyung.TipText = Nothing
        Me.ebDocMyung.TxtValue = "{진료실명칭}"
        '
        'ebJuso
        '
        Me.ebJuso.BackColor = System.Drawing.Color.White
        Me.ebJuso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebJuso.BtnValue = "주소"
        Me.ebJuso.Location = New System.Drawing.Point(3, 309)
        Me.ebJuso.Name = "ebJuso"
        Me.ebJuso.Size = New System.Drawing.Size(297, 28)
        Me.ebJuso.TabIndex = 18
        Me.ebJuso.Tag = "a"
        Me.ebJuso.TipText = Nothing
        Me.ebJuso.TxtValue = "{주소}"
        Me.ebJuso.Visible = False
        '
        'ebTel
        '
        Me.ebTel.BackColor = System.Drawing.Color.White
        Me.ebTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebTel.BtnValue = "전화번호"
        Me.ebTel.Location = New System.Drawing.Point(3, 343)
        Me.ebTel.Name = "ebTel"
        Me.ebTel.Size = New System.Drawing.Size(297, 28)
        Me.ebTel.TabIndex = 19
        Me.ebTel.Tag = "a"
        Me.ebTel.TipText = Nothing
        Me.ebTel.TxtValue = "{전화번호}"
        Me.ebTel.Visible = False
        '
        'ebHpTel
        '
        Me.ebHpTel.BackColor = System.Drawing.Color.White
        Me.ebHpTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebHpTel.BtnValue = "폰번호"
        Me.ebHpTel.Location = New System.Drawing.Point(3, 377)
        Me.ebHpTel.Name = "ebHpTel"
        Me.ebHpTel.Size = New System.Drawing.Size(297, 28)
        Me.ebHpTel.TabIndex = 20
        Me.ebHpTel.Tag = "a"
        Me.ebHpTel.TipText = ""
        Me.ebHpTel.TxtValue = "{폰번호}"
        Me.ebHpTel.Visible = False
        '
        'ebYY
        '
        Me.ebYY.BackColor = System.Drawing.Color.White
        Me.ebYY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebYY.BtnValue = "출력년"
        Me.ebYY.Location = New System.Drawing.Point(3, 411)
        Me.ebYY.Name = "ebYY"
        Me.ebYY.Size = New System.Drawing.Size(297, 28)
        Me.ebYY.TabIndex = 21
        Me.ebYY.Tag = "a"
        Me.ebYY.TipText = " 0 : yyyy(ex:2024년)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1 : yy(ex:24년. 앞의 두자리 생략)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 2 : y(ex:4년. 앞의 2024년 중 " & _
            "202 세자리 생략)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ebYY.TxtValue = "{출력년:0}"
        '
        'ebMM
        '
        Me.ebMM.BackColor = System.Drawing.Color.White
        Me.ebMM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebMM.BtnValue = "출력월"
        Me.ebMM.Location = New System.Drawing.Point(3, 445)
        Me.ebMM.Name = "ebMM"
        Me.ebMM.Size = New System.Drawing.Size(297, 28)
        Me.ebMM.TabIndex = 22
        Me.ebMM.Tag = "a"
        Me.ebMM.TipText = Nothing
        Me.ebMM.TxtValue = "{출력월}"
        '
        'ebDD
        '
        Me.ebDD.BackColor = System.Drawing.Color.White
        Me.ebDD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebDD.BtnValue = "출력일"
        Me.ebDD.Location = New System.Drawing.Point(3, 479)
        Me.ebDD.Name = "ebDD"
        Me.ebDD.Size = New System.Drawing.Size(297, 28)
        Me.ebDD.TabIndex = 23
        Me.ebDD.Tag = "a"
        Me.ebDD.TipText = Nothing
        Me.ebDD.TxtValue = "{출력일}"
        '
        'ebIlsu
        '
        Me.ebIlsu.BackColor = System.Drawing.Color.White
        Me.ebIlsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebIlsu.BtnValue = "일수"
        Me.ebIlsu.Location = New System.Drawing.Point(3, 513)
        Me.ebIlsu.Name = "ebIlsu"
        Me.ebIlsu.Size = New System.Drawing.Size(297, 28)
        Me.ebIlsu.TabIndex = 24
        Me.ebIlsu.Tag = "a"
        Me.ebIlsu.TipText = "총투값중 가장 큰 값 하나만 처방정보내역이 아닌 별도로 표기시 사용"
        Me.ebIlsu.TxtValue = "{일수}"
        '
        'ebcYY
        '
        Me.ebcYY.BackColor = System.Drawing.Color.White
        Me.ebcYY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebcYY.BtnValue = "처방시작년"
        Me.ebcYY.Location = New System.Drawing.Point(3, 547)
        Me.ebcYY.Name = "ebcYY"
        Me.ebcYY.Size = New System.Drawing.Size(297, 28)
        Me.ebcYY.TabIndex = 31
        Me.ebcYY.Tag = "a"
        Me.ebcYY.TipText = " 0 : yyyy(ex:2024년)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1 : yy(ex:24년. 앞의 두자리 생략)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 2 : y(ex:4년. 앞의 2024년 중 " & _
            "202 세자리 생략)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ebcYY.TxtValue = "{처방시작년:0}"
        '
        'ebcMM
        '
        Me.ebcMM.BackColor = System.Drawing.Color.White
        Me.ebcMM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebcMM.BtnValue = "처방시작월"
        Me.ebcMM.Location = New System.Drawing.Point(3, 581)
        Me.ebcMM.Name = "ebcMM"
        Me.ebcMM.Size = New System.Drawing.Size(297, 28)
        Me.ebcMM.TabIndex = 32
        Me.ebcMM.Tag = "a"
        Me.ebcMM.TipText = Nothing
        Me.ebcMM.TxtValue = "{처방시작월}"
        '
        'ebcDD
        '
        Me.ebcDD.BackColor = System.Drawing.Color.White
        Me.ebcDD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebcDD.BtnValue = "처방시작일"
        Me.ebcDD.Location = New System.Drawing.Point(3, 615)
        Me.ebcDD.Name = "ebcDD"
        Me.ebcDD.Size = New System.Drawing.Size(297, 28)
        Me.ebcDD.TabIndex = 33
        Me.ebcDD.Tag = "a"
        Me.ebcDD.TipText = Nothing
        Me.ebcDD.TxtValue = "{처방시작일}"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(60, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "입력내용"
        '
        'txt
        '
        Me.txt.Border.Class = "TextBoxBorder"
        Me.txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt.Location = New System.Drawing.Point(119, 11)
        Me.txt.Name = "txt"
        Me.txt.PreventEnterBeep = True
        Me.txt.Size = New System.Drawing.Size(397, 21)
        Me.txt.TabIndex = 0
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "텍스트"
        '
        'ebcYaksaTitle
        '
        Me.ebcYaksaTitle.BackColor = System.Drawing.Color.White
        Me.ebcYaksaTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebcYaksaTitle.BtnValue = "약사타이틀"
        Me.ebcYaksaTitle.Location = New System.Drawing.Point(3, 649)
        Me.ebcYaksaTitle.Name = "ebcYaksaTitle"
        Me.ebcYaksaTitle.Size = New System.Drawing.Size(297, 28)
        Me.ebcYaksaTitle.TabIndex = 34
        Me.ebcYaksaTitle.Tag = "a"
        Me.ebcYaksaTitle.TipText = Nothing
        Me.ebcYaksaTitle.TxtValue = "{약사타이틀}"
        '
        'ebcYaksaName
        '
        Me.ebcYaksaName.BackColor = System.Drawing.Color.White
        Me.ebcYaksaName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebcYaksaName.BtnValue = "약사이름"
        Me.ebcYaksaName.Location = New System.Drawing.Point(3, 683)
        Me.ebcYaksaName.Name = "ebcYaksaName"
        Me.ebcYaksaName.Size = New System.Drawing.Size(297, 28)
        Me.ebcYaksaName.TabIndex = 35
        Me.ebcYaksaName.Tag = "a"
        Me.ebcYaksaName.TipText = Nothing
        Me.ebcYaksaName.TxtValue = "{약사이름}"
        '
        'ebcYaksaSign
        '
        Me.ebcYaksaSign.BackColor = System.Drawing.Color.White
        Me.ebcYaksaSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebcYaksaSign.BtnValue = "약사서명"
        Me.ebcYaksaSign.Location = New System.Drawing.Point(3, 717)
        Me.ebcYaksaSign.Name = "ebcYaksaSign"
        Me.ebcYaksaSign.Size = New System.Drawing.Size(297, 28)
        Me.ebcYaksaSign.TabIndex = 36
        Me.ebcYaksaSign.Tag = "a"
        Me.ebcYaksaSign.TipText = Nothing
        Me.ebcYaksaSign.TxtValue = "{약사서명}"
        '
        'FrmCustomYakBongTuEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 641)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelEx1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCustomYakBongTuEdit"
        Me.Text = "약봉투세팅"
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel1.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.iiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpnlAuto.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents iiFontSize As DevComponents.Editors.IntegerInput
    Friend WithEvents Label2 As Label
    Friend WithEvents gpnlAuto As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents ebChart As CustomNameBandEditButton
    Friend WithEvents ebSuName As CustomNameBandEditButton
    Friend WithEvents ebSex As CustomNameBandEditButton
    Friend WithEvents ebAge As CustomNameBandEditButton
    Friend WithEvents ebBirth As CustomNameBandEditButton
    Friend WithEvents ebIbYmd As CustomNameBandEditButton
    Friend WithEvents ebBsCode As CustomNameBandEditButton
    Friend WithEvents ebDocName As CustomNameBandEditButton
    Friend WithEvents ebDocMyung As CustomNameBandEditButton
    Friend WithEvents Label1 As Label
    Friend WithEvents txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents ebYsCode As CustomNameBandEditButton
    Friend WithEvents ebYsMyung As CustomNameBandEditButton
    Friend WithEvents ebIlto As CustomNameBandEditButton
    Friend WithEvents ebD As CustomNameBandEditButton
    Friend WithEvents ebYongbub As CustomNameBandEditButton
    Friend WithEvents ebJuso As CustomNameBandEditButton
    Friend WithEvents ebTel As CustomNameBandEditButton
    Friend WithEvents ebHpTel As CustomNameBandEditButton
    Friend WithEvents lblInfo As Label
    Friend WithEvents ebYY As CustomNameBandEditButton
    Friend WithEvents ebMM As CustomNameBandEditButton
    Friend WithEvents ebDD As CustomNameBandEditButton
    Friend WithEvents ebChongto As CustomNameBandEditButton
    Friend WithEvents ebIlsu As CustomNameBandEditButton
    Friend WithEvents ebcYY As CustomNameBandEditButton
    Friend WithEvents ebcMM As CustomNameBandEditButton
    Friend WithEvents ebcDD As CustomNameBandEditButton
    Friend WithEvents ebcYaksaTitle As CustomNameBandEditButton
    Friend WithEvents ebcYaksaName As CustomNameBandEditButton
    Friend WithEvents ebcYaksaSign As CustomNameBandEditButton
End Class
