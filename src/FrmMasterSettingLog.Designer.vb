<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmMasterSettingLog
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EnhancedFocusIndicatorRenderer1 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer()
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarDefaultEnhanced")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderDefaultEnhanced")
        Dim EnhancedColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderDefaultEnhanced")
        Dim EnhancedRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerDefaultEnhanced")
        Dim Renderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterDefaultEnhanced")
        Dim Renderer2 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.sprLog = New FarPoint.Win.Spread.FpSpread()
        Me.sprLog_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.spnlTop = New DevExpress.Utils.Layout.StackPanel()
        Me.DatesYmd = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateeYmd = New DevExpress.XtraEditors.DateEdit()
        Me.lb = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btnRefresh = New DevComponents.DotNetBar.ButtonX()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprLog_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spnlTop.SuspendLayout()
        CType(Me.DatesYmd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatesYmd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateeYmd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateeYmd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(883, 549)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(883, 30)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'sprLog
        '
        Me.sprLog.AccessibleDescription = "sprLog, Sheet1, Row 0, Column 0"
        Me.sprLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprLog.FocusRenderer = EnhancedFocusIndicatorRenderer1
        Me.sprLog.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprLog.HorizontalScrollBar.Name = ""
        Me.sprLog.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.sprLog.Location = New System.Drawing.Point(0, 68)
        Me.sprLog.Name = "sprLog"
        NamedStyle2.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle2.CellType = FilterBarCellType1
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.Renderer = FilterBarCellType1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.BackColor = System.Drawing.Color.White
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer1.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer1.AllowGradient = False
        EnhancedColumnHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.Font = Nothing
        EnhancedColumnHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedColumnHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer1.Name = Nothing
        EnhancedColumnHeaderRenderer1.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer1.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedColumnHeaderRenderer1.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedColumnHeaderRenderer1.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedColumnHeaderRenderer1.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle3.Renderer = EnhancedColumnHeaderRenderer1
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.BackColor = System.Drawing.Color.White
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer1.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.Font = Nothing
        EnhancedRowHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedRowHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.Name = Nothing
        EnhancedRowHeaderRenderer1.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer1.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(253, Byte), Integer))
        EnhancedRowHeaderRenderer1.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer))
        EnhancedRowHeaderRenderer1.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        EnhancedRowHeaderRenderer1.TextRotationAngle = 0.0R
        EnhancedRowHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle4.Renderer = EnhancedRowHeaderRenderer1
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.BackColor = System.Drawing.Color.White
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Renderer1.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Renderer1.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Renderer1.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Renderer1.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle5.Renderer = Renderer1
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.BackColor = System.Drawing.Color.White
        NamedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Renderer2.ActiveForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Renderer2.ActiveMouseOverForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        Renderer2.GridLineColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Renderer2.NormalTriangleColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer))
        NamedStyle6.Renderer = Renderer2
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle1.BackColor = System.Drawing.Color.Empty
        NamedStyle1.CellType = GeneralCellType1
        NamedStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle1.Renderer = GeneralCellType1
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprLog.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprLog_Sheet1})
        Me.sprLog.Size = New System.Drawing.Size(883, 511)
        Me.sprLog.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprLog.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6, NamedStyle1})
        Me.sprLog.TabIndex = 4
        '
        'sprLog_Sheet1
        '
        Me.sprLog_Sheet1.Reset()
        Me.sprLog_Sheet1.SheetName = "Sheet1"
        Me.sprLog_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        ' 列数とヘッダの設定 
        Me.sprLog_Sheet1.ColumnCount = 8
        Me.sprLog_Sheet1.RowCount = 1
        Me.sprLog_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprLog_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprLog_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprLog_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprLog_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprLog_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "적용일자"
        Me.sprLog_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "상태"
        Me.sprLog_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "관리구분"
        Me.sprLog_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "관리코드"
        Me.sprLog_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "관리명칭"
        Me.sprLog_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "수정자"
        Me.sprLog_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "컴퓨터이름"
        Me.sprLog_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "등록자"
        Me.sprLog_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprLog_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprLog_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprLog_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(0).Label = "적용일자"
        Me.sprLog_Sheet1.Columns.Get(0).Tag = "적용일자"
        Me.sprLog_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(0).Width = 172.0!
        Me.sprLog_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(1).Label = "상태"
        Me.sprLog_Sheet1.Columns.Get(1).Tag = "상태"
        Me.sprLog_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(1).Width = 77.0!
        Me.sprLog_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(2).Label = "관리구분"
        Me.sprLog_Sheet1.Columns.Get(2).Tag = "관리구분"
        Me.sprLog_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(2).Width = 100.0!
        Me.sprLog_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(3).Label = "관리코드"
        Me.sprLog_Sheet1.Columns.Get(3).Tag = "관리코드"
        Me.sprLog_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(3).Width = 130.0!
        Me.sprLog_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(4).Label = "관리명칭"
        Me.sprLog_Sheet1.Columns.Get(4).Tag = "관리명칭"
        Me.sprLog_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(4).Width = 89.0!
        Me.sprLog_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(5).Label = "수정자"
        Me.sprLog_Sheet1.Columns.Get(5).Tag = "수정자"
        Me.sprLog_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(5).Width = 80.0!
        Me.sprLog_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(6).Label = "컴퓨터이름"
        Me.sprLog_Sheet1.Columns.Get(6).Tag = "컴퓨터이름"
        Me.sprLog_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(6).Width = 95.0!
        Me.sprLog_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(7).Label = "등록자"
        Me.sprLog_Sheet1.Columns.Get(7).Tag = "등록자"
        Me.sprLog_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprLog_Sheet1.Columns.Get(7).Width = 80.0!
        Me.sprLog_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.DefaultStyle.Locked = False
        Me.sprLog_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprLog_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprLog_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprLog_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprLog_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprLog_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprLog_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.SingleSelect
        Me.sprLog_Sheet1.Protect = True
        Me.sprLog_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprLog_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprLog_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprLog_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.Single
        Me.sprLog_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprLog_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprLog_Sheet1.SheetCornerStyle.Locked = False
        Me.sprLog_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprLog_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprLog_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprLog_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'spnlTop
        '
        Me.spnlTop.Controls.Add(Me.DatesYmd)
        Me.spnlTop.Controls.Add(Me.LabelControl1)
        Me.spnlTop.Controls.Add(Me.DateeYmd)
        Me.spnlTop.Controls.Add(Me.lb)
        Me.spnlTop.Controls.Add(Me.StackPanel1)
        Me.spnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.spnlTop.Location = New System.Drawing.Point(0, 30)
        Me.spnlTop.Name = "spnlTop"
        Me.spnlTop.Size = New System.Drawing.Size(883, 38)
        Me.spnlTop.TabIndex = 3
        '
        'DatesYmd
        '
        Me.DatesYmd.EditValue = Nothing
        Me.DatesYmd.Location = New System.Drawing.Point(10, 10)
        Me.DatesYmd.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.DatesYmd.Name = "DatesYmd"
        Me.DatesYmd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatesYmd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatesYmd.Size = New System.Drawing.Size(120, 18)
        Me.DatesYmd.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(136, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "~"
        '
        'DateeYmd
        '
        Me.DateeYmd.EditValue = Nothing
        Me.DateeYmd.Location = New System.Drawing.Point(153, 10)
        Me.DateeYmd.Name = "DateeYmd"
        Me.DateeYmd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateeYmd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateeYmd.Size = New System.Drawing.Size(120, 18)
        Me.DateeYmd.TabIndex = 2
        '
        'lb
        '
        Me.lb.Appearance.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lb.Appearance.Options.UseFont = True
        Me.lb.Location = New System.Drawing.Point(279, 12)
        Me.lb.Name = "lb"
        Me.lb.Size = New System.Drawing.Size(192, 13)
        Me.lb.TabIndex = 76
        Me.lb.Text = "등록 - A , 수정 - U, 삭제 - D"
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.btnExit)
        Me.StackPanel1.Controls.Add(Me.btnRefresh)
        Me.StackPanel1.Controls.Add(Me.btnSearch)
        Me.StackPanel1.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.RightToLeft
        Me.StackPanel1.Location = New System.Drawing.Point(477, 0)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(403, 37)
        Me.spnlTop.SetStretched(Me.StackPanel1, True)
        Me.StackPanel1.TabIndex = 3
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.BackColor = System.Drawing.Color.Maroon
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.btnExit.Location = New System.Drawing.Point(344, 4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnExit.Size = New System.Drawing.Size(56, 29)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.TabIndex = 74
        Me.btnExit.Text = "종료(&X)"
        Me.btnExit.TextColor = System.Drawing.Color.White
        '
        'btnRefresh
        '
        Me.btnRefresh.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.BackColor = System.Drawing.Color.SlateGray
        Me.btnRefresh.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.btnRefresh.Location = New System.Drawing.Point(282, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnRefresh.Size = New System.Drawing.Size(56, 29)
        Me.btnRefresh.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnRefresh.TabIndex = 75
        Me.btnRefresh.Text = "취소(&C)"
        Me.btnRefresh.TextColor = System.Drawing.Color.White
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.btnSearch.Location = New System.Drawing.Point(220, 4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnSearch.Size = New System.Drawing.Size(56, 29)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearch.TabIndex = 73
        Me.btnSearch.Text = "조회(&S)"
        Me.btnSearch.TextColor = System.Drawing.Color.White
        '
        'FrmMasterSettingLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 579)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.sprLog)
        Me.Controls.Add(Me.spnlTop)
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Image = Global.elveNix.My.Resources.Resources._48x48
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FrmMasterSettingLog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "관리자설정로그"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(216, Byte), Integer))
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprLog_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spnlTop.ResumeLayout(False)
        Me.spnlTop.PerformLayout()
        CType(Me.DatesYmd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatesYmd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateeYmd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateeYmd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents sprLog As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprLog_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents spnlTop As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents DatesYmd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateeYmd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnRefresh As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lb As DevExpress.XtraEditors.LabelControl
End Class
