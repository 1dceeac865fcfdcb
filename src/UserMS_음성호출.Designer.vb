<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMS_음성호출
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
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim ListBoxCellType1 As FarPoint.Win.Spread.CellType.ListBoxCellType = New FarPoint.Win.Spread.CellType.ListBoxCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_음성호출))
        Me.sprJRforVC = New FarPoint.Win.Spread.FpSpread()
        Me.sprJRforVC_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprVoiceCall = New FarPoint.Win.Spread.FpSpread()
        Me.sprVoiceCall_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.txtComNum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.줄삭제ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnComAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.TextView1 = New TextView()
        CType(Me.sprJRforVC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprJRforVC_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprVoiceCall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprVoiceCall_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'sprJRforVC
        '
        Me.sprJRforVC.AccessibleDescription = ""
        Me.sprJRforVC.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJRforVC.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprJRforVC.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprJRforVC.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprJRforVC.Location = New System.Drawing.Point(353, 85)
        Me.TextInjecter1.SetMultiText(Me.sprJRforVC, Nothing)
        Me.sprJRforVC.Name = "sprJRforVC"
        Me.sprJRforVC.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprJRforVC_Sheet1})
        Me.sprJRforVC.Size = New System.Drawing.Size(200, 243)
        Me.sprJRforVC.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprJRforVC.TabIndex = 73
        Me.sprJRforVC.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJRforVC.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprJRforVC.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprJRforVC_Sheet1
        '
        Me.sprJRforVC_Sheet1.Reset()
        Me.sprJRforVC_Sheet1.SheetName = "Sheet1"
        Me.sprJRforVC_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprJRforVC_Sheet1.ColumnCount = 2
        Me.sprJRforVC_Sheet1.RowCount = 0
        Me.sprJRforVC_Sheet1.RowHeader.ColumnCount = 0
        Me.sprJRforVC_Sheet1.ActiveColumnIndex = -1
        Me.sprJRforVC_Sheet1.ActiveRowIndex = -1
        Me.sprJRforVC_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprJRforVC_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprJRforVC_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprJRforVC_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprJRforVC_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprJRforVC_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprJRforVC_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprJRforVC_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprJRforVC_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprJRforVC_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "코드"
        Me.sprJRforVC_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "진료실"
        Me.sprJRforVC_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprJRforVC_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprJRforVC_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprJRforVC_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprJRforVC_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.Columns.Get(0).Label = "코드"
        Me.sprJRforVC_Sheet1.Columns.Get(0).Tag = "코드"
        Me.sprJRforVC_Sheet1.Columns.Get(0).Width = 36.0!
        Me.sprJRforVC_Sheet1.Columns.Get(1).Label = "진료실"
        Me.sprJRforVC_Sheet1.Columns.Get(1).Tag = "진료실"
        Me.sprJRforVC_Sheet1.Columns.Get(1).Width = 141.0!
        Me.sprJRforVC_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.DefaultStyle.Locked = False
        Me.sprJRforVC_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprJRforVC_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprJRforVC_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprJRforVC_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprJRforVC_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprJRforVC_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprJRforVC_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprJRforVC_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprJRforVC_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprJRforVC_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprJRforVC_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprJRforVC_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprJRforVC_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprJRforVC_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprJRforVC_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJRforVC_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprJRforVC_Sheet1.SheetCornerStyle.Locked = False
        Me.sprJRforVC_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprJRforVC_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprJRforVC_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJRforVC_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprVoiceCall
        '
        Me.sprVoiceCall.AccessibleDescription = ""
        Me.sprVoiceCall.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprVoiceCall.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprVoiceCall.HorizontalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprVoiceCall.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprVoiceCall.Location = New System.Drawing.Point(12, 85)
        Me.TextInjecter1.SetMultiText(Me.sprVoiceCall, Nothing)
        Me.sprVoiceCall.Name = "sprVoiceCall"
        Me.sprVoiceCall.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprVoiceCall_Sheet1})
        Me.sprVoiceCall.Size = New System.Drawing.Size(331, 243)
        Me.sprVoiceCall.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprVoiceCall.TabIndex = 72
        Me.sprVoiceCall.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprVoiceCall.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprVoiceCall.VerticalScrollBar.Renderer = FlatScrollBarRenderer4
        '
        'sprVoiceCall_Sheet1
        '
        Me.sprVoiceCall_Sheet1.Reset()
        Me.sprVoiceCall_Sheet1.SheetName = "Sheet1"
        Me.sprVoiceCall_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprVoiceCall_Sheet1.ColumnCount = 2
        Me.sprVoiceCall_Sheet1.RowCount = 0
        Me.sprVoiceCall_Sheet1.RowHeader.ColumnCount = 0
        Me.sprVoiceCall_Sheet1.ActiveColumnIndex = -1
        Me.sprVoiceCall_Sheet1.ActiveRowIndex = -1
        Me.sprVoiceCall_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprVoiceCall_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprVoiceCall_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprVoiceCall_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprVoiceCall_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprVoiceCall_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprVoiceCall_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprVoiceCall_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprVoiceCall_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprVoiceCall_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "설정컴퓨터"
        Me.sprVoiceCall_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "진료실"
        Me.sprVoiceCall_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprVoiceCall_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprVoiceCall_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprVoiceCall_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprVoiceCall_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.Columns.Get(0).CellType = ListBoxCellType1
        Me.sprVoiceCall_Sheet1.Columns.Get(0).Label = "설정컴퓨터"
        Me.sprVoiceCall_Sheet1.Columns.Get(0).Tag = "설정컴퓨터"
        Me.sprVoiceCall_Sheet1.Columns.Get(0).Width = 107.0!
        Me.sprVoiceCall_Sheet1.Columns.Get(1).Label = "진료실"
        Me.sprVoiceCall_Sheet1.Columns.Get(1).Tag = "진료실"
        Me.sprVoiceCall_Sheet1.Columns.Get(1).Width = 195.0!
        Me.sprVoiceCall_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.DefaultStyle.Locked = False
        Me.sprVoiceCall_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprVoiceCall_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprVoiceCall_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprVoiceCall_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprVoiceCall_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprVoiceCall_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprVoiceCall_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprVoiceCall_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprVoiceCall_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprVoiceCall_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprVoiceCall_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprVoiceCall_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprVoiceCall_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprVoiceCall_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprVoiceCall_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVoiceCall_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprVoiceCall_Sheet1.SheetCornerStyle.Locked = False
        Me.sprVoiceCall_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprVoiceCall_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[General]
        Me.sprVoiceCall_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprVoiceCall_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'txtComNum
        '
        '
        '
        '
        Me.txtComNum.Border.Class = "TextBoxBorder"
        Me.txtComNum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtComNum.Location = New System.Drawing.Point(130, 42)
        Me.TextInjecter1.SetMultiText(Me.txtComNum, Nothing)
        Me.txtComNum.Name = "txtComNum"
        Me.txtComNum.PreventEnterBeep = True
        Me.txtComNum.Size = New System.Drawing.Size(39, 21)
        Me.txtComNum.TabIndex = 70
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX4.Location = New System.Drawing.Point(22, 40)
        Me.TextInjecter1.SetMultiText(Me.LabelX4, Nothing)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(102, 23)
        Me.LabelX4.TabIndex = 69
        Me.LabelX4.Text = "설정할 컴퓨터 수"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.줄삭제ToolStripMenuItem})
        Me.TextInjecter1.SetMultiText(Me.ContextMenuStrip1, Nothing)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(111, 26)
        '
        '줄삭제ToolStripMenuItem
        '
        Me.줄삭제ToolStripMenuItem.Name = "줄삭제ToolStripMenuItem"
        Me.줄삭제ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.줄삭제ToolStripMenuItem.Text = "줄삭제"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel4)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, "")
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(568, 385)
        Me.GroupControl1.TabIndex = 128
        Me.GroupControl1.Text = "기능 설정"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.btnComAdd)
        Me.Panel4.Controls.Add(Me.LabelX2)
        Me.Panel4.Controls.Add(Me.LabelX4)
        Me.Panel4.Controls.Add(Me.txtComNum)
        Me.Panel4.Controls.Add(Me.sprJRforVC)
        Me.Panel4.Controls.Add(Me.sprVoiceCall)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(564, 354)
        Me.Panel4.TabIndex = 70
        '
        'btnComAdd
        '
        Me.btnComAdd.ImageOptions.Image = CType(resources.GetObject("btnComAdd.ImageOptions.Image"), System.Drawing.Image)
        Me.btnComAdd.Location = New System.Drawing.Point(175, 41)
        Me.TextInjecter1.SetMultiText(Me.btnComAdd, Nothing)
        Me.btnComAdd.Name = "btnComAdd"
        Me.btnComAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnComAdd.TabIndex = 75
        Me.btnComAdd.Text = "추가"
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
        Me.LabelX2.Location = New System.Drawing.Point(13, 13)
        Me.TextInjecter1.SetMultiText(Me.LabelX2, "컴퓨터 별로 호출 진료실을 설정하는 기능. 컴퓨터 수를 추가해서 설정 가능하고 환경설정(서버) 18번에 1번 음성호출 사용, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3번 다른 컴퓨터 방송사용여부가 C, 커스텀설정으로 선택되어 있을 때 호출")
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(120, 21)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 74
        Me.LabelX2.Text = "음성 호출 설정"
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 542)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(682, 0)
        Me.TextView1.TabIndex = 129
        '
        'UserMS_음성호출
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl1)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "UserMS_음성호출"
        Me.Size = New System.Drawing.Size(682, 542)
        CType(Me.sprJRforVC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprJRforVC_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprVoiceCall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprVoiceCall_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents sprJRforVC As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprJRforVC_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprVoiceCall As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprVoiceCall_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents txtComNum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 줄삭제ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextInjecter1 As elveNix.TextInjecter
    Friend WithEvents TextView1 As elveNix.TextView
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnComAdd As DevExpress.XtraEditors.SimpleButton
End Class
