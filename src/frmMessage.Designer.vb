Partial Class frmMessage
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim FlatScrollBarRenderer5 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer6 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessage))
        Me.tabMessage = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.sprMe = New FarPoint.Win.Spread.FpSpread()
        Me.sprMe_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.MenuBar = New DevComponents.DotNetBar.ContextMenuBar()
        Me.btnMsgPopup = New DevComponents.DotNetBar.ButtonItem()
        Me.btnSelectS = New DevComponents.DotNetBar.ButtonItem()
        Me.btnSelectD = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAllS = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAllD = New DevComponents.DotNetBar.ButtonItem()
        Me.btnBlockS = New DevComponents.DotNetBar.ButtonItem()
        Me.btnBlockD = New DevComponents.DotNetBar.ButtonItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtNeyong = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.BtnDeliver = New DevComponents.DotNetBar.ButtonX()
        Me.BtnAnswer = New DevComponents.DotNetBar.ButtonX()
        Me.txtSender = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.txtNeyong1 = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.btnOk = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtComputer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtUser = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.sprComputer = New FarPoint.Win.Spread.FpSpread()
        Me.sprComputer_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprComputer_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.pnlBuseo = New System.Windows.Forms.Panel()
        Me.cmbsebu = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.cmbBu = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.tabGubun = New DevComponents.DotNetBar.TabStrip()
        Me.cc부서항목 = New pelnodexControls.ComboCheckList()
        Me.TabItem7 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.tabiId = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.sprMessage = New FarPoint.Win.Spread.FpSpread()
        Me.sprMessage_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSearchText = New DevExpress.XtraEditors.TextEdit()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.optOpenNot = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optOpen = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optOpenAll = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.optSend = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optReceive = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.btnSeek = New DevComponents.DotNetBar.ButtonX()
        Me.dtpEymd = New System.Windows.Forms.DateTimePicker()
        Me.dtpSymd = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ctmsReply = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.쪽지전송 = New System.Windows.Forms.ToolStripMenuItem()
        Me.쪽지복사하기 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.tabMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMessage.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.sprMe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprMe_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.sprComputer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprComputer_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprComputer_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBuseo.SuspendLayout()
        Me.tabGubun.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        CType(Me.sprMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprMessage_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.txtSearchText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        Me.ctmsReply.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMessage
        '
        Me.tabMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.tabMessage.CanReorderTabs = False
        Me.tabMessage.Controls.Add(Me.TabControlPanel1)
        Me.tabMessage.Controls.Add(Me.TabControlPanel2)
        Me.tabMessage.Controls.Add(Me.TabControlPanel3)
        Me.tabMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMessage.Location = New System.Drawing.Point(0, 0)
        Me.tabMessage.Name = "tabMessage"
        Me.tabMessage.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabMessage.SelectedTabIndex = 0
        Me.tabMessage.Size = New System.Drawing.Size(834, 532)
        Me.tabMessage.TabIndex = 1
        Me.tabMessage.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tabMessage.Tabs.Add(Me.TabItem1)
        Me.tabMessage.Tabs.Add(Me.TabItem2)
        Me.tabMessage.Tabs.Add(Me.TabItem3)
        Me.tabMessage.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.Splitter2)
        Me.TabControlPanel1.Controls.Add(Me.sprMe)
        Me.TabControlPanel1.Controls.Add(Me.MenuBar)
        Me.TabControlPanel1.Controls.Add(Me.Panel1)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(834, 506)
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
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Location = New System.Drawing.Point(1, 240)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(832, 3)
        Me.Splitter2.TabIndex = 72
        Me.Splitter2.TabStop = False
        '
        'sprMe
        '
        Me.sprMe.AccessibleDescription = "sprMe, Sheet1, Row 0, Column 0, "
        Me.sprMe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprMe.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprMe.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprMe.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprMe.Location = New System.Drawing.Point(1, 1)
        Me.sprMe.Name = "sprMe"
        Me.sprMe.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprMe_Sheet1})
        Me.sprMe.Size = New System.Drawing.Size(832, 242)
        Me.sprMe.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprMe.TabIndex = 3
        Me.sprMe.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprMe.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprMe.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprMe_Sheet1
        '
        Me.sprMe_Sheet1.Reset()
        Me.sprMe_Sheet1.SheetName = "Sheet1"
        Me.sprMe_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        With Me.sprMe_Sheet1
            .ColumnCount = 7
            .RowCount = 10
            .ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
            .ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnFooter.DefaultStyle.Locked = False
            .ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
            .ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
            .ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnFooterSheetCornerStyle.Locked = False
            .ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
            .ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            Me.sprMe_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "개봉"
            Me.sprMe_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "발신처"
            Me.sprMe_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "도착일자"
            Me.sprMe_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "도착시간"
            Me.sprMe_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "내용"
            Me.sprMe_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Gubun"
            Me.sprMe_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "발신ID"
            .ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnHeader.DefaultStyle.Locked = False
            .ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
            .ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .Columns.Get(0).CellType = CheckBoxCellType1
            .Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Columns.Get(0).Label = "개봉"
            .Columns.Get(0).Tag = "개봉"
            .Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(0).Width = 37.0!
            .Columns.Get(1).CellType = TextCellType1
            .Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Columns.Get(1).Label = "발신처"
            .Columns.Get(1).Locked = True
            .Columns.Get(1).Tag = "발신처"
            .Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(1).Width = 120.0!
            .Columns.Get(2).CellType = TextCellType2
            .Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Columns.Get(2).Label = "도착일자"
            .Columns.Get(2).Locked = True
            .Columns.Get(2).Tag = "도착일자"
            .Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(2).Width = 70.0!
            .Columns.Get(3).CellType = TextCellType3
            .Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Columns.Get(3).Label = "도착시간"
            .Columns.Get(3).Locked = True
            .Columns.Get(3).Tag = "도착시간"
            .Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(3).Width = 70.0!
            TextCellType4.MaxLength = 99999
            TextCellType4.Multiline = True
            TextCellType4.WordWrap = True
            .Columns.Get(4).CellType = TextCellType4
            .Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Columns.Get(4).Label = "내용"
            .Columns.Get(4).Locked = True
            .Columns.Get(4).Tag = "내용"
            .Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(4).Width = 418.0!
            .Columns.Get(5).CellType = TextCellType5
            .Columns.Get(5).Label = "Gubun"
            .Columns.Get(5).Locked = True
            .Columns.Get(5).Tag = "Gubun"
            .Columns.Get(6).CellType = TextCellType6
            .Columns.Get(6).Label = "발신ID"
            .Columns.Get(6).Tag = "발신ID"
            .DefaultStyle.BackColor = System.Drawing.Color.Empty
            .DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .DefaultStyle.Locked = False
            .DefaultStyle.Parent = "DataAreaDefault"
            .FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .FilterBar.DefaultStyle.Locked = False
            .FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
            .FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
            .FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
            .FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .FilterBarHeaderStyle.Locked = False
            .FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
            .FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.Columns.Default.Resizable = False
            .RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .RowHeader.DefaultStyle.Locked = False
            .RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
            .RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .SheetCornerStyle.BackColor = System.Drawing.Color.Empty
            .SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
            .SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .SheetCornerStyle.Locked = False
            .SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
            .SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        End With
        Me.sprMe_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'MenuBar
        '
        Me.MenuBar.AntiAlias = True
        Me.MenuBar.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.MenuBar.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.MenuBar.IsMaximized = False
        Me.MenuBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnMsgPopup})
        Me.MenuBar.Location = New System.Drawing.Point(452, 55)
        Me.MenuBar.Name = "MenuBar"
        Me.MenuBar.Size = New System.Drawing.Size(209, 27)
        Me.MenuBar.Stretch = True
        Me.MenuBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MenuBar.TabIndex = 71
        Me.MenuBar.TabStop = False
        Me.MenuBar.Text = "ContextMenuBar1"
        '
        'btnMsgPopup
        '
        Me.btnMsgPopup.AutoExpandOnClick = True
        Me.btnMsgPopup.Name = "btnMsgPopup"
        Me.btnMsgPopup.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnSelectS, Me.btnSelectD, Me.btnAllS, Me.btnAllD, Me.btnBlockS, Me.btnBlockD})
        Me.btnMsgPopup.Text = "메일팝업"
        '
        'btnSelectS
        '
        Me.btnSelectS.Name = "btnSelectS"
        Me.btnSelectS.Text = "선택저장"
        '
        'btnSelectD
        '
        Me.btnSelectD.Name = "btnSelectD"
        Me.btnSelectD.Text = "선택삭제"
        '
        'btnAllS
        '
        Me.btnAllS.BeginGroup = True
        Me.btnAllS.Name = "btnAllS"
        Me.btnAllS.Text = "전체저장"
        '
        'btnAllD
        '
        Me.btnAllD.Name = "btnAllD"
        Me.btnAllD.Text = "전체삭제"
        '
        'btnBlockS
        '
        Me.btnBlockS.BeginGroup = True
        Me.btnBlockS.Name = "btnBlockS"
        Me.btnBlockS.Text = "블럭저장"
        '
        'btnBlockD
        '
        Me.btnBlockD.Name = "btnBlockD"
        Me.btnBlockD.Text = "블럭삭제"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.txtNeyong)
        Me.Panel1.Controls.Add(Me.PanelEx1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(1, 243)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(832, 262)
        Me.Panel1.TabIndex = 2
        '
        'txtNeyong
        '
        Me.txtNeyong.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.txtNeyong.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNeyong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNeyong.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNeyong.Location = New System.Drawing.Point(0, 39)
        Me.txtNeyong.Name = "txtNeyong"
        Me.txtNeyong.Rtf = "{\rtf1\ansi\ansicpg949\deff0\nouicompat\deflang1033\deflangfe1042{\fonttbl{\f0\fnil\f" &
    "charset129 \'b1\'bc\'b8\'b2;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{\*\generator Riched20 10.0.22621}\viewkind4\uc1 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\pard\f0\fs18\lang1042\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtNeyong.Size = New System.Drawing.Size(832, 223)
        Me.txtNeyong.TabIndex = 4
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.BtnDeliver)
        Me.PanelEx1.Controls.Add(Me.BtnAnswer)
        Me.PanelEx1.Controls.Add(Me.txtSender)
        Me.PanelEx1.Controls.Add(Me.LabelX2)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(832, 39)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'BtnDeliver
        '
        Me.BtnDeliver.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnDeliver.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnDeliver.Location = New System.Drawing.Point(535, 7)
        Me.BtnDeliver.Name = "BtnDeliver"
        Me.BtnDeliver.Size = New System.Drawing.Size(90, 23)
        Me.BtnDeliver.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnDeliver.Symbol = ChrW(&HF003)
        Me.BtnDeliver.SymbolColor = System.Drawing.Color.DodgerBlue
        Me.BtnDeliver.SymbolSize = 15.0!
        Me.BtnDeliver.TabIndex = 4
        Me.BtnDeliver.Text = "전달&D"
        '
        'BtnAnswer
        '
        Me.BtnAnswer.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnAnswer.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BtnAnswer.Location = New System.Drawing.Point(439, 7)
        Me.BtnAnswer.Name = "BtnAnswer"
        Me.BtnAnswer.Size = New System.Drawing.Size(90, 23)
        Me.BtnAnswer.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnAnswer.Symbol = ChrW(&HF003)
        Me.BtnAnswer.SymbolColor = System.Drawing.Color.DodgerBlue
        Me.BtnAnswer.SymbolSize = 15.0!
        Me.BtnAnswer.TabIndex = 3
        Me.BtnAnswer.Text = "답장&R"
        '
        'txtSender
        '
        Me.txtSender.BackColor = System.Drawing.Color.White
        Me.txtSender.Border.Class = "TextBoxBorder"
        Me.txtSender.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSender.DisabledBackColor = System.Drawing.Color.White
        Me.txtSender.ForeColor = System.Drawing.Color.Black
        Me.txtSender.Location = New System.Drawing.Point(249, 8)
        Me.txtSender.Name = "txtSender"
        Me.txtSender.PreventEnterBeep = True
        Me.txtSender.Size = New System.Drawing.Size(186, 21)
        Me.txtSender.TabIndex = 2
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("돋움체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(191, 6)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(77, 27)
        Me.LabelX2.TabIndex = 1
        Me.LabelX2.Text = "발신처 :"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("돋움체", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.FontBold = True
        Me.LabelX1.Location = New System.Drawing.Point(10, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(77, 27)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "쪽지내용"
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "쪽지확인"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.txtNeyong1)
        Me.TabControlPanel2.Controls.Add(Me.Panel7)
        Me.TabControlPanel2.Controls.Add(Me.GroupBox1)
        Me.TabControlPanel2.Controls.Add(Me.Splitter1)
        Me.TabControlPanel2.Controls.Add(Me.Panel3)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(834, 506)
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
        'txtNeyong1
        '
        Me.txtNeyong1.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.txtNeyong1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNeyong1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNeyong1.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNeyong1.Location = New System.Drawing.Point(402, 35)
        Me.txtNeyong1.Name = "txtNeyong1"
        Me.txtNeyong1.Rtf = "{\rtf1\ansi\ansicpg949\deff0\nouicompat\deflang1033\deflangfe1042{\fonttbl{\f0\fnil\f" &
    "charset129 \'b1\'bc\'b8\'b2;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{\*\generator Riched20 10.0.22621}\viewkind4\uc1 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\pard\f0\fs18\lang1042\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtNeyong1.Size = New System.Drawing.Size(431, 385)
        Me.txtNeyong1.TabIndex = 7
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.btnCancel)
        Me.Panel7.Controls.Add(Me.btnOk)
        Me.Panel7.Controls.Add(Me.LabelX3)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(402, 1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(431, 34)
        Me.Panel7.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnCancel.Location = New System.Drawing.Point(341, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(77, 25)
        Me.btnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCancel.Symbol = ChrW(&HF01E)
        Me.btnCancel.SymbolSize = 15.0!
        Me.btnCancel.TabIndex = 34
        Me.btnCancel.Text = "취소(&C)"
        '
        'btnOk
        '
        Me.btnOk.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnOk.Location = New System.Drawing.Point(262, 4)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(78, 25)
        Me.btnOk.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOk.Symbol = ChrW(&HF003)
        Me.btnOk.SymbolColor = System.Drawing.Color.DodgerBlue
        Me.btnOk.SymbolSize = 15.0!
        Me.btnOk.TabIndex = 33
        Me.btnOk.Text = "발송(&S)"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX3.Location = New System.Drawing.Point(11, 8)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(184, 19)
        Me.LabelX3.Symbol = ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 32
        Me.LabelX3.Text = "쪽지 내용을 작성하세요.."
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.LabelX4)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Location = New System.Drawing.Point(402, 420)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(431, 85)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "안     내"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX4.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelX4.Location = New System.Drawing.Point(3, 17)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(425, 65)
        Me.LabelX4.TabIndex = 0
        Me.LabelX4.Text = "쪽지를 보낼 수신인에 체크하고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "쪽지내용을 작성한 다음 발송을 누르세요."
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(399, 1)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 504)
        Me.Splitter1.TabIndex = 3
        Me.Splitter1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtComputer)
        Me.Panel3.Controls.Add(Me.txtUser)
        Me.Panel3.Controls.Add(Me.sprComputer)
        Me.Panel3.Controls.Add(Me.pnlBuseo)
        Me.Panel3.Controls.Add(Me.tabGubun)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(398, 504)
        Me.Panel3.TabIndex = 2
        '
        'txtComputer
        '
        Me.txtComputer.Border.Class = "TextBoxBorder"
        Me.txtComputer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtComputer.Location = New System.Drawing.Point(255, 56)
        Me.txtComputer.Name = "txtComputer"
        Me.txtComputer.PreventEnterBeep = True
        Me.txtComputer.Size = New System.Drawing.Size(103, 21)
        Me.txtComputer.TabIndex = 10
        Me.txtComputer.Visible = False
        '
        'txtUser
        '
        Me.txtUser.Border.Class = "TextBoxBorder"
        Me.txtUser.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUser.Location = New System.Drawing.Point(165, 56)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.PreventEnterBeep = True
        Me.txtUser.Size = New System.Drawing.Size(100, 21)
        Me.txtUser.TabIndex = 9
        Me.txtUser.Visible = False
        '
        'sprComputer
        '
        Me.sprComputer.AccessibleDescription = "sprComputer, Sheet2, Row 0, Column 0, "
        Me.sprComputer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprComputer.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprComputer.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprComputer.HorizontalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprComputer.Location = New System.Drawing.Point(0, 54)
        Me.sprComputer.Name = "sprComputer"
        Me.sprComputer.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprComputer_Sheet1, Me.sprComputer_Sheet2})
        Me.sprComputer.Size = New System.Drawing.Size(398, 450)
        Me.sprComputer.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprComputer.TabIndex = 8
        Me.sprComputer.TabStripInsertTab = False
        Me.sprComputer.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.sprComputer.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprComputer.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprComputer.VerticalScrollBar.Renderer = FlatScrollBarRenderer4
        Me.sprComputer.ActiveSheetIndex = 1
        '
        'sprComputer_Sheet1
        '
        Me.sprComputer_Sheet1.Reset()
        Me.sprComputer_Sheet1.SheetName = "Sheet1"
        Me.sprComputer_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        With Me.sprComputer_Sheet1
            .ColumnCount = 4
            .RowCount = 10
            .ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
            .ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnFooter.DefaultStyle.Locked = False
            .ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
            .ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
            .ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnFooterSheetCornerStyle.Locked = False
            .ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
            .ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            Me.sprComputer_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
            Me.sprComputer_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "부서"
            Me.sprComputer_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "수신ID"
            Me.sprComputer_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "수신자명"
            .ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnHeader.DefaultStyle.Locked = False
            .ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
            .ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .Columns.Get(0).CellType = CheckBoxCellType2
            .Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Columns.Get(0).Label = "C"
            .Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(0).Width = 33.0!
            .Columns.Get(1).CellType = TextCellType7
            .Columns.Get(1).Label = "부서"
            .Columns.Get(1).Locked = True
            .Columns.Get(1).Width = 93.0!
            .Columns.Get(2).CellType = TextCellType8
            .Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Columns.Get(2).Label = "수신ID"
            .Columns.Get(2).Locked = True
            .Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(2).Width = 100.0!
            .Columns.Get(3).CellType = TextCellType9
            .Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Columns.Get(3).Label = "수신자명"
            .Columns.Get(3).Locked = True
            .Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(3).Width = 119.0!
            .DefaultStyle.BackColor = System.Drawing.Color.Empty
            .DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .DefaultStyle.Locked = False
            .DefaultStyle.Parent = "DataAreaDefault"
            .FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .FilterBar.DefaultStyle.Locked = False
            .FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
            .FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
            .FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
            .FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .FilterBarHeaderStyle.Locked = False
            .FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
            .FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
            .RowHeader.Columns.Default.Resizable = False
            .RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .RowHeader.DefaultStyle.Locked = False
            .RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
            .RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .SheetCornerStyle.BackColor = System.Drawing.Color.Empty
            .SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
            .SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .SheetCornerStyle.Locked = False
            .SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
            .SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        End With
        Me.sprComputer_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprComputer_Sheet2
        '
        Me.sprComputer_Sheet2.Reset()
        Me.sprComputer_Sheet2.SheetName = "Sheet2"
        Me.sprComputer_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        With Me.sprComputer_Sheet2
            .ColumnCount = 4
            .RowCount = 10
            .ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
            .Cells.Get(2, 3).CellType = TextCellType10
            .ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnFooter.DefaultStyle.Locked = False
            .ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
            .ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
            .ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnFooterSheetCornerStyle.Locked = False
            .ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
            .ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            Me.sprComputer_Sheet2.ColumnHeader.Cells.Get(0, 0).Value = "C"
            Me.sprComputer_Sheet2.ColumnHeader.Cells.Get(0, 1).Value = "부서"
            Me.sprComputer_Sheet2.ColumnHeader.Cells.Get(0, 2).Value = "사용자명"
            Me.sprComputer_Sheet2.ColumnHeader.Cells.Get(0, 3).Value = "컴퓨터명"
            .ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnHeader.DefaultStyle.Locked = False
            .ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
            .ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .Columns.Get(0).CellType = CheckBoxCellType3
            .Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Columns.Get(0).Label = "C"
            .Columns.Get(0).Tag = "C"
            .Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(0).Width = 33.0!
            .Columns.Get(1).CellType = TextCellType11
            .Columns.Get(1).Label = "부서"
            .Columns.Get(1).Locked = True
            .Columns.Get(1).Width = 95.0!
            .Columns.Get(2).CellType = TextCellType12
            .Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Columns.Get(2).Label = "사용자명"
            .Columns.Get(2).Locked = True
            .Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(2).Width = 89.0!
            .Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Columns.Get(3).Label = "컴퓨터명"
            .Columns.Get(3).Locked = True
            .Columns.Get(3).Tag = "컴퓨터명"
            .Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
            .Columns.Get(3).Width = 266.0!
            .DefaultStyle.BackColor = System.Drawing.Color.Empty
            .DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .DefaultStyle.Locked = False
            .DefaultStyle.Parent = "DataAreaDefault"
            .FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .FilterBar.DefaultStyle.Locked = False
            .FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
            .FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
            .FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
            .FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .FilterBarHeaderStyle.Locked = False
            .FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
            .FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
            .RowHeader.Columns.Default.Resizable = False
            .RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .RowHeader.DefaultStyle.Locked = False
            .RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
            .RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .SheetCornerStyle.BackColor = System.Drawing.Color.Empty
            .SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
            .SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .SheetCornerStyle.Locked = False
            .SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
            .SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        End With
        Me.sprComputer_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'pnlBuseo
        '
        Me.pnlBuseo.BackColor = System.Drawing.Color.White
        Me.pnlBuseo.Controls.Add(Me.cmbsebu)
        Me.pnlBuseo.Controls.Add(Me.LabelX7)
        Me.pnlBuseo.Controls.Add(Me.cmbBu)
        Me.pnlBuseo.Controls.Add(Me.LabelX5)
        Me.pnlBuseo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBuseo.Location = New System.Drawing.Point(0, 23)
        Me.pnlBuseo.Name = "pnlBuseo"
        Me.pnlBuseo.Size = New System.Drawing.Size(398, 31)
        Me.pnlBuseo.TabIndex = 1
        '
        'cmbsebu
        '
        Me.cmbsebu.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbsebu.DropDownHeight = 200
        Me.cmbsebu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsebu.ForeColor = System.Drawing.Color.Black
        Me.cmbsebu.FormattingEnabled = True
        Me.cmbsebu.IntegralHeight = False
        Me.cmbsebu.ItemHeight = 16
        Me.cmbsebu.Location = New System.Drawing.Point(256, 3)
        Me.cmbsebu.Name = "cmbsebu"
        Me.cmbsebu.Size = New System.Drawing.Size(117, 22)
        Me.cmbsebu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbsebu.TabIndex = 35
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX7.Location = New System.Drawing.Point(182, 5)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(84, 19)
        Me.LabelX7.Symbol = ChrW(&HF0DA)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 36
        Me.LabelX7.Text = "세부부서"
        '
        'cmbBu
        '
        Me.cmbBu.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbBu.DropDownHeight = 200
        Me.cmbBu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBu.ForeColor = System.Drawing.Color.Black
        Me.cmbBu.FormattingEnabled = True
        Me.cmbBu.IntegralHeight = False
        Me.cmbBu.ItemHeight = 16
        Me.cmbBu.Location = New System.Drawing.Point(50, 3)
        Me.cmbBu.Name = "cmbBu"
        Me.cmbBu.Size = New System.Drawing.Size(129, 22)
        Me.cmbBu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbBu.TabIndex = 33
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX5.Location = New System.Drawing.Point(3, 6)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(57, 19)
        Me.LabelX5.Symbol = ChrW(&HF0DA)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 34
        Me.LabelX5.Text = "부서"
        '
        'tabGubun
        '
        Me.tabGubun.AutoSelectAttachedControl = True
        Me.tabGubun.CanReorderTabs = True
        Me.tabGubun.CloseButtonVisible = False
        Me.tabGubun.Controls.Add(Me.cc부서항목)
        Me.tabGubun.Dock = System.Windows.Forms.DockStyle.Top
        Me.tabGubun.Location = New System.Drawing.Point(0, 0)
        Me.tabGubun.Name = "tabGubun"
        Me.tabGubun.SelectedTab = Me.tabiId
        Me.tabGubun.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabGubun.Size = New System.Drawing.Size(398, 23)
        Me.tabGubun.Style = DevComponents.DotNetBar.eTabStripStyle.OneNote
        Me.tabGubun.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Top
        Me.tabGubun.TabIndex = 0
        Me.tabGubun.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tabGubun.Tabs.Add(Me.tabiId)
        Me.tabGubun.Tabs.Add(Me.TabItem7)
        Me.tabGubun.Text = "TabStrip1"
        '
        'cc부서항목
        '
        Me.cc부서항목.BackColor = System.Drawing.Color.White
        Me.cc부서항목.BackgroundStyle.Class = "TextBoxBorder"
        Me.cc부서항목.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.cc부서항목.ButtonDropDown.Text = "부서항목"
        Me.cc부서항목.ButtonDropDown.Visible = True
        Me.cc부서항목.Location = New System.Drawing.Point(333, -1)
        Me.cc부서항목.Name = "cc부서항목"
        Me.cc부서항목.ReadOnly = True
        Me.cc부서항목.Set_AutoText = pelnodexControls.ComboCheckList.Set_AutoTextValues.None
        Me.cc부서항목.Set_DropDownWidth = 200
        Me.cc부서항목.Size = New System.Drawing.Size(64, 24)
        Me.cc부서항목.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cc부서항목.TabIndex = 72
        Me.cc부서항목.Text = ""
        '
        'TabItem7
        '
        Me.TabItem7.Name = "TabItem7"
        Me.TabItem7.Text = "컴퓨터별"
        '
        'tabiId
        '
        Me.tabiId.Name = "tabiId"
        Me.tabiId.Text = "아이디별"
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "쪽지보내기"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.sprMessage)
        Me.TabControlPanel3.Controls.Add(Me.Panel4)
        Me.TabControlPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(834, 506)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 9
        Me.TabControlPanel3.TabItem = Me.TabItem3
        '
        'sprMessage
        '
        Me.sprMessage.AccessibleDescription = "sprMessage, Sheet1, Row 0, Column 0, "
        Me.sprMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprMessage.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprMessage.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprMessage.HorizontalScrollBar.Renderer = FlatScrollBarRenderer5
        Me.sprMessage.Location = New System.Drawing.Point(1, 46)
        Me.sprMessage.Name = "sprMessage"
        Me.sprMessage.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprMessage_Sheet1})
        Me.sprMessage.Size = New System.Drawing.Size(832, 459)
        Me.sprMessage.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprMessage.TabIndex = 2
        Me.sprMessage.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprMessage.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprMessage.VerticalScrollBar.Renderer = FlatScrollBarRenderer6
        '
        'sprMessage_Sheet1
        '
        Me.sprMessage_Sheet1.Reset()
        Me.sprMessage_Sheet1.SheetName = "Sheet1"
        Me.sprMessage_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        With Me.sprMessage_Sheet1
            .ColumnCount = 6
            .RowCount = 10
            .ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
            .ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnFooter.DefaultStyle.Locked = False
            .ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
            .ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
            .ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnFooterSheetCornerStyle.Locked = False
            .ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
            .ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            Me.sprMessage_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "발신처"
            Me.sprMessage_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "수신처"
            Me.sprMessage_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "도착일자"
            Me.sprMessage_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "도착시간"
            Me.sprMessage_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "확인"
            Me.sprMessage_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "내용"
            .ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .ColumnHeader.DefaultStyle.Locked = False
            .ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
            .ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .Columns.Get(0).CellType = TextCellType13
            .Columns.Get(0).Label = "발신처"
            .Columns.Get(0).Locked = True
            .Columns.Get(0).Tag = "발신처"
            .Columns.Get(0).Width = 100.0!
            .Columns.Get(1).CellType = TextCellType14
            .Columns.Get(1).Label = "수신처"
            .Columns.Get(1).Locked = True
            .Columns.Get(1).Tag = "수신처"
            .Columns.Get(1).Width = 100.0!
            .Columns.Get(2).CellType = TextCellType15
            .Columns.Get(2).Label = "도착일자"
            .Columns.Get(2).Locked = True
            .Columns.Get(2).Tag = "도착일자"
            .Columns.Get(2).Width = 70.0!
            .Columns.Get(3).CellType = TextCellType16
            .Columns.Get(3).Label = "도착시간"
            .Columns.Get(3).Locked = True
            .Columns.Get(3).Tag = "도착시간"
            .Columns.Get(3).Width = 70.0!
            .Columns.Get(4).CellType = TextCellType17
            .Columns.Get(4).Label = "확인"
            .Columns.Get(4).Locked = True
            .Columns.Get(4).Tag = "확인"
            .Columns.Get(4).Width = 33.0!
            TextCellType18.MaxLength = 9999
            TextCellType18.Multiline = True
            TextCellType18.WordWrap = True
            .Columns.Get(5).CellType = TextCellType18
            .Columns.Get(5).Label = "내용"
            .Columns.Get(5).Locked = True
            .Columns.Get(5).Tag = "내용"
            .Columns.Get(5).Width = 402.0!
            .DefaultStyle.BackColor = System.Drawing.Color.Empty
            .DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .DefaultStyle.Locked = False
            .DefaultStyle.Parent = "DataAreaDefault"
            .FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .FilterBar.DefaultStyle.Locked = False
            .FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
            .FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
            .FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
            .FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .FilterBarHeaderStyle.Locked = False
            .FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
            .FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.Columns.Default.Resizable = False
            .RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
            .RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
            .RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .RowHeader.DefaultStyle.Locked = False
            .RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
            .RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
            .SheetCornerStyle.BackColor = System.Drawing.Color.Empty
            .SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
            .SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
            .SheetCornerStyle.Locked = False
            .SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
            .SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
            .SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        End With
        Me.sprMessage_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.StackPanel4)
        Me.Panel4.Controls.Add(Me.StackPanel3)
        Me.Panel4.Controls.Add(Me.StackPanel2)
        Me.Panel4.Controls.Add(Me.StackPanel1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(832, 45)
        Me.Panel4.TabIndex = 1
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.LabelControl2)
        Me.StackPanel4.Controls.Add(Me.txtSearchText)
        Me.StackPanel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.StackPanel4.Location = New System.Drawing.Point(306, 0)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(193, 45)
        Me.StackPanel4.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl2.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl2.ImageOptions.SvgImageSize = New System.Drawing.Size(8, 8)
        Me.LabelControl2.Location = New System.Drawing.Point(3, 16)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(39, 12)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "검색"
        '
        'txtSearchText
        '
        Me.txtSearchText.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtSearchText.Location = New System.Drawing.Point(48, 13)
        Me.txtSearchText.Name = "txtSearchText"
        Me.txtSearchText.Properties.NullText = "<empty>"
        Me.txtSearchText.Properties.NullValuePrompt = "내용1 내용2 ..."
        Me.txtSearchText.Size = New System.Drawing.Size(135, 18)
        Me.txtSearchText.TabIndex = 5
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.optOpenNot)
        Me.StackPanel3.Controls.Add(Me.optOpen)
        Me.StackPanel3.Controls.Add(Me.optOpenAll)
        Me.StackPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.StackPanel3.Location = New System.Drawing.Point(118, 0)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.StackPanel3.Size = New System.Drawing.Size(188, 45)
        Me.StackPanel3.TabIndex = 4
        '
        'optOpenNot
        '
        Me.optOpenNot.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optOpenNot.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optOpenNot.Location = New System.Drawing.Point(8, 9)
        Me.optOpenNot.Name = "optOpenNot"
        Me.optOpenNot.Size = New System.Drawing.Size(61, 27)
        Me.optOpenNot.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optOpenNot.TabIndex = 1
        Me.optOpenNot.Text = "미확인"
        '
        'optOpen
        '
        Me.optOpen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optOpen.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optOpen.Location = New System.Drawing.Point(75, 9)
        Me.optOpen.Name = "optOpen"
        Me.optOpen.Size = New System.Drawing.Size(51, 27)
        Me.optOpen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optOpen.TabIndex = 2
        Me.optOpen.Text = "확인"
        '
        'optOpenAll
        '
        Me.optOpenAll.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optOpenAll.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optOpenAll.Checked = True
        Me.optOpenAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.optOpenAll.CheckValue = "Y"
        Me.optOpenAll.Location = New System.Drawing.Point(132, 9)
        Me.optOpenAll.Name = "optOpenAll"
        Me.optOpenAll.Size = New System.Drawing.Size(51, 27)
        Me.optOpenAll.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optOpenAll.TabIndex = 3
        Me.optOpenAll.Text = "전체"
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.optSend)
        Me.StackPanel2.Controls.Add(Me.optReceive)
        Me.StackPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.StackPanel2.Location = New System.Drawing.Point(0, 0)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.StackPanel2.Size = New System.Drawing.Size(118, 45)
        Me.StackPanel2.TabIndex = 3
        '
        'optSend
        '
        Me.optSend.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optSend.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optSend.Checked = True
        Me.optSend.CheckState = System.Windows.Forms.CheckState.Checked
        Me.optSend.CheckValue = "Y"
        Me.optSend.Location = New System.Drawing.Point(8, 9)
        Me.optSend.Name = "optSend"
        Me.optSend.Size = New System.Drawing.Size(51, 27)
        Me.optSend.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optSend.TabIndex = 1
        Me.optSend.Text = "송신"
        '
        'optReceive
        '
        Me.optReceive.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optReceive.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optReceive.Location = New System.Drawing.Point(65, 9)
        Me.optReceive.Name = "optReceive"
        Me.optReceive.Size = New System.Drawing.Size(51, 27)
        Me.optReceive.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optReceive.TabIndex = 2
        Me.optReceive.Text = "수신"
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.btnSeek)
        Me.StackPanel1.Controls.Add(Me.dtpEymd)
        Me.StackPanel1.Controls.Add(Me.dtpSymd)
        Me.StackPanel1.Controls.Add(Me.LabelControl1)
        Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.StackPanel1.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.RightToLeft
        Me.StackPanel1.Location = New System.Drawing.Point(515, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(317, 45)
        Me.StackPanel1.TabIndex = 3
        '
        'btnSeek
        '
        Me.btnSeek.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSeek.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnSeek.Location = New System.Drawing.Point(244, 6)
        Me.btnSeek.Name = "btnSeek"
        Me.btnSeek.Size = New System.Drawing.Size(70, 33)
        Me.btnSeek.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSeek.Symbol = ChrW(&HF144)
        Me.btnSeek.SymbolSize = 15.0!
        Me.btnSeek.TabIndex = 34
        Me.btnSeek.Text = "조회"
        '
        'dtpEymd
        '
        Me.dtpEymd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpEymd.CalendarFont = New System.Drawing.Font("굴림", 9.0!)
        Me.dtpEymd.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.dtpEymd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEymd.Location = New System.Drawing.Point(148, 12)
        Me.dtpEymd.Name = "dtpEymd"
        Me.dtpEymd.Size = New System.Drawing.Size(90, 21)
        Me.dtpEymd.TabIndex = 3
        '
        'dtpSymd
        '
        Me.dtpSymd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpSymd.CalendarFont = New System.Drawing.Font("굴림", 9.0!)
        Me.dtpSymd.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.dtpSymd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpSymd.Location = New System.Drawing.Point(52, 12)
        Me.dtpSymd.Name = "dtpSymd"
        Me.dtpSymd.Size = New System.Drawing.Size(90, 21)
        Me.dtpSymd.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl1.ImageOptions.SvgImageSize = New System.Drawing.Size(8, 8)
        Me.LabelControl1.Location = New System.Drawing.Point(7, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 12)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "기간"
        '
        'TabItem3
        '
        Me.TabItem3.AttachedControl = Me.TabControlPanel3
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.Text = "송수신내역"
        '
        'ctmsReply
        '
        Me.ctmsReply.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.쪽지전송, Me.쪽지복사하기})
        Me.ctmsReply.Name = "ctmsSend"
        Me.ctmsReply.Size = New System.Drawing.Size(151, 48)
        '
        '쪽지전송
        '
        Me.쪽지전송.Name = "쪽지전송"
        Me.쪽지전송.Size = New System.Drawing.Size(150, 22)
        Me.쪽지전송.Text = "쪽지 전송"
        '
        '쪽지복사하기
        '
        Me.쪽지복사하기.Name = "쪽지복사하기"
        Me.쪽지복사하기.Size = New System.Drawing.Size(150, 22)
        Me.쪽지복사하기.Text = "쪽지 복사하기"
        '
        'frmMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 532)
        Me.Controls.Add(Me.tabMessage)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMessage"
        Me.Text = "쪽지"
        CType(Me.tabMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMessage.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.sprMe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprMe_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenuBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.sprComputer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprComputer_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprComputer_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBuseo.ResumeLayout(False)
        Me.pnlBuseo.PerformLayout()
        Me.tabGubun.ResumeLayout(False)
        Me.TabControlPanel3.ResumeLayout(False)
        CType(Me.sprMessage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprMessage_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        Me.StackPanel4.PerformLayout()
        CType(Me.txtSearchText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.StackPanel1.PerformLayout()
        Me.ctmsReply.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
