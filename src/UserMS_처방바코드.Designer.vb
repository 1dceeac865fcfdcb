<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMS_처방바코드
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 정리 목록을 재정의합니다.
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
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_처방바코드))
        Me.sprBarCustom = New FarPoint.Win.Spread.FpSpread()
        Me.sprBarCustom_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblInfo = New System.Windows.Forms.Label()
        CType(Me.sprBarCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprBarCustom_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sprBarCustom
        '
        Me.sprBarCustom.AccessibleDescription = "sprBarCustom, Sheet1, Row 0, Column 0"
        Me.sprBarCustom.EditModeReplace = True
        Me.sprBarCustom.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprBarCustom.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprBarCustom.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprBarCustom.Location = New System.Drawing.Point(12, 29)
        Me.sprBarCustom.Name = "sprBarCustom"
        Me.sprBarCustom.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprBarCustom_Sheet1})
        Me.sprBarCustom.Size = New System.Drawing.Size(297, 251)
        Me.sprBarCustom.TabIndex = 0
        Me.sprBarCustom.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprBarCustom.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprBarCustom.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprBarCustom_Sheet1
        '
        Me.sprBarCustom_Sheet1.Reset()
        Me.sprBarCustom_Sheet1.SheetName = "Sheet1"
        Me.sprBarCustom_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprBarCustom_Sheet1.ColumnCount = 3
        Me.sprBarCustom_Sheet1.RowCount = 6
        Me.sprBarCustom_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprBarCustom_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprBarCustom_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "수액"
        Me.sprBarCustom_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "투약"
        Me.sprBarCustom_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "주사"
        Me.sprBarCustom_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprBarCustom_Sheet1.Columns.Get(0).Label = "수액"
        Me.sprBarCustom_Sheet1.Columns.Get(0).Tag = "Mix"
        Me.sprBarCustom_Sheet1.Columns.Get(1).Label = "투약"
        Me.sprBarCustom_Sheet1.Columns.Get(1).Tag = "투약"
        Me.sprBarCustom_Sheet1.Columns.Get(2).Label = "주사"
        Me.sprBarCustom_Sheet1.Columns.Get(2).Tag = "주사"
        Me.sprBarCustom_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.DefaultStyle.Locked = False
        Me.sprBarCustom_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprBarCustom_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprBarCustom_Sheet1.Protect = True
        Me.sprBarCustom_Sheet1.RowHeader.Cells.Get(0, 0).Value = "출력 줄 수"
        Me.sprBarCustom_Sheet1.RowHeader.Cells.Get(1, 0).Value = "글씨 크기"
        Me.sprBarCustom_Sheet1.RowHeader.Cells.Get(2, 0).Value = "상하 간격"
        Me.sprBarCustom_Sheet1.RowHeader.Cells.Get(3, 0).Value = "투약 좌우 위치"
        Me.sprBarCustom_Sheet1.RowHeader.Cells.Get(4, 0).Value = "용법 좌우 위치"
        Me.sprBarCustom_Sheet1.RowHeader.Cells.Get(5, 0).Value = "명칭 길이"
        Me.sprBarCustom_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprBarCustom_Sheet1.RowHeader.Columns.Get(0).Width = 90.0!
        Me.sprBarCustom_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(0).Label = "출력 줄 수"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(0).Tag = "출력줄수"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(1).Label = "글씨 크기"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(1).Tag = "글씨크기"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(2).Label = "상하 간격"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(2).Tag = "상하간격"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(3).Label = "투약 좌우 위치"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(3).Tag = "투약좌우위치"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(4).Label = "용법 좌우 위치"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(4).Tag = "용법좌우위치"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(5).Label = "명칭 길이"
        Me.sprBarCustom_Sheet1.RowHeader.Rows.Get(5).Tag = "명칭길이"
        NumberCellType1.DecimalPlaces = 0
        NumberCellType1.MaximumValue = 10000000.0R
        NumberCellType1.MinimumValue = -10000000.0R
        Me.sprBarCustom_Sheet1.Rows.Get(0).CellType = NumberCellType1
        Me.sprBarCustom_Sheet1.Rows.Get(0).Height = 34.0!
        Me.sprBarCustom_Sheet1.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(0).Label = "출력 줄 수"
        Me.sprBarCustom_Sheet1.Rows.Get(0).Tag = "출력줄수"
        Me.sprBarCustom_Sheet1.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(1).CellType = NumberCellType1
        Me.sprBarCustom_Sheet1.Rows.Get(1).Height = 34.0!
        Me.sprBarCustom_Sheet1.Rows.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(1).Label = "글씨 크기"
        Me.sprBarCustom_Sheet1.Rows.Get(1).Tag = "글씨크기"
        Me.sprBarCustom_Sheet1.Rows.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(2).CellType = NumberCellType1
        Me.sprBarCustom_Sheet1.Rows.Get(2).Height = 34.0!
        Me.sprBarCustom_Sheet1.Rows.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(2).Label = "상하 간격"
        Me.sprBarCustom_Sheet1.Rows.Get(2).Tag = "상하간격"
        Me.sprBarCustom_Sheet1.Rows.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(3).CellType = NumberCellType1
        Me.sprBarCustom_Sheet1.Rows.Get(3).Height = 34.0!
        Me.sprBarCustom_Sheet1.Rows.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(3).Label = "투약 좌우 위치"
        Me.sprBarCustom_Sheet1.Rows.Get(3).Tag = "투약좌우위치"
        Me.sprBarCustom_Sheet1.Rows.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NumberCellType2.DecimalPlaces = 0
        NumberCellType2.MaximumValue = 10000000.0R
        NumberCellType2.MinimumValue = -10000000.0R
        Me.sprBarCustom_Sheet1.Rows.Get(4).CellType = NumberCellType2
        Me.sprBarCustom_Sheet1.Rows.Get(4).Height = 34.0!
        Me.sprBarCustom_Sheet1.Rows.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(4).Label = "용법 좌우 위치"
        Me.sprBarCustom_Sheet1.Rows.Get(4).Tag = "용법좌우위치"
        Me.sprBarCustom_Sheet1.Rows.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(5).CellType = NumberCellType1
        Me.sprBarCustom_Sheet1.Rows.Get(5).Height = 34.0!
        Me.sprBarCustom_Sheet1.Rows.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprBarCustom_Sheet1.Rows.Get(5).Label = "명칭 길이"
        Me.sprBarCustom_Sheet1.Rows.Get(5).Tag = "명칭길이"
        Me.sprBarCustom_Sheet1.Rows.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBarCustom_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprBarCustom_Sheet1.SheetCornerStyle.Locked = False
        Me.sprBarCustom_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBarCustom_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.ImageOptions.Image = CType(resources.GetObject("LabelControl1.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(169, 20)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "처방바코드 Custom 설정"
        '
        'lblInfo
        '
        Me.lblInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.lblInfo.Location = New System.Drawing.Point(0, 366)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(718, 157)
        Me.lblInfo.TabIndex = 2
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UserMS_처방바코드
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.sprBarCustom)
        Me.Name = "UserMS_처방바코드"
        Me.Size = New System.Drawing.Size(718, 523)
        CType(Me.sprBarCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprBarCustom_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents sprBarCustom As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprBarCustom_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInfo As Label
End Class
