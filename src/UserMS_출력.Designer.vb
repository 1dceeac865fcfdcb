<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMS_출력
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
    '코드 편집기는 사용하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_출력))
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder2 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim ComplexBorder3 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim ComplexBorder5 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim ComplexBorder4 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thick), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.sprSanction = New FarPoint.Win.Spread.FpSpread()
        Me.SheetView1 = New FarPoint.Win.Spread.SheetView()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.chk처방전전화번호 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.chk직인출력 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TextView1 = New elveNix.TextView()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.chk원내처방우선조회 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        CType(Me.sprSanction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX10.Location = New System.Drawing.Point(6, 131)
        Me.TextInjecter1.SetMultiText(Me.LabelX10, "결재자 명칭 변경 가능 함")
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(222, 21)
        Me.LabelX10.Symbol = ChrW(&HF069)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 86
        Me.LabelX10.Text = "일일진료실적보고서 결재란설정"
        '
        'sprSanction
        '
        Me.sprSanction.AccessibleDescription = ""
        Me.sprSanction.EditModeReplace = True
        Me.sprSanction.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSanction.Location = New System.Drawing.Point(9, 158)
        Me.TextInjecter1.SetMultiText(Me.sprSanction, Nothing)
        Me.sprSanction.Name = "sprSanction"
        Me.sprSanction.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SheetView1})
        Me.sprSanction.Size = New System.Drawing.Size(345, 87)
        Me.sprSanction.TabIndex = 87
        Me.sprSanction.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'SheetView1
        '
        Me.SheetView1.Reset()
        Me.SheetView1.SheetName = "Sheet1"
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SheetView1.ColumnCount = 6
        Me.SheetView1.RowCount = 2
        Me.SheetView1.Cells.Get(0, 0).Border = ComplexBorder1
        TextCellType1.Multiline = True
        Me.SheetView1.Cells.Get(0, 0).CellType = TextCellType1
        Me.SheetView1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Cells.Get(0, 0).Locked = True
        Me.SheetView1.Cells.Get(0, 0).RowSpan = 2
        Me.SheetView1.Cells.Get(0, 0).Value = "결" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재"
        Me.SheetView1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Cells.Get(0, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SheetView1.Cells.Get(0, 1).Border = ComplexBorder2
        Me.SheetView1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Cells.Get(0, 1).Value = "담 당"
        Me.SheetView1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Cells.Get(0, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SheetView1.Cells.Get(0, 2).Border = ComplexBorder2
        Me.SheetView1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Cells.Get(0, 2).Value = "원무과장"
        Me.SheetView1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Cells.Get(0, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SheetView1.Cells.Get(0, 3).Border = ComplexBorder2
        Me.SheetView1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Cells.Get(0, 3).Value = "총무과장"
        Me.SheetView1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Cells.Get(0, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SheetView1.Cells.Get(0, 4).Border = ComplexBorder2
        Me.SheetView1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Cells.Get(0, 4).Value = "부 장"
        Me.SheetView1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Cells.Get(0, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SheetView1.Cells.Get(0, 5).Border = ComplexBorder3
        Me.SheetView1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.SheetView1.Cells.Get(0, 5).Value = "병원장"
        Me.SheetView1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.Cells.Get(1, 0).Border = ComplexBorder5
        Me.SheetView1.Cells.Get(1, 1).Border = ComplexBorder1
        Me.SheetView1.Cells.Get(1, 1).Locked = True
        Me.SheetView1.Cells.Get(1, 2).Border = ComplexBorder1
        Me.SheetView1.Cells.Get(1, 2).Locked = True
        Me.SheetView1.Cells.Get(1, 3).Border = ComplexBorder1
        Me.SheetView1.Cells.Get(1, 3).Locked = True
        Me.SheetView1.Cells.Get(1, 4).Border = ComplexBorder1
        Me.SheetView1.Cells.Get(1, 4).Locked = True
        Me.SheetView1.Cells.Get(1, 5).Border = ComplexBorder4
        Me.SheetView1.Cells.Get(1, 5).Locked = True
        Me.SheetView1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnFooter.DefaultStyle.Locked = False
        Me.SheetView1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnFooterSheetCornerStyle.Locked = False
        Me.SheetView1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.ColumnHeader.DefaultStyle.Locked = False
        Me.SheetView1.ColumnHeader.Visible = False
        Me.SheetView1.Columns.Get(0).Width = 40.0!
        Me.SheetView1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.DefaultStyle.Locked = False
        Me.SheetView1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.FilterBar.DefaultStyle.Locked = False
        Me.SheetView1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.FilterBarHeaderStyle.Locked = False
        Me.SheetView1.RowHeader.Columns.Default.Resizable = False
        Me.SheetView1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.RowHeader.DefaultStyle.Locked = False
        Me.SheetView1.RowHeader.Visible = False
        Me.SheetView1.Rows.Get(0).Height = 30.0!
        Me.SheetView1.Rows.Get(1).Height = 50.0!
        Me.SheetView1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.SheetView1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.SheetView1.SheetCornerStyle.Locked = False
        Me.SheetView1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl2.Controls.Add(Me.Panel4)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl2.LookAndFeel.SkinName = "WXI"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl2, Nothing)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(394, 294)
        Me.GroupControl2.TabIndex = 128
        Me.GroupControl2.Text = "출력 설정"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.LabelX10)
        Me.Panel4.Controls.Add(Me.sprSanction)
        Me.Panel4.Controls.Add(Me.chk처방전전화번호)
        Me.Panel4.Controls.Add(Me.LabelX2)
        Me.Panel4.Controls.Add(Me.LabelX1)
        Me.Panel4.Controls.Add(Me.chk직인출력)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(390, 263)
        Me.Panel4.TabIndex = 70
        '
        'chk처방전전화번호
        '
        Me.chk처방전전화번호.AutoSize = True
        Me.chk처방전전화번호.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk처방전전화번호.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk처방전전화번호.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk처방전전화번호.Location = New System.Drawing.Point(19, 93)
        Me.TextInjecter1.SetMultiText(Me.chk처방전전화번호, "처방전 상단에 휴대전화 번호 출력")
        Me.chk처방전전화번호.Name = "chk처방전전화번호"
        Me.chk처방전전화번호.Size = New System.Drawing.Size(157, 21)
        Me.chk처방전전화번호.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk처방전전화번호.TabIndex = 130
        Me.chk처방전전화번호.Text = "처방전 전화번호 출력"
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
        Me.LabelX2.Location = New System.Drawing.Point(6, 66)
        Me.TextInjecter1.SetMultiText(Me.LabelX2, Nothing)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(101, 21)
        Me.LabelX2.Symbol = ChrW(&HF069)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 110
        Me.LabelX2.Text = "처방전 출력"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX1.Location = New System.Drawing.Point(3, 3)
        Me.TextInjecter1.SetMultiText(Me.LabelX1, "")
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(164, 21)
        Me.LabelX1.Symbol = ChrW(&HF069)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 94
        Me.LabelX1.Text = "대표자 직인 출력 설정"
        '
        'chk직인출력
        '
        Me.chk직인출력.AutoSize = True
        Me.chk직인출력.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk직인출력.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk직인출력.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk직인출력.Location = New System.Drawing.Point(19, 30)
        Me.TextInjecter1.SetMultiText(Me.chk직인출력, "환경설정>사업자 정보의 대표자 직인이 대표자명 옆에 찍히게 설정. 기본은 병원명 옆에 찍힘")
        Me.chk직인출력.Name = "chk직인출력"
        Me.chk직인출력.Size = New System.Drawing.Size(339, 21)
        Me.chk직인출력.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk직인출력.TabIndex = 109
        Me.chk직인출력.Text = "진료비세부내역 직인 위치 변경(병원명 → 대표자명)"
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 555)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(743, 0)
        Me.TextView1.TabIndex = 129
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl8.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl8.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl8.Controls.Add(Me.Panel8)
        Me.GroupControl8.Location = New System.Drawing.Point(5, 301)
        Me.GroupControl8.LookAndFeel.SkinName = "WXI"
        Me.GroupControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl8, Nothing)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(392, 78)
        Me.GroupControl8.TabIndex = 132
        Me.GroupControl8.Text = "약수가등록 "
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.chk원내처방우선조회)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel8, Nothing)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(388, 47)
        Me.Panel8.TabIndex = 70
        '
        'chk원내처방우선조회
        '
        Me.chk원내처방우선조회.AutoSize = True
        Me.chk원내처방우선조회.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk원내처방우선조회.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk원내처방우선조회.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk원내처방우선조회.Location = New System.Drawing.Point(17, 13)
        Me.TextInjecter1.SetMultiText(Me.chk원내처방우선조회, "03 투약 원내처방 체크박스 , 04 주사 예외코드 조건 -> 원내처방 체크박스로만 구분 조회")
        Me.chk원내처방우선조회.Name = "chk원내처방우선조회"
        Me.chk원내처방우선조회.Size = New System.Drawing.Size(287, 21)
        Me.chk원내처방우선조회.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk원내처방우선조회.TabIndex = 105
        Me.chk원내처방우선조회.Text = "약수가출력시 원내처방 체크박스 우선 조회"
        '
        'UserMS_출력
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl2)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "UserMS_출력"
        Me.Size = New System.Drawing.Size(743, 555)
        CType(Me.sprSanction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprSanction As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SheetView1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel4 As Panel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chk직인출력 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk처방전전화번호 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents TextView1 As TextView
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel8 As Panel
    Friend WithEvents chk원내처방우선조회 As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
