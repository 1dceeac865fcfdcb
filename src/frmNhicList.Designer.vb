Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim CellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType22 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType23 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType24 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.txtChart = New System.Windows.Forms.TextBox()
        Me.lblTitle = New DevComponents.DotNetBar.LabelX()
        Me.optFile = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optExcel = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optPaper = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.cmdExit = New DevComponents.DotNetBar.ButtonX()
        Me.cmdPrint = New DevComponents.DotNetBar.ButtonX()
        Me.cmdStart = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSeek = New DevComponents.DotNetBar.ButtonX()
        Me.pnlTopSecond = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.dtpEym = New System.Windows.Forms.DateTimePicker()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.dtpSym = New System.Windows.Forms.DateTimePicker()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.cmbHosp = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.cmbSaup = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.lblInfo = New DevComponents.DotNetBar.LabelX()
        Me.barMain = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.barSub = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.pnlMiddle = New DevComponents.DotNetBar.PanelEx()
        Me.sprNhicList = New FarPoint.Win.Spread.FpSpread()
        Me.sprNhicList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprNhicList_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.sprNhicList_Sheet3 = New FarPoint.Win.Spread.SheetView()
        Me.pnlTop.SuspendLayout()
        Me.pnlTopSecond.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlMiddle.SuspendLayout()
        CType(Me.sprNhicList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprNhicList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprNhicList_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprNhicList_Sheet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.txtChart)
        Me.pnlTop.Controls.Add(Me.lblTitle)
        Me.pnlTop.Controls.Add(Me.optFile)
        Me.pnlTop.Controls.Add(Me.optExcel)
        Me.pnlTop.Controls.Add(Me.optPaper)
        Me.pnlTop.Controls.Add(Me.cmdExit)
        Me.pnlTop.Controls.Add(Me.cmdPrint)
        Me.pnlTop.Controls.Add(Me.cmdStart)
        Me.pnlTop.Controls.Add(Me.cmdSeek)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1264, 38)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 0
        '
        'txtChart
        '
        Me.txtChart.Location = New System.Drawing.Point(388, 9)
        Me.txtChart.Name = "txtChart"
        Me.txtChart.Size = New System.Drawing.Size(66, 21)
        Me.txtChart.TabIndex = 48
        Me.txtChart.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTitle.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 7)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(361, 23)
        Me.lblTitle.Symbol = ChrW(&HF00B)
        Me.lblTitle.SymbolColor = System.Drawing.Color.DodgerBlue
        Me.lblTitle.TabIndex = 35
        Me.lblTitle.Text = "건강보험 진료비 실태조사"
        '
        'optFile
        '
        Me.optFile.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optFile.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optFile.Checked = True
        Me.optFile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.optFile.CheckValue = "Y"
        Me.optFile.Location = New System.Drawing.Point(738, 10)
        Me.optFile.Name = "optFile"
        Me.optFile.Size = New System.Drawing.Size(95, 18)
        Me.optFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optFile.TabIndex = 34
        Me.optFile.Text = "파일출력"
        '
        'optExcel
        '
        Me.optExcel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optExcel.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optExcel.Location = New System.Drawing.Point(648, 10)
        Me.optExcel.Name = "optExcel"
        Me.optExcel.Size = New System.Drawing.Size(95, 18)
        Me.optExcel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optExcel.TabIndex = 33
        Me.optExcel.Text = "Excel출력"
        '
        'optPaper
        '
        Me.optPaper.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optPaper.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optPaper.Location = New System.Drawing.Point(570, 11)
        Me.optPaper.Name = "optPaper"
        Me.optPaper.Size = New System.Drawing.Size(95, 18)
        Me.optPaper.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optPaper.TabIndex = 32
        Me.optPaper.Text = "서면출력"
        '
        'cmdExit
        '
        Me.cmdExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdExit.BackColor = System.Drawing.Color.Maroon
        Me.cmdExit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdExit.Location = New System.Drawing.Point(1189, 4)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 28)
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
        Me.cmdPrint.Location = New System.Drawing.Point(1117, 5)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(70, 28)
        Me.cmdPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdPrint.Symbol = ChrW(&HF02F)
        Me.cmdPrint.SymbolSize = 12.0!
        Me.cmdPrint.TabIndex = 28
        Me.cmdPrint.Tag = "2"
        Me.cmdPrint.Text = "출력"
        '
        'cmdStart
        '
        Me.cmdStart.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdStart.Location = New System.Drawing.Point(1045, 5)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(70, 28)
        Me.cmdStart.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdStart.Symbol = ChrW(&HF01D)
        Me.cmdStart.SymbolSize = 12.0!
        Me.cmdStart.TabIndex = 27
        Me.cmdStart.Tag = "1"
        Me.cmdStart.Text = "시작"
        '
        'cmdSeek
        '
        Me.cmdSeek.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSeek.Location = New System.Drawing.Point(931, 5)
        Me.cmdSeek.Name = "cmdSeek"
        Me.cmdSeek.Size = New System.Drawing.Size(107, 28)
        Me.cmdSeek.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSeek.Symbol = ChrW(&HF002)
        Me.cmdSeek.SymbolSize = 12.0!
        Me.cmdSeek.TabIndex = 31
        Me.cmdSeek.Tag = "4"
        Me.cmdSeek.Text = "이전자료조회"
        '
        'pnlTopSecond
        '
        Me.pnlTopSecond.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTopSecond.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTopSecond.Controls.Add(Me.LabelX4)
        Me.pnlTopSecond.Controls.Add(Me.dtpEym)
        Me.pnlTopSecond.Controls.Add(Me.LabelX3)
        Me.pnlTopSecond.Controls.Add(Me.dtpSym)
        Me.pnlTopSecond.Controls.Add(Me.LabelX2)
        Me.pnlTopSecond.Controls.Add(Me.cmbHosp)
        Me.pnlTopSecond.Controls.Add(Me.LabelX1)
        Me.pnlTopSecond.Controls.Add(Me.cmbSaup)
        Me.pnlTopSecond.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTopSecond.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTopSecond.Location = New System.Drawing.Point(0, 38)
        Me.pnlTopSecond.Name = "pnlTopSecond"
        Me.pnlTopSecond.Size = New System.Drawing.Size(1264, 44)
        Me.pnlTopSecond.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTopSecond.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTopSecond.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTopSecond.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTopSecond.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTopSecond.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTopSecond.Style.GradientAngle = 90
        Me.pnlTopSecond.TabIndex = 7
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(976, 11)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 21)
        Me.LabelX4.TabIndex = 13
        Me.LabelX4.Text = "두번째달"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtpEym
        '
        Me.dtpEym.CustomFormat = "yyyy-MM"
        Me.dtpEym.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEym.Location = New System.Drawing.Point(1057, 12)
        Me.dtpEym.Name = "dtpEym"
        Me.dtpEym.Size = New System.Drawing.Size(71, 21)
        Me.dtpEym.TabIndex = 12
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(738, 11)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 21)
        Me.LabelX3.TabIndex = 11
        Me.LabelX3.Text = "첫번째달"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtpSym
        '
        Me.dtpSym.CustomFormat = "yyyy-MM"
        Me.dtpSym.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSym.Location = New System.Drawing.Point(819, 12)
        Me.dtpSym.Name = "dtpSym"
        Me.dtpSym.Size = New System.Drawing.Size(71, 21)
        Me.dtpSym.TabIndex = 10
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(251, 11)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(64, 21)
        Me.LabelX2.TabIndex = 6
        Me.LabelX2.Text = "병원종별"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cmbHosp
        '
        Me.cmbHosp.DisabledBackColor = System.Drawing.Color.White
        Me.cmbHosp.DisplayMember = "Text"
        Me.cmbHosp.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbHosp.FormattingEnabled = True
        Me.cmbHosp.ItemHeight = 15
        Me.cmbHosp.Location = New System.Drawing.Point(321, 12)
        Me.cmbHosp.Name = "cmbHosp"
        Me.cmbHosp.Size = New System.Drawing.Size(133, 21)
        Me.cmbHosp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbHosp.TabIndex = 5
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(60, 11)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 21)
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
        Me.cmbSaup.Location = New System.Drawing.Point(126, 12)
        Me.cmbSaup.Name = "cmbSaup"
        Me.cmbSaup.Size = New System.Drawing.Size(102, 21)
        Me.cmbSaup.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbSaup.TabIndex = 3
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBottom.Controls.Add(Me.lblInfo)
        Me.pnlBottom.Controls.Add(Me.barMain)
        Me.pnlBottom.Controls.Add(Me.barSub)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 784)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1264, 78)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlBottom.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlBottom.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 11
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.White
        Me.lblInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo.Location = New System.Drawing.Point(0, 17)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(1264, 44)
        Me.lblInfo.TabIndex = 2
        Me.lblInfo.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'barMain
        '
        Me.barMain.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.barMain.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barMain.Location = New System.Drawing.Point(0, 61)
        Me.barMain.Name = "barMain"
        Me.barMain.Size = New System.Drawing.Size(1264, 17)
        Me.barMain.TabIndex = 1
        Me.barMain.Text = "ProgressBarX1"
        '
        'barSub
        '
        Me.barSub.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.barSub.Dock = System.Windows.Forms.DockStyle.Top
        Me.barSub.Location = New System.Drawing.Point(0, 0)
        Me.barSub.Name = "barSub"
        Me.barSub.Size = New System.Drawing.Size(1264, 17)
        Me.barSub.TabIndex = 0
        Me.barSub.Text = "ProgressBarX1"
        '
        'pnlMiddle
        '
        Me.pnlMiddle.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMiddle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlMiddle.Controls.Add(Me.sprNhicList)
        Me.pnlMiddle.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMiddle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMiddle.Location = New System.Drawing.Point(0, 82)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(1264, 702)
        Me.pnlMiddle.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlMiddle.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlMiddle.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlMiddle.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMiddle.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlMiddle.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlMiddle.Style.GradientAngle = 90
        Me.pnlMiddle.TabIndex = 15
        '
        'sprNhicList
        '
        Me.sprNhicList.AccessibleDescription = "sprNhicList, 세부내역, Row 0, Column 0,  "
        Me.sprNhicList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprNhicList.Location = New System.Drawing.Point(0, 0)
        Me.sprNhicList.Name = "sprNhicList"
        Me.sprNhicList.RetainSelectionBlock = False
        Me.sprNhicList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprNhicList_Sheet1, Me.sprNhicList_Sheet2, Me.sprNhicList_Sheet3})
        Me.sprNhicList.Size = New System.Drawing.Size(1264, 702)
        Me.sprNhicList.TabIndex = 0
        '
        'sprNhicList_Sheet1
        '
        Me.sprNhicList_Sheet1.Reset()
        Me.sprNhicList_Sheet1.SheetName = "조사표"
        Me.sprNhicList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprNhicList_Sheet1.ColumnCount = 116
        Me.sprNhicList_Sheet1.ColumnHeader.RowCount = 3
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 16
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "일반적사항"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 16).ColumnSpan = 71
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 16).Value = "급여"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 87).ColumnSpan = 21
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 87).RowSpan = 2
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 87).Value = "비급여"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 108).ColumnSpan = 3
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 108).RowSpan = 2
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 108).Value = "급여"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 111).RowSpan = 3
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 111).Value = "비급여"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 112).RowSpan = 3
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 112).Value = "진료비총액"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 113).RowSpan = 3
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 113).Value = "상한액초과금"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 114).RowSpan = 3
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 114).Value = "Text"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 115).RowSpan = 3
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(0, 115).Value = "세부내역"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(1, 16).ColumnSpan = 24
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(1, 16).Value = "본인부담금"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(1, 40).ColumnSpan = 24
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(1, 40).Value = "공단부담금"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(1, 64).ColumnSpan = 23
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(1, 64).Value = "전액본인부담금(100/100)"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(1, 87).Value = "비급여"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 0).Value = "요양기관기호"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 1).Value = "종별"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 2).Value = "서식"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 3).Value = "환자성명"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 4).Value = "주민번호"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 5).Value = "입원/내원일자"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 6).Value = "퇴원일자"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 7).Value = "야간(공휴일)진료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 8).Value = "환자구분"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 9).Value = "질병군(DRG)번호"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 10).Value = "진료과목"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 11).Value = "주상병명"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 12).Value = "부상병명"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 13).Value = "주수술코드"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 14).Value = "산정특례진료여부"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 15).Value = "세부내역조사표 Key값"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 16).Value = "진찰료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 17).Value = "입원료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 18).Value = "식대"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 19).Value = "투약및조제료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 20).Value = "주사료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 21).Value = "마취료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 22).Value = "처치및수술료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 23).Value = "검사료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 24).Value = "영상진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 25).Value = "방사선치료료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 26).Value = "치료재료대"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 27).Value = "재활및물리치료료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 28).Value = "정신요법료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 29).Value = "전혈및혈액성분제제료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 30).Value = "CT진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 31).Value = "MRI진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 32).Value = "PET진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 33).Value = "초음파진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 34).Value = "보철교정료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 35).Value = "선별급여"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 36).Value = "65세이상등정액"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 37).Value = "정액수가(요양병원)"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 38).Value = "포괄수가진료비"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 39).Value = "기타"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 40).Value = "진찰료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 41).Value = "입원료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 42).Value = "식대"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 43).Value = "투약및조제료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 44).Value = "주사료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 45).Value = "마취료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 46).Value = "처치및수술료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 47).Value = "검사료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 48).Value = "영상진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 49).Value = "방사선치료료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 50).Value = "치료재료대"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 51).Value = "재활및물리치료료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 52).Value = "정신요법료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 53).Value = "전혈및혈액성분제제료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 54).Value = "CT진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 55).Value = "MRI진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 56).Value = "PET진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 57).Value = "초음파진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 58).Value = "보철교정료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 59).Value = "선별급여"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 60).Value = "65세이상등정액"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 61).Value = "정액수가(요양병원)"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 62).Value = "포괄수가진료비"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 63).Value = "기타"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 64).Value = "진찰료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 65).Value = "입원료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 66).Value = "식대"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 67).Value = "투약및조제료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 68).Value = "주사료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 69).Value = "마취료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 70).Value = "처치및수술료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 71).Value = "검사료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 72).Value = "영상진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 73).Value = "방사선치료료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 74).Value = "치료재료대"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 75).Value = "재활및물리치료료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 76).Value = "정신요법료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 77).Value = "전혈및혈액성분제제료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 78).Value = "CT진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 79).Value = "MRI진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 80).Value = "PET진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 81).Value = "초음파진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 82).Value = "보철교정료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 83).Value = "65세이상등정액"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 84).Value = "정액수가(요양병원)"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 85).Value = "포괄수가진료비"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 86).Value = "기타"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 87).Value = "진찰료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 88).Value = "입원료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 89).Value = "식대"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 90).Value = "투약및조제료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 91).Value = "주사료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 92).Value = "마취료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 93).Value = "처치및수술료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 94).Value = "검사료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 95).Value = "영상진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 96).Value = "방사선치료료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 97).Value = "치료재료대"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 98).Value = "재활및물리치료료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 99).Value = "정신요법료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 100).Value = "전혈및혈액성분제제료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 101).Value = "CT진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 102).Value = "MRI진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 103).Value = "PET진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 104).Value = "초음파진단료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 105).Value = "보철교정료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 106).Value = "선택진료료"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 107).Value = "기타"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 108).Value = "본인부담금"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 109).Value = "공단부담금"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 110).Value = "전액본인부담"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 111).Value = "비급여"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 112).Value = "진료비총액"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 113).Value = "상한액초과금"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 114).Value = "Text"
        Me.sprNhicList_Sheet1.ColumnHeader.Cells.Get(2, 115).Value = "세부내역"
        Me.sprNhicList_Sheet1.ColumnHeader.Rows.Get(2).Height = 32.0!
        Me.sprNhicList_Sheet1.Columns.Get(0).CellType = CellType1
        Me.sprNhicList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(0).Label = "요양기관기호"
        Me.sprNhicList_Sheet1.Columns.Get(0).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(0).Tag = "요양기관기호"
        Me.sprNhicList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(0).Width = 90.0!
        Me.sprNhicList_Sheet1.Columns.Get(1).CellType = CellType2
        Me.sprNhicList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(1).Label = "종별"
        Me.sprNhicList_Sheet1.Columns.Get(1).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(1).Tag = "종별"
        Me.sprNhicList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(1).Width = 36.0!
        Me.sprNhicList_Sheet1.Columns.Get(2).CellType = CellType3
        Me.sprNhicList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(2).Label = "서식"
        Me.sprNhicList_Sheet1.Columns.Get(2).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(2).Tag = "서식"
        Me.sprNhicList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(2).Width = 41.0!
        Me.sprNhicList_Sheet1.Columns.Get(3).CellType = CellType4
        Me.sprNhicList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet1.Columns.Get(3).Label = "환자성명"
        Me.sprNhicList_Sheet1.Columns.Get(3).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(3).Tag = "환자성명"
        Me.sprNhicList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(4).CellType = CellType5
        Me.sprNhicList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(4).Label = "주민번호"
        Me.sprNhicList_Sheet1.Columns.Get(4).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(4).Tag = "주민번호"
        Me.sprNhicList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(4).Width = 103.0!
        Me.sprNhicList_Sheet1.Columns.Get(5).CellType = CellType6
        Me.sprNhicList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(5).Label = "입원/내원일자"
        Me.sprNhicList_Sheet1.Columns.Get(5).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(5).Tag = "입원/내원일자"
        Me.sprNhicList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(5).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(6).CellType = CellType7
        Me.sprNhicList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(6).Label = "퇴원일자"
        Me.sprNhicList_Sheet1.Columns.Get(6).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(6).Tag = "퇴원일자"
        Me.sprNhicList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(6).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(7).CellType = CellType8
        Me.sprNhicList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(7).Label = "야간(공휴일)진료"
        Me.sprNhicList_Sheet1.Columns.Get(7).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(7).Tag = "야간(공휴일)진료"
        Me.sprNhicList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(7).Width = 64.0!
        Me.sprNhicList_Sheet1.Columns.Get(8).CellType = CellType9
        Me.sprNhicList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(8).Label = "환자구분"
        Me.sprNhicList_Sheet1.Columns.Get(8).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(8).Tag = "환자구분"
        Me.sprNhicList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(8).Width = 32.0!
        Me.sprNhicList_Sheet1.Columns.Get(9).CellType = CellType10
        Me.sprNhicList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet1.Columns.Get(9).Label = "질병군(DRG)번호"
        Me.sprNhicList_Sheet1.Columns.Get(9).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(9).Tag = "질병군(DRG)번호"
        Me.sprNhicList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(9).Width = 66.0!
        Me.sprNhicList_Sheet1.Columns.Get(10).CellType = CellType11
        Me.sprNhicList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(10).Label = "진료과목"
        Me.sprNhicList_Sheet1.Columns.Get(10).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(10).Tag = "진료과목"
        Me.sprNhicList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(10).Width = 54.0!
        Me.sprNhicList_Sheet1.Columns.Get(11).CellType = CellType12
        Me.sprNhicList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet1.Columns.Get(11).Label = "주상병명"
        Me.sprNhicList_Sheet1.Columns.Get(11).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(11).Tag = "주상병명"
        Me.sprNhicList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(11).Width = 57.0!
        Me.sprNhicList_Sheet1.Columns.Get(12).CellType = CellType13
        Me.sprNhicList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet1.Columns.Get(12).Label = "부상병명"
        Me.sprNhicList_Sheet1.Columns.Get(12).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(12).Tag = "부상병명"
        Me.sprNhicList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(12).Width = 57.0!
        Me.sprNhicList_Sheet1.Columns.Get(13).CellType = CellType14
        Me.sprNhicList_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet1.Columns.Get(13).Label = "주수술코드"
        Me.sprNhicList_Sheet1.Columns.Get(13).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(13).Tag = "주수술코드"
        Me.sprNhicList_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(13).Width = 70.0!
        Me.sprNhicList_Sheet1.Columns.Get(14).CellType = CellType15
        Me.sprNhicList_Sheet1.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(14).Label = "산정특례진료여부"
        Me.sprNhicList_Sheet1.Columns.Get(14).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(14).Tag = "산정특례진료여부"
        Me.sprNhicList_Sheet1.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(14).Width = 63.0!
        Me.sprNhicList_Sheet1.Columns.Get(15).CellType = CellType16
        Me.sprNhicList_Sheet1.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNhicList_Sheet1.Columns.Get(15).Label = "세부내역조사표 Key값"
        Me.sprNhicList_Sheet1.Columns.Get(15).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(15).Tag = "세부내역조사표 Key값"
        Me.sprNhicList_Sheet1.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(15).Width = 68.0!
        Me.sprNhicList_Sheet1.Columns.Get(16).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet1.Columns.Get(16).CellType = CellType17
        Me.sprNhicList_Sheet1.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet1.Columns.Get(16).Label = "진찰료"
        Me.sprNhicList_Sheet1.Columns.Get(16).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(16).Tag = "진찰료"
        Me.sprNhicList_Sheet1.Columns.Get(16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(16).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(17).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet1.Columns.Get(17).CellType = CellType18
        Me.sprNhicList_Sheet1.Columns.Get(17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet1.Columns.Get(17).Label = "입원료"
        Me.sprNhicList_Sheet1.Columns.Get(17).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(17).Tag = "입원료"
        Me.sprNhicList_Sheet1.Columns.Get(17).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(17).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(18).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet1.Columns.Get(18).CellType = CellType19
        Me.sprNhicList_Sheet1.Columns.Get(18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet1.Columns.Get(18).Label = "식대"
        Me.sprNhicList_Sheet1.Columns.Get(18).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(18).Tag = "식대"
        Me.sprNhicList_Sheet1.Columns.Get(18).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(18).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(19).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet1.Columns.Get(19).CellType = CellType20
        Me.sprNhicList_Sheet1.Columns.Get(19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet1.Columns.Get(19).Label = "투약및조제료"
        Me.sprNhicList_Sheet1.Columns.Get(19).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(19).Tag = "투약및조제료"
        Me.sprNhicList_Sheet1.Columns.Get(19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(19).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(20).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet1.Columns.Get(20).CellType = CellType21
        Me.sprNhicList_Sheet1.Columns.Get(20).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet1.Columns.Get(20).Label = "주사료"
        Me.sprNhicList_Sheet1.Columns.Get(20).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(20).Tag = "주사료"
        Me.sprNhicList_Sheet1.Columns.Get(20).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(20).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(21).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet1.Columns.Get(21).CellType = CellType22
        Me.sprNhicList_Sheet1.Columns.Get(21).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet1.Columns.Get(21).Label = "마취료"
        Me.sprNhicList_Sheet1.Columns.Get(21).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(21).Tag = "마취료"
        Me.sprNhicList_Sheet1.Columns.Get(21).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(21).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(22).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet1.Columns.Get(22).CellType = CellType23
        Me.sprNhicList_Sheet1.Columns.Get(22).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet1.Columns.Get(22).Label = "처치및수술료"
        Me.sprNhicList_Sheet1.Columns.Get(22).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(22).Tag = "처치및수술료"
        Me.sprNhicList_Sheet1.Columns.Get(22).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(22).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(23).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet1.Columns.Get(23).CellType = CellType24
        Me.sprNhicList_Sheet1.Columns.Get(23).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet1.Columns.Get(23).Label = "검사료"
        Me.sprNhicList_Sheet1.Columns.Get(23).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(23).Tag = "검사료"
        Me.sprNhicList_Sheet1.Columns.Get(23).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNhicList_Sheet1.Columns.Get(23).Width = 78.0!
        Me.sprNhicList_Sheet1.Columns.Get(24).BackColor = System.Drawing.Color.LightCyan
        Me.sprNhicList_Sheet1.Columns.Get(24).CellType = CellType25
        Me.sprNhicList_Sheet1.Columns.Get(24).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNhicList_Sheet1.Columns.Get(24).Label = "영상진단료"
        Me.sprNhicList_Sheet1.Columns.Get(24).Locked = True
        Me.sprNhicList_Sheet1.Columns.Get(24).Tag = "영상진단료"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
