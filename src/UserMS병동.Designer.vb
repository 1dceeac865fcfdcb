Partial Class UserMS병동
    Inherits System.Windows.Forms.UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오. 
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS병동))
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Me.chk바코드외용출력 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk병동_채혈바코드 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.btnNewBsDupReset = New DevComponents.DotNetBar.ButtonX()
        Me.sprNewBsDup = New FarPoint.Win.Spread.FpSpread()
        Me.sprNewBsDup_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.chk병동_수술일자 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk병동_NDE = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk전송간호기록 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk마약향정간호사사인 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkHNotUsed = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkHEtc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkHSisul = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkHToyak = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkNotUsed = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkMulri_bu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkBangsa_bu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkGumsa_bu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkEtc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkMulri = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkBangsa = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkGumsa = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkCheochi = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkJusa = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkToyak = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.cpPState6 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.cpPState5 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.cpPState4 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.cpPState3 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.cpPState2 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.cpPState1 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPState2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPState3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPState4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPState1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPState5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPState6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cpPState10 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.txtPState10 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cpPState9 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.txtPState9 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cpPState8 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.txtPState8 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cpPState7 = New DevComponents.DotNetBar.ColorPickerButton()
        Me.txtPState7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkKardex이전과거력보기 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk간호묶음스테이션적용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkWorkList전체검사코드 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk병동퇴원 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk지시오더액팅 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk병동부터퇴원진행 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk환자바코드병동추가 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk투약바코드지참포함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkJusaLikeOrder = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk간호묶음세트사용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk간호과거력최초일자표시안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.chk복약안내문에지참약포함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk용법액팅기본시간 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk경과기록알림미사용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDOS출력시시간표시안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.chk병동_DietType = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk병동_dietcc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk병동_sortTime = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk병동_수분섭취량포함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.chk투약바코드생년월일제외 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Chk입원처방전출력 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk상병출력여부 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.sprVital = New FarPoint.Win.Spread.FpSpread()
        Me.sprVital_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextView1 = New elveNix.TextView()
        CType(Me.sprNewBsDup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprNewBsDup_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.sprVital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprVital_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chk바코드외용출력
        '
        Me.chk바코드외용출력.AutoSize = True
        Me.chk바코드외용출력.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk바코드외용출력.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk바코드외용출력.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk바코드외용출력.Location = New System.Drawing.Point(17, 64)
        Me.TextInjecter1.SetMultiText(Me.chk바코드외용출력, "투약바코드 출력 시 10 내복만 출력되게 되어있는데 20 외용 추가 출력")
        Me.chk바코드외용출력.Name = "chk바코드외용출력"
        Me.chk바코드외용출력.Size = New System.Drawing.Size(225, 21)
        Me.chk바코드외용출력.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk바코드외용출력.TabIndex = 47
        Me.chk바코드외용출력.Text = "투약바코드 - 외용제제 출력 설정"
        '
        'chk병동_채혈바코드
        '
        Me.chk병동_채혈바코드.AutoSize = True
        Me.chk병동_채혈바코드.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk병동_채혈바코드.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk병동_채혈바코드.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk병동_채혈바코드.Location = New System.Drawing.Point(17, 37)
        Me.TextInjecter1.SetMultiText(Me.chk병동_채혈바코드, "병동-검사결과-채혈업무에서 바코드 출력 시 채혈완료되지 않고 바코드만 출력되게 설정")
        Me.chk병동_채혈바코드.Name = "chk병동_채혈바코드"
        Me.chk병동_채혈바코드.Size = New System.Drawing.Size(282, 21)
        Me.chk병동_채혈바코드.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk병동_채혈바코드.TabIndex = 46
        Me.chk병동_채혈바코드.Text = "병동에서 채혈바코드 출력시 완료처리안함"
        '
        'btnNewBsDupReset
        '
        Me.btnNewBsDupReset.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNewBsDupReset.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnNewBsDupReset.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnNewBsDupReset.Location = New System.Drawing.Point(632, 48)
        Me.TextInjecter1.SetMultiText(Me.btnNewBsDupReset, Nothing)
        Me.btnNewBsDupReset.Name = "btnNewBsDupReset"
        Me.btnNewBsDupReset.Size = New System.Drawing.Size(63, 23)
        Me.btnNewBsDupReset.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnNewBsDupReset.TabIndex = 2
        Me.btnNewBsDupReset.Text = "기본설정"
        '
        'sprNewBsDup
        '
        Me.sprNewBsDup.AccessibleDescription = "sprNewBsDup, Sheet1, Row 0, Column 0"
        Me.sprNewBsDup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprNewBsDup.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprNewBsDup.Location = New System.Drawing.Point(632, 81)
        Me.TextInjecter1.SetMultiText(Me.sprNewBsDup, Nothing)
        Me.sprNewBsDup.Name = "sprNewBsDup"
        Me.sprNewBsDup.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprNewBsDup_Sheet1})
        Me.sprNewBsDup.Size = New System.Drawing.Size(196, 143)
        Me.sprNewBsDup.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprNewBsDup.TabIndex = 0
        '
        'sprNewBsDup_Sheet1
        '
        Me.sprNewBsDup_Sheet1.Reset()
        Me.sprNewBsDup_Sheet1.SheetName = "Sheet1"
        '	Formulas and custom names must be loaded with R1C1 reference style
        Me.sprNewBsDup_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprNewBsDup_Sheet1.ColumnCount = 2
        Me.sprNewBsDup_Sheet1.RowCount = 22
        Me.sprNewBsDup_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprNewBsDup_Sheet1.Cells.Get(0, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(0, 1).Value = "01"
        Me.sprNewBsDup_Sheet1.Cells.Get(1, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(1, 1).Value = "02"
        Me.sprNewBsDup_Sheet1.Cells.Get(2, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(2, 1).Value = "03"
        Me.sprNewBsDup_Sheet1.Cells.Get(3, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(3, 1).Value = "04"
        Me.sprNewBsDup_Sheet1.Cells.Get(4, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(4, 1).Value = "05"
        Me.sprNewBsDup_Sheet1.Cells.Get(5, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(5, 1).Value = "06"
        Me.sprNewBsDup_Sheet1.Cells.Get(6, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(6, 1).Value = "07"
        Me.sprNewBsDup_Sheet1.Cells.Get(7, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(7, 1).Value = "08"
        Me.sprNewBsDup_Sheet1.Cells.Get(8, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(8, 1).Value = "09"
        Me.sprNewBsDup_Sheet1.Cells.Get(9, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(9, 1).Value = "10"
        Me.sprNewBsDup_Sheet1.Cells.Get(10, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(10, 1).Value = "11"
        Me.sprNewBsDup_Sheet1.Cells.Get(11, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(11, 1).Value = "12"
        Me.sprNewBsDup_Sheet1.Cells.Get(12, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(12, 1).Value = "13"
        Me.sprNewBsDup_Sheet1.Cells.Get(13, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(13, 1).Value = "14"
        Me.sprNewBsDup_Sheet1.Cells.Get(14, 0).Value = "항코드"
        Me.sprNewBsDup_Sheet1.Cells.Get(14, 1).Value = "15"
        Me.sprNewBsDup_Sheet1.Cells.Get(15, 0).Value = "기타"
        Me.sprNewBsDup_Sheet1.Cells.Get(15, 1).Value = "투석실처방"
        Me.sprNewBsDup_Sheet1.Cells.Get(16, 0).Value = "기타"
        Me.sprNewBsDup_Sheet1.Cells.Get(16, 1).Value = "수술실처방"
        Me.sprNewBsDup_Sheet1.Cells.Get(17, 0).Value = "기타"
        Me.sprNewBsDup_Sheet1.Cells.Get(17, 1).Value = "퇴원약"
        Me.sprNewBsDup_Sheet1.Cells.Get(18, 0).Value = "기타"
        Me.sprNewBsDup_Sheet1.Cells.Get(18, 1).Value = "지시오더"
        Me.sprNewBsDup_Sheet1.Cells.Get(19, 0).Value = "기타"
        Me.sprNewBsDup_Sheet1.Cells.Get(19, 1).Value = "지참약"
        Me.sprNewBsDup_Sheet1.Cells.Get(20, 0).Value = "기타"
        Me.sprNewBsDup_Sheet1.Cells.Get(20, 1).Value = "DC처방"
        Me.sprNewBsDup_Sheet1.Cells.Get(21, 0).Value = "기타"
        Me.sprNewBsDup_Sheet1.Cells.Get(21, 1).Value = "감량처방"
        Me.sprNewBsDup_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNewBsDup_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprNewBsDup_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprNewBsDup_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNewBsDup_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNewBsDup_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprNewBsDup_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprNewBsDup_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNewBsDup_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "구분"
        Me.sprNewBsDup_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "Value"
        Me.sprNewBsDup_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNewBsDup_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprNewBsDup_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprNewBsDup_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNewBsDup_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.sprNewBsDup_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewBsDup_Sheet1.Columns.Get(0).Label = "구분"
        Me.sprNewBsDup_Sheet1.Columns.Get(0).Locked = True
        Me.sprNewBsDup_Sheet1.Columns.Get(0).Tag = "구분"
        Me.sprNewBsDup_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewBsDup_Sheet1.Columns.Get(0).Width = 72.0!
        Me.sprNewBsDup_Sheet1.Columns.Get(1).CellType = TextCellType2
        Me.sprNewBsDup_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNewBsDup_Sheet1.Columns.Get(1).Label = "Value"
        Me.sprNewBsDup_Sheet1.Columns.Get(1).Locked = True
        Me.sprNewBsDup_Sheet1.Columns.Get(1).Tag = "Value"
        Me.sprNewBsDup_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewBsDup_Sheet1.Columns.Get(1).Width = 70.0!
        Me.sprNewBsDup_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.DefaultStyle.Locked = False
        Me.sprNewBsDup_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprNewBsDup_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNewBsDup_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprNewBsDup_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprNewBsDup_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNewBsDup_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNewBsDup_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprNewBsDup_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprNewBsDup_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNewBsDup_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.Protect = True
        Me.sprNewBsDup_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprNewBsDup_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNewBsDup_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprNewBsDup_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprNewBsDup_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNewBsDup_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.Rows.Get(0).Tag = "01"
        Me.sprNewBsDup_Sheet1.Rows.Get(1).Tag = "02"
        Me.sprNewBsDup_Sheet1.Rows.Get(2).Tag = "03"
        Me.sprNewBsDup_Sheet1.Rows.Get(3).Tag = "04"
        Me.sprNewBsDup_Sheet1.Rows.Get(4).Tag = "05"
        Me.sprNewBsDup_Sheet1.Rows.Get(5).Tag = "06"
        Me.sprNewBsDup_Sheet1.Rows.Get(6).Tag = "07"
        Me.sprNewBsDup_Sheet1.Rows.Get(7).Tag = "08"
        Me.sprNewBsDup_Sheet1.Rows.Get(8).Tag = "09"
        Me.sprNewBsDup_Sheet1.Rows.Get(9).Tag = "10"
        Me.sprNewBsDup_Sheet1.Rows.Get(10).Tag = "11"
        Me.sprNewBsDup_Sheet1.Rows.Get(11).Tag = "12"
        Me.sprNewBsDup_Sheet1.Rows.Get(12).Tag = "13"
        Me.sprNewBsDup_Sheet1.Rows.Get(13).Tag = "14"
        Me.sprNewBsDup_Sheet1.Rows.Get(14).Tag = "15"
        Me.sprNewBsDup_Sheet1.Rows.Get(15).Tag = "투석실처방"
        Me.sprNewBsDup_Sheet1.Rows.Get(16).Tag = "수술실처방"
        Me.sprNewBsDup_Sheet1.Rows.Get(17).Tag = "퇴원약"
        Me.sprNewBsDup_Sheet1.Rows.Get(18).Tag = "지시오더"
        Me.sprNewBsDup_Sheet1.Rows.Get(19).Tag = "지참약"
        Me.sprNewBsDup_Sheet1.Rows.Get(20).Tag = "DC처방"
        Me.sprNewBsDup_Sheet1.Rows.Get(21).Tag = "감량처방"
        Me.sprNewBsDup_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewBsDup_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNewBsDup_Sheet1.SheetCornerStyle.Locked = False
        Me.sprNewBsDup_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprNewBsDup_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNewBsDup_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprNewBsDup_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'chk병동_수술일자
        '
        Me.chk병동_수술일자.AutoSize = True
        Me.chk병동_수술일자.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk병동_수술일자.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk병동_수술일자.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk병동_수술일자.Location = New System.Drawing.Point(10, 8)
        Me.TextInjecter1.SetMultiText(Me.chk병동_수술일자, "수술일자 및 POD를 환자리스트에 표시 하는 설정")
        Me.chk병동_수술일자.Name = "chk병동_수술일자"
        Me.chk병동_수술일자.Size = New System.Drawing.Size(261, 21)
        Me.chk병동_수술일자.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk병동_수술일자.TabIndex = 44
        Me.chk병동_수술일자.Text = "입원환자리스트 수술일자 및 POD 표시"
        '
        'chk병동_NDE
        '
        Me.chk병동_NDE.AutoSize = True
        Me.chk병동_NDE.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk병동_NDE.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk병동_NDE.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk병동_NDE.Location = New System.Drawing.Point(18, 157)
        Me.TextInjecter1.SetMultiText(Me.chk병동_NDE, "I/O Sheet 구분 순서 변경")
        Me.chk병동_NDE.Name = "chk병동_NDE"
        Me.chk병동_NDE.Size = New System.Drawing.Size(356, 21)
        Me.chk병동_NDE.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk병동_NDE.TabIndex = 43
        Me.chk병동_NDE.Text = "간호시간순서 변경 D,E,N => N,D,E (I/O SHEET만 적용)"
        '
        'chk전송간호기록
        '
        Me.chk전송간호기록.AutoSize = True
        Me.chk전송간호기록.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk전송간호기록.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk전송간호기록.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk전송간호기록.Location = New System.Drawing.Point(23, 34)
        Me.TextInjecter1.SetMultiText(Me.chk전송간호기록, "정신과설정, 집단치료 내용 작성 시 간호기록지 전송할건지 여부가 환경설정(서버) 178번과 연" &
        "계되어있는데 New클릭 오류로 전송간호기록에서 전송하지 않아도 무조건 다 보였음," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "그래서 해당" &
        " 설정 생성(과거력만 보여짐)")
        Me.chk전송간호기록.Name = "chk전송간호기록"
        Me.chk전송간호기록.Size = New System.Drawing.Size(165, 21)
        Me.chk전송간호기록.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk전송간호기록.TabIndex = 40
        Me.chk전송간호기록.Text = "전송간호기록 항상보기"
        '
        'chk마약향정간호사사인
        '
        Me.chk마약향정간호사사인.AutoSize = True
        Me.chk마약향정간호사사인.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk마약향정간호사사인.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk마약향정간호사사인.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk마약향정간호사사인.Location = New System.Drawing.Point(17, 10)
        Me.TextInjecter1.SetMultiText(Me.chk마약향정간호사사인, "마약/향정 처방전 출력 시 해당 처방전에 로그인한 간호사사인으로 출력되게 설정")
        Me.chk마약향정간호사사인.Name = "chk마약향정간호사사인"
        Me.chk마약향정간호사사인.Size = New System.Drawing.Size(436, 21)
        Me.chk마약향정간호사사인.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk마약향정간호사사인.TabIndex = 39
        Me.chk마약향정간호사사인.Text = "마약/향정 출력 => 간호사 사인 추가 (병동 들어갈때 사인으로 적용)"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.chkHNotUsed)
        Me.GroupBox2.Controls.Add(Me.chkHEtc)
        Me.GroupBox2.Controls.Add(Me.chkHSisul)
        Me.GroupBox2.Controls.Add(Me.chkHToyak)
        Me.GroupBox2.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(527, 35)
        Me.TextInjecter1.SetMultiText(Me.GroupBox2, Nothing)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(88, 189)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "한방"
        '
        'chkHNotUsed
        '
        Me.chkHNotUsed.AutoSize = True
        '
        '
        '
        Me.chkHNotUsed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkHNotUsed.Location = New System.Drawing.Point(6, 92)
        Me.TextInjecter1.SetMultiText(Me.chkHNotUsed, Nothing)
        Me.chkHNotUsed.Name = "chkHNotUsed"
        Me.chkHNotUsed.Size = New System.Drawing.Size(76, 20)
        Me.chkHNotUsed.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkHNotUsed.TabIndex = 12
        Me.chkHNotUsed.Text = "사용안함"
        '
        'chkHEtc
        '
        Me.chkHEtc.AutoSize = True
        '
        '
        '
        Me.chkHEtc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkHEtc.Checked = True
        Me.chkHEtc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHEtc.CheckValue = "Y"
        Me.chkHEtc.Location = New System.Drawing.Point(6, 68)
        Me.TextInjecter1.SetMultiText(Me.chkHEtc, Nothing)
        Me.chkHEtc.Name = "chkHEtc"
        Me.chkHEtc.Size = New System.Drawing.Size(51, 20)
        Me.chkHEtc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkHEtc.TabIndex = 7
        Me.chkHEtc.Text = "기타"
        '
        'chkHSisul
        '
        Me.chkHSisul.AutoSize = True
        '
        '
        '
        Me.chkHSisul.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkHSisul.Checked = True
        Me.chkHSisul.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHSisul.CheckValue = "Y"
        Me.chkHSisul.Location = New System.Drawing.Point(6, 44)
        Me.TextInjecter1.SetMultiText(Me.chkHSisul, Nothing)
        Me.chkHSisul.Name = "chkHSisul"
        Me.chkHSisul.Size = New System.Drawing.Size(51, 20)
        Me.chkHSisul.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkHSisul.TabIndex = 3
        Me.chkHSisul.Text = "시술"
        '
        'chkHToyak
        '
        Me.chkHToyak.AutoSize = True
        '
        '
        '
        Me.chkHToyak.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkHToyak.Checked = True
        Me.chkHToyak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHToyak.CheckValue = "Y"
        Me.chkHToyak.Location = New System.Drawing.Point(6, 20)
        Me.TextInjecter1.SetMultiText(Me.chkHToyak, Nothing)
        Me.chkHToyak.Name = "chkHToyak"
        Me.chkHToyak.Size = New System.Drawing.Size(51, 20)
        Me.chkHToyak.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkHToyak.TabIndex = 2
        Me.chkHToyak.Text = "투약"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkNotUsed)
        Me.GroupBox1.Controls.Add(Me.chkMulri_bu)
        Me.GroupBox1.Controls.Add(Me.chkBangsa_bu)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.chkGumsa_bu)
        Me.GroupBox1.Controls.Add(Me.chkEtc)
        Me.GroupBox1.Controls.Add(Me.chkMulri)
        Me.GroupBox1.Controls.Add(Me.chkBangsa)
        Me.GroupBox1.Controls.Add(Me.chkGumsa)
        Me.GroupBox1.Controls.Add(Me.chkCheochi)
        Me.GroupBox1.Controls.Add(Me.chkJusa)
        Me.GroupBox1.Controls.Add(Me.chkToyak)
        Me.GroupBox1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(355, 35)
        Me.TextInjecter1.SetMultiText(Me.GroupBox1, Nothing)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 189)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "양방"
        '
        'chkNotUsed
        '
        Me.chkNotUsed.AutoSize = True
        '
        '
        '
        Me.chkNotUsed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNotUsed.Location = New System.Drawing.Point(86, 20)
        Me.TextInjecter1.SetMultiText(Me.chkNotUsed, Nothing)
        Me.chkNotUsed.Name = "chkNotUsed"
        Me.chkNotUsed.Size = New System.Drawing.Size(76, 20)
        Me.chkNotUsed.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkNotUsed.TabIndex = 11
        Me.chkNotUsed.Text = "사용안함"
        '
        'chkMulri_bu
        '
        Me.chkMulri_bu.AutoSize = True
        '
        '
        '
        Me.chkMulri_bu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkMulri_bu.Location = New System.Drawing.Point(86, 140)
        Me.TextInjecter1.SetMultiText(Me.chkMulri_bu, Nothing)
        Me.chkMulri_bu.Name = "chkMulri_bu"
        Me.chkMulri_bu.Size = New System.Drawing.Size(51, 20)
        Me.chkMulri_bu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkMulri_bu.TabIndex = 10
        Me.chkMulri_bu.Text = "제외"
        '
        'chkBangsa_bu
        '
        Me.chkBangsa_bu.AutoSize = True
        '
        '
        '
        Me.chkBangsa_bu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBangsa_bu.Location = New System.Drawing.Point(86, 116)
        Me.TextInjecter1.SetMultiText(Me.chkBangsa_bu, Nothing)
        Me.chkBangsa_bu.Name = "chkBangsa_bu"
        Me.chkBangsa_bu.Size = New System.Drawing.Size(51, 20)
        Me.chkBangsa_bu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkBangsa_bu.TabIndex = 9
        Me.chkBangsa_bu.Text = "제외"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(83, 73)
        Me.TextInjecter1.SetMultiText(Me.Label15, Nothing)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 17)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "부서코드만"
        '
        'chkGumsa_bu
        '
        Me.chkGumsa_bu.AutoSize = True
        '
        '
        '
        Me.chkGumsa_bu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGumsa_bu.Location = New System.Drawing.Point(86, 92)
        Me.TextInjecter1.SetMultiText(Me.chkGumsa_bu, Nothing)
        Me.chkGumsa_bu.Name = "chkGumsa_bu"
        Me.chkGumsa_bu.Size = New System.Drawing.Size(51, 20)
        Me.chkGumsa_bu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGumsa_bu.TabIndex = 7
        Me.chkGumsa_bu.Text = "제외"
        '
        'chkEtc
        '
        Me.chkEtc.AutoSize = True
        '
        '
        '
        Me.chkEtc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkEtc.Checked = True
        Me.chkEtc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEtc.CheckValue = "Y"
        Me.chkEtc.Location = New System.Drawing.Point(6, 164)
        Me.TextInjecter1.SetMultiText(Me.chkEtc, Nothing)
        Me.chkEtc.Name = "chkEtc"
        Me.chkEtc.Size = New System.Drawing.Size(51, 20)
        Me.chkEtc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkEtc.TabIndex = 6
        Me.chkEtc.Text = "기타"
        '
        'chkMulri
        '
        Me.chkMulri.AutoSize = True
        '
        '
        '
        Me.chkMulri.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkMulri.Checked = True
        Me.chkMulri.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMulri.CheckValue = "Y"
        Me.chkMulri.Location = New System.Drawing.Point(6, 140)
        Me.TextInjecter1.SetMultiText(Me.chkMulri, Nothing)
        Me.chkMulri.Name = "chkMulri"
        Me.chkMulri.Size = New System.Drawing.Size(76, 20)
        Me.chkMulri.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkMulri.TabIndex = 5
        Me.chkMulri.Text = "물리치료"
        '
        'chkBangsa
        '
        Me.chkBangsa.AutoSize = True
        '
        '
        '
        Me.chkBangsa.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBangsa.Checked = True
        Me.chkBangsa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBangsa.CheckValue = "Y"
        Me.chkBangsa.Location = New System.Drawing.Point(6, 116)
        Me.TextInjecter1.SetMultiText(Me.chkBangsa, Nothing)
        Me.chkBangsa.Name = "chkBangsa"
        Me.chkBangsa.Size = New System.Drawing.Size(64, 20)
        Me.chkBangsa.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkBangsa.TabIndex = 4
        Me.chkBangsa.Text = "방사선"
        '
        'chkGumsa
        '
        Me.chkGumsa.AutoSize = True
        '
        '
        '
        Me.chkGumsa.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGumsa.Checked = True
        Me.chkGumsa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGumsa.CheckValue = "Y"
        Me.chkGumsa.Location = New System.Drawing.Point(6, 92)
        Me.TextInjecter1.SetMultiText(Me.chkGumsa, Nothing)
        Me.chkGumsa.Name = "chkGumsa"
        Me.chkGumsa.Size = New System.Drawing.Size(51, 20)
        Me.chkGumsa.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGumsa.TabIndex = 3
        Me.chkGumsa.Text = "검사"
        '
        'chkCheochi
        '
        Me.chkCheochi.AutoSize = True
        '
        '
        '
        Me.chkCheochi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCheochi.Checked = True
        Me.chkCheochi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCheochi.CheckValue = "Y"
        Me.chkCheochi.Location = New System.Drawing.Point(6, 68)
        Me.TextInjecter1.SetMultiText(Me.chkCheochi, Nothing)
        Me.chkCheochi.Name = "chkCheochi"
        Me.chkCheochi.Size = New System.Drawing.Size(51, 20)
        Me.chkCheochi.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCheochi.TabIndex = 2
        Me.chkCheochi.Text = "처치"
        '
        'chkJusa
        '
        Me.chkJusa.AutoSize = True
        '
        '
        '
        Me.chkJusa.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkJusa.Checked = True
        Me.chkJusa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkJusa.CheckValue = "Y"
        Me.chkJusa.Location = New System.Drawing.Point(6, 44)
        Me.TextInjecter1.SetMultiText(Me.chkJusa, Nothing)
        Me.chkJusa.Name = "chkJusa"
        Me.chkJusa.Size = New System.Drawing.Size(51, 20)
        Me.chkJusa.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkJusa.TabIndex = 1
        Me.chkJusa.Text = "주사"
        '
        'chkToyak
        '
        Me.chkToyak.AutoSize = True
        '
        '
        '
        Me.chkToyak.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkToyak.Checked = True
        Me.chkToyak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkToyak.CheckValue = "Y"
        Me.chkToyak.Location = New System.Drawing.Point(6, 20)
        Me.TextInjecter1.SetMultiText(Me.chkToyak, Nothing)
        Me.chkToyak.Name = "chkToyak"
        Me.chkToyak.Size = New System.Drawing.Size(51, 20)
        Me.chkToyak.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkToyak.TabIndex = 0
        Me.chkToyak.Text = "투약"
        '
        'cpPState6
        '
        Me.cpPState6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState6.Image = CType(resources.GetObject("cpPState6.Image"), System.Drawing.Image)
        Me.cpPState6.Location = New System.Drawing.Point(290, 10)
        Me.TextInjecter1.SetMultiText(Me.cpPState6, Nothing)
        Me.cpPState6.Name = "cpPState6"
        Me.cpPState6.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState6.Size = New System.Drawing.Size(37, 21)
        Me.cpPState6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState6.TabIndex = 35
        '
        'cpPState5
        '
        Me.cpPState5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState5.Image = CType(resources.GetObject("cpPState5.Image"), System.Drawing.Image)
        Me.cpPState5.Location = New System.Drawing.Point(122, 118)
        Me.TextInjecter1.SetMultiText(Me.cpPState5, Nothing)
        Me.cpPState5.Name = "cpPState5"
        Me.cpPState5.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState5.Size = New System.Drawing.Size(37, 21)
        Me.cpPState5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState5.TabIndex = 34
        '
        'cpPState4
        '
        Me.cpPState4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState4.Image = CType(resources.GetObject("cpPState4.Image"), System.Drawing.Image)
        Me.cpPState4.Location = New System.Drawing.Point(122, 91)
        Me.TextInjecter1.SetMultiText(Me.cpPState4, Nothing)
        Me.cpPState4.Name = "cpPState4"
        Me.cpPState4.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState4.Size = New System.Drawing.Size(37, 21)
        Me.cpPState4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState4.TabIndex = 33
        '
        'cpPState3
        '
        Me.cpPState3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState3.Image = CType(resources.GetObject("cpPState3.Image"), System.Drawing.Image)
        Me.cpPState3.Location = New System.Drawing.Point(122, 64)
        Me.TextInjecter1.SetMultiText(Me.cpPState3, Nothing)
        Me.cpPState3.Name = "cpPState3"
        Me.cpPState3.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState3.Size = New System.Drawing.Size(37, 21)
        Me.cpPState3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState3.TabIndex = 32
        '
        'cpPState2
        '
        Me.cpPState2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState2.Image = CType(resources.GetObject("cpPState2.Image"), System.Drawing.Image)
        Me.cpPState2.Location = New System.Drawing.Point(122, 37)
        Me.TextInjecter1.SetMultiText(Me.cpPState2, Nothing)
        Me.cpPState2.Name = "cpPState2"
        Me.cpPState2.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState2.Size = New System.Drawing.Size(37, 21)
        Me.cpPState2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState2.TabIndex = 31
        '
        'cpPState1
        '
        Me.cpPState1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState1.Image = CType(resources.GetObject("cpPState1.Image"), System.Drawing.Image)
        Me.cpPState1.Location = New System.Drawing.Point(122, 10)
        Me.TextInjecter1.SetMultiText(Me.cpPState1, Nothing)
        Me.cpPState1.Name = "cpPState1"
        Me.cpPState1.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState1.Size = New System.Drawing.Size(37, 21)
        Me.cpPState1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState1.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.TextInjecter1.SetMultiText(Me.Label1, Nothing)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(171, 14)
        Me.TextInjecter1.SetMultiText(Me.Label6, Nothing)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 12)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "6"
        '
        'txtPState2
        '
        '
        '
        '
        Me.txtPState2.Border.Class = "TextBoxBorder"
        Me.txtPState2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState2.Location = New System.Drawing.Point(20, 37)
        Me.TextInjecter1.SetMultiText(Me.txtPState2, Nothing)
        Me.txtPState2.Name = "txtPState2"
        Me.txtPState2.PreventEnterBeep = True
        Me.txtPState2.Size = New System.Drawing.Size(100, 21)
        Me.txtPState2.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(3, 122)
        Me.TextInjecter1.SetMultiText(Me.Label5, Nothing)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 12)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "5"
        '
        'txtPState3
        '
        '
        '
        '
        Me.txtPState3.Border.Class = "TextBoxBorder"
        Me.txtPState3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState3.Location = New System.Drawing.Point(20, 64)
        Me.TextInjecter1.SetMultiText(Me.txtPState3, Nothing)
        Me.txtPState3.Name = "txtPState3"
        Me.txtPState3.PreventEnterBeep = True
        Me.txtPState3.Size = New System.Drawing.Size(100, 21)
        Me.txtPState3.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(3, 95)
        Me.TextInjecter1.SetMultiText(Me.Label4, Nothing)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 12)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "4"
        '
        'txtPState4
        '
        '
        '
        '
        Me.txtPState4.Border.Class = "TextBoxBorder"
        Me.txtPState4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState4.Location = New System.Drawing.Point(20, 91)
        Me.TextInjecter1.SetMultiText(Me.txtPState4, Nothing)
        Me.txtPState4.Name = "txtPState4"
        Me.txtPState4.PreventEnterBeep = True
        Me.txtPState4.Size = New System.Drawing.Size(100, 21)
        Me.txtPState4.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(3, 68)
        Me.TextInjecter1.SetMultiText(Me.Label3, Nothing)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 12)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "3"
        '
        'txtPState1
        '
        '
        '
        '
        Me.txtPState1.Border.Class = "TextBoxBorder"
        Me.txtPState1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState1.Location = New System.Drawing.Point(20, 10)
        Me.TextInjecter1.SetMultiText(Me.txtPState1, Nothing)
        Me.txtPState1.Name = "txtPState1"
        Me.txtPState1.PreventEnterBeep = True
        Me.txtPState1.Size = New System.Drawing.Size(100, 21)
        Me.txtPState1.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(3, 41)
        Me.TextInjecter1.SetMultiText(Me.Label2, Nothing)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 12)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "2"
        '
        'txtPState5
        '
        '
        '
        '
        Me.txtPState5.Border.Class = "TextBoxBorder"
        Me.txtPState5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState5.Location = New System.Drawing.Point(20, 118)
        Me.TextInjecter1.SetMultiText(Me.txtPState5, Nothing)
        Me.txtPState5.Name = "txtPState5"
        Me.txtPState5.PreventEnterBeep = True
        Me.txtPState5.Size = New System.Drawing.Size(100, 21)
        Me.txtPState5.TabIndex = 22
        '
        'txtPState6
        '
        '
        '
        '
        Me.txtPState6.Border.Class = "TextBoxBorder"
        Me.txtPState6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState6.Location = New System.Drawing.Point(188, 10)
        Me.TextInjecter1.SetMultiText(Me.txtPState6, Nothing)
        Me.txtPState6.Name = "txtPState6"
        Me.txtPState6.PreventEnterBeep = True
        Me.txtPState6.Size = New System.Drawing.Size(100, 21)
        Me.txtPState6.TabIndex = 23
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cpPState10)
        Me.Panel1.Controls.Add(Me.txtPState10)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.cpPState9)
        Me.Panel1.Controls.Add(Me.txtPState9)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.cpPState8)
        Me.Panel1.Controls.Add(Me.txtPState8)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cpPState7)
        Me.Panel1.Controls.Add(Me.txtPState7)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.cpPState6)
        Me.Panel1.Controls.Add(Me.txtPState1)
        Me.Panel1.Controls.Add(Me.cpPState5)
        Me.Panel1.Controls.Add(Me.txtPState6)
        Me.Panel1.Controls.Add(Me.cpPState4)
        Me.Panel1.Controls.Add(Me.txtPState5)
        Me.Panel1.Controls.Add(Me.cpPState3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cpPState2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cpPState1)
        Me.Panel1.Controls.Add(Me.txtPState4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtPState3)
        Me.Panel1.Controls.Add(Me.txtPState2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(8, 48)
        Me.TextInjecter1.SetMultiText(Me.Panel1, Nothing)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(338, 154)
        Me.Panel1.TabIndex = 64
        '
        'cpPState10
        '
        Me.cpPState10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState10.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState10.Image = CType(resources.GetObject("cpPState10.Image"), System.Drawing.Image)
        Me.cpPState10.Location = New System.Drawing.Point(290, 117)
        Me.TextInjecter1.SetMultiText(Me.cpPState10, Nothing)
        Me.cpPState10.Name = "cpPState10"
        Me.cpPState10.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState10.Size = New System.Drawing.Size(37, 21)
        Me.cpPState10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState10.TabIndex = 47
        '
        'txtPState10
        '
        '
        '
        '
        Me.txtPState10.Border.Class = "TextBoxBorder"
        Me.txtPState10.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState10.Location = New System.Drawing.Point(188, 117)
        Me.TextInjecter1.SetMultiText(Me.txtPState10, Nothing)
        Me.txtPState10.Name = "txtPState10"
        Me.txtPState10.PreventEnterBeep = True
        Me.txtPState10.Size = New System.Drawing.Size(100, 21)
        Me.txtPState10.TabIndex = 45
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(166, 121)
        Me.TextInjecter1.SetMultiText(Me.Label10, Nothing)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "10"
        '
        'cpPState9
        '
        Me.cpPState9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState9.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState9.Image = CType(resources.GetObject("cpPState9.Image"), System.Drawing.Image)
        Me.cpPState9.Location = New System.Drawing.Point(290, 91)
        Me.TextInjecter1.SetMultiText(Me.cpPState9, Nothing)
        Me.cpPState9.Name = "cpPState9"
        Me.cpPState9.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState9.Size = New System.Drawing.Size(37, 21)
        Me.cpPState9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState9.TabIndex = 44
        '
        'txtPState9
        '
        '
        '
        '
        Me.txtPState9.Border.Class = "TextBoxBorder"
        Me.txtPState9.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState9.Location = New System.Drawing.Point(188, 91)
        Me.TextInjecter1.SetMultiText(Me.txtPState9, Nothing)
        Me.txtPState9.Name = "txtPState9"
        Me.txtPState9.PreventEnterBeep = True
        Me.txtPState9.Size = New System.Drawing.Size(100, 21)
        Me.txtPState9.TabIndex = 42
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(171, 95)
        Me.TextInjecter1.SetMultiText(Me.Label9, Nothing)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 12)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "9"
        '
        'cpPState8
        '
        Me.cpPState8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState8.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState8.Image = CType(resources.GetObject("cpPState8.Image"), System.Drawing.Image)
        Me.cpPState8.Location = New System.Drawing.Point(290, 64)
        Me.TextInjecter1.SetMultiText(Me.cpPState8, Nothing)
        Me.cpPState8.Name = "cpPState8"
        Me.cpPState8.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState8.Size = New System.Drawing.Size(37, 21)
        Me.cpPState8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState8.TabIndex = 41
        '
        'txtPState8
        '
        '
        '
        '
        Me.txtPState8.Border.Class = "TextBoxBorder"
        Me.txtPState8.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState8.Location = New System.Drawing.Point(188, 64)
        Me.TextInjecter1.SetMultiText(Me.txtPState8, Nothing)
        Me.txtPState8.Name = "txtPState8"
        Me.txtPState8.PreventEnterBeep = True
        Me.txtPState8.Size = New System.Drawing.Size(100, 21)
        Me.txtPState8.TabIndex = 39
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(171, 68)
        Me.TextInjecter1.SetMultiText(Me.Label8, Nothing)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 12)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "8"
        '
        'cpPState7
        '
        Me.cpPState7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cpPState7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cpPState7.Image = CType(resources.GetObject("cpPState7.Image"), System.Drawing.Image)
        Me.cpPState7.Location = New System.Drawing.Point(290, 37)
        Me.TextInjecter1.SetMultiText(Me.cpPState7, Nothing)
        Me.cpPState7.Name = "cpPState7"
        Me.cpPState7.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.cpPState7.Size = New System.Drawing.Size(37, 21)
        Me.cpPState7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cpPState7.TabIndex = 38
        '
        'txtPState7
        '
        '
        '
        '
        Me.txtPState7.Border.Class = "TextBoxBorder"
        Me.txtPState7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPState7.Location = New System.Drawing.Point(188, 37)
        Me.TextInjecter1.SetMultiText(Me.txtPState7, Nothing)
        Me.txtPState7.Name = "txtPState7"
        Me.txtPState7.PreventEnterBeep = True
        Me.txtPState7.Size = New System.Drawing.Size(100, 21)
        Me.txtPState7.TabIndex = 36
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(171, 41)
        Me.TextInjecter1.SetMultiText(Me.Label7, Nothing)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 12)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "7"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(703, 53)
        Me.TextInjecter1.SetMultiText(Me.Label21, Nothing)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 15)
        Me.Label21.TabIndex = 68
        Me.Label21.Text = "※ Alt + 위아래 방향키"
        '
        'chkKardex이전과거력보기
        '
        Me.chkKardex이전과거력보기.AutoSize = True
        Me.chkKardex이전과거력보기.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkKardex이전과거력보기.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkKardex이전과거력보기.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkKardex이전과거력보기.Location = New System.Drawing.Point(10, 31)
        Me.TextInjecter1.SetMultiText(Me.chkKardex이전과거력보기, "Kardex의 비고 과거력이 퇴원 전 기록까지 보여짐")
        Me.chkKardex이전과거력보기.Name = "chkKardex이전과거력보기"
        Me.chkKardex이전과거력보기.Size = New System.Drawing.Size(176, 21)
        Me.chkKardex이전과거력보기.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkKardex이전과거력보기.TabIndex = 69
        Me.chkKardex이전과거력보기.Text = "Kardex 이전 과거력 보기"
        '
        'chk간호묶음스테이션적용
        '
        Me.chk간호묶음스테이션적용.AutoSize = True
        Me.chk간호묶음스테이션적용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk간호묶음스테이션적용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk간호묶음스테이션적용.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk간호묶음스테이션적용.Location = New System.Drawing.Point(23, 56)
        Me.TextInjecter1.SetMultiText(Me.chk간호묶음스테이션적용, "간호묶음을 해당 스테이션으로 저장된 코드만 보여지게 설정")
        Me.chk간호묶음스테이션적용.Name = "chk간호묶음스테이션적용"
        Me.chk간호묶음스테이션적용.Size = New System.Drawing.Size(170, 21)
        Me.chk간호묶음스테이션적용.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk간호묶음스테이션적용.TabIndex = 70
        Me.chk간호묶음스테이션적용.Text = "간호묶음 스테이션 적용"
        '
        'chkWorkList전체검사코드
        '
        Me.chkWorkList전체검사코드.AutoSize = True
        Me.chkWorkList전체검사코드.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkWorkList전체검사코드.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkWorkList전체검사코드.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkWorkList전체검사코드.Location = New System.Drawing.Point(10, 55)
        Me.TextInjecter1.SetMultiText(Me.chkWorkList전체검사코드, "WorkList는 기본적으로 묶음으로 낸 오더들 기준으로 묶음명칭이 보여지게 되어있으나  별도 " &
        "입력한 검사코드도 보여지게 설정")
        Me.chkWorkList전체검사코드.Name = "chkWorkList전체검사코드"
        Me.chkWorkList전체검사코드.Size = New System.Drawing.Size(205, 21)
        Me.chkWorkList전체검사코드.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkWorkList전체검사코드.TabIndex = 71
        Me.chkWorkList전체검사코드.Text = "WorkList 전체 검사 코드 보기"
        '
        'chk병동퇴원
        '
        Me.chk병동퇴원.AutoSize = True
        Me.chk병동퇴원.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk병동퇴원.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk병동퇴원.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk병동퇴원.Location = New System.Drawing.Point(298, 32)
        Me.TextInjecter1.SetMultiText(Me.chk병동퇴원, "기존 진료실 → 병동 → 원무과 인데 진료실 → 병동에서 퇴원처리 할 수 있게 설정")
        Me.chk병동퇴원.Name = "chk병동퇴원"
        Me.chk병동퇴원.Size = New System.Drawing.Size(197, 21)
        Me.chk병동퇴원.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk병동퇴원.TabIndex = 73
        Me.chk병동퇴원.Text = "퇴원처리 병동에서 완료하기"
        '
        'chk지시오더액팅
        '
        Me.chk지시오더액팅.AutoSize = True
        Me.chk지시오더액팅.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk지시오더액팅.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk지시오더액팅.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk지시오더액팅.Location = New System.Drawing.Point(298, 56)
        Me.TextInjecter1.SetMultiText(Me.chk지시오더액팅, "처방내역에 입력 한 주요증상 액팅 가능하게 설정")
        Me.chk지시오더액팅.Name = "chk지시오더액팅"
        Me.chk지시오더액팅.Size = New System.Drawing.Size(175, 21)
        Me.chk지시오더액팅.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk지시오더액팅.TabIndex = 74
        Me.chk지시오더액팅.Text = "지시오더 액팅 기능 추가"
        '
        'chk병동부터퇴원진행
        '
        Me.chk병동부터퇴원진행.AutoSize = True
        Me.chk병동부터퇴원진행.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk병동부터퇴원진행.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk병동부터퇴원진행.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk병동부터퇴원진행.Location = New System.Drawing.Point(298, 8)
        Me.TextInjecter1.SetMultiText(Me.chk병동부터퇴원진행, "기존 진료실 → 병동 → 원무과 인데 병동 → 원무과에서 퇴원처리 진행 할 수 있게 설정")
        Me.chk병동부터퇴원진행.Name = "chk병동부터퇴원진행"
        Me.chk병동부터퇴원진행.Size = New System.Drawing.Size(197, 21)
        Me.chk병동부터퇴원진행.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk병동부터퇴원진행.TabIndex = 75
        Me.chk병동부터퇴원진행.Text = "퇴원처리 병동부터 진행하기"
        '
        'chk환자바코드병동추가
        '
        Me.chk환자바코드병동추가.AutoSize = True
        Me.chk환자바코드병동추가.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk환자바코드병동추가.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk환자바코드병동추가.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk환자바코드병동추가.Location = New System.Drawing.Point(17, 91)
        Me.TextInjecter1.SetMultiText(Me.chk환자바코드병동추가, "환자바코드 출력 시 병동 표시 추가, 기본은 출력안되게 되어있음")
        Me.chk환자바코드병동추가.Name = "chk환자바코드병동추가"
        Me.chk환자바코드병동추가.Size = New System.Drawing.Size(300, 21)
        Me.chk환자바코드병동추가.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk환자바코드병동추가.TabIndex = 76
        Me.chk환자바코드병동추가.Text = "환자바코드 출력 시 병동 표시 추가(Client 31)"
        '
        'chk투약바코드지참포함
        '
        Me.chk투약바코드지참포함.AutoSize = True
        Me.chk투약바코드지참포함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk투약바코드지참포함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk투약바코드지참포함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk투약바코드지참포함.Location = New System.Drawing.Point(17, 118)
        Me.TextInjecter1.SetMultiText(Me.chk투약바코드지참포함, "목코드 10 내복에 급여구분이 8 SELF인 경우 출력되게 함")
        Me.chk투약바코드지참포함.Name = "chk투약바코드지참포함"
        Me.chk투약바코드지참포함.Size = New System.Drawing.Size(282, 21)
        Me.chk투약바코드지참포함.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk투약바코드지참포함.TabIndex = 77
        Me.chk투약바코드지참포함.Text = "투약바코드 출력 시 지참약 포함(Client 99)"
        '
        'chkJusaLikeOrder
        '
        Me.chkJusaLikeOrder.AutoSize = True
        Me.chkJusaLikeOrder.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkJusaLikeOrder.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkJusaLikeOrder.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkJusaLikeOrder.Location = New System.Drawing.Point(17, 145)
        Me.TextInjecter1.SetMultiText(Me.chkJusaLikeOrder, "해당 코드에 계산식 적용 되어있을 경우 바코드 출력에서 횟수대로가 아닌 한 개로 묶어 출" &
        "력됨")
        Me.chkJusaLikeOrder.Name = "chkJusaLikeOrder"
        Me.chkJusaLikeOrder.Size = New System.Drawing.Size(278, 21)
        Me.chkJusaLikeOrder.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkJusaLikeOrder.TabIndex = 78
        Me.chkJusaLikeOrder.Text = "주사바코드 계산식 적용 시 처방대로 출력"
        '
        'chk간호묶음세트사용
        '
        Me.chk간호묶음세트사용.AutoSize = True
        Me.chk간호묶음세트사용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk간호묶음세트사용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk간호묶음세트사용.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk간호묶음세트사용.Location = New System.Drawing.Point(23, 79)
        Me.TextInjecter1.SetMultiText(Me.chk간호묶음세트사용, "간호문제와 간호활동 묶음등록을 한꺼번에 하고 입력되게 하는 방식으로 설정")
        Me.chk간호묶음세트사용.Name = "chk간호묶음세트사용"
        Me.chk간호묶음세트사용.Size = New System.Drawing.Size(304, 21)
        Me.chk간호묶음세트사용.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk간호묶음세트사용.TabIndex = 79
        Me.chk간호묶음세트사용.Text = "간호묶음 내용(문제 및 활동) 세트로 넣기 사용"
        '
        'chk간호과거력최초일자표시안함
        '
        Me.chk간호과거력최초일자표시안함.AutoSize = True
        Me.chk간호과거력최초일자표시안함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk간호과거력최초일자표시안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk간호과거력최초일자표시안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk간호과거력최초일자표시안함.Location = New System.Drawing.Point(23, 103)
        Me.TextInjecter1.SetMultiText(Me.chk간호과거력최초일자표시안함, "간호기록 과거력에 최초작성일시 표시 안되게 설정")
        Me.chk간호과거력최초일자표시안함.Name = "chk간호과거력최초일자표시안함"
        Me.chk간호과거력최초일자표시안함.Size = New System.Drawing.Size(269, 21)
        Me.chk간호과거력최초일자표시안함.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk간호과거력최초일자표시안함.TabIndex = 80
        Me.chk간호과거력최초일자표시안함.Text = "간호기록 과거력 최초작성일시 표시안함"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel3)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(860, 274)
        Me.GroupControl1.TabIndex = 87
        Me.GroupControl1.Text = "환자정보 설정"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.LabelX4)
        Me.Panel3.Controls.Add(Me.LabelX3)
        Me.Panel3.Controls.Add(Me.LabelX2)
        Me.Panel3.Controls.Add(Me.sprNewBsDup)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.btnNewBsDupReset)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel3, "")
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(856, 243)
        Me.Panel3.TabIndex = 70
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
        Me.LabelX4.Location = New System.Drawing.Point(618, 15)
        Me.TextInjecter1.SetMultiText(Me.LabelX4, "병동 전체내역에 보여지는 순서 설정")
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(223, 21)
        Me.LabelX4.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 73
        Me.LabelX4.Text = "신병동 전체내역 목록 순서 설정"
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
        Me.LabelX3.Location = New System.Drawing.Point(355, 15)
        Me.TextInjecter1.SetMultiText(Me.LabelX3, "체크한 부분만 액팅 가능하게 설정. 부서코드만은 부서코드 들어가있는거만 제외처리")
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(88, 21)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 73
        Me.LabelX3.Text = "엑팅 설정"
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
        Me.LabelX2.Location = New System.Drawing.Point(12, 15)
        Me.TextInjecter1.SetMultiText(Me.LabelX2, "병동 환자 기본정보에서 체크 가능 하고 환자리스트에 연동 됨")
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(115, 21)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 73
        Me.LabelX2.Text = "환자정보 설정"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl4.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl4.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl4.Controls.Add(Me.Panel5)
        Me.GroupControl4.Location = New System.Drawing.Point(4, 612)
        Me.GroupControl4.LookAndFeel.SkinName = "WXI"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl4, Nothing)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(859, 142)
        Me.GroupControl4.TabIndex = 90
        Me.GroupControl4.Text = "기타 설정"
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.chk복약안내문에지참약포함)
        Me.Panel5.Controls.Add(Me.chk용법액팅기본시간)
        Me.Panel5.Controls.Add(Me.chk경과기록알림미사용)
        Me.Panel5.Controls.Add(Me.chk병동_수술일자)
        Me.Panel5.Controls.Add(Me.chkKardex이전과거력보기)
        Me.Panel5.Controls.Add(Me.chk병동부터퇴원진행)
        Me.Panel5.Controls.Add(Me.chkWorkList전체검사코드)
        Me.Panel5.Controls.Add(Me.chk지시오더액팅)
        Me.Panel5.Controls.Add(Me.chk병동퇴원)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Panel5.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel5, Nothing)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(855, 111)
        Me.Panel5.TabIndex = 70
        '
        'chk복약안내문에지참약포함
        '
        Me.chk복약안내문에지참약포함.AutoSize = True
        Me.chk복약안내문에지참약포함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk복약안내문에지참약포함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk복약안내문에지참약포함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk복약안내문에지참약포함.Location = New System.Drawing.Point(10, 82)
        Me.TextInjecter1.SetMultiText(Me.chk복약안내문에지참약포함, "병동등록, 진료실, 수납등록에서 복약지도 정보 출력 시 지참약도 포함하여 보이게 합니다." &
        "")
        Me.chk복약안내문에지참약포함.Name = "chk복약안내문에지참약포함"
        Me.chk복약안내문에지참약포함.Size = New System.Drawing.Size(179, 21)
        Me.chk복약안내문에지참약포함.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk복약안내문에지참약포함.TabIndex = 86
        Me.chk복약안내문에지참약포함.Text = "복약안내문에 지참약포함"
        '
        'chk용법액팅기본시간
        '
        Me.chk용법액팅기본시간.AutoSize = True
        Me.chk용법액팅기본시간.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk용법액팅기본시간.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk용법액팅기본시간.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk용법액팅기본시간.Location = New System.Drawing.Point(544, 55)
        Me.TextInjecter1.SetMultiText(Me.chk용법액팅기본시간, "용법에 Acting시간이 따로 적용되어 있지 않을 경우, 해당 설정을 하면 기본시간(분류코드 " &
        "13번의 투약구분이 식전이면, 기타코드 25(입원시간)의 31코드, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "식후면 32, 식간이면 33으로 설정되" &
        "어 있는 시간)을 액팅입력시간으로 적용하는 설정 ")
        Me.chk용법액팅기본시간.Name = "chk용법액팅기본시간"
        Me.chk용법액팅기본시간.Size = New System.Drawing.Size(272, 21)
        Me.chk용법액팅기본시간.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk용법액팅기본시간.TabIndex = 85
        Me.chk용법액팅기본시간.Text = "용법 Acting시간 미적용시 기본시간 적용"
        '
        'chk경과기록알림미사용
        '
        Me.chk경과기록알림미사용.AutoSize = True
        Me.chk경과기록알림미사용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk경과기록알림미사용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk경과기록알림미사용.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk경과기록알림미사용.Location = New System.Drawing.Point(544, 8)
        Me.TextInjecter1.SetMultiText(Me.chk경과기록알림미사용, "경과기록, 의사지시기록 작성 시 쪽지 안오게 설정")
        Me.chk경과기록알림미사용.Name = "chk경과기록알림미사용"
        Me.chk경과기록알림미사용.Size = New System.Drawing.Size(258, 39)
        Me.chk경과기록알림미사용.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk경과기록알림미사용.TabIndex = 84
        Me.chk경과기록알림미사용.Text = "경과기록, 의사지시기록 알림 사용안함" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(데몬 재실행 후 적용)"
        '
        'chkDOS출력시시간표시안함
        '
        Me.chkDOS출력시시간표시안함.AutoSize = True
        Me.chkDOS출력시시간표시안함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkDOS출력시시간표시안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDOS출력시시간표시안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkDOS출력시시간표시안함.Location = New System.Drawing.Point(17, 172)
        Me.TextInjecter1.SetMultiText(Me.chkDOS출력시시간표시안함, "병동-출력에 원내약출력 시 우측 부분에 시간이 표시되는데 약명칭이 길면 겹쳐보임. 시간 " &
        "표시없을 시 설정")
        Me.chkDOS출력시시간표시안함.Name = "chkDOS출력시시간표시안함"
        Me.chkDOS출력시시간표시안함.Size = New System.Drawing.Size(272, 21)
        Me.chkDOS출력시시간표시안함.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDOS출력시시간표시안함.TabIndex = 131
        Me.chkDOS출력시시간표시안함.Text = "DoctorOrderSheet 출력 시 시간표시안함"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl5.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl5.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl5.Controls.Add(Me.Panel6)
        Me.GroupControl5.Location = New System.Drawing.Point(3, 281)
        Me.GroupControl5.LookAndFeel.SkinName = "WXI"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl5, Nothing)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(398, 325)
        Me.GroupControl5.TabIndex = 118
        Me.GroupControl5.Text = "병동기록지 설정"
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.chk병동_DietType)
        Me.Panel6.Controls.Add(Me.chk병동_dietcc)
        Me.Panel6.Controls.Add(Me.chk병동_sortTime)
        Me.Panel6.Controls.Add(Me.chk병동_수분섭취량포함)
        Me.Panel6.Controls.Add(Me.LabelX1)
        Me.Panel6.Controls.Add(Me.LabelX18)
        Me.Panel6.Controls.Add(Me.chk병동_NDE)
        Me.Panel6.Controls.Add(Me.chk간호묶음세트사용)
        Me.Panel6.Controls.Add(Me.chk간호묶음스테이션적용)
        Me.Panel6.Controls.Add(Me.chk간호과거력최초일자표시안함)
        Me.Panel6.Controls.Add(Me.chk전송간호기록)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel6, Nothing)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(394, 294)
        Me.Panel6.TabIndex = 70
        '
        'chk병동_DietType
        '
        Me.chk병동_DietType.AutoSize = True
        Me.chk병동_DietType.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk병동_DietType.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk병동_DietType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk병동_DietType.Location = New System.Drawing.Point(18, 207)
        Me.TextInjecter1.SetMultiText(Me.chk병동_DietType, "미체크시 정렬기준은 DEN 구분이 우선으로 적용됩니다. (체크 시 DEN 구분보다 시간이 먼저 " &
        "적용됩니다.)")
        Me.chk병동_DietType.Name = "chk병동_DietType"
        Me.chk병동_DietType.Size = New System.Drawing.Size(221, 21)
        Me.chk병동_DietType.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk병동_DietType.TabIndex = 125
        Me.chk병동_DietType.Text = "I/O SHEET의 Diet종류 필드 추가"
        '
        'chk병동_dietcc
        '
        Me.chk병동_dietcc.AutoSize = True
        Me.chk병동_dietcc.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk병동_dietcc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk병동_dietcc.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk병동_dietcc.Location = New System.Drawing.Point(18, 266)
        Me.TextInjecter1.SetMultiText(Me.chk병동_dietcc, "위 체크(수분섭취량 계산시...)가 되어 있을 경우에 해당하며, 체크되면 Diet에 dietcc 항목" &
        "이 추가됩니다.")
        Me.chk병동_dietcc.Name = "chk병동_dietcc"
        Me.chk병동_dietcc.Size = New System.Drawing.Size(126, 21)
        Me.chk병동_dietcc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk병동_dietcc.TabIndex = 124
        Me.chk병동_dietcc.Text = "dietcc 필드 추가"
        Me.chk병동_dietcc.Visible = False
        '
        'chk병동_sortTime
        '
        Me.chk병동_sortTime.AutoSize = True
        Me.chk병동_sortTime.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk병동_sortTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk병동_sortTime.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk병동_sortTime.Location = New System.Drawing.Point(18, 182)
        Me.TextInjecter1.SetMultiText(Me.chk병동_sortTime, "미체크시 정렬기준은 DEN 구분이 우선으로 적용됩니다. (체크 시 DEN 구분보다 시간이 먼저 " &
        "적용됩니다.)")
        Me.chk병동_sortTime.Name = "chk병동_sortTime"
        Me.chk병동_sortTime.Size = New System.Drawing.Size(268, 21)
        Me.chk병동_sortTime.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk병동_sortTime.TabIndex = 123
        Me.chk병동_sortTime.Text = "I/O SHEET의 정렬기준은 시간 우선 적용"
        '
        'chk병동_수분섭취량포함
        '
        Me.chk병동_수분섭취량포함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk병동_수분섭취량포함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk병동_수분섭취량포함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk병동_수분섭취량포함.Location = New System.Drawing.Point(18, 225)
        Me.TextInjecter1.SetMultiText(Me.chk병동_수분섭취량포함, "체크되어 있으면 Total CC에 Diet의 G 값이 포함되지 않음")
        Me.chk병동_수분섭취량포함.Name = "chk병동_수분섭취량포함"
        Me.chk병동_수분섭취량포함.Size = New System.Drawing.Size(356, 43)
        Me.chk병동_수분섭취량포함.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk병동_수분섭취량포함.TabIndex = 122
        Me.chk병동_수분섭취량포함.Text = "수분섭취량 계산시 종류가 L-Tube, G-Tube, PEG-Tube, Fluid, J-Tube일 때 Diet의" &
    " G를 포함하지 않음"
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
        Me.LabelX1.Location = New System.Drawing.Point(9, 7)
        Me.TextInjecter1.SetMultiText(Me.LabelX1, Nothing)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(128, 21)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 121
        Me.LabelX1.Text = "간호기록지 설정"
        '
        'LabelX18
        '
        Me.LabelX18.AutoSize = True
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX18.Location = New System.Drawing.Point(9, 136)
        Me.TextInjecter1.SetMultiText(Me.LabelX18, Nothing)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(127, 21)
        Me.LabelX18.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX18.SymbolSize = 10.0!
        Me.LabelX18.TabIndex = 120
        Me.LabelX18.Text = "I/O SHEET 설정"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl6.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl6.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl6.Controls.Add(Me.Panel7)
        Me.GroupControl6.Location = New System.Drawing.Point(405, 281)
        Me.GroupControl6.LookAndFeel.SkinName = "WXI"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl6, Nothing)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(458, 325)
        Me.GroupControl6.TabIndex = 119
        Me.GroupControl6.Text = "출력 설정"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.chk투약바코드생년월일제외)
        Me.Panel7.Controls.Add(Me.Chk입원처방전출력)
        Me.Panel7.Controls.Add(Me.chk상병출력여부)
        Me.Panel7.Controls.Add(Me.chkDOS출력시시간표시안함)
        Me.Panel7.Controls.Add(Me.chk마약향정간호사사인)
        Me.Panel7.Controls.Add(Me.chk병동_채혈바코드)
        Me.Panel7.Controls.Add(Me.chk바코드외용출력)
        Me.Panel7.Controls.Add(Me.chk환자바코드병동추가)
        Me.Panel7.Controls.Add(Me.chkJusaLikeOrder)
        Me.Panel7.Controls.Add(Me.chk투약바코드지참포함)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Panel7.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel7, Nothing)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(454, 294)
        Me.Panel7.TabIndex = 70
        '
        'chk투약바코드생년월일제외
        '
        Me.chk투약바코드생년월일제외.AutoSize = True
        Me.chk투약바코드생년월일제외.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk투약바코드생년월일제외.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk투약바코드생년월일제외.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk투약바코드생년월일제외.Location = New System.Drawing.Point(17, 253)
        Me.TextInjecter1.SetMultiText(Me.chk투약바코드생년월일제외, "체크하면 60x40 TSC 프린터 출력 설정인 경우, 투약바코드 출력 시 생년월일이 제외되어 " &
        "출력됨")
        Me.chk투약바코드생년월일제외.Name = "chk투약바코드생년월일제외"
        Me.chk투약바코드생년월일제외.Size = New System.Drawing.Size(228, 21)
        Me.chk투약바코드생년월일제외.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk투약바코드생년월일제외.TabIndex = 134
        Me.chk투약바코드생년월일제외.Text = "투약바코드 출력 시 생년월일제외"
        '
        'Chk입원처방전출력
        '
        Me.Chk입원처방전출력.AutoSize = True
        Me.Chk입원처방전출력.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Chk입원처방전출력.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Chk입원처방전출력.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Chk입원처방전출력.Location = New System.Drawing.Point(17, 226)
        Me.TextInjecter1.SetMultiText(Me.Chk입원처방전출력, "당일 원내 약, 퇴원약, 약/주사 출력시 입원처방전으로 출력되도록 함")
        Me.Chk입원처방전출력.Name = "Chk입원처방전출력"
        Me.Chk입원처방전출력.Size = New System.Drawing.Size(255, 21)
        Me.Chk입원처방전출력.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Chk입원처방전출력.TabIndex = 133
        Me.Chk입원처방전출력.Text = "당일원내 출력은 입원처방전으로 출력"
        '
        'chk상병출력여부
        '
        Me.chk상병출력여부.AutoSize = True
        Me.chk상병출력여부.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk상병출력여부.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk상병출력여부.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk상병출력여부.Location = New System.Drawing.Point(17, 199)
        Me.TextInjecter1.SetMultiText(Me.chk상병출력여부, "당일 원내 약, 퇴원약, 약/주사 출력 시 환자의 모든 상병이 포함되어 출력 ")
        Me.chk상병출력여부.Name = "chk상병출력여부"
        Me.chk상병출력여부.Size = New System.Drawing.Size(215, 21)
        Me.chk상병출력여부.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk상병출력여부.TabIndex = 132
        Me.chk상병출력여부.Text = "당일원내 출력에 상병출력 여부"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupControl2)
        Me.Panel2.Controls.Add(Me.TextView1)
        Me.Panel2.Controls.Add(Me.GroupControl6)
        Me.Panel2.Controls.Add(Me.GroupControl4)
        Me.Panel2.Controls.Add(Me.GroupControl5)
        Me.Panel2.Controls.Add(Me.GroupControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.TextInjecter1.SetMultiText(Me.Panel2, Nothing)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1177, 843)
        Me.Panel2.TabIndex = 120
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl2.Controls.Add(Me.Panel4)
        Me.GroupControl2.Location = New System.Drawing.Point(866, 3)
        Me.GroupControl2.LookAndFeel.SkinName = "WXI"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl2, Nothing)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(212, 601)
        Me.GroupControl2.TabIndex = 122
        Me.GroupControl2.Text = "바이탈사인 설정"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.sprVital)
        Me.Panel4.Controls.Add(Me.LabelX5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(208, 570)
        Me.Panel4.TabIndex = 70
        '
        'sprVital
        '
        Me.sprVital.AccessibleDescription = "sprVital, Sheet1, Row 0, Column 0"
        Me.sprVital.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.sprVital.Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprVital.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprVital.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprVital.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprVital.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprVital.Location = New System.Drawing.Point(0, 36)
        Me.TextInjecter1.SetMultiText(Me.sprVital, Nothing)
        Me.sprVital.Name = "sprVital"
        Me.sprVital.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprVital_Sheet1})
        Me.sprVital.Size = New System.Drawing.Size(208, 534)
        Me.sprVital.TabIndex = 75
        Me.sprVital.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprVital.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprVital.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprVital.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprVital_Sheet1
        '
        Me.sprVital_Sheet1.Reset()
        Me.sprVital_Sheet1.SheetName = "Sheet1"
        '	Formulas and custom names must be loaded with R1C1 reference style
        Me.sprVital_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprVital_Sheet1.ColumnCount = 2
        Me.sprVital_Sheet1.RowCount = 18
        Me.sprVital_Sheet1.ColumnFooter.Columns.Default.Width = 72.0!
        Me.sprVital_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprVital_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprVital_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        Me.sprVital_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = False
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "최고"
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = False
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "최저"
        Me.sprVital_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprVital_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprVital_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        Me.sprVital_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.Columns.Default.Width = 72.0!
        Me.sprVital_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprVital_Sheet1.Columns.Get(0).Label = "최고"
        Me.sprVital_Sheet1.Columns.Get(0).Locked = False
        Me.sprVital_Sheet1.Columns.Get(0).Tag = "최고"
        Me.sprVital_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.Columns.Get(0).Width = 59.0!
        Me.sprVital_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.Columns.Get(1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sprVital_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprVital_Sheet1.Columns.Get(1).Label = "최저"
        Me.sprVital_Sheet1.Columns.Get(1).Locked = False
        Me.sprVital_Sheet1.Columns.Get(1).Tag = "최저"
        Me.sprVital_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.Columns.Get(1).Width = 59.0!
        Me.sprVital_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.DefaultStyle.Locked = False
        Me.sprVital_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprVital_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprVital_Sheet1.Protect = True
        Me.sprVital_Sheet1.RowHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(0, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(0, 0).Value = "혈압(고)"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(1, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(1, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(1, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(1, 0).Value = "혈압(저)"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(2, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(2, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(2, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(2, 0).Value = "맥박"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(3, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(3, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(3, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(3, 0).Value = "호흡"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(4, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(4, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(4, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(4, 0).Value = "체중"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(5, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(5, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(5, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(5, 0).Value = "신장"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(6, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(6, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(6, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(6, 0).Value = "체온"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(6, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(7, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(7, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(7, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(7, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(7, 0).Value = "BMI"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(7, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(8, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(8, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(8, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(8, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(8, 0).Value = "BST"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(8, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(9, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(9, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(9, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(9, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(9, 0).Value = "SPO2"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(9, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(10, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(10, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(10, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(10, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(10, 0).Value = "InTake"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(10, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(11, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(11, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(11, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(11, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(11, 0).Value = "Urine"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(11, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(12, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(12, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(12, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(12, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(12, 0).Value = "Stools"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(12, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(13, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(13, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(13, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(13, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(13, 0).Value = "TotalFluids"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(13, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(14, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(14, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(14, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(14, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(14, 0).Value = "Blood"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(14, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(15, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(15, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(15, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(15, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(15, 0).Value = "Aspiration"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(15, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(16, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(16, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(16, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(16, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(16, 0).Value = "Drainage"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(16, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Cells.Get(17, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Cells.Get(17, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Cells.Get(17, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Cells.Get(17, 0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Cells.Get(17, 0).Value = "Vomitus"
        Me.sprVital_Sheet1.RowHeader.Cells.Get(17, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprVital_Sheet1.RowHeader.Columns.Get(0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprVital_Sheet1.RowHeader.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprVital_Sheet1.RowHeader.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprVital_Sheet1.RowHeader.Columns.Get(0).Locked = False
        Me.sprVital_Sheet1.RowHeader.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprVital_Sheet1.RowHeader.Columns.Get(0).Width = 84.0!
        Me.sprVital_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprVital_Sheet1.RowHeader.Rows.Get(0).Label = "혈압(고)"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(0).Tag = "혈압(고)"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(1).Label = "혈압(저)"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(1).Tag = "혈압(저)"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(2).Label = "맥박"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(2).Tag = "맥박"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(3).Label = "호흡"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(3).Tag = "호흡"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(4).Label = "체중"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(4).Tag = "체중"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(5).Label = "신장"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(5).Tag = "신장"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(6).Label = "체온"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(6).Tag = "체온"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(7).Label = "BMI"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(7).Tag = "BMI"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(8).Label = "BST"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(8).Tag = "BST"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(9).Label = "SPO2"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(9).Tag = "SPO2"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(10).Label = "InTake"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(10).Tag = "InTake"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(11).Label = "Urine"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(11).Tag = "Urine"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(12).Label = "Stools"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(12).Tag = "Stools"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(13).Label = "TotalFluids"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(13).Tag = "TotalFluids"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(14).Label = "Blood"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(14).Tag = "Blood"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(15).Label = "Aspiration"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(15).Tag = "Aspiration"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(16).Label = "Drainage"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(16).Tag = "Drainage"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(17).Label = "Vomitus"
        Me.sprVital_Sheet1.RowHeader.Rows.Get(17).Tag = "Vomitus"
        Me.sprVital_Sheet1.Rows.Default.Height = 26.0!
        NumberCellType1.DecimalPlaces = 0
        NumberCellType1.MaximumValue = 10000000.0R
        NumberCellType1.MinimumValue = -10000000.0R
        Me.sprVital_Sheet1.Rows.Get(0).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(0).Label = "혈압(고)"
        Me.sprVital_Sheet1.Rows.Get(0).Tag = "혈압(고)"
        Me.sprVital_Sheet1.Rows.Get(1).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(1).Label = "혈압(저)"
        Me.sprVital_Sheet1.Rows.Get(1).Tag = "혈압(저)"
        Me.sprVital_Sheet1.Rows.Get(2).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(2).Label = "맥박"
        Me.sprVital_Sheet1.Rows.Get(2).Tag = "맥박"
        Me.sprVital_Sheet1.Rows.Get(3).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(3).Label = "호흡"
        Me.sprVital_Sheet1.Rows.Get(3).Tag = "호흡"
        Me.sprVital_Sheet1.Rows.Get(4).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(4).Label = "체중"
        Me.sprVital_Sheet1.Rows.Get(4).Tag = "체중"
        Me.sprVital_Sheet1.Rows.Get(5).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(5).Label = "신장"
        Me.sprVital_Sheet1.Rows.Get(5).Tag = "신장"
        NumberCellType2.DecimalPlaces = 2
        Me.sprVital_Sheet1.Rows.Get(6).CellType = NumberCellType2
        Me.sprVital_Sheet1.Rows.Get(6).Label = "체온"
        Me.sprVital_Sheet1.Rows.Get(6).Tag = "체온"
        Me.sprVital_Sheet1.Rows.Get(7).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(7).Label = "BMI"
        Me.sprVital_Sheet1.Rows.Get(7).Tag = "BMI"
        Me.sprVital_Sheet1.Rows.Get(8).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(8).Label = "BST"
        Me.sprVital_Sheet1.Rows.Get(8).Tag = "BST"
        Me.sprVital_Sheet1.Rows.Get(9).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(9).Label = "SPO2"
        Me.sprVital_Sheet1.Rows.Get(9).Tag = "SPO2"
        Me.sprVital_Sheet1.Rows.Get(10).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(10).Label = "InTake"
        Me.sprVital_Sheet1.Rows.Get(10).Tag = "InTake"
        Me.sprVital_Sheet1.Rows.Get(11).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(11).Label = "Urine"
        Me.sprVital_Sheet1.Rows.Get(11).Tag = "Urine"
        Me.sprVital_Sheet1.Rows.Get(12).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(12).Label = "Stools"
        Me.sprVital_Sheet1.Rows.Get(12).Tag = "Stools"
        Me.sprVital_Sheet1.Rows.Get(13).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(13).Label = "TotalFluids"
        Me.sprVital_Sheet1.Rows.Get(13).Tag = "TotalFluids"
        Me.sprVital_Sheet1.Rows.Get(14).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(14).Label = "Blood"
        Me.sprVital_Sheet1.Rows.Get(14).Tag = "Blood"
        Me.sprVital_Sheet1.Rows.Get(15).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(15).Label = "Aspiration"
        Me.sprVital_Sheet1.Rows.Get(15).Tag = "Aspiration"
        Me.sprVital_Sheet1.Rows.Get(16).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(16).Label = "Drainage"
        Me.sprVital_Sheet1.Rows.Get(16).Tag = "Drainage"
        Me.sprVital_Sheet1.Rows.Get(17).CellType = NumberCellType1
        Me.sprVital_Sheet1.Rows.Get(17).Label = "Vomitus"
        Me.sprVital_Sheet1.Rows.Get(17).Tag = "Vomitus"
        Me.sprVital_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprVital_Sheet1.SheetCornerStyle.Locked = False
        Me.sprVital_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprVital_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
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
        Me.LabelX5.Location = New System.Drawing.Point(3, 14)
        Me.TextInjecter1.SetMultiText(Me.LabelX5, "병동 바이탈사인의 기준치를 적용하기 위한 설정(해당항목에서 최고를 넘어가는 수치일 경" &
        "우, 빨간색, 최저에 못미칠 경우 파란색 표시)")
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(101, 21)
        Me.LabelX5.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 74
        Me.LabelX5.Text = "표준치 설정"
        '
        'TextView1
        '
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 843)
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(1177, 0)
        Me.TextView1.TabIndex = 121
        '
        'UserMS병동
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.Panel2)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "UserMS병동"
        Me.Size = New System.Drawing.Size(1177, 843)
        CType(Me.sprNewBsDup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprNewBsDup_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.sprVital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprVital_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
