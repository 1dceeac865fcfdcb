Partial Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    '''<summary>
    '''  디자이너 지원에 필요한 메서드입니다. 
    '''  이 메서드의 내용을 코드 편집기로 수정하지 마십시오.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1007636246560238731937", "DataAreaDefault")
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text1097636246560238731937", "DataAreaDefault")
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1201636246560238731937")
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1657636246560239823939", "DataAreaDefault")
        Dim TipAppearance1 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1007636246560238731937", "DataAreaDefault")
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text1097636246560238731937", "DataAreaDefault")
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1201636246560238731937")
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1657636246560239823939", "DataAreaDefault")
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        CType(Me.sprUserList1_중지.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList1_중지.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList1_중지.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList1_중지.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprUserList1_중지.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_중지.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList1_중지.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList1_중지.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList1_중지.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList1_중지.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprUserList1_중지.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_중지.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserList1_중지.OperationMode = FarPoint.Win.Spread.OperationMode.[ReadOnly]
        Me.sprUserList1_중지.Protect = True
        CType(Me.sprUserList1_중지.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = False
        CType(Me.sprUserList1_중지.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList1_중지.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList1_중지.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList1_중지.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList1_중지.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList1_중지.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_중지.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList1_중지.RowHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList1_중지.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList1_중지.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList1_중지.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList1_중지.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserList1_중지.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_중지.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserList1_중지.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Tab부서별
        '
        Me.Tab부서별.Controls.Add(Me.sprUserList2)
        Me.Tab부서별.Name = "Tab부서별"
        Me.Tab부서별.Size = New System.Drawing.Size(523, 702)
        Me.Tab부서별.Text = "부서별"
        '
        'sprUserList2
        '
        Me.sprUserList2.AccessibleDescription = "sprUserList2, 현재사용중, Row 0, Column 0, "
        Me.sprUserList2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprUserList2.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprUserList2.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprUserList2.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprUserList2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprUserList2.Location = New System.Drawing.Point(0, 0)
        Me.sprUserList2.Name = "sprUserList2"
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
        Me.sprUserList2.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4})
        Me.sprUserList2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprUserList2_현재사용중, Me.sprUserList2_중지})
        Me.sprUserList2.Size = New System.Drawing.Size(523, 702)
        Me.sprUserList2.TabIndex = 3
        Me.sprUserList2.TabStrip.DefaultSheetTab.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprUserList2.TabStripInsertTab = False
        Me.sprUserList2.TabStripRatio = 0.6R
        TipAppearance1.BackColor = System.Drawing.SystemColors.Info
        TipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        TipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprUserList2.TextTipAppearance = TipAppearance1
        Me.sprUserList2.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprUserList2.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprUserList2.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprUserList2.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprUserList2.SetActiveViewport(1, -1, -1)
        '
        'sprUserList2_현재사용중
        '
        Me.sprUserList2_현재사용중.Reset()
        Me.sprUserList2_현재사용중.SheetName = "현재사용중"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprUserList2_현재사용중.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprUserList2_현재사용중.ColumnCount = 13
        Me.sprUserList2_현재사용중.RowCount = 0
        Me.sprUserList2_현재사용중.NamedStyles = New FarPoint.Win.Spread.NamedStyleCollection()
        Me.sprUserList2_현재사용중.ActiveColumnIndex = -1
        Me.sprUserList2_현재사용중.ActiveRowIndex = -1
        CType(Me.sprUserList2_현재사용중.ColumnFooter.Columns.Default, FarPoint.Win.Spread.Column).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        CType(Me.sprUserList2_현재사용중.ColumnFooter.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_현재사용중.ColumnFooter.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_현재사용중.ColumnFooter.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_현재사용중.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_현재사용중.ColumnFooter.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_현재사용중.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList2_현재사용중.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_현재사용중.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_현재사용중.ColumnFooter.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_현재사용중.ColumnFooterSheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_현재사용중.ColumnFooterSheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_현재사용중.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_현재사용중.ColumnFooterSheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_현재사용중.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserList2_현재사용중.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_현재사용중.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 0).Value = "부서"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 1).Value = "사용자ID"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 2).Value = "사용자이름"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 3).Value = "세부부서"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 4).Value = "소속"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 5).Value = "등록일자"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 6).Value = "중지일자"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 7).Value = "최초등록일시"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 8).Value = "등록담당자"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 9).Value = "최종수정일시"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 10).Value = "수정담당자"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 11).Value = "부서코드"
        Me.sprUserList2_현재사용중.ColumnHeader.Cells.Get(0, 12).Value = "비밀번호변경일자"
        CType(Me.sprUserList2_현재사용중.ColumnHeader.Columns.Default, FarPoint.Win.Spread.Column).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        CType(Me.sprUserList2_현재사용중.ColumnHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_현재사용중.ColumnHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_현재사용중.ColumnHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_현재사용중.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_현재사용중.ColumnHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_현재사용중.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList2_현재사용중.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_현재사용중.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_현재사용중.ColumnHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserList2_현재사용중.ColumnHeader.Rows.Get(0).Height = 23.0!
        CType(Me.sprUserList2_현재사용중.Columns.Default, FarPoint.Win.Spread.Column).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        Me.sprUserList2_현재사용중.Columns.Get(0).Label = "부서"
        Me.sprUserList2_현재사용중.Columns.Get(0).Tag = "부서"
        Me.sprUserList2_현재사용중.Columns.Get(0).Width = 110.0!
        Me.sprUserList2_현재사용중.Columns.Get(1).CellType = TextCellType3
        Me.sprUserList2_현재사용중.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList2_현재사용중.Columns.Get(1).Label = "사용자ID"
        Me.sprUserList2_현재사용중.Columns.Get(1).Locked = True
        Me.sprUserList2_현재사용중.Columns.Get(1).Tag = "사용자ID"
        Me.sprUserList2_현재사용중.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_현재사용중.Columns.Get(1).Width = 80.0!
        TextCellType4.Static = True
        Me.sprUserList2_현재사용중.Columns.Get(2).CellType = TextCellType4
        Me.sprUserList2_현재사용중.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList2_현재사용중.Columns.Get(2).Label = "사용자이름"
        Me.sprUserList2_현재사용중.Columns.Get(2).Locked = True
        Me.sprUserList2_현재사용중.Columns.Get(2).Tag = "사용자이름"
        Me.sprUserList2_현재사용중.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_현재사용중.Columns.Get(2).Width = 90.0!
        TextCellType5.Static = True
        Me.sprUserList2_현재사용중.Columns.Get(3).CellType = TextCellType5
        Me.sprUserList2_현재사용중.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList2_현재사용중.Columns.Get(3).Label = "세부부서"
        Me.sprUserList2_현재사용중.Columns.Get(3).Locked = True
        Me.sprUserList2_현재사용중.Columns.Get(3).Tag = "세부부서"
        Me.sprUserList2_현재사용중.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType6.Static = True
        Me.sprUserList2_현재사용중.Columns.Get(4).CellType = TextCellType6
        Me.sprUserList2_현재사용중.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList2_현재사용중.Columns.Get(4).Label = "소속"
        Me.sprUserList2_현재사용중.Columns.Get(4).Locked = True
        Me.sprUserList2_현재사용중.Columns.Get(4).Tag = "소속"
        Me.sprUserList2_현재사용중.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_현재사용중.Columns.Get(4).Width = 98.0!
        Me.sprUserList2_현재사용중.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList2_현재사용중.Columns.Get(5).Label = "등록일자"
        Me.sprUserList2_현재사용중.Columns.Get(5).Locked = True
        Me.sprUserList2_현재사용중.Columns.Get(5).Tag = "등록일자"
        Me.sprUserList2_현재사용중.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_현재사용중.Columns.Get(5).Width = 80.0!
        Me.sprUserList2_현재사용중.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList2_현재사용중.Columns.Get(6).Label = "중지일자"
        Me.sprUserList2_현재사용중.Columns.Get(6).Locked = True
        Me.sprUserList2_현재사용중.Columns.Get(6).Tag = "중지일자"
        Me.sprUserList2_현재사용중.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_현재사용중.Columns.Get(6).Width = 80.0!
        Me.sprUserList2_현재사용중.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList2_현재사용중.Columns.Get(7).Label = "최초등록일시"
        Me.sprUserList2_현재사용중.Columns.Get(7).Tag = "최초등록일시"
        Me.sprUserList2_현재사용중.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_현재사용중.Columns.Get(7).Width = 125.0!
        Me.sprUserList2_현재사용중.Columns.Get(8).Label = "등록담당자"
        Me.sprUserList2_현재사용중.Columns.Get(8).Tag = "등록담당자"
        Me.sprUserList2_현재사용중.Columns.Get(8).Width = 80.0!
        Me.sprUserList2_현재사용중.Columns.Get(9).Label = "최종수정일시"
        Me.sprUserList2_현재사용중.Columns.Get(9).Tag = "최종수정일시"
        Me.sprUserList2_현재사용중.Columns.Get(9).Width = 125.0!
        Me.sprUserList2_현재사용중.Columns.Get(10).Label = "수정담당자"
        Me.sprUserList2_현재사용중.Columns.Get(10).Tag = "수정담당자"
        Me.sprUserList2_현재사용중.Columns.Get(10).Width = 80.0!
        Me.sprUserList2_현재사용중.Columns.Get(11).Label = "부서코드"
        Me.sprUserList2_현재사용중.Columns.Get(11).Tag = "부서코드"
        Me.sprUserList2_현재사용중.Columns.Get(12).Label = "비밀번호변경일자"
        Me.sprUserList2_현재사용중.Columns.Get(12).Locked = True
        Me.sprUserList2_현재사용중.Columns.Get(12).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Descending
        Me.sprUserList2_현재사용중.Columns.Get(12).Tag = "비밀번호변경일자"
        Me.sprUserList2_현재사용중.Columns.Get(12).Width = 125.0!
        Me.sprUserList2_현재사용중.DataAutoSizeColumns = False
        CType(Me.sprUserList2_현재사용중.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_현재사용중.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_현재사용중.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        CType(Me.sprUserList2_현재사용중.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_현재사용중.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_현재사용중.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_현재사용중.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_현재사용중.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprUserList2_현재사용중.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_현재사용중.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_현재사용중.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_현재사용중.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_현재사용중.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_현재사용중.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_현재사용중.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprUserList2_현재사용중.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_현재사용중.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle5.BackColor = System.Drawing.Color.Empty
        NamedStyle5.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle5.ForeColor = System.Drawing.Color.Empty
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle5.Parent = "DataAreaDefault"
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle6.BackColor = System.Drawing.Color.Empty
        TextCellType7.MaxLength = 32000
        NamedStyle6.CellType = TextCellType7
        NamedStyle6.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle6.ForeColor = System.Drawing.Color.Empty
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle6.Parent = "DataAreaDefault"
        NamedStyle6.Renderer = TextCellType7
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle7.BackColor = System.Drawing.Color.Empty
        TextCellType8.Static = True
        NamedStyle7.CellType = TextCellType8
        NamedStyle7.ForeColor = System.Drawing.Color.Empty
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        NamedStyle7.Renderer = TextCellType8
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle8.BackColor = System.Drawing.Color.Empty
        NamedStyle8.ForeColor = System.Drawing.Color.Empty
        NamedStyle8.Parent = "DataAreaDefault"
        Me.sprUserList2_현재사용중.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle5, NamedStyle6, NamedStyle7, NamedStyle8})
        Me.sprUserList2_현재사용중.Protect = True
        CType(Me.sprUserList2_현재사용중.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = False
        CType(Me.sprUserList2_현재사용중.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_현재사용중.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_현재사용중.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_현재사용중.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_현재사용중.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_현재사용중.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList2_현재사용중.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_현재사용중.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_현재사용중.RowHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_현재사용중.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_현재사용중.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_현재사용중.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_현재사용중.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_현재사용중.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserList2_현재사용중.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_현재사용중.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserList2_현재사용중.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprUserList2_중지
        '
        Me.sprUserList2_중지.Reset()
        Me.sprUserList2_중지.SheetName = "중지"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprUserList2_중지.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprUserList2_중지.ColumnCount = 13
        Me.sprUserList2_중지.RowCount = 0
        Me.sprUserList2_중지.ActiveColumnIndex = -1
        Me.sprUserList2_중지.ActiveRowIndex = -1
        Me.sprUserList2_중지.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Classic
        CType(Me.sprUserList2_중지.ColumnFooter.Columns.Default, FarPoint.Win.Spread.Column).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        CType(Me.sprUserList2_중지.ColumnFooter.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_중지.ColumnFooter.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_중지.ColumnFooter.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_중지.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_중지.ColumnFooter.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_중지.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList2_중지.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_중지.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_중지.ColumnFooter.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_중지.ColumnFooterSheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_중지.ColumnFooterSheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_중지.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_중지.ColumnFooterSheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_중지.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserList2_중지.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_중지.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 0).Value = "부서"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 1).Value = "사용자ID"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 2).Value = "사용자이름"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 3).Value = "세부부서"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 4).Value = "소속"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 5).Value = "등록일자"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 6).Value = "중지일자"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 7).Value = "최초등록일시"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 8).Value = "등록담당자"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 9).Value = "최종수정일시"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 10).Value = "수정담당자"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 11).Value = "부서코드"
        Me.sprUserList2_중지.ColumnHeader.Cells.Get(0, 12).Value = "비밀번호변경일자"
        CType(Me.sprUserList2_중지.ColumnHeader.Columns.Default, FarPoint.Win.Spread.Column).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        CType(Me.sprUserList2_중지.ColumnHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_중지.ColumnHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_중지.ColumnHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_중지.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_중지.ColumnHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_중지.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList2_중지.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_중지.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_중지.ColumnHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserList2_중지.ColumnHeader.Rows.Get(0).Height = 23.0!
        CType(Me.sprUserList2_중지.Columns.Default, FarPoint.Win.Spread.Column).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        Me.sprUserList2_중지.Columns.Get(0).Label = "부서"
        Me.sprUserList2_중지.Columns.Get(0).Tag = "부서"
        Me.sprUserList2_중지.Columns.Get(0).Width = 110.0!
        TextCellType9.Static = True
        Me.sprUserList2_중지.Columns.Get(1).CellType = TextCellType9
        Me.sprUserList2_중지.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList2_중지.Columns.Get(1).Label = "사용자ID"
        Me.sprUserList2_중지.Columns.Get(1).Locked = True
        Me.sprUserList2_중지.Columns.Get(1).Tag = "사용자ID"
        Me.sprUserList2_중지.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_중지.Columns.Get(1).Width = 80.0!
        TextCellType10.Static = True
        Me.sprUserList2_중지.Columns.Get(2).CellType = TextCellType10
        Me.sprUserList2_중지.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList2_중지.Columns.Get(2).Label = "사용자이름"
        Me.sprUserList2_중지.Columns.Get(2).Locked = True
        Me.sprUserList2_중지.Columns.Get(2).Tag = "사용자이름"
        Me.sprUserList2_중지.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_중지.Columns.Get(2).Width = 90.0!
        TextCellType11.Static = True
        Me.sprUserList2_중지.Columns.Get(3).CellType = TextCellType11
        Me.sprUserList2_중지.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList2_중지.Columns.Get(3).Label = "세부부서"
        Me.sprUserList2_중지.Columns.Get(3).Locked = True
        Me.sprUserList2_중지.Columns.Get(3).Tag = "세부부서"
        Me.sprUserList2_중지.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType12.Static = True
        Me.sprUserList2_중지.Columns.Get(4).CellType = TextCellType12
        Me.sprUserList2_중지.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList2_중지.Columns.Get(4).Label = "소속"
        Me.sprUserList2_중지.Columns.Get(4).Locked = True
        Me.sprUserList2_중지.Columns.Get(4).Tag = "소속"
        Me.sprUserList2_중지.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_중지.Columns.Get(4).Width = 98.0!
        Me.sprUserList2_중지.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList2_중지.Columns.Get(5).Label = "등록일자"
        Me.sprUserList2_중지.Columns.Get(5).Locked = True
        Me.sprUserList2_중지.Columns.Get(5).Tag = "등록일자"
        Me.sprUserList2_중지.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_중지.Columns.Get(5).Width = 80.0!
        Me.sprUserList2_중지.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList2_중지.Columns.Get(6).Label = "중지일자"
        Me.sprUserList2_중지.Columns.Get(6).Locked = True
        Me.sprUserList2_중지.Columns.Get(6).Tag = "중지일자"
        Me.sprUserList2_중지.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_중지.Columns.Get(6).Width = 80.0!
        Me.sprUserList2_중지.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList2_중지.Columns.Get(7).Label = "최초등록일시"
        Me.sprUserList2_중지.Columns.Get(7).Tag = "최초등록일시"
        Me.sprUserList2_중지.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList2_중지.Columns.Get(7).Width = 125.0!
        Me.sprUserList2_중지.Columns.Get(8).Label = "등록담당자"
        Me.sprUserList2_중지.Columns.Get(8).Tag = "등록담당자"
        Me.sprUserList2_중지.Columns.Get(8).Width = 80.0!
        Me.sprUserList2_중지.Columns.Get(9).Label = "최종수정일시"
        Me.sprUserList2_중지.Columns.Get(9).Tag = "최종수정일시"
        Me.sprUserList2_중지.Columns.Get(9).Width = 125.0!
        Me.sprUserList2_중지.Columns.Get(10).Label = "수정담당자"
        Me.sprUserList2_중지.Columns.Get(10).Tag = "수정담당자"
        Me.sprUserList2_중지.Columns.Get(10).Width = 80.0!
        Me.sprUserList2_중지.Columns.Get(11).Label = "부서코드"
        Me.sprUserList2_중지.Columns.Get(11).Tag = "부서코드"
        Me.sprUserList2_중지.Columns.Get(12).Label = "비밀번호변경일자"
        Me.sprUserList2_중지.Columns.Get(12).Locked = True
        Me.sprUserList2_중지.Columns.Get(12).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Descending
        Me.sprUserList2_중지.Columns.Get(12).Tag = "비밀번호변경일자"
        Me.sprUserList2_중지.Columns.Get(12).Width = 125.0!
        Me.sprUserList2_중지.DataAutoSizeColumns = False
        CType(Me.sprUserList2_중지.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_중지.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_중지.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_중지.DefaultStyle.Parent = "DataAreaDefault"
        CType(Me.sprUserList2_중지.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_중지.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_중지.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_중지.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_중지.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprUserList2_중지.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_중지.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_중지.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_중지.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_중지.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_중지.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_중지.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprUserList2_중지.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_중지.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserList2_중지.Protect = True
        CType(Me.sprUserList2_중지.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = False
        CType(Me.sprUserList2_중지.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_중지.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_중지.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_중지.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_중지.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_중지.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList2_중지.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_중지.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_중지.RowHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.Auto
        CType(Me.sprUserList2_중지.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprUserList2_중지.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprUserList2_중지.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprUserList2_중지.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprUserList2_중지.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserList2_중지.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList2_중지.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserList2_중지.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Tab서식관리
        '
        Me.Tab서식관리.Controls.Add(Me.User서식조회1)
        Me.Tab서식관리.Name = "Tab서식관리"
        Me.Tab서식관리.PageVisible = False
        Me.Tab서식관리.Size = New System.Drawing.Size(523, 702)
        Me.Tab서식관리.Text = "서식관리"
        '
        'User서식조회1
        '
        Me.User서식조회1._TabText = Nothing
        Me.User서식조회1.ChkColumnVisible = False
        Me.User서식조회1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.User서식조회1.IsMenu = False
        Me.User서식조회1.Location = New System.Drawing.Point(0, 0)
        Me.User서식조회1.Name = "User서식조회1"
        Me.User서식조회1.Size = New System.Drawing.Size(523, 702)
        Me.User서식조회1.TabIndex = 0
        Me.User서식조회1.TabText = Nothing
        '
        'ExpandableSplitter1
        '
        Me.ExpandableSplitter1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ExpandableSplitter1.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandableSplitter1.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandableSplitter1.ExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ExpandableSplitter1.ExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandableSplitter1.ExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.ExpandableSplitter1.ExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.GripDarkColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.ExpandableSplitter1.GripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.GripLightColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ExpandableSplitter1.GripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.ExpandableSplitter1.HotBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.ExpandableSplitter1.HotBackColor2 = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.ExpandableSplitter1.HotBackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.ExpandableSplitter1.HotBackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemCheckedBackground
        Me.ExpandableSplitter1.HotExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandableSplitter1.HotExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.HotGripDarkColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.ExpandableSplitter1.HotGripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandableSplitter1.HotGripLightColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ExpandableSplitter1.HotGripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.ExpandableSplitter1.Location = New System.Drawing.Point(529, 37)
        Me.ExpandableSplitter1.Name = "ExpandableSplitter1"
        Me.ExpandableSplitter1.Size = New System.Drawing.Size(6, 731)
        Me.ExpandableSplitter1.Style = DevComponents.DotNetBar.eSplitterStyle.Office2007
        Me.ExpandableSplitter1.TabIndex = 189
        Me.ExpandableSplitter1.TabStop = False
        '
        'txtMeditongId
        '
        Me.txtMeditongId.Border.Class = "TextBoxBorder"
        Me.txtMeditongId.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMeditongId.Location = New System.Drawing.Point(134, 322)
        Me.txtMeditongId.Name = "txtMeditongId"
        Me.txtMeditongId.PreventEnterBeep = True
        Me.txtMeditongId.Size = New System.Drawing.Size(179, 22)
        Me.txtMeditongId.TabIndex = 37
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX15.ForeColor = System.Drawing.Color.White
        Me.LabelX15.Location = New System.Drawing.Point(17, 320)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(111, 25)
        Me.LabelX15.Symbol = ChrW(&HF0DA)
        Me.LabelX15.SymbolSize = 10.0!
        Me.LabelX15.TabIndex = 36
        Me.LabelX15.Text = "  메디통 사번ID"
        '
        'btnSignPad
        '
        Me.btnSignPad.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSignPad.BackColor = System.Drawing.Color.Silver
        Me.btnSignPad.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSignPad.Location = New System.Drawing.Point(263, 510)
        Me.btnSignPad.Name = "btnSignPad"
        Me.btnSignPad.Size = New System.Drawing.Size(55, 25)
        Me.btnSignPad.TabIndex = 31
        Me.btnSignPad.Text = "사인패드"
        '
        'cmbReading
        '
        Me.cmbReading.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbReading.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbReading.DisplayMember = "Text"
        Me.cmbReading.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbReading.FormattingEnabled = True
        Me.cmbReading.ItemHeight = 17
        Me.cmbReading.Location = New System.Drawing.Point(134, 294)
        Me.cmbReading.Name = "cmbReading"
        Me.cmbReading.Size = New System.Drawing.Size(179, 23)
        Me.cmbReading.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbReading.TabIndex = 30
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX12.ForeColor = System.Drawing.Color.White
        Me.LabelX12.Location = New System.Drawing.Point(17, 292)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(111, 25)
        Me.LabelX12.Symbol = ChrW(&HF0DA)
        Me.LabelX12.SymbolSize = 10.0!
        Me.LabelX12.TabIndex = 29
        Me.LabelX12.Text = "  열람등급"
        '
        'dtpYmd
        '
        Me.dtpYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpYmd.ButtonDropDown.Visible = True
        Me.dtpYmd.IsPopupCalendarOpen = False
        Me.dtpYmd.Location = New System.Drawing.Point(134, 236)
        '
        '
        '
        Me.dtpYmd.MaxDate = New Date(9999, 12, 31, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpYmd.MonthCalendar.ClearButtonVisible = True
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.MonthCalendar.DisplayMonth = New Date(2017, 3, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpYmd.MonthCalendar.MaxDate = New Date(9999, 12, 31, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpYmd.MonthCalendar.MonthlyMarkedDates = New Date() {New Date(9999, 12, 31, 0, 0, 0, 0)}
        '
        '
        '
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtpYmd.Name = "dtpYmd"
        Me.dtpYmd.Size = New System.Drawing.Size(178, 22)
        Me.dtpYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpYmd.TabIndex = 28
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX10.ForeColor = System.Drawing.Color.White
        Me.LabelX10.Location = New System.Drawing.Point(17, 235)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(111, 25)
        Me.LabelX10.Symbol = ChrW(&HF0DA)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 27
        Me.LabelX10.Text = "  등록일자"
        '
        'dtpJungji
        '
        Me.dtpJungji.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpJungji.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpJungji.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpJungji.ButtonDropDown.Visible = True
        Me.dtpJungji.IsPopupCalendarOpen = False
        Me.dtpJungji.Location = New System.Drawing.Point(134, 264)
        '
        '
        '
        Me.dtpJungji.MaxDate = New Date(9999, 12, 31, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpJungji.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpJungji.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpJungji.MonthCalendar.ClearButtonVisible = True
        Me.dtpJungji.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpJungji.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpJungji.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpJungji.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpJungji.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpJungji.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpJungji.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpJungji.MonthCalendar.DisplayMonth = New Date(2017, 3, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpJungji.MonthCalendar.MaxDate = New Date(9999, 12, 31, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpJungji.MonthCalendar.MonthlyMarkedDates = New Date() {New Date(9999, 12, 31, 0, 0, 0, 0)}
        '
        '
        '
        Me.dtpJungji.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpJungji.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpJungji.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpJungji.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    End Sub

End Class
