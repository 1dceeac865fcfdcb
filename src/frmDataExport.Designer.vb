<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataExport
    Inherits DevComponents.DotNetBar.OfficeForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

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

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataExport))
        Me.PnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.PnlMid = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.tabExport = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.chkSjc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkIt = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkWj = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkMc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkYs = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkJh = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TabKicho = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.cmdGanho = New DevComponents.DotNetBar.ButtonX()
        Me.cmdPsyPersonal = New DevComponents.DotNetBar.ButtonX()
        Me.cmdPsyGroup = New DevComponents.DotNetBar.ButtonX()
        Me.cmdConsult = New DevComponents.DotNetBar.ButtonX()
        Me.cmdLog = New DevComponents.DotNetBar.ButtonX()
        Me.cmdVital = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtEmm = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtSmm = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtEyy = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtSyy = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmbSaup = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkOneFile = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkMonthSlice = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optHan = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optYang = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TabJinryo = New DevComponents.DotNetBar.SuperTabItem()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.cmdExit = New DevComponents.DotNetBar.ButtonX()
        Me.cmdStart = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtPassword = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PnlBot = New DevComponents.DotNetBar.PanelEx()
        Me.lblInfo = New DevComponents.DotNetBar.LabelX()
        Me.Bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.PnlMid.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.tabExport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabExport.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PnlBot.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlTop
        '
        Me.PnlTop.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.PnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlTop.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PnlTop.Location = New System.Drawing.Point(0, 0)
        Me.PnlTop.Name = "PnlTop"
        Me.PnlTop.Size = New System.Drawing.Size(584, 46)
        Me.PnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PnlTop.Style.GradientAngle = 90
        Me.PnlTop.TabIndex = 0
        Me.PnlTop.Text = "Data Export"
        '
        'PnlMid
        '
        Me.PnlMid.CanvasColor = System.Drawing.SystemColors.Control
        Me.PnlMid.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PnlMid.Controls.Add(Me.PanelEx2)
        Me.PnlMid.Controls.Add(Me.PanelEx1)
        Me.PnlMid.DisabledBackColor = System.Drawing.Color.Empty
        Me.PnlMid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlMid.Location = New System.Drawing.Point(0, 46)
        Me.PnlMid.Name = "PnlMid"
        Me.PnlMid.Size = New System.Drawing.Size(584, 302)
        Me.PnlMid.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PnlMid.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PnlMid.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PnlMid.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PnlMid.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PnlMid.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PnlMid.Style.GradientAngle = 90
        Me.PnlMid.TabIndex = 7
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx2.Controls.Add(Me.tabExport)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(0, 35)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(584, 267)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 11
        '
        'tabExport
        '
        Me.tabExport.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        '
        '
        '
        Me.tabExport.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.tabExport.ControlBox.MenuBox.Name = ""
        Me.tabExport.ControlBox.Name = ""
        Me.tabExport.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.tabExport.ControlBox.MenuBox, Me.tabExport.ControlBox.CloseBox})
        Me.tabExport.ControlBox.Visible = False
        Me.tabExport.Controls.Add(Me.SuperTabControlPanel1)
        Me.tabExport.Controls.Add(Me.SuperTabControlPanel2)
        Me.tabExport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabExport.Enabled = False
        Me.tabExport.Location = New System.Drawing.Point(0, 0)
        Me.tabExport.Name = "tabExport"
        Me.tabExport.ReorderTabsEnabled = False
        Me.tabExport.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabExport.SelectedTabIndex = 1
        Me.tabExport.Size = New System.Drawing.Size(584, 267)
        Me.tabExport.TabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tabExport.TabIndex = 0
        Me.tabExport.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TabKicho, Me.TabJinryo})
        Me.tabExport.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.tabExport.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.SuperTabControlPanel1.Controls.Add(Me.chkSjc)
        Me.SuperTabControlPanel1.Controls.Add(Me.chkIt)
        Me.SuperTabControlPanel1.Controls.Add(Me.chkWj)
        Me.SuperTabControlPanel1.Controls.Add(Me.chkMc)
        Me.SuperTabControlPanel1.Controls.Add(Me.chkYs)
        Me.SuperTabControlPanel1.Controls.Add(Me.chkJh)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(584, 241)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.TabKicho
        '
        'chkSjc
        '
        Me.chkSjc.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkSjc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSjc.Location = New System.Drawing.Point(325, 150)
        Me.chkSjc.Name = "chkSjc"
        Me.chkSjc.Size = New System.Drawing.Size(100, 23)
        Me.chkSjc.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkSjc.TabIndex = 5
        Me.chkSjc.Text = "인적참고자료"
        '
        'chkIt
        '
        Me.chkIt.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkIt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkIt.Location = New System.Drawing.Point(325, 101)
        Me.chkIt.Name = "chkIt"
        Me.chkIt.Size = New System.Drawing.Size(100, 23)
        Me.chkIt.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkIt.TabIndex = 4
        Me.chkIt.Text = "입퇴원자료"
        '
        'chkWj
        '
        Me.chkWj.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkWj.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkWj.Location = New System.Drawing.Point(325, 52)
        Me.chkWj.Name = "chkWj"
        Me.chkWj.Size = New System.Drawing.Size(100, 23)
        Me.chkWj.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkWj.TabIndex = 3
        Me.chkWj.Text = "인적사항자료"
        '
        'chkMc
        '
        Me.chkMc.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkMc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkMc.Location = New System.Drawing.Point(135, 150)
        Me.chkMc.Name = "chkMc"
        Me.chkMc.Size = New System.Drawing.Size(100, 23)
        Me.chkMc.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkMc.TabIndex = 2
        Me.chkMc.Text = "묶음자료"
        '
        'chkYs
        '
        Me.chkYs.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkYs.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkYs.Location = New System.Drawing.Point(135, 101)
        Me.chkYs.Name = "chkYs"
        Me.chkYs.Size = New System.Drawing.Size(100, 23)
        Me.chkYs.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkYs.TabIndex = 1
        Me.chkYs.Text = "약수가자료"
        '
        'chkJh
        '
        Me.chkJh.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkJh.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkJh.Location = New System.Drawing.Point(135, 52)
        Me.chkJh.Name = "chkJh"
        Me.chkJh.Size = New System.Drawing.Size(100, 23)
        Me.chkJh.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkJh.TabIndex = 0
        Me.chkJh.Text = "사업장기호"
        '
        'TabKicho
        '
        Me.TabKicho.AttachedControl = Me.SuperTabControlPanel1
        Me.TabKicho.FixedTabSize = New System.Drawing.Size(290, 0)
        Me.TabKicho.GlobalItem = False
        Me.TabKicho.Name = "TabKicho"
        Me.TabKicho.Text = "기초자료"
        Me.TabKicho.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.SuperTabControlPanel2.Controls.Add(Me.cmdGanho)
        Me.SuperTabControlPanel2.Controls.Add(Me.cmdPsyPersonal)
        Me.SuperTabControlPanel2.Controls.Add(Me.cmdPsyGroup)
        Me.SuperTabControlPanel2.Controls.Add(Me.cmdConsult)
        Me.SuperTabControlPanel2.Controls.Add(Me.cmdLog)
        Me.SuperTabControlPanel2.Controls.Add(Me.cmdVital)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX8)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX7)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX6)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX5)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX4)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX3)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX2)
        Me.SuperTabControlPanel2.Controls.Add(Me.txtEmm)
        Me.SuperTabControlPanel2.Controls.Add(Me.txtSmm)
        Me.SuperTabControlPanel2.Controls.Add(Me.txtEyy)
        Me.SuperTabControlPanel2.Controls.Add(Me.txtSyy)
        Me.SuperTabControlPanel2.Controls.Add(Me.cmbSaup)
        Me.SuperTabControlPanel2.Controls.Add(Me.chkOneFile)
        Me.SuperTabControlPanel2.Controls.Add(Me.chkMonthSlice)
        Me.SuperTabControlPanel2.Controls.Add(Me.optHan)
        Me.SuperTabControlPanel2.Controls.Add(Me.optYang)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(584, 241)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.TabJinryo
        '
        'cmdGanho
        '
        Me.cmdGanho.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdGanho.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdGanho.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdGanho.Location = New System.Drawing.Point(122, 153)
        Me.cmdGanho.Name = "cmdGanho"
        Me.cmdGanho.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.cmdGanho.Size = New System.Drawing.Size(78, 29)
        Me.cmdGanho.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdGanho.SymbolSize = 15.0!
        Me.cmdGanho.TabIndex = 9
        Me.cmdGanho.Text = "간호기록"
        '
        'cmdPsyPersonal
        '
        Me.cmdPsyPersonal.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdPsyPersonal.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdPsyPersonal.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdPsyPersonal.Location = New System.Drawing.Point(367, 197)
        Me.cmdPsyPersonal.Name = "cmdPsyPersonal"
        Me.cmdPsyPersonal.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.cmdPsyPersonal.Size = New System.Drawing.Size(94, 29)
        Me.cmdPsyPersonal.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdPsyPersonal.SymbolSize = 15.0!
        Me.cmdPsyPersonal.TabIndex = 14
        Me.cmdPsyPersonal.Text = "정신과개인치료"
        '
        'cmdPsyGroup
        '
        Me.cmdPsyGroup.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdPsyGroup.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdPsyGroup.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdPsyGroup.Location = New System.Drawing.Point(238, 197)
        Me.cmdPsyGroup.Name = "cmdPsyGroup"
        Me.cmdPsyGroup.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.cmdPsyGroup.Size = New System.Drawing.Size(94, 29)
        Me.cmdPsyGroup.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdPsyGroup.SymbolSize = 15.0!
        Me.cmdPsyGroup.TabIndex = 13
        Me.cmdPsyGroup.Text = "정신과집단치료"
        '
        'cmdConsult
        '
        Me.cmdConsult.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdConsult.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdConsult.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdConsult.Location = New System.Drawing.Point(122, 197)
        Me.cmdConsult.Name = "cmdConsult"
        Me.cmdConsult.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.cmdConsult.Size = New System.Drawing.Size(78, 29)
        Me.cmdConsult.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdConsult.SymbolSize = 15.0!
        Me.cmdConsult.TabIndex = 12
        Me.cmdConsult.Text = "Consult"
        '
        'cmdLog
        '
        Me.cmdLog.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdLog.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdLog.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdLog.Location = New System.Drawing.Point(375, 153)
        Me.cmdLog.Name = "cmdLog"
        Me.cmdLog.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.cmdLog.Size = New System.Drawing.Size(78, 29)
        Me.cmdLog.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdLog.SymbolSize = 15.0!
        Me.cmdLog.TabIndex = 11
        Me.cmdLog.Text = "경과기록"
        '
        'cmdVital
        '
        Me.cmdVital.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdVital.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdVital.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdVital.Location = New System.Drawing.Point(246, 153)
        Me.cmdVital.Name = "cmdVital"
        Me.cmdVital.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.cmdVital.Size = New System.Drawing.Size(78, 29)
        Me.cmdVital.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdVital.SymbolSize = 15.0!
        Me.cmdVital.TabIndex = 10
        Me.cmdVital.Text = "바이탈"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(365, 117)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(29, 23)
        Me.LabelX8.TabIndex = 15
        Me.LabelX8.Text = "월"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(365, 89)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(29, 23)
        Me.LabelX7.TabIndex = 14
        Me.LabelX7.Text = "월"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(297, 117)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(17, 23)
        Me.LabelX6.TabIndex = 13
        Me.LabelX6.Text = "년"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(297, 89)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(17, 23)
        Me.LabelX5.TabIndex = 12
        Me.LabelX5.Text = "년"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(177, 117)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(56, 23)
        Me.LabelX4.TabIndex = 11
        Me.LabelX4.Text = "종료년월"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(177, 89)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(56, 23)
        Me.LabelX3.TabIndex = 10
        Me.LabelX3.Text = "시작년월"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(183, 60)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(49, 23)
        Me.LabelX2.TabIndex = 9
        Me.LabelX2.Text = "사업자"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'txtEmm
        '
        '
        '
        '
        Me.txtEmm.Border.Class = "TextBoxBorder"
        Me.txtEmm.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtEmm.Location = New System.Drawing.Point(320, 117)
        Me.txtEmm.MaxLength = 2
        Me.txtEmm.Name = "txtEmm"
        Me.txtEmm.PreventEnterBeep = True
        Me.txtEmm.Size = New System.Drawing.Size(39, 21)
        Me.txtEmm.TabIndex = 8
        '
        'txtSmm
        '
        '
        '
        '
        Me.txtSmm.Border.Class = "TextBoxBorder"
        Me.txtSmm.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSmm.Location = New System.Drawing.Point(320, 89)
        Me.txtSmm.MaxLength = 2
        Me.txtSmm.Name = "txtSmm"
        Me.txtSmm.PreventEnterBeep = True
        Me.txtSmm.Size = New System.Drawing.Size(39, 21)
        Me.txtSmm.TabIndex = 6
        '
        'txtEyy
        '
        '
        '
        '
        Me.txtEyy.Border.Class = "TextBoxBorder"
        Me.txtEyy.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtEyy.Location = New System.Drawing.Point(239, 117)
        Me.txtEyy.MaxLength = 4
        Me.txtEyy.Name = "txtEyy"
        Me.txtEyy.PreventEnterBeep = True
        Me.txtEyy.Size = New System.Drawing.Size(52, 21)
        Me.txtEyy.TabIndex = 7
        '
        'txtSyy
        '
        '
        '
        '
        Me.txtSyy.Border.Class = "TextBoxBorder"
        Me.txtSyy.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSyy.Location = New System.Drawing.Point(239, 89)
        Me.txtSyy.MaxLength = 4
        Me.txtSyy.Name = "txtSyy"
        Me.txtSyy.PreventEnterBeep = True
        Me.txtSyy.Size = New System.Drawing.Size(52, 21)
        Me.txtSyy.TabIndex = 5
        '
        'cmbSaup
        '
        Me.cmbSaup.DisplayMember = "Text"
        Me.cmbSaup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSaup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSaup.FormattingEnabled = True
        Me.cmbSaup.ItemHeight = 16
        Me.cmbSaup.Location = New System.Drawing.Point(238, 61)
        Me.cmbSaup.Name = "cmbSaup"
        Me.cmbSaup.Size = New System.Drawing.Size(121, 22)
        Me.cmbSaup.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbSaup.TabIndex = 4
        '
        'chkOneFile
        '
        Me.chkOneFile.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkOneFile.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkOneFile.Location = New System.Drawing.Point(287, 32)
        Me.chkOneFile.Name = "chkOneFile"
        Me.chkOneFile.Size = New System.Drawing.Size(120, 23)
        Me.chkOneFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkOneFile.TabIndex = 3
        Me.chkOneFile.Text = "한파일로 Export"
        '
        'chkMonthSlice
        '
        Me.chkMonthSlice.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkMonthSlice.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkMonthSlice.Location = New System.Drawing.Point(161, 32)
        Me.chkMonthSlice.Name = "chkMonthSlice"
        Me.chkMonthSlice.Size = New System.Drawing.Size(120, 23)
        Me.chkMonthSlice.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkMonthSlice.TabIndex = 2
        Me.chkMonthSlice.Text = "진료내역 월분리"
        '
        'optHan
        '
        Me.optHan.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.optHan.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optHan.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optHan.Location = New System.Drawing.Point(287, 3)
        Me.optHan.Name = "optHan"
        Me.optHan.Size = New System.Drawing.Size(57, 23)
        Me.optHan.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.optHan.TabIndex = 1
        Me.optHan.Text = "한방"
        '
        'optYang
        '
        Me.optYang.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.optYang.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optYang.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optYang.Checked = True
        Me.optYang.CheckState = System.Windows.Forms.CheckState.Checked
        Me.optYang.CheckValue = "Y"
        Me.optYang.Location = New System.Drawing.Point(224, 3)
        Me.optYang.Name = "optYang"
        Me.optYang.Size = New System.Drawing.Size(57, 23)
        Me.optYang.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.optYang.TabIndex = 0
        Me.optYang.Text = "양방"
        '
        'TabJinryo
        '
        Me.TabJinryo.AttachedControl = Me.SuperTabControlPanel2
        Me.TabJinryo.FixedTabSize = New System.Drawing.Size(291, 0)
        Me.TabJinryo.GlobalItem = False
        Me.TabJinryo.Name = "TabJinryo"
        Me.TabJinryo.Text = "진료자료"
        Me.TabJinryo.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx1.Controls.Add(Me.cmdExit)
        Me.PanelEx1.Controls.Add(Me.cmdStart)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.Controls.Add(Me.txtPassword)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(584, 35)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 4
        '
        'cmdExit
        '
        Me.cmdExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdExit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdExit.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(484, 3)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(8)
        Me.cmdExit.Size = New System.Drawing.Size(78, 29)
        Me.cmdExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdExit.Symbol = ChrW(&HF011)
        Me.cmdExit.SymbolColor = System.Drawing.Color.Red
        Me.cmdExit.SymbolSize = 15.0!
        Me.cmdExit.TabIndex = 32
        Me.cmdExit.Text = "종료"
        '
        'cmdStart
        '
        Me.cmdStart.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdStart.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdStart.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdStart.Location = New System.Drawing.Point(400, 3)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(8)
        Me.cmdStart.Size = New System.Drawing.Size(78, 29)
        Me.cmdStart.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmdStart.Symbol = ChrW(&HF045)
        Me.cmdStart.SymbolSize = 15.0!
        Me.cmdStart.TabIndex = 31
        Me.cmdStart.Text = "시작"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(60, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(101, 23)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "관리자패스워드"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtPassword
        '
        '
        '
        '
        Me.txtPassword.Border.Class = "TextBoxBorder"
        Me.txtPassword.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPassword.Location = New System.Drawing.Point(168, 6)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.PreventEnterBeep = True
        Me.txtPassword.Size = New System.Drawing.Size(120, 21)
        Me.txtPassword.TabIndex = 2
        '
        'PnlBot
        '
        Me.PnlBot.CanvasColor = System.Drawing.SystemColors.Control
        Me.PnlBot.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PnlBot.Controls.Add(Me.lblInfo)
        Me.PnlBot.Controls.Add(Me.Bar)
        Me.PnlBot.DisabledBackColor = System.Drawing.Color.Empty
        Me.PnlBot.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlBot.Location = New System.Drawing.Point(0, 348)
        Me.PnlBot.Name = "PnlBot"
        Me.PnlBot.Size = New System.Drawing.Size(584, 63)
        Me.PnlBot.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PnlBot.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PnlBot.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PnlBot.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PnlBot.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PnlBot.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PnlBot.Style.GradientAngle = 90
        Me.PnlBot.TabIndex = 11
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        '
        '
        '
        Me.lblInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo.Location = New System.Drawing.Point(0, 0)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(584, 31)
        Me.lblInfo.TabIndex = 1
        '
        'Bar
        '
        '
        '
        '
        Me.Bar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Bar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar.Location = New System.Drawing.Point(0, 31)
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(584, 32)
        Me.Bar.TabIndex = 0
        Me.Bar.TextVisible = True
        '
        'TabItem1
        '
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "기초자료"
        '
        'TabItem2
        '
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "TabItem2"
        '
        'frmDataExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(584, 411)
        Me.Controls.Add(Me.PnlMid)
        Me.Controls.Add(Me.PnlBot)
        Me.Controls.Add(Me.PnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDataExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Data Export"
        Me.PnlMid.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.tabExport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabExport.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.PnlBot.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PnlMid As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PnlBot As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents Bar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtPassword As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents tabExport As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents TabKicho As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents TabJinryo As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents chkSjc As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkIt As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkWj As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkMc As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkYs As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkJh As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtEmm As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSmm As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtEyy As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSyy As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmbSaup As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents chkOneFile As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkMonthSlice As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optHan As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optYang As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents cmdExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdStart As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdGanho As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdPsyPersonal As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdPsyGroup As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdConsult As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdLog As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdVital As DevComponents.DotNetBar.ButtonX
End Class
