Partial Class frmNhicPatientList
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNhicPatientList))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.cmdSetting = New DevComponents.DotNetBar.ButtonX()
        Me.lblTitle = New DevComponents.DotNetBar.LabelX()
        Me.optFile = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optExcel = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optPaper = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.cmdExit = New DevComponents.DotNetBar.ButtonX()
        Me.cmdPrint = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSave = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSeek = New DevComponents.DotNetBar.ButtonX()
        Me.pnlTopSecond = New DevComponents.DotNetBar.PanelEx()
        Me.pnlweip = New DevComponents.DotNetBar.PanelEx()
        Me.OptIb = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optWe = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.chkSecondDay = New System.Windows.Forms.CheckBox()
        Me.dtpEym = New System.Windows.Forms.DateTimePicker()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.dtpSym = New System.Windows.Forms.DateTimePicker()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.cmbSaup = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.pnlMain = New DevComponents.DotNetBar.PanelEx()
        Me.TabControl = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.sprWeList = New FarPoint.Win.Spread.FpSpread()
        Me.sprWeList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.sprIbList = New FarPoint.Win.Spread.FpSpread()
        Me.sprIbList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.ProStat = New System.Windows.Forms.ProgressBar()
        Me.pnlTop.SuspendLayout()
        Me.pnlTopSecond.SuspendLayout()
        Me.pnlweip.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.sprWeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprWeList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.sprIbList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprIbList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.cmdSetting)
        Me.pnlTop.Controls.Add(Me.lblTitle)
        Me.pnlTop.Controls.Add(Me.optFile)
        Me.pnlTop.Controls.Add(Me.optExcel)
        Me.pnlTop.Controls.Add(Me.optPaper)
        Me.pnlTop.Controls.Add(Me.cmdExit)
        Me.pnlTop.Controls.Add(Me.cmdPrint)
        Me.pnlTop.Controls.Add(Me.cmdSave)
        Me.pnlTop.Controls.Add(Me.cmdSeek)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1184, 38)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 4
        '
        'cmdSetting
        '
        Me.cmdSetting.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSetting.Location = New System.Drawing.Point(1036, 5)
        Me.cmdSetting.Name = "cmdSetting"
        Me.cmdSetting.Size = New System.Drawing.Size(70, 28)
        Me.cmdSetting.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSetting.Symbol = ChrW(&HF013)
        Me.cmdSetting.SymbolSize = 12.0!
        Me.cmdSetting.TabIndex = 36
        Me.cmdSetting.Tag = "4"
        Me.cmdSetting.Text = "설정"
        '
        'lblTitle
        '
        '
        '
        '
        Me.lblTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTitle.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(15, 7)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(282, 23)
        Me.lblTitle.Symbol = ChrW(&HF022)
        Me.lblTitle.SymbolColor = System.Drawing.Color.DodgerBlue
        Me.lblTitle.TabIndex = 35
        Me.lblTitle.Text = "건강보험 환자 조사표"
        '
        'optFile
        '
        '
        '
        '
        Me.optFile.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optFile.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optFile.Checked = True
        Me.optFile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.optFile.CheckValue = "Y"
        Me.optFile.Location = New System.Drawing.Point(629, 10)
        Me.optFile.Name = "optFile"
        Me.optFile.Size = New System.Drawing.Size(95, 18)
        Me.optFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optFile.TabIndex = 34
        Me.optFile.Text = "파일출력"
        '
        'optExcel
        '
        '
        '
        '
        Me.optExcel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optExcel.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optExcel.Location = New System.Drawing.Point(539, 10)
        Me.optExcel.Name = "optExcel"
        Me.optExcel.Size = New System.Drawing.Size(95, 18)
        Me.optExcel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optExcel.TabIndex = 33
        Me.optExcel.Text = "Excel출력"
        '
        'optPaper
        '
        '
        '
        '
        Me.optPaper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optPaper.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optPaper.Location = New System.Drawing.Point(461, 11)
        Me.optPaper.Name = "optPaper"
        Me.optPaper.Size = New System.Drawing.Size(95, 18)
        Me.optPaper.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optPaper.TabIndex = 32
        Me.optPaper.Text = "서면출력"
        '
        'cmdExit
        '
        Me.cmdExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdExit.Location = New System.Drawing.Point(1108, 5)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 27)
        Me.cmdExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdExit.Symbol = ChrW(&HF011)
        Me.cmdExit.SymbolSize = 12.0!
        Me.cmdExit.TabIndex = 30
        Me.cmdExit.Text = "종 료"
        Me.cmdExit.TextColor = System.Drawing.Color.White
        '
        'cmdPrint
        '
        Me.cmdPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdPrint.Location = New System.Drawing.Point(964, 5)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(70, 28)
        Me.cmdPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdPrint.Symbol = ChrW(&HF02F)
        Me.cmdPrint.SymbolSize = 12.0!
        Me.cmdPrint.TabIndex = 28
        Me.cmdPrint.Tag = "2"
        Me.cmdPrint.Text = "출력"
        '
        'cmdSave
        '
        Me.cmdSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSave.Location = New System.Drawing.Point(892, 5)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(70, 28)
        Me.cmdSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSave.Symbol = ChrW(&HF019)
        Me.cmdSave.SymbolSize = 12.0!
        Me.cmdSave.TabIndex = 27
        Me.cmdSave.Tag = "1"
        Me.cmdSave.Text = "저장"
        '
        'cmdSeek
        '
        Me.cmdSeek.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSeek.Location = New System.Drawing.Point(820, 5)
        Me.cmdSeek.Name = "cmdSeek"
        Me.cmdSeek.Size = New System.Drawing.Size(70, 28)
        Me.cmdSeek.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSeek.Symbol = ChrW(&HF002)
        Me.cmdSeek.SymbolSize = 12.0!
        Me.cmdSeek.TabIndex = 31
        Me.cmdSeek.Tag = "4"
        Me.cmdSeek.Text = "조회"
        '
        'pnlTopSecond
        '
        Me.pnlTopSecond.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTopSecond.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTopSecond.Controls.Add(Me.pnlweip)
        Me.pnlTopSecond.Controls.Add(Me.LabelX2)
        Me.pnlTopSecond.Controls.Add(Me.chkSecondDay)
        Me.pnlTopSecond.Controls.Add(Me.dtpEym)
        Me.pnlTopSecond.Controls.Add(Me.LabelX3)
        Me.pnlTopSecond.Controls.Add(Me.dtpSym)
        Me.pnlTopSecond.Controls.Add(Me.LabelX1)
        Me.pnlTopSecond.Controls.Add(Me.cmbSaup)
        Me.pnlTopSecond.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTopSecond.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTopSecond.Location = New System.Drawing.Point(0, 38)
        Me.pnlTopSecond.Name = "pnlTopSecond"
        Me.pnlTopSecond.Size = New System.Drawing.Size(1184, 37)
        Me.pnlTopSecond.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTopSecond.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTopSecond.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlTopSecond.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTopSecond.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTopSecond.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTopSecond.Style.GradientAngle = 90
        Me.pnlTopSecond.TabIndex = 11
        '
        'pnlweip
        '
        Me.pnlweip.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlweip.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlweip.Controls.Add(Me.OptIb)
        Me.pnlweip.Controls.Add(Me.optWe)
        Me.pnlweip.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlweip.Location = New System.Drawing.Point(457, 3)
        Me.pnlweip.Name = "pnlweip"
        Me.pnlweip.Size = New System.Drawing.Size(141, 31)
        Me.pnlweip.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlweip.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlweip.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlweip.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlweip.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlweip.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlweip.Style.GradientAngle = 90
        Me.pnlweip.TabIndex = 16
        '
        'OptIb
        '
        '
        '
        '
        Me.OptIb.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OptIb.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.OptIb.Location = New System.Drawing.Point(82, 6)
        Me.OptIb.Name = "OptIb"
        Me.OptIb.Size = New System.Drawing.Size(48, 18)
        Me.OptIb.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.OptIb.TabIndex = 34
        Me.OptIb.Text = "입원"
        '
        'optWe
        '
        '
        '
        '
        Me.optWe.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optWe.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optWe.Checked = True
        Me.optWe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.optWe.CheckValue = "Y"
        Me.optWe.Location = New System.Drawing.Point(5, 6)
        Me.optWe.Name = "optWe"
        Me.optWe.Size = New System.Drawing.Size(47, 18)
        Me.optWe.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optWe.TabIndex = 33
        Me.optWe.Text = "외래"
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(387, 9)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(64, 21)
        Me.LabelX2.TabIndex = 15
        Me.LabelX2.Text = "외래/입원"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'chkSecondDay
        '
        Me.chkSecondDay.AutoSize = True
        Me.chkSecondDay.Location = New System.Drawing.Point(976, 12)
        Me.chkSecondDay.Name = "chkSecondDay"
        Me.chkSecondDay.Size = New System.Drawing.Size(78, 16)
        Me.chkSecondDay.TabIndex = 14
        Me.chkSecondDay.Text = "조회일자2"
        Me.chkSecondDay.UseVisualStyleBackColor = True
        '
        'dtpEym
        '
        Me.dtpEym.CustomFormat = "yyyy-MM"
        Me.dtpEym.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEym.Location = New System.Drawing.Point(1057, 8)
        Me.dtpEym.Name = "dtpEym"
        Me.dtpEym.Size = New System.Drawing.Size(71, 21)
        Me.dtpEym.TabIndex = 12
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(803, 11)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 21)
        Me.LabelX3.TabIndex = 11
        Me.LabelX3.Text = "조회일자1"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtpSym
        '
        Me.dtpSym.CustomFormat = "yyyy-MM"
        Me.dtpSym.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSym.Location = New System.Drawing.Point(880, 8)
        Me.dtpSym.Name = "dtpSym"
        Me.dtpSym.Size = New System.Drawing.Size(71, 21)
        Me.dtpSym.TabIndex = 10
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(5, 10)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(46, 21)
        Me.LabelX1.TabIndex = 4
        Me.LabelX1.Text = "사업자"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cmbSaup
        '
        Me.cmbSaup.DisabledBackColor = System.Drawing.Color.White
        Me.cmbSaup.DisplayMember = "Text"
        Me.cmbSaup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSaup.FormattingEnabled = True
        Me.cmbSaup.ItemHeight = 15
        Me.cmbSaup.Location = New System.Drawing.Point(57, 8)
        Me.cmbSaup.Name = "cmbSaup"
        Me.cmbSaup.Size = New System.Drawing.Size(131, 21)
        Me.cmbSaup.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbSaup.TabIndex = 3
        '
        'pnlMain
        '
        Me.pnlMain.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMain.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlMain.Controls.Add(Me.TabControl)
        Me.pnlMain.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 75)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1184, 761)
        Me.pnlMain.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlMain.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlMain.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlMain.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlMain.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlMain.Style.GradientAngle = 90
        Me.pnlMain.TabIndex = 18
        '
        'TabControl
        '
        Me.TabControl.BackColor = System.Drawing.Color.Transparent
        Me.TabControl.CanReorderTabs = True
        Me.TabControl.ColorScheme.TabBackground = System.Drawing.Color.White
        Me.TabControl.Controls.Add(Me.TabControlPanel1)
        Me.TabControl.Controls.Add(Me.TabControlPanel2)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabControl.SelectedTabIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(1184, 761)
        Me.TabControl.TabIndex = 0
        Me.TabControl.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl.Tabs.Add(Me.TabItem1)
        Me.TabControl.Tabs.Add(Me.TabItem2)
        Me.TabControl.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.sprWeList)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(1184, 736)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'sprWeList
        '
        Me.sprWeList.AccessibleDescription = ""
        Me.sprWeList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprWeList.Location = New System.Drawing.Point(1, 1)
        Me.sprWeList.Name = "sprWeList"
        Me.sprWeList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprWeList_Sheet1})
        Me.sprWeList.Size = New System.Drawing.Size(1182, 734)
        Me.sprWeList.TabIndex = 0
        '
        'sprWeList_Sheet1
        '
        Me.sprWeList_Sheet1.Reset()
        Me.sprWeList_Sheet1.SheetName = "Sheet1"
        Me.sprWeList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprWeList_Sheet1.ColumnCount = 27
        Me.sprWeList_Sheet1.RowCount = 0
        Me.sprWeList_Sheet1.ActiveColumnIndex = -1
        Me.sprWeList_Sheet1.ActiveRowIndex = -1
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "요양기호"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "일련번호"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "기준 월"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "진료과목"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "차트번호"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "수진자명"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "성별"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "출생년월일"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "연령"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "우편번호"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "주소"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "질병분류번호"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "상해외인"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "주수술분류기호"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = "부수술분류번호"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 15).Value = "원내주사"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 16).Value = "투약처방"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 17).Value = "진료비지불방법"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 18).Value = "비고"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 19).Value = "내원목적"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 20).Value = "사업"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 21).Value = "외입"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 22).Value = "유형"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 23).Value = "진찰"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 24).Value = "진료일자"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 25).Value = "Text Format"
        Me.sprWeList_Sheet1.ColumnHeader.Cells.Get(0, 26).Value = "Auto"
        Me.sprWeList_Sheet1.ColumnHeader.Rows.Get(0).Height = 35.0!
        Me.sprWeList_Sheet1.Columns.Get(0).Label = "요양기호"
        Me.sprWeList_Sheet1.Columns.Get(0).Tag = "요양기호"
        Me.sprWeList_Sheet1.Columns.Get(1).Label = "일련번호"
        Me.sprWeList_Sheet1.Columns.Get(1).Tag = "일련번호"
        Me.sprWeList_Sheet1.Columns.Get(1).Width = 39.0!
        Me.sprWeList_Sheet1.Columns.Get(2).Label = "기준 월"
        Me.sprWeList_Sheet1.Columns.Get(2).Tag = "기준 월"
        Me.sprWeList_Sheet1.Columns.Get(2).Width = 36.0!
        Me.sprWeList_Sheet1.Columns.Get(3).Label = "진료과목"
        Me.sprWeList_Sheet1.Columns.Get(3).Tag = "진료과목"
        Me.sprWeList_Sheet1.Columns.Get(4).Label = "차트번호"
        Me.sprWeList_Sheet1.Columns.Get(4).Tag = "차트번호"
        Me.sprWeList_Sheet1.Columns.Get(5).Label = "수진자명"
        Me.sprWeList_Sheet1.Columns.Get(5).Tag = "수진자명"
        Me.sprWeList_Sheet1.Columns.Get(6).Label = "성별"
        Me.sprWeList_Sheet1.Columns.Get(6).Tag = "성별"
        Me.sprWeList_Sheet1.Columns.Get(6).Width = 30.0!
        Me.sprWeList_Sheet1.Columns.Get(7).Label = "출생년월일"
        Me.sprWeList_Sheet1.Columns.Get(7).Tag = "출생년월일"
        Me.sprWeList_Sheet1.Columns.Get(8).Label = "연령"
        Me.sprWeList_Sheet1.Columns.Get(8).Tag = "연령"
        Me.sprWeList_Sheet1.Columns.Get(8).Width = 33.0!
        Me.sprWeList_Sheet1.Columns.Get(9).Label = "우편번호"
        Me.sprWeList_Sheet1.Columns.Get(9).Tag = "우편번호"
        Me.sprWeList_Sheet1.Columns.Get(10).Label = "주소"
        Me.sprWeList_Sheet1.Columns.Get(10).Tag = "주소"
        Me.sprWeList_Sheet1.Columns.Get(10).Width = 155.0!
        Me.sprWeList_Sheet1.Columns.Get(11).Label = "질병분류번호"
        Me.sprWeList_Sheet1.Columns.Get(11).Tag = "질병분류번호"
        Me.sprWeList_Sheet1.Columns.Get(12).Label = "상해외인"
        Me.sprWeList_Sheet1.Columns.Get(12).Tag = "상해외인"
        Me.sprWeList_Sheet1.Columns.Get(13).Label = "주수술분류기호"
        Me.sprWeList_Sheet1.Columns.Get(13).Tag = "주수술분류기호"
        Me.sprWeList_Sheet1.Columns.Get(14).Label = "부수술분류번호"
        Me.sprWeList_Sheet1.Columns.Get(14).Tag = "부수술분류번호"
        Me.sprWeList_Sheet1.Columns.Get(15).Label = "원내주사"
        Me.sprWeList_Sheet1.Columns.Get(15).Tag = "원내주사"
        Me.sprWeList_Sheet1.Columns.Get(16).Label = "투약처방"
        Me.sprWeList_Sheet1.Columns.Get(16).Tag = "투약처방"
        Me.sprWeList_Sheet1.Columns.Get(17).Label = "진료비지불방법"
        Me.sprWeList_Sheet1.Columns.Get(17).Tag = "진료비지불방법"
        Me.sprWeList_Sheet1.Columns.Get(18).Label = "비고"
        Me.sprWeList_Sheet1.Columns.Get(18).Tag = "비고"
        Me.sprWeList_Sheet1.Columns.Get(18).Width = 124.0!
        Me.sprWeList_Sheet1.Columns.Get(19).Label = "내원목적"
        Me.sprWeList_Sheet1.Columns.Get(19).Tag = "내원목적"
        Me.sprWeList_Sheet1.Columns.Get(19).Width = 35.0!
        Me.sprWeList_Sheet1.Columns.Get(20).Label = "사업"
        Me.sprWeList_Sheet1.Columns.Get(20).Tag = "사업"
        Me.sprWeList_Sheet1.Columns.Get(20).Width = 30.0!
        Me.sprWeList_Sheet1.Columns.Get(21).Label = "외입"
        Me.sprWeList_Sheet1.Columns.Get(21).Tag = "외입"
        Me.sprWeList_Sheet1.Columns.Get(21).Width = 23.0!
        Me.sprWeList_Sheet1.Columns.Get(22).Label = "유형"
        Me.sprWeList_Sheet1.Columns.Get(22).Tag = "유형"
        Me.sprWeList_Sheet1.Columns.Get(22).Width = 21.0!
        Me.sprWeList_Sheet1.Columns.Get(23).Label = "진찰"
        Me.sprWeList_Sheet1.Columns.Get(23).Tag = "진찰"
        Me.sprWeList_Sheet1.Columns.Get(23).Width = 21.0!
        Me.sprWeList_Sheet1.Columns.Get(24).Label = "진료일자"
        Me.sprWeList_Sheet1.Columns.Get(24).Tag = "진료일자"
        Me.sprWeList_Sheet1.Columns.Get(25).Label = "Text Format"
        Me.sprWeList_Sheet1.Columns.Get(25).Tag = "Text Format"
        Me.sprWeList_Sheet1.Columns.Get(26).Label = "Auto"
        Me.sprWeList_Sheet1.Columns.Get(26).Tag = "Auto"
        Me.sprWeList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprWeList_Sheet1.RowHeader.Visible = False
        Me.sprWeList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "외래"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.sprIbList)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(1184, 736)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 5
        Me.TabControlPanel2.TabItem = Me.TabItem2
        '
        'sprIbList
        '
        Me.sprIbList.AccessibleDescription = ""
        Me.sprIbList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprIbList.Location = New System.Drawing.Point(1, 1)
        Me.sprIbList.Name = "sprIbList"
        Me.sprIbList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprIbList_Sheet1})
        Me.sprIbList.Size = New System.Drawing.Size(1182, 734)
        Me.sprIbList.TabIndex = 0
        '
        'sprIbList_Sheet1
        '
        Me.sprIbList_Sheet1.Reset()
        Me.sprIbList_Sheet1.SheetName = "Sheet1"
        Me.sprIbList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprIbList_Sheet1.ColumnCount = 36
        Me.sprIbList_Sheet1.RowCount = 0
        Me.sprIbList_Sheet1.ActiveColumnIndex = -1
        Me.sprIbList_Sheet1.ActiveRowIndex = -1
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "요양기호"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "일련번호"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "기준 월"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "진료과목"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "차트번호"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "수진자명"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "성별"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "출생년월일"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "연령"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "우편번호"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "주소"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "주질병분류번호"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "상해외인"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "부질병분류번호"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = "주수술분류기호"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 15).Value = "부수술분류번호"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 16).Value = "입원일자"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 17).Value = "퇴원일자"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 18).Value = "치료결과"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 19).Value = "퇴원형태"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 20).Value = "입원경로"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 21).Value = "내원경위"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 22).Value = "진료비지불방법"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 23).Value = "비고"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 24).Value = "내원목적"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 25).Value = "양방협진"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 26).Value = "양방협진목적"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 27).Value = "식사하기"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 28).Value = "체위변경하기"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 29).Value = "옮겨앉기"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 30).Value = "화장실사용하기"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 31).Value = "사업"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 32).Value = "외입"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 33).Value = "유형"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 34).Value = "Text Format"
        Me.sprIbList_Sheet1.ColumnHeader.Cells.Get(0, 35).Value = "Auto"
        Me.sprIbList_Sheet1.ColumnHeader.Rows.Get(0).Height = 35.0!
        Me.sprIbList_Sheet1.Columns.Get(0).Label = "요양기호"
        Me.sprIbList_Sheet1.Columns.Get(0).Tag = "요양기호"
        Me.sprIbList_Sheet1.Columns.Get(1).Label = "일련번호"
        Me.sprIbList_Sheet1.Columns.Get(1).Tag = "일련번호"
        Me.sprIbList_Sheet1.Columns.Get(1).Width = 33.0!
        Me.sprIbList_Sheet1.Columns.Get(2).Label = "기준 월"
        Me.sprIbList_Sheet1.Columns.Get(2).Tag = "기준 월"
        Me.sprIbList_Sheet1.Columns.Get(2).Width = 34.0!
        Me.sprIbList_Sheet1.Columns.Get(3).Label = "진료과목"
        Me.sprIbList_Sheet1.Columns.Get(3).Tag = "진료과목"
        Me.sprIbList_Sheet1.Columns.Get(4).Label = "차트번호"
        Me.sprIbList_Sheet1.Columns.Get(4).Tag = "차트번호"
        Me.sprIbList_Sheet1.Columns.Get(5).Label = "수진자명"
        Me.sprIbList_Sheet1.Columns.Get(5).Tag = "수진자명"
        Me.sprIbList_Sheet1.Columns.Get(5).Width = 54.0!
        Me.sprIbList_Sheet1.Columns.Get(6).Label = "성별"
        Me.sprIbList_Sheet1.Columns.Get(6).Tag = "성별"
        Me.sprIbList_Sheet1.Columns.Get(6).Width = 24.0!
        Me.sprIbList_Sheet1.Columns.Get(7).Label = "출생년월일"
        Me.sprIbList_Sheet1.Columns.Get(7).Tag = "출생년월일"
        Me.sprIbList_Sheet1.Columns.Get(8).Label = "연령"
        Me.sprIbList_Sheet1.Columns.Get(8).Tag = "연령"
        Me.sprIbList_Sheet1.Columns.Get(8).Width = 20.0!
        Me.sprIbList_Sheet1.Columns.Get(9).Label = "우편번호"
        Me.sprIbList_Sheet1.Columns.Get(9).Tag = "우편번호"
        Me.sprIbList_Sheet1.Columns.Get(10).Label = "주소"
        Me.sprIbList_Sheet1.Columns.Get(10).Tag = "주소"
        Me.sprIbList_Sheet1.Columns.Get(10).Width = 145.0!
        Me.sprIbList_Sheet1.Columns.Get(11).Label = "주질병분류번호"
        Me.sprIbList_Sheet1.Columns.Get(11).Tag = "주질병분류번호"
        Me.sprIbList_Sheet1.Columns.Get(12).Label = "상해외인"
        Me.sprIbList_Sheet1.Columns.Get(12).Tag = "상해외인"
        Me.sprIbList_Sheet1.Columns.Get(12).Width = 32.0!
        Me.sprIbList_Sheet1.Columns.Get(13).Label = "부질병분류번호"
        Me.sprIbList_Sheet1.Columns.Get(13).Tag = "부질병분류번호"
        Me.sprIbList_Sheet1.Columns.Get(14).Label = "주수술분류기호"
        Me.sprIbList_Sheet1.Columns.Get(14).Tag = "주수술분류기호"
        Me.sprIbList_Sheet1.Columns.Get(15).Label = "부수술분류번호"
        Me.sprIbList_Sheet1.Columns.Get(15).Tag = "부수술분류번호"
        Me.sprIbList_Sheet1.Columns.Get(16).Label = "입원일자"
        Me.sprIbList_Sheet1.Columns.Get(16).Tag = "입원일자"
        Me.sprIbList_Sheet1.Columns.Get(17).Label = "퇴원일자"
        Me.sprIbList_Sheet1.Columns.Get(17).Tag = "퇴원일자"
        Me.sprIbList_Sheet1.Columns.Get(18).Label = "치료결과"
        Me.sprIbList_Sheet1.Columns.Get(18).Tag = "치료결과"
        Me.sprIbList_Sheet1.Columns.Get(18).Width = 33.0!
        Me.sprIbList_Sheet1.Columns.Get(19).Label = "퇴원형태"
        Me.sprIbList_Sheet1.Columns.Get(19).Tag = "퇴원형태"
        Me.sprIbList_Sheet1.Columns.Get(19).Width = 32.0!
        Me.sprIbList_Sheet1.Columns.Get(20).Label = "입원경로"
        Me.sprIbList_Sheet1.Columns.Get(20).Tag = "입원경로"
        Me.sprIbList_Sheet1.Columns.Get(20).Width = 30.0!
        Me.sprIbList_Sheet1.Columns.Get(21).Label = "내원경위"
        Me.sprIbList_Sheet1.Columns.Get(21).Tag = "내원경위"
        Me.sprIbList_Sheet1.Columns.Get(21).Width = 34.0!
        Me.sprIbList_Sheet1.Columns.Get(22).Label = "진료비지불방법"
        Me.sprIbList_Sheet1.Columns.Get(22).Tag = "진료비지불방법"
        Me.sprIbList_Sheet1.Columns.Get(22).Width = 56.0!
        Me.sprIbList_Sheet1.Columns.Get(23).Label = "비고"
        Me.sprIbList_Sheet1.Columns.Get(23).Tag = "비고"
        Me.sprIbList_Sheet1.Columns.Get(23).Width = 114.0!
        Me.sprIbList_Sheet1.Columns.Get(24).Label = "내원목적"
        Me.sprIbList_Sheet1.Columns.Get(24).Tag = "내원목적"
        Me.sprIbList_Sheet1.Columns.Get(24).Width = 31.0!
        Me.sprIbList_Sheet1.Columns.Get(25).Label = "양방협진"
        Me.sprIbList_Sheet1.Columns.Get(25).Tag = "양방협진"
        Me.sprIbList_Sheet1.Columns.Get(25).Width = 32.0!
        Me.sprIbList_Sheet1.Columns.Get(26).Label = "양방협진목적"
        Me.sprIbList_Sheet1.Columns.Get(26).Tag = "양방협진목적"
        Me.sprIbList_Sheet1.Columns.Get(26).Width = 43.0!
        Me.sprIbList_Sheet1.Columns.Get(27).Label = "식사하기"
        Me.sprIbList_Sheet1.Columns.Get(27).Tag = "식사하기"
        Me.sprIbList_Sheet1.Columns.Get(27).Width = 30.0!
        Me.sprIbList_Sheet1.Columns.Get(28).Label = "체위변경하기"
        Me.sprIbList_Sheet1.Columns.Get(28).Tag = "체위변경하기"
        Me.sprIbList_Sheet1.Columns.Get(29).Label = "옮겨앉기"
        Me.sprIbList_Sheet1.Columns.Get(29).Tag = "옮겨앉기"
        Me.sprIbList_Sheet1.Columns.Get(29).Width = 35.0!
        Me.sprIbList_Sheet1.Columns.Get(30).Label = "화장실사용하기"
        Me.sprIbList_Sheet1.Columns.Get(30).Tag = "화장실사용하기"
        Me.sprIbList_Sheet1.Columns.Get(31).Label = "사업"
        Me.sprIbList_Sheet1.Columns.Get(31).Tag = "사업"
        Me.sprIbList_Sheet1.Columns.Get(31).Width = 31.0!
        Me.sprIbList_Sheet1.Columns.Get(32).Label = "외입"
        Me.sprIbList_Sheet1.Columns.Get(32).Tag = "외입"
        Me.sprIbList_Sheet1.Columns.Get(32).Width = 34.0!
        Me.sprIbList_Sheet1.Columns.Get(33).Label = "유형"
        Me.sprIbList_Sheet1.Columns.Get(33).Tag = "유형"
        Me.sprIbList_Sheet1.Columns.Get(33).Width = 31.0!
        Me.sprIbList_Sheet1.Columns.Get(34).Label = "Text Format"
        Me.sprIbList_Sheet1.Columns.Get(34).Tag = "Text Format"
        Me.sprIbList_Sheet1.Columns.Get(34).Width = 105.0!
        Me.sprIbList_Sheet1.Columns.Get(35).Label = "Auto"
        Me.sprIbList_Sheet1.Columns.Get(35).Tag = "Auto"
        Me.sprIbList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprIbList_Sheet1.RowHeader.Visible = False
        Me.sprIbList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "입원"
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBottom.Controls.Add(Me.ProStat)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 836)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1184, 25)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 25
        '
        'ProStat
        '
        Me.ProStat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProStat.Location = New System.Drawing.Point(0, 2)
        Me.ProStat.Name = "ProStat"
        Me.ProStat.Size = New System.Drawing.Size(1184, 23)
        Me.ProStat.TabIndex = 0
        '
        'frmNhicPatientList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 861)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlTopSecond)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.pnlBottom)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNhicPatientList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "건강보험 환자 조사표"
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTopSecond.ResumeLayout(False)
        Me.pnlTopSecond.PerformLayout()
        Me.pnlweip.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.sprWeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprWeList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel2.ResumeLayout(False)
        CType(Me.sprIbList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprIbList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
