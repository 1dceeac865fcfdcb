<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class User서식조회
    Inherits System.Windows.Forms.UserControl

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
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1007636246560238731937", "DataAreaDefault")
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text1097636246560238731937", "DataAreaDefault")
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1201636246560238731937")
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1657636246560239823939", "DataAreaDefault")
        Dim TipAppearance1 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.sprForms = New FarPoint.Win.Spread.FpSpread()
        Me.sprForms_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.mnuSub = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.선택이동 = New System.Windows.Forms.ToolStripMenuItem()
        Me.모두이동 = New System.Windows.Forms.ToolStripMenuItem()
        Me.baseMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.일괄추가 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.sprForms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprForms_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuSub.SuspendLayout()
        Me.baseMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'sprForms
        '
        Me.sprForms.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0"
        Me.sprForms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprForms.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprForms.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprForms.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprForms.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprForms.Location = New System.Drawing.Point(0, 0)
        Me.sprForms.Name = "sprForms"
        NamedStyle1.BackColor = System.Drawing.Color.Empty
        NamedStyle1.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle1.ForeColor = System.Drawing.Color.Empty
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle1.Parent = "DataAreaDefault"
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle2.BackColor = System.Drawing.Color.Empty
        TextCellType4.MaxLength = 32000
        NamedStyle2.CellType = TextCellType4
        NamedStyle2.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle2.ForeColor = System.Drawing.Color.Empty
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle2.Parent = "DataAreaDefault"
        NamedStyle2.Renderer = TextCellType4
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle3.BackColor = System.Drawing.Color.Empty
        TextCellType5.Static = True
        NamedStyle3.CellType = TextCellType5
        NamedStyle3.ForeColor = System.Drawing.Color.Empty
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        NamedStyle3.Renderer = TextCellType5
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.BackColor = System.Drawing.Color.Empty
        NamedStyle4.ForeColor = System.Drawing.Color.Empty
        NamedStyle4.Parent = "DataAreaDefault"
        Me.sprForms.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4})
        Me.sprForms.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprForms_Sheet1})
        Me.sprForms.Size = New System.Drawing.Size(451, 572)
        Me.sprForms.TabIndex = 4
        Me.sprForms.TabStrip.DefaultSheetTab.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprForms.TabStripInsertTab = False
        Me.sprForms.TabStripRatio = 0.6R
        TipAppearance1.BackColor = System.Drawing.SystemColors.Info
        TipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        TipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprForms.TextTipAppearance = TipAppearance1
        Me.sprForms.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprForms.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprForms.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprForms_Sheet1
        '
        Me.sprForms_Sheet1.Reset()
        Me.sprForms_Sheet1.SheetName = "서식조회"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprForms_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprForms_Sheet1.ColumnCount = 4
        Me.sprForms_Sheet1.RowCount = 0
        Me.sprForms_Sheet1.ActiveColumnIndex = -1
        Me.sprForms_Sheet1.ActiveRowIndex = -1
        Me.sprForms_Sheet1.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        Me.sprForms_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprForms_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprForms_Sheet1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprForms_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprForms_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprForms_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprForms_Sheet1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprForms_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprForms_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "Chk"
        Me.sprForms_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "서식명칭"
        Me.sprForms_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "서식코드"
        Me.sprForms_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "종료일자"
        Me.sprForms_Sheet1.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        Me.sprForms_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprForms_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprForms_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprForms_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprForms_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.sprForms_Sheet1.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        Me.sprForms_Sheet1.Columns.Get(0).CellType = CheckBoxCellType1
        Me.sprForms_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprForms_Sheet1.Columns.Get(0).Label = "Chk"
        Me.sprForms_Sheet1.Columns.Get(0).Locked = False
        Me.sprForms_Sheet1.Columns.Get(0).Tag = ""
        Me.sprForms_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprForms_Sheet1.Columns.Get(0).Visible = False
        Me.sprForms_Sheet1.Columns.Get(0).Width = 31.0!
        TextCellType1.Static = True
        Me.sprForms_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.sprForms_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprForms_Sheet1.Columns.Get(1).Label = "서식명칭"
        Me.sprForms_Sheet1.Columns.Get(1).Locked = True
        Me.sprForms_Sheet1.Columns.Get(1).Tag = "서식명칭"
        Me.sprForms_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprForms_Sheet1.Columns.Get(1).Width = 300.0!
        Me.sprForms_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprForms_Sheet1.Columns.Get(2).Label = "서식코드"
        Me.sprForms_Sheet1.Columns.Get(2).Locked = True
        Me.sprForms_Sheet1.Columns.Get(2).Tag = "서식코드"
        Me.sprForms_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprForms_Sheet1.Columns.Get(2).Width = 120.0!
        TextCellType2.Static = True
        Me.sprForms_Sheet1.Columns.Get(3).CellType = TextCellType2
        Me.sprForms_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprForms_Sheet1.Columns.Get(3).Label = "종료일자"
        Me.sprForms_Sheet1.Columns.Get(3).Locked = True
        Me.sprForms_Sheet1.Columns.Get(3).Tag = "종료일자"
        Me.sprForms_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprForms_Sheet1.Columns.Get(3).Visible = False
        Me.sprForms_Sheet1.Columns.Get(3).Width = 81.0!
        Me.sprForms_Sheet1.DataAutoSizeColumns = False
        Me.sprForms_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.DefaultStyle.Locked = False
        Me.sprForms_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprForms_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprForms_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprForms_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprForms_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprForms_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprForms_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprForms_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprForms_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprForms_Sheet1.Protect = True
        Me.sprForms_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprForms_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.RowHeader.Columns.Get(0).Width = 43.0!
        Me.sprForms_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprForms_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprForms_Sheet1.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprForms_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprForms_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprForms_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprForms_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprForms_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprForms_Sheet1.SheetCornerStyle.Locked = False
        Me.sprForms_Sheet1.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprForms_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprForms_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprForms_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'mnuSub
        '
        Me.mnuSub.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.선택이동, Me.모두이동})
        Me.mnuSub.Name = "ContextMenuStrip1"
        Me.mnuSub.Size = New System.Drawing.Size(123, 48)
        '
        '선택이동
        '
        Me.선택이동.Name = "선택이동"
        Me.선택이동.Size = New System.Drawing.Size(122, 22)
        Me.선택이동.Text = "선택이동"
        '
        '모두이동
        '
        Me.모두이동.Name = "모두이동"
        Me.모두이동.Size = New System.Drawing.Size(122, 22)
        Me.모두이동.Text = "모두이동"
        '
        'baseMenu
        '
        Me.baseMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.일괄추가})
        Me.baseMenu.Name = "baseMenu"
        Me.baseMenu.Size = New System.Drawing.Size(123, 26)
        '
        '일괄추가
        '
        Me.일괄추가.Name = "일괄추가"
        Me.일괄추가.Size = New System.Drawing.Size(122, 22)
        Me.일괄추가.Text = "일괄추가"
        '
        'User서식조회
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.sprForms)
        Me.Name = "User서식조회"
        Me.Size = New System.Drawing.Size(451, 572)
        CType(Me.sprForms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprForms_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuSub.ResumeLayout(False)
        Me.baseMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sprForms As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprForms_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents mnuSub As ContextMenuStrip
    Friend WithEvents 선택이동 As ToolStripMenuItem
    Friend WithEvents 모두이동 As ToolStripMenuItem
    Friend WithEvents baseMenu As ContextMenuStrip
    Friend WithEvents 일괄추가 As ToolStripMenuItem
End Class
