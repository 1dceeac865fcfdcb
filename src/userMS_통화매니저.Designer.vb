<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class userMS_통화매니저
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
        Dim ListBoxCellType1 As FarPoint.Win.Spread.CellType.ListBoxCellType = New FarPoint.Win.Spread.CellType.ListBoxCellType()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userMS_통화매니저))
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.optNo = New System.Windows.Forms.RadioButton()
        Me.optLG = New System.Windows.Forms.RadioButton()
        Me.optKT = New System.Windows.Forms.RadioButton()
        Me.chk접수실실행시자동실행 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pnlSet = New DevExpress.XtraEditors.PanelControl()
        Me.txtSearch = New DevExpress.XtraEditors.TextEdit()
        Me.sprSetting = New FarPoint.Win.Spread.FpSpread()
        Me.sprSetting_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.sprGubun = New FarPoint.Win.Spread.FpSpread()
        Me.sprGubun_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PnlKtServer = New System.Windows.Forms.Panel()
        Me.rbServer0 = New System.Windows.Forms.RadioButton()
        Me.rbServer1 = New System.Windows.Forms.RadioButton()
        Me.chk녹취기능사용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.btnDownload = New DevComponents.DotNetBar.ButtonX()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.lbKtServer = New DevComponents.DotNetBar.LabelX()
        Me.TextInjecter1 = New TextInjecter(Me.components)
        Me.TextView1 = New TextView()
        Me.Panel3.SuspendLayout()
        CType(Me.pnlSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSet.SuspendLayout()
        CType(Me.txtSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSetting_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprGubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprGubun_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlKtServer.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.optNo)
        Me.Panel3.Controls.Add(Me.optLG)
        Me.Panel3.Controls.Add(Me.optKT)
        Me.Panel3.Location = New System.Drawing.Point(21, 38)
        Me.TextInjecter1.SetMultiText(Me.Panel3, Nothing)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(227, 24)
        Me.Panel3.TabIndex = 92
        '
        'optNo
        '
        Me.optNo.AutoSize = True
        Me.optNo.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.optNo.Location = New System.Drawing.Point(3, 1)
        Me.TextInjecter1.SetMultiText(Me.optNo, Nothing)
        Me.optNo.Name = "optNo"
        Me.optNo.Size = New System.Drawing.Size(49, 19)
        Me.optNo.TabIndex = 4
        Me.optNo.Text = "없음"
        Me.optNo.UseVisualStyleBackColor = True
        '
        'optLG
        '
        Me.optLG.AutoSize = True
        Me.optLG.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.optLG.Location = New System.Drawing.Point(56, 1)
        Me.TextInjecter1.SetMultiText(Me.optLG, Nothing)
        Me.optLG.Name = "optLG"
        Me.optLG.Size = New System.Drawing.Size(59, 19)
        Me.optLG.TabIndex = 3
        Me.optLG.Text = "LG U+"
        Me.optLG.UseVisualStyleBackColor = True
        '
        'optKT
        '
        Me.optKT.AutoSize = True
        Me.optKT.Checked = True
        Me.optKT.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.optKT.Location = New System.Drawing.Point(119, 1)
        Me.TextInjecter1.SetMultiText(Me.optKT, Nothing)
        Me.optKT.Name = "optKT"
        Me.optKT.Size = New System.Drawing.Size(102, 19)
        Me.optKT.TabIndex = 0
        Me.optKT.TabStop = True
        Me.optKT.Text = "KT 통화매니저"
        Me.optKT.UseVisualStyleBackColor = True
        '
        'chk접수실실행시자동실행
        '
        Me.chk접수실실행시자동실행.AutoSize = True
        Me.chk접수실실행시자동실행.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk접수실실행시자동실행.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk접수실실행시자동실행.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk접수실실행시자동실행.Location = New System.Drawing.Point(22, 68)
        Me.TextInjecter1.SetMultiText(Me.chk접수실실행시자동실행, Nothing)
        Me.chk접수실실행시자동실행.Name = "chk접수실실행시자동실행"
        Me.chk접수실실행시자동실행.Size = New System.Drawing.Size(264, 21)
        Me.chk접수실실행시자동실행.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk접수실실행시자동실행.TabIndex = 92
        Me.chk접수실실행시자동실행.Text = "접수실 실행 시 자동실행(전체 PC 적용)"
        Me.chk접수실실행시자동실행.TextColor = System.Drawing.Color.Black
        '
        'pnlSet
        '
        Me.pnlSet.Controls.Add(Me.txtSearch)
        Me.pnlSet.Controls.Add(Me.sprSetting)
        Me.pnlSet.Location = New System.Drawing.Point(177, 130)
        Me.TextInjecter1.SetMultiText(Me.pnlSet, Nothing)
        Me.pnlSet.Name = "pnlSet"
        Me.pnlSet.Size = New System.Drawing.Size(930, 286)
        Me.pnlSet.TabIndex = 310
        '
        'txtSearch
        '
        Me.txtSearch.EditValue = ""
        Me.txtSearch.Location = New System.Drawing.Point(145, 16)
        Me.TextInjecter1.SetMultiText(Me.txtSearch, Nothing)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSearch.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSearch.Properties.AutoHeight = False
        Me.txtSearch.Properties.NullText = "코드"
        Me.txtSearch.Size = New System.Drawing.Size(98, 21)
        Me.txtSearch.TabIndex = 102
        Me.txtSearch.Visible = False
        '
        'sprSetting
        '
        Me.sprSetting.AccessibleDescription = "sprSetting, Sheet1, Row 0, Column 0"
        Me.sprSetting.BackColor = System.Drawing.Color.Transparent
        Me.sprSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSetting.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprSetting.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSetting.Location = New System.Drawing.Point(2, 2)
        Me.TextInjecter1.SetMultiText(Me.sprSetting, Nothing)
        Me.sprSetting.Name = "sprSetting"
        Me.sprSetting.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSetting_Sheet1})
        Me.sprSetting.Size = New System.Drawing.Size(926, 282)
        Me.sprSetting.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprSetting.TabIndex = 100
        Me.sprSetting.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Fixed
        Me.sprSetting.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprSetting_Sheet1
        '
        Me.sprSetting_Sheet1.Reset()
        Me.sprSetting_Sheet1.SheetName = "Sheet1"
        Me.sprSetting_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSetting_Sheet1.ColumnCount = 10
        Me.sprSetting_Sheet1.RowCount = 1
        Me.sprSetting_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSetting_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.[Default]
        Me.sprSetting_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSetting_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSetting_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprSetting_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSetting_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSetting_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSetting_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprSetting_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSetting_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "컴퓨터"
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "전화번호"
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "ID"
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "포트번호"
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "내선번호"
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "IP주소"
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "비밀번호"
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "관리자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID 여부"
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "접수실 실행 시" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "자동실행"
        Me.sprSetting_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "비인가"
        Me.sprSetting_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSetting_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSetting_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprSetting_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSetting_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.ColumnHeader.Rows.Get(0).Height = 35.0!
        Me.sprSetting_Sheet1.Columns.Get(0).CellType = ListBoxCellType1
        Me.sprSetting_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(0).Label = "컴퓨터"
        Me.sprSetting_Sheet1.Columns.Get(0).Tag = "컴퓨터"
        Me.sprSetting_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(0).Width = 140.0!
        Me.sprSetting_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.sprSetting_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(1).Label = "전화번호"
        Me.sprSetting_Sheet1.Columns.Get(1).Tag = "전화번호"
        Me.sprSetting_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(1).Width = 100.0!
        Me.sprSetting_Sheet1.Columns.Get(2).CellType = TextCellType1
        Me.sprSetting_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(2).Label = "ID"
        Me.sprSetting_Sheet1.Columns.Get(2).Tag = "ID"
        Me.sprSetting_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(2).Width = 140.0!
        Me.sprSetting_Sheet1.Columns.Get(3).CellType = TextCellType1
        Me.sprSetting_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(3).Label = "포트번호"
        Me.sprSetting_Sheet1.Columns.Get(3).Tag = "포트번호"
        Me.sprSetting_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(4).CellType = TextCellType1
        Me.sprSetting_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(4).Label = "내선번호"
        Me.sprSetting_Sheet1.Columns.Get(4).Tag = "내선번호"
        Me.sprSetting_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(4).Width = 80.0!
        Me.sprSetting_Sheet1.Columns.Get(5).CellType = TextCellType2
        Me.sprSetting_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(5).Label = "IP주소"
        Me.sprSetting_Sheet1.Columns.Get(5).Tag = "IP주소"
        Me.sprSetting_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(5).Width = 120.0!
        Me.sprSetting_Sheet1.Columns.Get(6).CellType = TextCellType3
        Me.sprSetting_Sheet1.Columns.Get(6).Label = "비밀번호"
        Me.sprSetting_Sheet1.Columns.Get(6).Tag = "비밀번호"
        Me.sprSetting_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(6).Width = 120.0!
        Me.sprSetting_Sheet1.Columns.Get(7).CellType = CheckBoxCellType1
        Me.sprSetting_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(7).Label = "관리자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID 여부"
        Me.sprSetting_Sheet1.Columns.Get(7).Tag = "관리자"
        Me.sprSetting_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(8).CellType = CheckBoxCellType2
        Me.sprSetting_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(8).Label = "접수실 실행 시" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "자동실행"
        Me.sprSetting_Sheet1.Columns.Get(8).Tag = "자동실행"
        Me.sprSetting_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSetting_Sheet1.Columns.Get(8).Width = 95.0!
        Me.sprSetting_Sheet1.Columns.Get(9).Label = "비인가"
        Me.sprSetting_Sheet1.Columns.Get(9).Width = 0.0!
        Me.sprSetting_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.DefaultStyle.Locked = False
        Me.sprSetting_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprSetting_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSetting_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSetting_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprSetting_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSetting_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSetting_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSetting_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprSetting_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSetting_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.Protect = True
        Me.sprSetting_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSetting_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSetting_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSetting_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprSetting_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSetting_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSetting_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSetting_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSetting_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprSetting_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSetting_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSetting_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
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
        Me.LabelX2.Location = New System.Drawing.Point(177, 104)
        Me.TextInjecter1.SetMultiText(Me.LabelX2, Nothing)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(187, 21)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 311
        Me.LabelX2.Text = "통화매니저 컴퓨터별 설정"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX3.Location = New System.Drawing.Point(3, 104)
        Me.TextInjecter1.SetMultiText(Me.LabelX3, Nothing)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(168, 21)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 313
        Me.LabelX3.Text = "통화매니저 구분 설정 "
        '
        'sprGubun
        '
        Me.sprGubun.AccessibleDescription = "sprGubun, Sheet1, Row 0, Column 0"
        Me.sprGubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprGubun.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprGubun.Location = New System.Drawing.Point(17, 132)
        Me.TextInjecter1.SetMultiText(Me.sprGubun, Nothing)
        Me.sprGubun.Name = "sprGubun"
        Me.sprGubun.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprGubun_Sheet1})
        Me.sprGubun.Size = New System.Drawing.Size(156, 286)
        Me.sprGubun.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprGubun.TabIndex = 312
        '
        'sprGubun_Sheet1
        '
        Me.sprGubun_Sheet1.Reset()
        Me.sprGubun_Sheet1.SheetName = "Sheet1"
        Me.sprGubun_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprGubun_Sheet1.ColumnCount = 2
        Me.sprGubun_Sheet1.RowCount = 50
        Me.sprGubun_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.[Default]
        Me.sprGubun_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprGubun_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprGubun_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprGubun_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprGubun_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprGubun_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprGubun_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprGubun_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprGubun_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "구분"
        Me.sprGubun_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Value"
        Me.sprGubun_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprGubun_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprGubun_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprGubun_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprGubun_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.Columns.Get(0).CellType = TextCellType4
        Me.sprGubun_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGubun_Sheet1.Columns.Get(0).Label = "구분"
        Me.sprGubun_Sheet1.Columns.Get(0).Locked = False
        Me.sprGubun_Sheet1.Columns.Get(0).Tag = "구분"
        Me.sprGubun_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGubun_Sheet1.Columns.Get(0).Width = 100.0!
        Me.sprGubun_Sheet1.Columns.Get(1).CellType = TextCellType5
        Me.sprGubun_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprGubun_Sheet1.Columns.Get(1).Label = "Value"
        Me.sprGubun_Sheet1.Columns.Get(1).Locked = True
        Me.sprGubun_Sheet1.Columns.Get(1).Tag = "Value"
        Me.sprGubun_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGubun_Sheet1.Columns.Get(1).Visible = False
        Me.sprGubun_Sheet1.Columns.Get(1).Width = 70.0!
        Me.sprGubun_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.DefaultStyle.Locked = False
        Me.sprGubun_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprGubun_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprGubun_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprGubun_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprGubun_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprGubun_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprGubun_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprGubun_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprGubun_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprGubun_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.Protect = True
        Me.sprGubun_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprGubun_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprGubun_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprGubun_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprGubun_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprGubun_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.Rows.Get(0).Tag = "01"
        Me.sprGubun_Sheet1.Rows.Get(1).Tag = "02"
        Me.sprGubun_Sheet1.Rows.Get(2).Tag = "03"
        Me.sprGubun_Sheet1.Rows.Get(3).Tag = "04"
        Me.sprGubun_Sheet1.Rows.Get(4).Tag = "05"
        Me.sprGubun_Sheet1.Rows.Get(5).Tag = "06"
        Me.sprGubun_Sheet1.Rows.Get(6).Tag = "07"
        Me.sprGubun_Sheet1.Rows.Get(7).Tag = "08"
        Me.sprGubun_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprGubun_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprGubun_Sheet1.SheetCornerStyle.Locked = False
        Me.sprGubun_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprGubun_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprGubun_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprGubun_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PnlKtServer
        '
        Me.PnlKtServer.BackColor = System.Drawing.Color.Transparent
        Me.PnlKtServer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlKtServer.Controls.Add(Me.rbServer0)
        Me.PnlKtServer.Controls.Add(Me.rbServer1)
        Me.PnlKtServer.Location = New System.Drawing.Point(314, 40)
        Me.TextInjecter1.SetMultiText(Me.PnlKtServer, Nothing)
        Me.PnlKtServer.Name = "PnlKtServer"
        Me.PnlKtServer.Size = New System.Drawing.Size(169, 24)
        Me.PnlKtServer.TabIndex = 314
        '
        'rbServer0
        '
        Me.rbServer0.AutoSize = True
        Me.rbServer0.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.rbServer0.Location = New System.Drawing.Point(83, 1)
        Me.TextInjecter1.SetMultiText(Me.rbServer0, Nothing)
        Me.rbServer0.Name = "rbServer0"
        Me.rbServer0.Size = New System.Drawing.Size(73, 19)
        Me.rbServer0.TabIndex = 3
        Me.rbServer0.Tag = "0"
        Me.rbServer0.Text = "개발서버"
        Me.rbServer0.UseVisualStyleBackColor = True
        '
        'rbServer1
        '
        Me.rbServer1.AutoSize = True
        Me.rbServer1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.rbServer1.Location = New System.Drawing.Point(3, 1)
        Me.TextInjecter1.SetMultiText(Me.rbServer1, Nothing)
        Me.rbServer1.Name = "rbServer1"
        Me.rbServer1.Size = New System.Drawing.Size(73, 19)
        Me.rbServer1.TabIndex = 0
        Me.rbServer1.Tag = "1"
        Me.rbServer1.Text = "상용서버"
        Me.rbServer1.UseVisualStyleBackColor = True
        '
        'chk녹취기능사용
        '
        Me.chk녹취기능사용.AutoSize = True
        Me.chk녹취기능사용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk녹취기능사용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk녹취기능사용.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk녹취기능사용.Location = New System.Drawing.Point(555, 41)
        Me.TextInjecter1.SetMultiText(Me.chk녹취기능사용, Nothing)
        Me.chk녹취기능사용.Name = "chk녹취기능사용"
        Me.chk녹취기능사용.Size = New System.Drawing.Size(112, 21)
        Me.chk녹취기능사용.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk녹취기능사용.TabIndex = 317
        Me.chk녹취기능사용.Text = "녹취기능 사용"
        Me.chk녹취기능사용.TextColor = System.Drawing.Color.Black
        '
        'btnDownload
        '
        Me.btnDownload.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDownload.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnDownload.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnDownload.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.btnDownload.Location = New System.Drawing.Point(1018, 31)
        Me.TextInjecter1.SetMultiText(Me.btnDownload, Nothing)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnDownload.Size = New System.Drawing.Size(105, 39)
        Me.btnDownload.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDownload.TabIndex = 318
        Me.btnDownload.Text = "수동 설치"
        Me.btnDownload.TextColor = System.Drawing.Color.White
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel4)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1229, 627)
        Me.GroupControl1.TabIndex = 320
        Me.GroupControl1.Text = "통화매니저 설정"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.TextView1)
        Me.Panel4.Controls.Add(Me.LabelX2)
        Me.Panel4.Controls.Add(Me.LabelX5)
        Me.Panel4.Controls.Add(Me.pnlSet)
        Me.Panel4.Controls.Add(Me.LabelX3)
        Me.Panel4.Controls.Add(Me.LabelX1)
        Me.Panel4.Controls.Add(Me.sprGubun)
        Me.Panel4.Controls.Add(Me.btnDownload)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Controls.Add(Me.chk접수실실행시자동실행)
        Me.Panel4.Controls.Add(Me.LabelX4)
        Me.Panel4.Controls.Add(Me.chk녹취기능사용)
        Me.Panel4.Controls.Add(Me.PnlKtServer)
        Me.Panel4.Controls.Add(Me.lbKtServer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1225, 596)
        Me.Panel4.TabIndex = 70
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX5.Location = New System.Drawing.Point(852, 31)
        Me.TextInjecter1.SetMultiText(Me.LabelX5, Nothing)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(160, 39)
        Me.LabelX5.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 319
        Me.LabelX5.Text = "통화매니저 수동 설치" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "및 레지스트리 등록"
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
        Me.LabelX1.Location = New System.Drawing.Point(3, 11)
        Me.TextInjecter1.SetMultiText(Me.LabelX1, Nothing)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(173, 21)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 91
        Me.LabelX1.Text = "통화매니저 통신사 설정"
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX4.Location = New System.Drawing.Point(531, 11)
        Me.TextInjecter1.SetMultiText(Me.LabelX4, Nothing)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(271, 21)
        Me.LabelX4.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 316
        Me.LabelX4.Text = "통화매니저 녹취기능 사용여부 설정(KT)"
        '
        'lbKtServer
        '
        Me.lbKtServer.AutoSize = True
        Me.lbKtServer.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lbKtServer.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lbKtServer.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbKtServer.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbKtServer.Location = New System.Drawing.Point(302, 11)
        Me.TextInjecter1.SetMultiText(Me.lbKtServer, Nothing)
        Me.lbKtServer.Name = "lbKtServer"
        Me.lbKtServer.Size = New System.Drawing.Size(176, 21)
        Me.lbKtServer.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.lbKtServer.SymbolSize = 10.0!
        Me.lbKtServer.TabIndex = 315
        Me.lbKtServer.Text = "통화매니저 KT서버 선택"
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 572)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(1225, 24)
        Me.TextView1.TabIndex = 320
        '
        'userMS_통화매니저
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.GroupControl1)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "userMS_통화매니저"
        Me.Size = New System.Drawing.Size(1229, 627)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.pnlSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSet.ResumeLayout(False)
        CType(Me.txtSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSetting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSetting_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprGubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprGubun_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlKtServer.ResumeLayout(False)
        Me.PnlKtServer.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel3 As Panel
    Friend WithEvents optLG As RadioButton
    Friend WithEvents optKT As RadioButton
    Friend WithEvents optNo As RadioButton
    Friend WithEvents chk접수실실행시자동실행 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents pnlSet As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sprSetting As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprSetting_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprGubun As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprGubun_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PnlKtServer As Panel
    Friend WithEvents rbServer1 As RadioButton
    Friend WithEvents rbServer0 As RadioButton
    Friend WithEvents chk녹취기능사용 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnDownload As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel4 As Panel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbKtServer As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents TextView1 As TextView
End Class
