Partial Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim CustomHeaderButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim CustomHeaderButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim CustomHeaderButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1007636246560238731937", "DataAreaDefault")
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text1097636246560238731937", "DataAreaDefault")
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1201636246560238731937")
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1657636246560239823939", "DataAreaDefault")
        Dim TipAppearance2 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim FlatScrollBarRenderer6 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType4 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1007636246560238731937", "DataAreaDefault")
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text1097636246560238731937", "DataAreaDefault")
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1201636246560238731937")
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1657636246560239823939", "DataAreaDefault")
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CheckBoxCellType5 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType6 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType7 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType8 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CFAuthModel4 As CFAuthModel = New CFAuthModel()
        Dim CFAuthModelCommon2 As CFAuthModelCommon = New CFAuthModelCommon()
        Me.sprUserAuth_분류별.Columns.Get(10).Width = 35.0!
        Me.sprUserAuth_분류별.Columns.Get(11).Label = "서브그룹"
        Me.sprUserAuth_분류별.Columns.Get(11).StyleName = "Static1988636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(11).Visible = False
        Me.sprUserAuth_분류별.Columns.Get(11).Width = 35.0!
        Me.sprUserAuth_분류별.Columns.Get(12).Label = "권한"
        Me.sprUserAuth_분류별.Columns.Get(12).StyleName = "Static1988636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(12).Tag = "권한"
        Me.sprUserAuth_분류별.Columns.Get(12).Width = 35.0!
        Me.sprUserAuth_분류별.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.DefaultStyle.Locked = False
        Me.sprUserAuth_분류별.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprUserAuth_분류별.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_분류별.FilterBar.DefaultStyle.Locked = False
        Me.sprUserAuth_분류별.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprUserAuth_분류별.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_분류별.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_분류별.FilterBarHeaderStyle.Locked = False
        Me.sprUserAuth_분류별.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprUserAuth_분류별.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_분류별.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.RowHeader.Columns.Default.Resizable = False
        Me.sprUserAuth_분류별.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_분류별.RowHeader.DefaultStyle.Locked = False
        Me.sprUserAuth_분류별.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_분류별.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_분류별.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.RowHeader.Visible = False
        Me.sprUserAuth_분류별.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_분류별.SheetCornerStyle.Locked = False
        Me.sprUserAuth_분류별.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_분류별.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_분류별.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'XTabUser3
        '
        Me.XTabUser3.Appearance.Options.UseTextOptions = True
        Me.XTabUser3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        SerializableAppearanceObject1.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold)
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.Black
        SerializableAppearanceObject1.Options.UseFont = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        SerializableAppearanceObject2.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        SerializableAppearanceObject2.ForeColor = System.Drawing.Color.Black
        SerializableAppearanceObject2.Options.UseFont = True
        SerializableAppearanceObject2.Options.UseForeColor = True
        SerializableAppearanceObject3.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        SerializableAppearanceObject3.ForeColor = System.Drawing.Color.RoyalBlue
        SerializableAppearanceObject3.Options.UseFont = True
        SerializableAppearanceObject3.Options.UseForeColor = True
        Me.XTabUser3.CustomHeaderButtons.AddRange(New DevExpress.XtraTab.Buttons.CustomHeaderButton() {New DevExpress.XtraTab.Buttons.CustomHeaderButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "↑", -1, True, True, CustomHeaderButtonImageOptions1, SerializableAppearanceObject1, "", Nothing, Nothing), New DevExpress.XtraTab.Buttons.CustomHeaderButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "↓", -1, True, True, CustomHeaderButtonImageOptions2, SerializableAppearanceObject2, "", Nothing, Nothing), New DevExpress.XtraTab.Buttons.CustomHeaderButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraTab.Buttons.CustomHeaderButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "기본권한적용", -1, True, True, CustomHeaderButtonImageOptions3, SerializableAppearanceObject3, "", Nothing, Nothing)})
        Me.XTabUser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XTabUser3.Location = New System.Drawing.Point(0, 0)
        Me.XTabUser3.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.XTabUser3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XTabUser3.Name = "XTabUser3"
        Me.XTabUser3.SelectedTabPage = Me.Tab일반권한
        Me.XTabUser3.Size = New System.Drawing.Size(502, 702)
        Me.XTabUser3.TabIndex = 230
        Me.XTabUser3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.Tab일반권한, Me.Tab서식권한, Me.Tab제증명권한, Me.Tab공통서식권한})
        '
        'Tab일반권한
        '
        Me.Tab일반권한.Appearance.Header.Options.UseTextOptions = True
        Me.Tab일반권한.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Tab일반권한.Controls.Add(Me.sprUserAuth)
        Me.Tab일반권한.Controls.Add(Me.sprUserAuth1)
        Me.Tab일반권한.Name = "Tab일반권한"
        Me.Tab일반권한.Size = New System.Drawing.Size(496, 673)
        Me.Tab일반권한.TabPageWidth = 50
        Me.Tab일반권한.Text = "일반권한"
        '
        'sprUserAuth
        '
        Me.sprUserAuth.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0"
        Me.sprUserAuth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprUserAuth.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprUserAuth.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprUserAuth.HorizontalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprUserAuth.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprUserAuth.Location = New System.Drawing.Point(0, 0)
        Me.sprUserAuth.Name = "sprUserAuth"
        NamedStyle7.BackColor = System.Drawing.Color.Empty
        NamedStyle7.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle7.ForeColor = System.Drawing.Color.Empty
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle7.Parent = "DataAreaDefault"
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle8.BackColor = System.Drawing.Color.Empty
        TextCellType7.MaxLength = 32000
        NamedStyle8.CellType = TextCellType7
        NamedStyle8.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle8.ForeColor = System.Drawing.Color.Empty
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle8.Parent = "DataAreaDefault"
        NamedStyle8.Renderer = TextCellType7
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle9.BackColor = System.Drawing.Color.Empty
        TextCellType8.Static = True
        NamedStyle9.CellType = TextCellType8
        NamedStyle9.ForeColor = System.Drawing.Color.Empty
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        NamedStyle9.Renderer = TextCellType8
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle10.BackColor = System.Drawing.Color.Empty
        NamedStyle10.ForeColor = System.Drawing.Color.Empty
        NamedStyle10.Parent = "DataAreaDefault"
        Me.sprUserAuth.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle7, NamedStyle8, NamedStyle9, NamedStyle10})
        Me.sprUserAuth.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SheetView1, Me.SheetView2})
        Me.sprUserAuth.Size = New System.Drawing.Size(496, 673)
        Me.sprUserAuth.TabIndex = 394
        Me.sprUserAuth.TabStrip.DefaultSheetTab.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprUserAuth.TabStripInsertTab = False
        Me.sprUserAuth.TabStripRatio = 0.6R
        TipAppearance2.BackColor = System.Drawing.SystemColors.Info
        TipAppearance2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        TipAppearance2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprUserAuth.TextTipAppearance = TipAppearance2
        Me.sprUserAuth.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprUserAuth.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer6.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer6.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer6.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprUserAuth.VerticalScrollBar.Renderer = FlatScrollBarRenderer6
        Me.sprUserAuth.SetActiveViewport(1, -1, -1)
        '
        'SheetView1
        '
        Me.SheetView1.Reset()
        Me.SheetView1.SheetName = "프로그램별"
        ' Formulas and custom names must be loaded with R1C1 reference style
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SheetView1.ColumnCount = 10
        Me.SheetView1.RowCount = 0
        Me.SheetView1.NamedStyles = New FarPoint.Win.Spread.NamedStyleCollection()
        Me.SheetView1.ActiveColumnIndex = -1
        Me.SheetView1.ActiveRowIndex = -1
        Me.SheetView1.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.SheetView1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView1.ColumnFooter.DefaultStyle.Locked = False
        Me.SheetView1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.SheetView1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView1.ColumnFooterSheetCornerStyle.Locked = False
        Me.SheetView1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.SheetView1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.ColumnHeader.Cells.Get(0, 0).Value = "프로그램"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 1).Value = "전체"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 2).Value = "조회"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 3).Value = "입력"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 4).Value = "수정"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 5).Value = "삭제"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 6).Value = "인쇄"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 7).Value = "권한"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 8).Value = "프로그램코드"
        Me.SheetView1.ColumnHeader.Cells.Get(0, 9).Value = "Seq"
        Me.SheetView1.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.SheetView1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView1.ColumnHeader.DefaultStyle.Locked = False
        Me.SheetView1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.SheetView1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.SheetView1.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.SheetView1.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(216, Byte), Integer))
        TextCellType9.Static = True
        Me.SheetView1.Columns.Get(0).CellType = TextCellType9
        Me.SheetView1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SheetView1.Columns.Get(0).Label = "프로그램"
        Me.SheetView1.Columns.Get(0).Locked = True
        Me.SheetView1.Columns.Get(0).Tag = "프로그램"
        Me.SheetView1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(0).Width = 248.0!
        Me.SheetView1.Columns.Get(1).BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.SheetView1.Columns.Get(1).CellType = CheckBoxCellType1
        Me.SheetView1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Columns.Get(1).Label = "전체"
        Me.SheetView1.Columns.Get(1).Tag = "전체"
        Me.SheetView1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(1).Width = 30.0!
        Me.SheetView1.Columns.Get(2).CellType = CheckBoxCellType2
        Me.SheetView1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Columns.Get(2).Label = "조회"
        Me.SheetView1.Columns.Get(2).Tag = "조회"
        Me.SheetView1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(2).Width = 30.0!
        Me.SheetView1.Columns.Get(3).CellType = CheckBoxCellType2
        Me.SheetView1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Columns.Get(3).Label = "입력"
        Me.SheetView1.Columns.Get(3).Tag = "입력"
        Me.SheetView1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(3).Width = 30.0!
        Me.SheetView1.Columns.Get(4).CellType = CheckBoxCellType3
        Me.SheetView1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Columns.Get(4).Label = "수정"
        Me.SheetView1.Columns.Get(4).Tag = "수정"
        Me.SheetView1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(4).Width = 30.0!
        Me.SheetView1.Columns.Get(5).CellType = CheckBoxCellType2
        Me.SheetView1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Columns.Get(5).Label = "삭제"
        Me.SheetView1.Columns.Get(5).Tag = "삭제"
        Me.SheetView1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(5).Width = 30.0!
        Me.SheetView1.Columns.Get(6).CellType = CheckBoxCellType4
        Me.SheetView1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Columns.Get(6).Label = "인쇄"
        Me.SheetView1.Columns.Get(6).Tag = "인쇄"
        Me.SheetView1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(6).Width = 30.0!
        Me.SheetView1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Columns.Get(7).Label = "권한"
        Me.SheetView1.Columns.Get(7).Tag = "권한"
        Me.SheetView1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Columns.Get(8).Label = "프로그램코드"
        Me.SheetView1.Columns.Get(8).Tag = "프로그램코드"
        Me.SheetView1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(8).Width = 79.0!
        Me.SheetView1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Columns.Get(9).Label = "Seq"
        Me.SheetView1.Columns.Get(9).Tag = "Seq"
        Me.SheetView1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Columns.Get(9).Width = 31.0!
        Me.SheetView1.DataAutoSizeColumns = False
        Me.SheetView1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.DefaultStyle.Locked = False
        Me.SheetView1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView1.FilterBar.DefaultStyle.Locked = False
        Me.SheetView1.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.SheetView1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView1.FilterBarHeaderStyle.Locked = False
        Me.SheetView1.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.SheetView1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle1.BackColor = System.Drawing.Color.Empty
        NamedStyle1.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle1.ForeColor = System.Drawing.Color.Empty
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle1.Parent = "DataAreaDefault"
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle2.BackColor = System.Drawing.Color.Empty
        TextCellType1.MaxLength = 32000
        NamedStyle2.CellType = TextCellType1
        NamedStyle2.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle2.ForeColor = System.Drawing.Color.Empty
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle2.Parent = "DataAreaDefault"
        NamedStyle2.Renderer = TextCellType1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle3.BackColor = System.Drawing.Color.Empty
        TextCellType2.Static = True
        NamedStyle3.CellType = TextCellType2
        NamedStyle3.ForeColor = System.Drawing.Color.Empty
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        NamedStyle3.Renderer = TextCellType2
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.BackColor = System.Drawing.Color.Empty
        NamedStyle4.ForeColor = System.Drawing.Color.Empty
        NamedStyle4.Parent = "DataAreaDefault"
        Me.SheetView1.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4})
        Me.SheetView1.Protect = True
        Me.SheetView1.RowHeader.Columns.Default.Resizable = False
        Me.SheetView1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.RowHeader.Columns.Get(0).Width = 40.0!
        Me.SheetView1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView1.RowHeader.DefaultStyle.Locked = False
        Me.SheetView1.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.SheetView1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView1.SheetCornerStyle.Locked = False
        Me.SheetView1.SheetCornerStyle.Parent = "HeaderDefault"
        Me.SheetView1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'SheetView2
        '
        Me.SheetView2.Reset()
        Me.SheetView2.SheetName = "분류별"
        ' Formulas and custom names must be loaded with R1C1 reference style
        Me.SheetView2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SheetView2.ColumnCount = 13
        Me.SheetView2.RowCount = 0
        Me.SheetView2.ActiveColumnIndex = -1
        Me.SheetView2.ActiveRowIndex = -1
        Me.SheetView2.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.SheetView2.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView2.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView2.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView2.ColumnFooter.DefaultStyle.Locked = False
        Me.SheetView2.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.SheetView2.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView2.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView2.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView2.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView2.ColumnFooterSheetCornerStyle.Locked = False
        Me.SheetView2.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.SheetView2.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView2.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 3
        Me.SheetView2.ColumnHeader.Cells.Get(0, 0).Value = "프로그램"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 1).Value = "프로그램"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 2).Value = "프로그램"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 3).Value = "전체"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 4).Value = "조회"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 5).Value = "입력"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 6).Value = "수정"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 7).Value = "삭제"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 8).Value = "인쇄"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 9).Value = "순번"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 10).Value = "그룹"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 11).Value = "서브그룹"
        Me.SheetView2.ColumnHeader.Cells.Get(0, 12).Value = "권한"
        Me.SheetView2.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.SheetView2.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView2.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView2.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView2.ColumnHeader.DefaultStyle.Locked = False
        Me.SheetView2.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.SheetView2.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView2.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.SheetView2.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.SheetView2.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(216, Byte), Integer))
        TextCellType3.Static = True
        Me.SheetView2.Columns.Get(0).CellType = TextCellType3
        Me.SheetView2.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(0).Label = "프로그램"
        Me.SheetView2.Columns.Get(0).Locked = True
        Me.SheetView2.Columns.Get(0).Tag = ""
        Me.SheetView2.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(0).Width = 15.0!
        Me.SheetView2.Columns.Get(1).BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(216, Byte), Integer))
        TextCellType4.Static = True
        Me.SheetView2.Columns.Get(1).CellType = TextCellType4
        Me.SheetView2.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(1).Label = "프로그램"
        Me.SheetView2.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(1).Width = 15.0!
        Me.SheetView2.Columns.Get(2).BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(216, Byte), Integer))
        TextCellType5.Static = True
        Me.SheetView2.Columns.Get(2).CellType = TextCellType5
        Me.SheetView2.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.SheetView2.Columns.Get(2).Label = "프로그램"
        Me.SheetView2.Columns.Get(2).Locked = True
        Me.SheetView2.Columns.Get(2).Tag = "프로그램"
        Me.SheetView2.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(2).Width = 195.0!
        Me.SheetView2.Columns.Get(3).BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.SheetView2.Columns.Get(3).CellType = CheckBoxCellType5
        Me.SheetView2.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(3).Label = "전체"
        Me.SheetView2.Columns.Get(3).Tag = "전체"
        Me.SheetView2.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(3).Width = 30.0!
        Me.SheetView2.Columns.Get(4).CellType = CheckBoxCellType6
        Me.SheetView2.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(4).Label = "조회"
        Me.SheetView2.Columns.Get(4).Tag = "조회"
        Me.SheetView2.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(4).Width = 30.0!
        Me.SheetView2.Columns.Get(5).CellType = CheckBoxCellType6
        Me.SheetView2.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(5).Label = "입력"
        Me.SheetView2.Columns.Get(5).Tag = "입력"
        Me.SheetView2.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(5).Width = 30.0!
        Me.SheetView2.Columns.Get(6).CellType = CheckBoxCellType7
        Me.SheetView2.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(6).Label = "수정"
        Me.SheetView2.Columns.Get(6).Tag = "수정"
        Me.SheetView2.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(6).Width = 30.0!
        Me.SheetView2.Columns.Get(7).CellType = CheckBoxCellType6
        Me.SheetView2.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(7).Label = "삭제"
        Me.SheetView2.Columns.Get(7).Tag = "삭제"
        Me.SheetView2.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(7).Width = 30.0!
        Me.SheetView2.Columns.Get(8).CellType = CheckBoxCellType8
        Me.SheetView2.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(8).Label = "인쇄"
        Me.SheetView2.Columns.Get(8).Tag = "인쇄"
        Me.SheetView2.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(8).Width = 30.0!
        Me.SheetView2.Columns.Get(9).CellType = TextCellType6
        Me.SheetView2.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(9).Label = "순번"
        Me.SheetView2.Columns.Get(9).Locked = True
        Me.SheetView2.Columns.Get(9).Tag = "순번"
        Me.SheetView2.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(9).Visible = False
        Me.SheetView2.Columns.Get(9).Width = 35.0!
        Me.SheetView2.Columns.Get(10).CellType = TextCellType10
        Me.SheetView2.Columns.Get(10).Label = "그룹"
        Me.SheetView2.Columns.Get(10).Locked = True
        Me.SheetView2.Columns.Get(10).Tag = "그룹"
        Me.SheetView2.Columns.Get(10).Visible = False
        Me.SheetView2.Columns.Get(10).Width = 35.0!
        Me.SheetView2.Columns.Get(11).CellType = TextCellType10
        Me.SheetView2.Columns.Get(11).Label = "서브그룹"
        Me.SheetView2.Columns.Get(11).Locked = True
        Me.SheetView2.Columns.Get(11).Tag = "서브그룹"
        Me.SheetView2.Columns.Get(11).Visible = False
        Me.SheetView2.Columns.Get(11).Width = 35.0!
        Me.SheetView2.Columns.Get(12).CellType = TextCellType11
        Me.SheetView2.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView2.Columns.Get(12).Label = "권한"
        Me.SheetView2.Columns.Get(12).Locked = True
        Me.SheetView2.Columns.Get(12).Tag = "권한"
        Me.SheetView2.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView2.Columns.Get(12).Width = 35.0!
        Me.SheetView2.DataAutoSizeColumns = False
        Me.SheetView2.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView2.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView2.DefaultStyle.Locked = False
        Me.SheetView2.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView2.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView2.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView2.FilterBar.DefaultStyle.Locked = False
        Me.SheetView2.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.SheetView2.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView2.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView2.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView2.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView2.FilterBarHeaderStyle.Locked = False
        Me.SheetView2.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.SheetView2.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView2.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.Protect = True
        Me.SheetView2.RowHeader.Columns.Default.Resizable = False
        Me.SheetView2.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.RowHeader.Columns.Get(0).Width = 40.0!
        Me.SheetView2.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView2.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView2.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView2.RowHeader.DefaultStyle.Locked = False
        Me.SheetView2.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.SheetView2.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView2.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView2.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView2.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.SheetView2.SheetCornerStyle.Locked = False
        Me.SheetView2.SheetCornerStyle.Parent = "HeaderDefault"
        Me.SheetView2.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.SheetView2.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.SheetView2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Tab서식권한
        '
        Me.Tab서식권한.Appearance.Header.Options.UseTextOptions = True
        Me.Tab서식권한.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Tab서식권한.Controls.Add(Me.User서식1)
        Me.Tab서식권한.Name = "Tab서식권한"
        Me.Tab서식권한.Size = New System.Drawing.Size(496, 673)
        Me.Tab서식권한.TabPageWidth = 50
        Me.Tab서식권한.Text = "서식권한"
        '
        'User서식1
        '
        Me.User서식1._ID = Nothing
        Me.User서식1._Name = Nothing
        Me.User서식1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.User서식1.Location = New System.Drawing.Point(0, 0)
        Me.User서식1.Name = "User서식1"
        Me.User서식1.Size = New System.Drawing.Size(496, 673)
        Me.User서식1.TabIndex = 0
        Me.User서식1.uID = Nothing
        Me.User서식1.uName = Nothing
        '
        'Tab제증명권한
        '
        Me.Tab제증명권한.Appearance.Header.Options.UseTextOptions = True
        Me.Tab제증명권한.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Tab제증명권한.Controls.Add(Me.User제증명관리1)
        Me.Tab제증명권한.Name = "Tab제증명권한"
        Me.Tab제증명권한.Size = New System.Drawing.Size(496, 673)
        Me.Tab제증명권한.TabPageWidth = 60
        Me.Tab제증명권한.Text = "제증명권한"
        '
        'User제증명관리1
        '
        Me.User제증명관리1._ID = Nothing
        Me.User제증명관리1._Name = Nothing
        Me.User제증명관리1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.User제증명관리1.Location = New System.Drawing.Point(0, 0)
        Me.User제증명관리1.Name = "User제증명관리1"
        Me.User제증명관리1.Size = New System.Drawing.Size(496, 673)
        Me.User제증명관리1.TabIndex = 1
        Me.User제증명관리1.uID = Nothing
        Me.User제증명관리1.uName = Nothing
        '
        'Tab공통서식권한
        '
        Me.Tab공통서식권한.Appearance.Header.Options.UseTextOptions = True
        Me.Tab공통서식권한.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Tab공통서식권한.Controls.Add(Me.User공통서식관리1)
        Me.Tab공통서식권한.Name = "Tab공통서식권한"
        Me.Tab공통서식권한.Size = New System.Drawing.Size(496, 673)
        Me.Tab공통서식권한.TabPageWidth = 70
        Me.Tab공통서식권한.Text = "공통서식권한"
        '
        'CFAuthModel4
        '
        CFAuthModel4.AllAuth = Nothing
        CFAuthModel4.Bu = Nothing
        CFAuthModel4.BuName = Nothing
        CFAuthModel4.Delete = Nothing
        CFAuthModel4.Form = Nothing
        CFAuthModel4.FormName = Nothing
        CFAuthModel4.ID = Nothing
        CFAuthModel4.Insert = Nothing
        CFAuthModel4.Jinchal = Nothing
        CFAuthModel4.Jungji = Nothing
        CFAuthModel4.Name = Nothing
        CFAuthModel4.Print = Nothing
        CFAuthModel4.Read = Nothing
        CFAuthModel4.Sebu = Nothing
        Me.User공통서식관리1._CFAuthModel = CFAuthModel4
        '
        'CFAuthModelCommon2
        '
        CFAuthModelCommon2.CfUseForm = Nothing
        CFAuthModelCommon2.CFUseFormGibon = Nothing
        CFAuthModelCommon2.CfUseFormName = Nothing
        Me.User공통서식관리1._CfAuthModelCommon = CFAuthModelCommon2
        Me.User공통서식관리1._ID = Nothing
        Me.User공통서식관리1._Name = Nothing
        Me.User공통서식관리1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.User공통서식관리1.Location = New System.Drawing.Point(0, 0)
        Me.User공통서식관리1.Name = "User공통서식관리1"
        Me.User공통서식관리1.Size = New System.Drawing.Size(496, 673)
        Me.User공통서식관리1.TabIndex = 1
        Me.User공통서식관리1.uID = Nothing
        Me.User공통서식관리1.uName = Nothing

    End Sub

End Class
