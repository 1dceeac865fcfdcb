<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrderChang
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim FlatScrollBarRenderer5 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer6 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrderChang))
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtChart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.dtiEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtiSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.tab = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.sprAdd = New FarPoint.Win.Spread.FpSpread()
        Me.sprAdd_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlBD = New System.Windows.Forms.Panel()
        Me.cmbAddGubun = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.cmbBs = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tabi추가처방 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.sprProgB = New FarPoint.Win.Spread.FpSpread()
        Me.sprProgB_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.tabi의사지시기록 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.sprProgA = New FarPoint.Win.Spread.FpSpread()
        Me.sprProgA_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.tabi경과기록 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.sprDC = New FarPoint.Win.Spread.FpSpread()
        Me.sprDC_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbDcBs = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.tabiDC처방 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.PanelEx1.SuspendLayout()
        CType(Me.dtiEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtiSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.sprAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprAdd_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBD.SuspendLayout()
        Me.TabControlPanel4.SuspendLayout()
        CType(Me.sprProgB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprProgB_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel3.SuspendLayout()
        CType(Me.sprProgA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprProgA_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.sprDC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprDC_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        'PanelEx1
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx1.Controls.Add(Me.btnCancel)
        Me.PanelEx1.Controls.Add(Me.LabelX2)
        Me.PanelEx1.Controls.Add(Me.txtChart)
        Me.PanelEx1.Controls.Add(Me.dtiEymd)
        Me.PanelEx1.Controls.Add(Me.dtiSymd)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.Controls.Add(Me.btnSearch)
        Me.PanelEx1.Controls.Add(Me.btnExit)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(890, 35)
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.Style.MarginLeft = 10
        Me.PanelEx1.TabIndex = 0
        'btnCancel
        Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancel.Location = New System.Drawing.Point(746, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(69, 29)
        Me.btnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnCancel.Symbol = ChrW(&HF0E2)
        Me.btnCancel.SymbolSize = 15.0!
        Me.btnCancel.TabIndex = 240
        Me.btnCancel.Text = "취소"
        'LabelX2
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(329, 7)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(64, 21)
        Me.LabelX2.TabIndex = 239
        Me.LabelX2.Text = "차트번호"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        'txtChart
        Me.txtChart.Border.Class = "TextBoxBorder"
        Me.txtChart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtChart.ButtonCustom.Text = "ALL"
        Me.txtChart.ButtonCustom.Visible = True
        Me.txtChart.ButtonCustom2.Symbol = ChrW(&HF002)
        Me.txtChart.ButtonCustom2.Visible = True
        Me.txtChart.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtChart.Location = New System.Drawing.Point(396, 7)
        Me.txtChart.Name = "txtChart"
        Me.txtChart.PreventEnterBeep = True
        Me.txtChart.Size = New System.Drawing.Size(177, 21)
        Me.txtChart.TabIndex = 238
        Me.txtChart.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtChart.WatermarkText = "전체 조회"
        'dtiEymd
        Me.dtiEymd.AllowEmptyState = False
        Me.dtiEymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiEymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiEymd.ButtonDropDown.Visible = True
        Me.dtiEymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.dtiEymd.IsPopupCalendarOpen = False
        Me.dtiEymd.Location = New System.Drawing.Point(191, 7)
        Me.dtiEymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiEymd.MonthCalendar.ClearButtonVisible = True
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.MonthCalendar.DisplayMonth = New Date(2018, 8, 1, 0, 0, 0, 0)
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.MonthCalendar.TodayButtonVisible = True
        Me.dtiEymd.Name = "dtiEymd"
        Me.dtiEymd.Size = New System.Drawing.Size(123, 21)
        Me.dtiEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.dtiEymd.TabIndex = 4
        'dtiSymd
        Me.dtiSymd.AllowEmptyState = False
        Me.dtiSymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiSymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiSymd.ButtonDropDown.Visible = True
        Me.dtiSymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.dtiSymd.IsPopupCalendarOpen = False
        Me.dtiSymd.Location = New System.Drawing.Point(65, 7)
        Me.dtiSymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiSymd.MonthCalendar.ClearButtonVisible = True
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.MonthCalendar.DisplayMonth = New Date(2018, 8, 1, 0, 0, 0, 0)
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.MonthCalendar.TodayButtonVisible = True
        Me.dtiSymd.Name = "dtiSymd"
        Me.dtiSymd.Size = New System.Drawing.Size(123, 21)
        Me.dtiSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.dtiSymd.TabIndex = 3
        'LabelX1
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 7)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(49, 21)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "기간"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        'btnSearch
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSearch.Location = New System.Drawing.Point(671, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(69, 29)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnSearch.Symbol = ChrW(&HF01D)
        Me.btnSearch.SymbolColor = System.Drawing.Color.Blue
        Me.btnSearch.SymbolSize = 15.0!
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "조회"
        'btnExit
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Location = New System.Drawing.Point(818, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(69, 29)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "종료"
        'bar
        Me.bar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bar.Location = New System.Drawing.Point(0, 512)
        Me.bar.Name = "bar"
        Me.bar.Size = New System.Drawing.Size(890, 23)
        Me.bar.TabIndex = 241
        Me.bar.TextVisible = True
        Me.bar.Visible = False
        'tab
        Me.tab.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.tab.CanReorderTabs = False
        Me.tab.Controls.Add(Me.TabControlPanel1)
        Me.tab.Controls.Add(Me.TabControlPanel3)
        Me.tab.Controls.Add(Me.TabControlPanel2)
        Me.tab.Controls.Add(Me.TabControlPanel4)
        Me.tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tab.Location = New System.Drawing.Point(0, 35)
        Me.tab.Name = "tab"
        Me.tab.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tab.SelectedTabIndex = 0
        Me.tab.Size = New System.Drawing.Size(890, 477)
        Me.tab.TabIndex = 246
        Me.tab.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tab.Tabs.Add(Me.tabi추가처방)
        Me.tab.Tabs.Add(Me.tabiDC처방)
        Me.tab.Tabs.Add(Me.tabi경과기록)
        Me.tab.Tabs.Add(Me.tabi의사지시기록)
        Me.tab.Text = "TabControl1"
        'TabControlPanel1
        Me.TabControlPanel1.Controls.Add(Me.sprAdd)
        Me.TabControlPanel1.Controls.Add(Me.pnlBD)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(890, 452)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.tabi추가처방
        'sprAdd
        Me.sprAdd.AccessibleDescription = "sprAdd, Sheet1, Row 0, Column 0, "
        Me.sprAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprAdd.Location = New System.Drawing.Point(1, 30)
        Me.sprAdd.Name = "sprAdd"
        Me.sprAdd.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprAdd_Sheet1})
        Me.sprAdd.Size = New System.Drawing.Size(888, 421)
        Me.sprAdd.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprAdd.TabIndex = 8
        'sprAdd_Sheet1
        Me.sprAdd_Sheet1.Reset()
        Me.sprAdd_Sheet1.SheetName = "Sheet1"
        Me.sprAdd_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprAdd_Sheet1.ColumnCount = 8
        Me.sprAdd_Sheet1.RowCount = 1
        Me.sprAdd_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprAdd_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprAdd_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprAdd_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprAdd_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprAdd_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprAdd_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprAdd_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprAdd_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprAdd_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprAdd_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "차트번호"
        Me.sprAdd_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "수진자명"
        Me.sprAdd_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "병실"
        Me.sprAdd_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "추가구분"
        Me.sprAdd_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "구분"
        Me.sprAdd_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "추가내용"
        Me.sprAdd_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "추가일시"
        Me.sprAdd_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprAdd_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprAdd_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprAdd_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprAdd_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(0).Label = "일자"
        Me.sprAdd_Sheet1.Columns.Get(0).Locked = True
        Me.sprAdd_Sheet1.Columns.Get(0).Tag = "일자"
        Me.sprAdd_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprAdd_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(1).Label = "차트번호"
        Me.sprAdd_Sheet1.Columns.Get(1).Locked = True
        Me.sprAdd_Sheet1.Columns.Get(1).Tag = "차트번호"
        Me.sprAdd_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(1).Width = 70.0!
        Me.sprAdd_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprAdd_Sheet1.Columns.Get(2).Label = "수진자명"
        Me.sprAdd_Sheet1.Columns.Get(2).Locked = True
        Me.sprAdd_Sheet1.Columns.Get(2).Tag = "수진자명"
        Me.sprAdd_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(2).Width = 70.0!
        Me.sprAdd_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(3).Label = "병실"
        Me.sprAdd_Sheet1.Columns.Get(3).Locked = True
        Me.sprAdd_Sheet1.Columns.Get(3).Tag = "병실"
        Me.sprAdd_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprAdd_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(4).Label = "추가구분"
        Me.sprAdd_Sheet1.Columns.Get(4).Locked = True
        Me.sprAdd_Sheet1.Columns.Get(4).Tag = "추가구분"
        Me.sprAdd_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(5).Label = "구분"
        Me.sprAdd_Sheet1.Columns.Get(5).Tag = "구분"
        TextCellType1.Multiline = True
        TextCellType1.WordWrap = True
        Me.sprAdd_Sheet1.Columns.Get(6).CellType = TextCellType1
        Me.sprAdd_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprAdd_Sheet1.Columns.Get(6).Label = "추가내용"
        Me.sprAdd_Sheet1.Columns.Get(6).Locked = True
        Me.sprAdd_Sheet1.Columns.Get(6).Tag = "추가내용"
        Me.sprAdd_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(6).Width = 411.0!
        Me.sprAdd_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(7).Label = "추가일시"
        Me.sprAdd_Sheet1.Columns.Get(7).Locked = True
        Me.sprAdd_Sheet1.Columns.Get(7).Tag = "추가일시"
        Me.sprAdd_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprAdd_Sheet1.Columns.Get(7).Width = 120.0!
        Me.sprAdd_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.DefaultStyle.Locked = False
        Me.sprAdd_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprAdd_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprAdd_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprAdd_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprAdd_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprAdd_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprAdd_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprAdd_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprAdd_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprAdd_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.Protect = True
        Me.sprAdd_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprAdd_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprAdd_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprAdd_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprAdd_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprAdd_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprAdd_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprAdd_Sheet1.SheetCornerStyle.Locked = False
        Me.sprAdd_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprAdd_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprAdd_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprAdd_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'pnlBD
        Me.pnlBD.BackColor = System.Drawing.Color.White
        Me.pnlBD.Controls.Add(Me.cmbAddGubun)
        Me.pnlBD.Controls.Add(Me.LabelX5)
        Me.pnlBD.Controls.Add(Me.cmbBs)
        Me.pnlBD.Controls.Add(Me.LabelX3)
        Me.pnlBD.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBD.Location = New System.Drawing.Point(1, 1)
        Me.pnlBD.Name = "pnlBD"
        Me.pnlBD.Size = New System.Drawing.Size(888, 29)
        Me.pnlBD.TabIndex = 7
        'cmbAddGubun
        Me.cmbAddGubun.DisplayMember = "Text"
        Me.cmbAddGubun.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbAddGubun.FormattingEnabled = True
        Me.cmbAddGubun.ItemHeight = 15
        Me.cmbAddGubun.Location = New System.Drawing.Point(265, 4)
        Me.cmbAddGubun.Name = "cmbAddGubun"
        Me.cmbAddGubun.Size = New System.Drawing.Size(121, 21)
        Me.cmbAddGubun.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cmbAddGubun.TabIndex = 4
        'LabelX5
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(201, 4)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(58, 21)
        Me.LabelX5.TabIndex = 3
        Me.LabelX5.Text = "구분선택"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        'cmbBs
        Me.cmbBs.DisplayMember = "Text"
        Me.cmbBs.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbBs.FormattingEnabled = True
        Me.cmbBs.ItemHeight = 15
        Me.cmbBs.Location = New System.Drawing.Point(65, 4)
        Me.cmbBs.Name = "cmbBs"
        Me.cmbBs.Size = New System.Drawing.Size(121, 21)
        Me.cmbBs.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cmbBs.TabIndex = 2
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 4)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(58, 21)
        Me.LabelX3.TabIndex = 1
        Me.LabelX3.Text = "병동선택"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        'tabi추가처방
        Me.tabi추가처방.AttachedControl = Me.TabControlPanel1
        Me.tabi추가처방.Name = "tabi추가처방"
        Me.tabi추가처방.Text = "추가처방"
        'TabControlPanel4
        Me.TabControlPanel4.Controls.Add(Me.sprProgB)
        Me.TabControlPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(890, 452)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 13
        Me.TabControlPanel4.TabItem = Me.tabi의사지시기록
        'sprProgB
        Me.sprProgB.AccessibleDescription = "sprDC, Sheet1, Row 0, Column 0, "
        Me.sprProgB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprProgB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprProgB.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprProgB.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprProgB.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprProgB.Location = New System.Drawing.Point(1, 1)
        Me.sprProgB.Name = "sprProgB"
        Me.sprProgB.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprProgB_Sheet1})
        Me.sprProgB.Size = New System.Drawing.Size(888, 450)
        Me.sprProgB.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprProgB.TabIndex = 4
        Me.sprProgB.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprProgB.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprProgB.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        'sprProgB_Sheet1
        Me.sprProgB_Sheet1.Reset()
        Me.sprProgB_Sheet1.SheetName = "Sheet1"
        Me.sprProgB_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprProgB_Sheet1.ColumnCount = 4
        Me.sprProgB_Sheet1.RowCount = 1
        Me.sprProgB_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprProgB_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgB_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprProgB_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprProgB_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgB_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgB_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprProgB_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprProgB_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgB_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprProgB_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "송신자"
        Me.sprProgB_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "내용"
        Me.sprProgB_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "시간"
        Me.sprProgB_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgB_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprProgB_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprProgB_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgB_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProgB_Sheet1.Columns.Get(0).Label = "일자"
        Me.sprProgB_Sheet1.Columns.Get(0).Locked = True
        Me.sprProgB_Sheet1.Columns.Get(0).Tag = "일자"
        Me.sprProgB_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProgB_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprProgB_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprProgB_Sheet1.Columns.Get(1).Label = "송신자"
        Me.sprProgB_Sheet1.Columns.Get(1).Locked = True
        Me.sprProgB_Sheet1.Columns.Get(1).Tag = "송신자"
        Me.sprProgB_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProgB_Sheet1.Columns.Get(1).Width = 70.0!
        TextCellType2.Multiline = True
        TextCellType2.WordWrap = True
        Me.sprProgB_Sheet1.Columns.Get(2).CellType = TextCellType2
        Me.sprProgB_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprProgB_Sheet1.Columns.Get(2).Label = "내용"
        Me.sprProgB_Sheet1.Columns.Get(2).Locked = True
        Me.sprProgB_Sheet1.Columns.Get(2).Tag = "내용"
        Me.sprProgB_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProgB_Sheet1.Columns.Get(2).Width = 575.0!
        Me.sprProgB_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProgB_Sheet1.Columns.Get(3).Label = "시간"
        Me.sprProgB_Sheet1.Columns.Get(3).Locked = True
        Me.sprProgB_Sheet1.Columns.Get(3).Tag = "시간"
        Me.sprProgB_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProgB_Sheet1.Columns.Get(3).Width = 120.0!
        Me.sprProgB_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.DefaultStyle.Locked = False
        Me.sprProgB_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprProgB_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgB_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprProgB_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprProgB_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgB_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgB_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprProgB_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprProgB_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgB_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprProgB_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgB_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprProgB_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprProgB_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgB_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgB_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgB_Sheet1.SheetCornerStyle.Locked = False
        Me.sprProgB_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprProgB_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgB_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgB_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'tabi의사지시기록
        Me.tabi의사지시기록.AttachedControl = Me.TabControlPanel4
        Me.tabi의사지시기록.Name = "tabi의사지시기록"
        Me.tabi의사지시기록.Text = "의사지시기록"
        'TabControlPanel3
        Me.TabControlPanel3.Controls.Add(Me.sprProgA)
        Me.TabControlPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(890, 452)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 9
        Me.TabControlPanel3.TabItem = Me.tabi경과기록
        'sprProgA
        Me.sprProgA.AccessibleDescription = "sprDC, Sheet1, Row 0, Column 0, "
        Me.sprProgA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprProgA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprProgA.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprProgA.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprProgA.HorizontalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprProgA.Location = New System.Drawing.Point(1, 1)
        Me.sprProgA.Name = "sprProgA"
        Me.sprProgA.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprProgA_Sheet1})
        Me.sprProgA.Size = New System.Drawing.Size(888, 450)
        Me.sprProgA.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprProgA.TabIndex = 3
        Me.sprProgA.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprProgA.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprProgA.VerticalScrollBar.Renderer = FlatScrollBarRenderer4
        'sprProgA_Sheet1
        Me.sprProgA_Sheet1.Reset()
        Me.sprProgA_Sheet1.SheetName = "Sheet1"
        Me.sprProgA_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprProgA_Sheet1.ColumnCount = 4
        Me.sprProgA_Sheet1.RowCount = 1
        Me.sprProgA_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprProgA_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgA_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprProgA_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprProgA_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgA_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgA_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprProgA_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprProgA_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgA_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprProgA_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "송신자"
        Me.sprProgA_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "내용"
        Me.sprProgA_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "시간"
        Me.sprProgA_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgA_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprProgA_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprProgA_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgA_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProgA_Sheet1.Columns.Get(0).Label = "일자"
        Me.sprProgA_Sheet1.Columns.Get(0).Locked = True
        Me.sprProgA_Sheet1.Columns.Get(0).Tag = "일자"
        Me.sprProgA_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProgA_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprProgA_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprProgA_Sheet1.Columns.Get(1).Label = "송신자"
        Me.sprProgA_Sheet1.Columns.Get(1).Locked = True
        Me.sprProgA_Sheet1.Columns.Get(1).Tag = "송신자"
        Me.sprProgA_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProgA_Sheet1.Columns.Get(1).Width = 70.0!
        TextCellType3.Multiline = True
        TextCellType3.WordWrap = True
        Me.sprProgA_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.sprProgA_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprProgA_Sheet1.Columns.Get(2).Label = "내용"
        Me.sprProgA_Sheet1.Columns.Get(2).Locked = True
        Me.sprProgA_Sheet1.Columns.Get(2).Tag = "내용"
        Me.sprProgA_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProgA_Sheet1.Columns.Get(2).Width = 575.0!
        Me.sprProgA_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProgA_Sheet1.Columns.Get(3).Label = "시간"
        Me.sprProgA_Sheet1.Columns.Get(3).Locked = True
        Me.sprProgA_Sheet1.Columns.Get(3).Tag = "시간"
        Me.sprProgA_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProgA_Sheet1.Columns.Get(3).Width = 120.0!
        Me.sprProgA_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.DefaultStyle.Locked = False
        Me.sprProgA_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprProgA_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgA_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprProgA_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprProgA_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgA_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgA_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprProgA_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprProgA_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgA_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprProgA_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgA_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprProgA_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprProgA_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgA_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprProgA_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgA_Sheet1.SheetCornerStyle.Locked = False
        Me.sprProgA_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprProgA_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprProgA_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprProgA_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'tabi경과기록
        Me.tabi경과기록.AttachedControl = Me.TabControlPanel3
        Me.tabi경과기록.Name = "tabi경과기록"
        Me.tabi경과기록.Text = "경과기록"
        'TabControlPanel2
        Me.TabControlPanel2.Controls.Add(Me.sprDC)
        Me.TabControlPanel2.Controls.Add(Me.Panel1)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(890, 452)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 5
        Me.TabControlPanel2.TabItem = Me.tabiDC처방
        'sprDC
        Me.sprDC.AccessibleDescription = "sprDC, Sheet1, Row 0, Column 0, "
        Me.sprDC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprDC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprDC.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprDC.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprDC.HorizontalScrollBar.Renderer = FlatScrollBarRenderer5
        Me.sprDC.Location = New System.Drawing.Point(1, 30)
        Me.sprDC.Name = "sprDC"
        Me.sprDC.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprDC_Sheet1})
        Me.sprDC.Size = New System.Drawing.Size(888, 421)
        Me.sprDC.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprDC.TabIndex = 2
        Me.sprDC.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprDC.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprDC.VerticalScrollBar.Renderer = FlatScrollBarRenderer6
        'sprDC_Sheet1
        Me.sprDC_Sheet1.Reset()
        Me.sprDC_Sheet1.SheetName = "Sheet1"
        Me.sprDC_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprDC_Sheet1.ColumnCount = 4
        Me.sprDC_Sheet1.RowCount = 1
        Me.sprDC_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprDC_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDC_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprDC_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprDC_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprDC_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDC_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprDC_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprDC_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprDC_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprDC_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "송신자"
        Me.sprDC_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "D/C처방내역"
        Me.sprDC_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "시간"
        Me.sprDC_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDC_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprDC_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprDC_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprDC_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDC_Sheet1.Columns.Get(0).Label = "일자"
        Me.sprDC_Sheet1.Columns.Get(0).Locked = True
        Me.sprDC_Sheet1.Columns.Get(0).Tag = "일자"
        Me.sprDC_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDC_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprDC_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDC_Sheet1.Columns.Get(1).Label = "송신자"
        Me.sprDC_Sheet1.Columns.Get(1).Locked = True
        Me.sprDC_Sheet1.Columns.Get(1).Tag = "송신자"
        Me.sprDC_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDC_Sheet1.Columns.Get(1).Width = 70.0!
        TextCellType4.Multiline = True
        TextCellType4.WordWrap = True
        Me.sprDC_Sheet1.Columns.Get(2).CellType = TextCellType4
        Me.sprDC_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDC_Sheet1.Columns.Get(2).Label = "D/C처방내역"
        Me.sprDC_Sheet1.Columns.Get(2).Locked = True
        Me.sprDC_Sheet1.Columns.Get(2).Tag = "D/C처방내역"
        Me.sprDC_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDC_Sheet1.Columns.Get(2).Width = 575.0!
        Me.sprDC_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDC_Sheet1.Columns.Get(3).Label = "시간"
        Me.sprDC_Sheet1.Columns.Get(3).Locked = True
        Me.sprDC_Sheet1.Columns.Get(3).Tag = "시간"
        Me.sprDC_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDC_Sheet1.Columns.Get(3).Width = 120.0!
        Me.sprDC_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.DefaultStyle.Locked = False
        Me.sprDC_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprDC_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDC_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprDC_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprDC_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprDC_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDC_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprDC_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprDC_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprDC_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprDC_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDC_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprDC_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprDC_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprDC_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDC_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDC_Sheet1.SheetCornerStyle.Locked = False
        Me.sprDC_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprDC_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprDC_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[On]
        Me.sprDC_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.cmbDcBs)
        Me.Panel1.Controls.Add(Me.LabelX4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(888, 29)
        Me.Panel1.TabIndex = 8
        'cmbDcBs
        Me.cmbDcBs.DisplayMember = "Text"
        Me.cmbDcBs.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDcBs.FormattingEnabled = True
        Me.cmbDcBs.ItemHeight = 15
        Me.cmbDcBs.Location = New System.Drawing.Point(65, 4)
        Me.cmbDcBs.Name = "cmbDcBs"
        Me.cmbDcBs.Size = New System.Drawing.Size(121, 21)
        Me.cmbDcBs.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cmbDcBs.TabIndex = 2
        'LabelX4
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(3, 4)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(58, 21)
        Me.LabelX4.TabIndex = 1
        Me.LabelX4.Text = "병동선택"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        'tabiDC처방
        Me.tabiDC처방.AttachedControl = Me.TabControlPanel2
        Me.tabiDC처방.Name = "tabiDC처방"
        Me.tabiDC처방.Text = "D/C처방"
        'frmOrderChang
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(890, 535)
        Me.Controls.Add(Me.tab)
        Me.Controls.Add(Me.bar)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOrderChang"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "처방 변경내역 조회"
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.dtiEymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiSymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.sprAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprAdd_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBD.ResumeLayout(False)
        Me.TabControlPanel4.ResumeLayout(False)
        CType(Me.sprProgB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprProgB_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel3.ResumeLayout(False)
        CType(Me.sprProgA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprProgA_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel2.ResumeLayout(False)
        CType(Me.sprDC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprDC_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents dtiEymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtiSymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtChart As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents bar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents btnCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents tab As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents sprAdd As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprAdd_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents pnlBD As System.Windows.Forms.Panel
    Friend WithEvents cmbBs As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabi추가처방 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents sprDC As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprDC_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents tabiDC처방 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents sprProgA As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprProgA_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents tabi경과기록 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi의사지시기록 As DevComponents.DotNetBar.TabItem
    Friend WithEvents sprProgB As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprProgB_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbDcBs As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbAddGubun As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
End Class
