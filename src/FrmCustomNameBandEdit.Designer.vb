<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCustomNameBandEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCustomNameBandEdit))
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.chkBarCode = New DevComponents.DotNetBar.Controls.CheckBoxX()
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
        Me.ebSusulMyung = New elveNix.CustomNameBandEditButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.btnDelete = New DevComponents.DotNetBar.ButtonX()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.iiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpnlAuto.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TabControl1.Size = New System.Drawing.Size(476, 463)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.VS2005Document
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.chkBarCode)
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
        Me.TabControlPanel1.Size = New System.Drawing.Size(476, 438)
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
        'chkBarCode
        '
        Me.chkBarCode.BackColor = System.Drawing.Color.Transparent
        Me.chkBarCode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBarCode.Location = New System.Drawing.Point(350, 38)
        Me.chkBarCode.Name = "chkBarCode"
        Me.chkBarCode.Size = New System.Drawing.Size(96, 23)
        Me.chkBarCode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkBarCode.TabIndex = 5
        Me.chkBarCode.Text = "바코드출력"
        '
        'iiFontSize
        '
        '
        '
        '
        Me.iiFontSize.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iiFontSize.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.iiFontSize.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iiFontSize.Location = New System.Drawing.Point(427, 11)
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
        Me.Label2.Location = New System.Drawing.Point(348, 16)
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
        Me.gpnlAuto.Size = New System.Drawing.Size(328, 396)
        '
        '
        '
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
        '
        '
        '
        Me.gpnlAuto.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.gpnlAuto.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gpnlAuto.TabIndex = 2
        Me.gpnlAuto.Text = "자동입력"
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
        Me.FlowLayoutPanel1.Controls.Add(Me.ebSusulMyung)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(322, 372)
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
        Me.ebSuName.TipText = Nothing
        Me.ebSuName.TxtValue = "{수진자명}"
        '
        'ebSex
        '
        Me.ebSex.BackColor = System.Drawing.Color.White
        Me.ebSex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebSex.BtnValue = "성"
        Me.ebSex.Location = New System.Drawing.Point(3, 71)
        Me.ebSex.Name = "ebSex"
        Me.ebSex.Size = New System.Drawing.Size(297, 28)
        Me.ebSex.TabIndex = 8
        Me.ebSex.TipText = Nothing
        Me.ebSex.TxtValue = "{성}"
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
        Me.ebBirth.TipText = Nothing
        Me.ebBirth.TxtValue = "{생년월일:yyyy-MM-dd}"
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
        Me.ebIbYmd.TipText = "yyyy => 2021" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MM => 01" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dd   => 31" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ex) yyyy년 MM월  => 2021년 01월"
        Me.ebIbYmd.TxtValue = "{입원일자:yyyy-MM-dd}"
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
        Me.ebBsCode.TipText = " 0 : 000/0000/00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1 : 000/0000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 2 : 000병동 0000실" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 3 : 0000실"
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
        Me.ebDocMyung.TipText = Nothing
        Me.ebDocMyung.TxtValue = "{진료실명칭}"
        '
        'ebSusulMyung
        '
        Me.ebSusulMyung.BackColor = System.Drawing.Color.White
        Me.ebSusulMyung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ebSusulMyung.BtnValue = "수술실-수술명"
        Me.ebSusulMyung.Location = New System.Drawing.Point(3, 309)
        Me.ebSusulMyung.Name = "ebSusulMyung"
        Me.ebSusulMyung.Size = New System.Drawing.Size(297, 28)
        Me.ebSusulMyung.TabIndex = 15
        Me.ebSusulMyung.TipText = Nothing
        Me.ebSusulMyung.TxtValue = "{수술실-수술명}"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "입력내용"
        '
        'txt
        '
        '
        '
        '
        Me.txt.Border.Class = "TextBoxBorder"
        Me.txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt.Location = New System.Drawing.Point(71, 11)
        Me.txt.Name = "txt"
        Me.txt.PreventEnterBeep = True
        Me.txt.Size = New System.Drawing.Size(271, 21)
        Me.txt.TabIndex = 0
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "텍스트"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.btnExit)
        Me.PanelEx1.Controls.Add(Me.btnSave)
        Me.PanelEx1.Controls.Add(Me.btnDelete)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(476, 35)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 1
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Location = New System.Drawing.Point(423, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(50, 29)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "종료"
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSave.Location = New System.Drawing.Point(319, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(50, 29)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "저장"
        '
        'btnDelete
        '
        Me.btnDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDelete.Location = New System.Drawing.Point(371, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(50, 29)
        Me.btnDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDelete.TabIndex = 0
        Me.btnDelete.Text = "삭제"
        '
        'FrmCustomNameBandEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 498)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelEx1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCustomNameBandEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "세팅"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel1.PerformLayout()
        CType(Me.iiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpnlAuto.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents gpnlAuto As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents iiFontSize As DevComponents.Editors.IntegerInput
    Friend WithEvents Label2 As Label
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ebChart As CustomNameBandEditButton
    Friend WithEvents ebSuName As CustomNameBandEditButton
    Friend WithEvents ebSex As CustomNameBandEditButton
    Friend WithEvents ebAge As CustomNameBandEditButton
    Friend WithEvents ebBirth As CustomNameBandEditButton
    Friend WithEvents ebIbYmd As CustomNameBandEditButton
    Friend WithEvents ebBsCode As CustomNameBandEditButton
    Friend WithEvents chkBarCode As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ebDocName As CustomNameBandEditButton
    Friend WithEvents ebDocMyung As CustomNameBandEditButton
    Friend WithEvents ebSusulMyung As CustomNameBandEditButton
End Class
