<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabDatesYnControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
        components = New ComponentModel.Container()
        Dim EnhancedFocusIndicatorRenderer1 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer()
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim DateTimeCellType1 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(LabDatesYnControl))
        Dim MultiOptionCellType1 As FarPoint.Win.Spread.CellType.MultiOptionCellType = New FarPoint.Win.Spread.CellType.MultiOptionCellType()
        Dim DateTimeCellType2 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.spr = New FarPoint.Win.Spread.FpSpread()
        Me.spr_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlHeader.SuspendLayout()
        CType(Me.spr, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr_Sheet1, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblTitle)
        Me.pnlHeader.Controls.Add(Me.btnSearch)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New Size(841, 30)
        Me.pnlHeader.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New Font("돋움", 11.0!)
        Me.lblTitle.Appearance.Options.UseFont = True
        Me.lblTitle.Location = New Point(8, 7)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New Size(40, 15)
        Me.lblTitle.TabIndex = 283
        Me.lblTitle.Text = "lblTitle"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.ImageOptions.SvgImage = My.Resources.Resources.actions_zoom
        Me.btnSearch.ImageOptions.SvgImageSize = New Size(24, 24)
        Me.btnSearch.Location = New Point(772, 2)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New Size(66, 27)
        Me.btnSearch.TabIndex = 284
        Me.btnSearch.Text = "조회"
        '
        'spr
        '
        Me.spr.AccessibleDescription = "spr, Sheet1, Row 0, Column 0"
        Me.spr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spr.FocusRenderer = EnhancedFocusIndicatorRenderer1
        Me.spr.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.spr.HorizontalScrollBar.Name = ""
        Me.spr.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.spr.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr.Location = New Point(0, 30)
        Me.spr.Name = "spr"
        Me.spr.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr_Sheet1})
        Me.spr.Size = New Size(841, 179)
        Me.spr.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.spr.TabIndex = 282
        Me.spr.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.spr.VerticalScrollBar.Name = ""
        Me.spr.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.spr.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'spr_Sheet1
        '
        Me.spr_Sheet1.Reset()
        Me.spr_Sheet1.SheetName = "Sheet1"
        Me.spr_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr_Sheet1.ColumnCount = 9
        Me.spr_Sheet1.RowCount = 6
        Me.spr_Sheet1.RowHeader.ColumnCount = 0
        Me.spr_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.spr_Sheet1.Cells.Get(0, 0).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(0, 0).Locked = True
        Me.spr_Sheet1.Cells.Get(0, 1).ColumnSpan = 2
        Me.spr_Sheet1.Cells.Get(0, 1).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 1).Locked = False
        Me.spr_Sheet1.Cells.Get(0, 1).Value = "False"
        Me.spr_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 2).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 2).Locked = False
        Me.spr_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 3).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 4).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 5).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 6).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 0).Locked = True
        Me.spr_Sheet1.Cells.Get(1, 1).ColumnSpan = 2
        Me.spr_Sheet1.Cells.Get(1, 1).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 1).Locked = False
        Me.spr_Sheet1.Cells.Get(1, 1).Value = "False"
        Me.spr_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 2).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 2).Locked = False
        Me.spr_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 3).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 4).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 5).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 6).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(1, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(1, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 0).Locked = True
        Me.spr_Sheet1.Cells.Get(2, 1).ColumnSpan = 2
        Me.spr_Sheet1.Cells.Get(2, 1).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 1).Locked = False
        Me.spr_Sheet1.Cells.Get(2, 1).Value = "False"
        Me.spr_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 2).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 2).Locked = False
        Me.spr_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 3).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 4).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 5).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 6).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(2, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(2, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 0).Locked = True
        Me.spr_Sheet1.Cells.Get(3, 1).ColumnSpan = 2
        Me.spr_Sheet1.Cells.Get(3, 1).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 1).Locked = False
        Me.spr_Sheet1.Cells.Get(3, 1).Value = "False"
        Me.spr_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 2).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 2).Locked = False
        Me.spr_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 3).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 4).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 5).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(3, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 6).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(3, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(3, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 0).Locked = True
        Me.spr_Sheet1.Cells.Get(4, 1).ColumnSpan = 2
        Me.spr_Sheet1.Cells.Get(4, 1).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 1).Locked = False
        Me.spr_Sheet1.Cells.Get(4, 1).Value = "False"
        Me.spr_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 2).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 2).Locked = False
        Me.spr_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 3).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 4).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 5).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(4, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 6).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(4, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(4, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 0).Locked = True
        Me.spr_Sheet1.Cells.Get(5, 1).ColumnSpan = 2
        Me.spr_Sheet1.Cells.Get(5, 1).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 1).Locked = False
        Me.spr_Sheet1.Cells.Get(5, 1).Value = "False"
        Me.spr_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 2).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 2).Locked = False
        Me.spr_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 3).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 4).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 5).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(5, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 6).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Cells.Get(5, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Cells.Get(5, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.ColumnFooter.Cells.Get(0, 0).Font = New Font("돋움", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(129, Byte))
        Me.spr_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.spr_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.spr_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New Font("돋움", 10.0!)
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "검사월"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 1).ColumnSpan = 2
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New Font("돋움", 10.0!)
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "실시여부"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "실시여부"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New Font("돋움", 10.0!)
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "실시일자"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New Font("돋움", 10.0!)
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "결과(g/dl)"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New Font("돋움", 10.0!)
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "결과(spKt/V)"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New Font("돋움", 10.0!)
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "결과(URR)"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "투석전"
        Me.spr_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "투석후"
        Me.spr_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.spr_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.ColumnHeader.Rows.Get(0).Height = 25.0!
        DateTimeCellType1.Calendar = New System.Globalization.GregorianCalendar(System.Globalization.GregorianCalendarTypes.Localized)
        DateTimeCellType1.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType1.DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined
        DateTimeCellType1.MaximumTime = System.TimeSpan.Parse("23:59:59.9999999")
        DateTimeCellType1.TimeDefault = New Date(2023, 7, 13, 13, 51, 33, 0)
        DateTimeCellType1.UserDefinedFormat = "yyyy년 MM월"
        Me.spr_Sheet1.Columns.Get(0).CellType = DateTimeCellType1
        Me.spr_Sheet1.Columns.Get(0).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(0).Label = "검사월"
        Me.spr_Sheet1.Columns.Get(0).Locked = True
        Me.spr_Sheet1.Columns.Get(0).Tag = "검사월"
        Me.spr_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(0).Width = 93.0!
        MultiOptionCellType1.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
        MultiOptionCellType1.ItemData = New String() {"True", "False"}
        MultiOptionCellType1.Items = New String() {" 예", " 아니오"}
        MultiOptionCellType1.Orientation = FarPoint.Win.RadioOrientation.Horizontal
        Me.spr_Sheet1.Columns.Get(1).CellType = MultiOptionCellType1
        Me.spr_Sheet1.Columns.Get(1).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(1).Label = "실시여부"
        Me.spr_Sheet1.Columns.Get(1).Locked = False
        Me.spr_Sheet1.Columns.Get(1).Tag = "실시여부"
        Me.spr_Sheet1.Columns.Get(1).Width = 76.0!
        Me.spr_Sheet1.Columns.Get(2).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(2).Label = "실시여부"
        Me.spr_Sheet1.Columns.Get(2).Locked = True
        Me.spr_Sheet1.Columns.Get(2).Width = 125.0!
        DateTimeCellType2.Calendar = New System.Globalization.GregorianCalendar(System.Globalization.GregorianCalendarTypes.Localized)
        DateTimeCellType2.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType2.MaximumTime = System.TimeSpan.Parse("23:59:59.9999999")
        DateTimeCellType2.TimeDefault = New Date(2023, 7, 13, 12, 25, 52, 0)
        Me.spr_Sheet1.Columns.Get(3).CellType = DateTimeCellType2
        Me.spr_Sheet1.Columns.Get(3).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(3).Label = "실시일자"
        Me.spr_Sheet1.Columns.Get(3).Locked = False
        Me.spr_Sheet1.Columns.Get(3).Tag = "실시일자"
        Me.spr_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(3).Width = 91.0!
        NumberCellType1.DecimalPlaces = 2
        NumberCellType1.FixedPoint = False
        Me.spr_Sheet1.Columns.Get(4).CellType = NumberCellType1
        Me.spr_Sheet1.Columns.Get(4).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(4).Label = "결과(g/dl)"
        Me.spr_Sheet1.Columns.Get(4).Locked = False
        Me.spr_Sheet1.Columns.Get(4).Tag = "결과g"
        Me.spr_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(4).Width = 90.0!
        NumberCellType2.DecimalPlaces = 2
        NumberCellType2.FixedPoint = False
        Me.spr_Sheet1.Columns.Get(5).CellType = NumberCellType2
        Me.spr_Sheet1.Columns.Get(5).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(5).Label = "결과(spKt/V)"
        Me.spr_Sheet1.Columns.Get(5).Tag = "결과spKt"
        Me.spr_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(5).Width = 90.0!
        Me.spr_Sheet1.Columns.Get(6).CellType = NumberCellType2
        Me.spr_Sheet1.Columns.Get(6).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(6).Label = "결과(URR)"
        Me.spr_Sheet1.Columns.Get(6).Tag = "결과URR"
        Me.spr_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(6).Width = 90.0!
        NumberCellType3.DecimalPlaces = 2
        NumberCellType3.FixedPoint = False
        Me.spr_Sheet1.Columns.Get(7).CellType = NumberCellType3
        Me.spr_Sheet1.Columns.Get(7).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(7).Label = "투석전"
        Me.spr_Sheet1.Columns.Get(7).Tag = "투석전"
        Me.spr_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(7).Width = 90.0!
        Me.spr_Sheet1.Columns.Get(8).CellType = NumberCellType3
        Me.spr_Sheet1.Columns.Get(8).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(8).Label = "투석후"
        Me.spr_Sheet1.Columns.Get(8).Tag = "투석후"
        Me.spr_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.Columns.Get(8).Width = 90.0!
        Me.spr_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.DefaultStyle.Locked = False
        Me.spr_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.spr_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.spr_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.spr_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.spr_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.spr_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.spr_Sheet1.Protect = True
        Me.spr_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.spr_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.spr_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.spr_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.Rows.Get(0).Height = 25.0!
        Me.spr_Sheet1.Rows.Get(1).Height = 25.0!
        Me.spr_Sheet1.Rows.Get(2).Height = 25.0!
        Me.spr_Sheet1.Rows.Get(3).Height = 25.0!
        Me.spr_Sheet1.Rows.Get(4).Height = 25.0!
        Me.spr_Sheet1.Rows.Get(5).Height = 25.0!
        Me.spr_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr_Sheet1.SheetCornerStyle.Locked = False
        Me.spr_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.spr_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spr_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabDatesYnControl
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.spr)
        Me.Controls.Add(Me.pnlHeader)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "LabDatesYnControl"
        Me.Size = New Size(841, 209)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        CType(Me.spr, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr_Sheet1, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlHeader As Windows.Forms.Panel
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spr As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
