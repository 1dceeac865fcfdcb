<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userMS_지원실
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

    '구성 요소 디자이너에 필요함
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 구성 요소 디자이너에 필요합니다.
    '수정하려면 구성 요소 디자이너를 사용하십시오.
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userMS_지원실))
        Dim ComboBoxCellType1 As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        Me.chk주요과목저장 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk방사선실_처리데이터 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt지원실_PacsGubun = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMuliTitle = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chk채혈시검체크 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkNotAnother = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.sprOpKind = New FarPoint.Win.Spread.FpSpread()
        Me.sprOpKind_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.chkJiwonPrint_포트변환사용안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk투석실 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk침구실 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk한방검사실 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk한방물리치료실 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk물리치료실 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk주사실 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk검사실_결과치자동저장X = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk삭제메세지모두전송 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk위탁검사저장리스트완료 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk안과검사환자연동 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtPwd_Forum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtId_Forum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.spr검사종류 = New FarPoint.Win.Spread.FpSpread()
        Me.spr검사종류_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.chk검사실_저장시검자동체크 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk물리치료시간표시안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk검사결과사유입력 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk검안실변경알림메세지X = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkAVIS = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk수술실진료예약X = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.chk검사실_검사완료전송X = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk검사실_결과치방향표시우측표시 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.chkSalary = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk물리치료실접수시간변경 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.chk방사선실_촬영완료전송X = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.chk검안실워크리스트전송사용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.TextView1 = New elveNix.TextView()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtPoterID = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtPoterPwd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.chk자격확인사용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sprExamKey = New FarPoint.Win.Spread.FpSpread()
        Me.sprExamKey_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.chk검진사용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.chk투석오더사용여부 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkReceipt = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupBox19.SuspendLayout()
        CType(Me.sprOpKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprOpKind_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.spr검사종류, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr검사종류_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.sprExamKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprExamKey_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'chk주요과목저장
        '
        Me.chk주요과목저장.AutoSize = True
        Me.chk주요과목저장.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk주요과목저장.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk주요과목저장.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk주요과목저장.Location = New System.Drawing.Point(6, 217)
        Me.TextInjecter1.SetMultiText(Me.chk주요과목저장, "검안실에서 주요증상 입력 및 수정 가능")
        Me.chk주요과목저장.Name = "chk주요과목저장"
        Me.chk주요과목저장.Size = New System.Drawing.Size(170, 21)
        Me.chk주요과목저장.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk주요과목저장.TabIndex = 66
        Me.chk주요과목저장.Text = "주요증상 저장기능 사용"
        '
        'chk방사선실_처리데이터
        '
        Me.chk방사선실_처리데이터.AutoSize = True
        Me.chk방사선실_처리데이터.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk방사선실_처리데이터.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk방사선실_처리데이터.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk방사선실_처리데이터.Location = New System.Drawing.Point(13, 27)
        Me.TextInjecter1.SetMultiText(Me.chk방사선실_처리데이터, "방사선실 대기탭에서 미처리된 처방만 보이게 설정, 완료탭에서는 처리된 처방만 보이게 설정")
        Me.chk방사선실_처리데이터.Name = "chk방사선실_처리데이터"
        Me.chk방사선실_처리데이터.Size = New System.Drawing.Size(220, 21)
        Me.chk방사선실_처리데이터.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk방사선실_처리데이터.TabIndex = 57
        Me.chk방사선실_처리데이터.Text = "방사선실 해당 탭 데이터만 보기"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label18.Location = New System.Drawing.Point(10, 8)
        Me.TextInjecter1.SetMultiText(Me.Label18, "메디컬스탠다드에서 알려주는 코드로 설정")
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 17)
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "Pacs구분값 변경"
        '
        'txt지원실_PacsGubun
        '
        '
        '
        '
        Me.txt지원실_PacsGubun.Border.Class = "TextBoxBorder"
        Me.txt지원실_PacsGubun.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt지원실_PacsGubun.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.txt지원실_PacsGubun.Location = New System.Drawing.Point(114, 5)
        Me.TextInjecter1.SetMultiText(Me.txt지원실_PacsGubun, Nothing)
        Me.txt지원실_PacsGubun.Name = "txt지원실_PacsGubun"
        Me.txt지원실_PacsGubun.PreventEnterBeep = True
        Me.txt지원실_PacsGubun.Size = New System.Drawing.Size(68, 21)
        Me.txt지원실_PacsGubun.TabIndex = 55
        Me.txt지원실_PacsGubun.WatermarkText = "ex) MS"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(4, 69)
        Me.TextInjecter1.SetMultiText(Me.Label14, "e클릭 메인화면에서 물리치료실 타이틀이 변경되어 보여지는 설정")
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(205, 17)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "메인화면 물리치료실 타이틀 변경"
        '
        'txtMuliTitle
        '
        '
        '
        '
        Me.txtMuliTitle.Border.Class = "TextBoxBorder"
        Me.txtMuliTitle.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMuliTitle.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.txtMuliTitle.Location = New System.Drawing.Point(213, 69)
        Me.TextInjecter1.SetMultiText(Me.txtMuliTitle, Nothing)
        Me.txtMuliTitle.Name = "txtMuliTitle"
        Me.txtMuliTitle.PreventEnterBeep = True
        Me.txtMuliTitle.Size = New System.Drawing.Size(100, 21)
        Me.txtMuliTitle.TabIndex = 53
        '
        'chk채혈시검체크
        '
        Me.chk채혈시검체크.AutoSize = True
        Me.chk채혈시검체크.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk채혈시검체크.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk채혈시검체크.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk채혈시검체크.Location = New System.Drawing.Point(13, 3)
        Me.chk채혈시검체크.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.TextInjecter1.SetMultiText(Me.chk채혈시검체크, "채혈업무에서 채혈완료 시 진료실, 수납등록 검체크 완료처리됨")
        Me.chk채혈시검체크.Name = "chk채혈시검체크"
        Me.chk채혈시검체크.Size = New System.Drawing.Size(155, 21)
        Me.chk채혈시검체크.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk채혈시검체크.TabIndex = 51
        Me.chk채혈시검체크.Text = "채혈시 `검` 체크 사용"
        '
        'chkNotAnother
        '
        Me.chkNotAnother.AutoSize = True
        Me.chkNotAnother.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkNotAnother.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNotAnother.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkNotAnother.Location = New System.Drawing.Point(7, 3)
        Me.TextInjecter1.SetMultiText(Me.chkNotAnother, "다른 일반사용자 아이디로 완료된 물리치료내역을 처리취소할 수 없게 설정")
        Me.chkNotAnother.Name = "chkNotAnother"
        Me.chkNotAnother.Size = New System.Drawing.Size(287, 39)
        Me.chkNotAnother.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkNotAnother.TabIndex = 52
        Me.chkNotAnother.Text = "완료된 물리치료내역을 다른 사용자가 풀지" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 못하도록 설정(관리자 계정 제외)"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox19.Controls.Add(Me.sprOpKind)
        Me.GroupBox19.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.GroupBox19.Location = New System.Drawing.Point(3, 3)
        Me.TextInjecter1.SetMultiText(Me.GroupBox19, "검안실 검사 항목 추가")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(166, 208)
        Me.GroupBox19.TabIndex = 60
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "검안실 항목 설정"
        '
        'sprOpKind
        '
        Me.sprOpKind.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.sprOpKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprOpKind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprOpKind.EditModeReplace = True
        Me.sprOpKind.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprOpKind.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprOpKind.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprOpKind.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprOpKind.Location = New System.Drawing.Point(3, 21)
        Me.TextInjecter1.SetMultiText(Me.sprOpKind, Nothing)
        Me.sprOpKind.Name = "sprOpKind"
        Me.sprOpKind.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprOpKind_Sheet1})
        Me.sprOpKind.Size = New System.Drawing.Size(160, 184)
        Me.sprOpKind.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprOpKind.TabIndex = 5
        Me.sprOpKind.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprOpKind.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprOpKind.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprOpKind_Sheet1
        '
        Me.sprOpKind_Sheet1.Reset()
        Me.sprOpKind_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprOpKind_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprOpKind_Sheet1.ColumnCount = 1
        Me.sprOpKind_Sheet1.RowCount = 20
        Me.sprOpKind_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprOpKind_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprOpKind_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprOpKind_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprOpKind_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprOpKind_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprOpKind_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprOpKind_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprOpKind_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprOpKind_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprOpKind_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprOpKind_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprOpKind_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprOpKind_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprOpKind_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprOpKind_Sheet1.Columns.Get(0).Tag = "항목"
        Me.sprOpKind_Sheet1.Columns.Get(0).Width = 105.0!
        Me.sprOpKind_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.DefaultStyle.Locked = False
        Me.sprOpKind_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprOpKind_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprOpKind_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprOpKind_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprOpKind_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprOpKind_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprOpKind_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprOpKind_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprOpKind_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprOpKind_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprOpKind_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprOpKind_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprOpKind_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprOpKind_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprOpKind_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprOpKind_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprOpKind_Sheet1.SheetCornerStyle.Locked = False
        Me.sprOpKind_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprOpKind_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprOpKind_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprOpKind_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'chkJiwonPrint_포트변환사용안함
        '
        Me.chkJiwonPrint_포트변환사용안함.AutoSize = True
        Me.chkJiwonPrint_포트변환사용안함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkJiwonPrint_포트변환사용안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkJiwonPrint_포트변환사용안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkJiwonPrint_포트변환사용안함.Location = New System.Drawing.Point(13, 10)
        Me.TextInjecter1.SetMultiText(Me.chkJiwonPrint_포트변환사용안함, "약국 레이저프린터 내부적 포트 변환기능 사용 안 하게 설정")
        Me.chkJiwonPrint_포트변환사용안함.Name = "chkJiwonPrint_포트변환사용안함"
        Me.chkJiwonPrint_포트변환사용안함.Size = New System.Drawing.Size(281, 21)
        Me.chkJiwonPrint_포트변환사용안함.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkJiwonPrint_포트변환사용안함.TabIndex = 59
        Me.chkJiwonPrint_포트변환사용안함.Text = "지원실출력설정=>Port변환 기능 사용안함"
        '
        'chk투석실
        '
        Me.chk투석실.AutoSize = True
        '
        '
        '
        Me.chk투석실.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk투석실.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk투석실.Location = New System.Drawing.Point(10, 68)
        Me.TextInjecter1.SetMultiText(Me.chk투석실, Nothing)
        Me.chk투석실.Name = "chk투석실"
        Me.chk투석실.Size = New System.Drawing.Size(67, 21)
        Me.chk투석실.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk투석실.TabIndex = 7
        Me.chk투석실.Text = "투석실"
        '
        'chk침구실
        '
        Me.chk침구실.AutoSize = True
        '
        '
        '
        Me.chk침구실.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk침구실.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk침구실.Location = New System.Drawing.Point(121, 68)
        Me.TextInjecter1.SetMultiText(Me.chk침구실, Nothing)
        Me.chk침구실.Name = "chk침구실"
        Me.chk침구실.Size = New System.Drawing.Size(67, 21)
        Me.chk침구실.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk침구실.TabIndex = 6
        Me.chk침구실.Text = "침구실"
        '
        'chk한방검사실
        '
        Me.chk한방검사실.AutoSize = True
        '
        '
        '
        Me.chk한방검사실.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk한방검사실.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk한방검사실.Location = New System.Drawing.Point(121, 44)
        Me.TextInjecter1.SetMultiText(Me.chk한방검사실, Nothing)
        Me.chk한방검사실.Name = "chk한방검사실"
        Me.chk한방검사실.Size = New System.Drawing.Size(94, 21)
        Me.chk한방검사실.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk한방검사실.TabIndex = 5
        Me.chk한방검사실.Text = "한방검사실"
        '
        'chk한방물리치료실
        '
        Me.chk한방물리치료실.AutoSize = True
        '
        '
        '
        Me.chk한방물리치료실.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk한방물리치료실.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk한방물리치료실.Location = New System.Drawing.Point(121, 20)
        Me.TextInjecter1.SetMultiText(Me.chk한방물리치료실, Nothing)
        Me.chk한방물리치료실.Name = "chk한방물리치료실"
        Me.chk한방물리치료실.Size = New System.Drawing.Size(121, 21)
        Me.chk한방물리치료실.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk한방물리치료실.TabIndex = 4
        Me.chk한방물리치료실.Text = "한방물리치료실"
        '
        'chk물리치료실
        '
        Me.chk물리치료실.AutoSize = True
        '
        '
        '
        Me.chk물리치료실.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk물리치료실.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk물리치료실.Location = New System.Drawing.Point(10, 44)
        Me.TextInjecter1.SetMultiText(Me.chk물리치료실, Nothing)
        Me.chk물리치료실.Name = "chk물리치료실"
        Me.chk물리치료실.Size = New System.Drawing.Size(94, 21)
        Me.chk물리치료실.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk물리치료실.TabIndex = 2
        Me.chk물리치료실.Text = "물리치료실"
        '
        'chk주사실
        '
        Me.chk주사실.AutoSize = True
        '
        '
        '
        Me.chk주사실.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk주사실.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk주사실.Location = New System.Drawing.Point(10, 20)
        Me.TextInjecter1.SetMultiText(Me.chk주사실, Nothing)
        Me.chk주사실.Name = "chk주사실"
        Me.chk주사실.Size = New System.Drawing.Size(67, 21)
        Me.chk주사실.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk주사실.TabIndex = 1
        Me.chk주사실.Text = "주사실"
        '
        'chk검사실_결과치자동저장X
        '
        Me.chk검사실_결과치자동저장X.AutoSize = True
        Me.chk검사실_결과치자동저장X.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk검사실_결과치자동저장X.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk검사실_결과치자동저장X.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk검사실_결과치자동저장X.Location = New System.Drawing.Point(13, 41)
        Me.chk검사실_결과치자동저장X.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.TextInjecter1.SetMultiText(Me.chk검사실_결과치자동저장X, "결과치 입력시 저장 안되게 설정. 기본은 결과치 입력 후 포커스 이동 시 바로 결과 저장. (저장 버튼 눌러줘야 대기에서 완료로 넘어감)")
        Me.chk검사실_결과치자동저장X.Name = "chk검사실_결과치자동저장X"
        Me.chk검사실_결과치자동저장X.Size = New System.Drawing.Size(279, 21)
        Me.chk검사실_결과치자동저장X.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk검사실_결과치자동저장X.TabIndex = 67
        Me.chk검사실_결과치자동저장X.Text = "결과치 입력 시 자동 저장 기능 사용 안 함"
        '
        'chk삭제메세지모두전송
        '
        Me.chk삭제메세지모두전송.AutoSize = True
        Me.chk삭제메세지모두전송.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk삭제메세지모두전송.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk삭제메세지모두전송.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk삭제메세지모두전송.Location = New System.Drawing.Point(7, 6)
        Me.TextInjecter1.SetMultiText(Me.chk삭제메세지모두전송, "미조제된 약품도 메시지 전송.기본은 조제완료된 약에 대해서 DC처방 메시지가 전송")
        Me.chk삭제메세지모두전송.Name = "chk삭제메세지모두전송"
        Me.chk삭제메세지모두전송.Size = New System.Drawing.Size(223, 21)
        Me.chk삭제메세지모두전송.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk삭제메세지모두전송.TabIndex = 69
        Me.chk삭제메세지모두전송.Text = "삭제 메세지 조제전,후 모두 전송"
        '
        'chk위탁검사저장리스트완료
        '
        Me.chk위탁검사저장리스트완료.AutoSize = True
        Me.chk위탁검사저장리스트완료.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk위탁검사저장리스트완료.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk위탁검사저장리스트완료.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk위탁검사저장리스트완료.Location = New System.Drawing.Point(13, 22)
        Me.chk위탁검사저장리스트완료.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.TextInjecter1.SetMultiText(Me.chk위탁검사저장리스트완료, "위탁검사결과조회에서 저장 시 완료처리 되게 설정. 기본은 미처리상태에서 결과값만 저장")
        Me.chk위탁검사저장리스트완료.Name = "chk위탁검사저장리스트완료"
        Me.chk위탁검사저장리스트완료.Size = New System.Drawing.Size(225, 21)
        Me.chk위탁검사저장리스트완료.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk위탁검사저장리스트완료.TabIndex = 70
        Me.chk위탁검사저장리스트완료.Text = "위탁검사저장 - 리스트 완료 처리"
        '
        'chk안과검사환자연동
        '
        Me.chk안과검사환자연동.AutoSize = True
        Me.chk안과검사환자연동.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk안과검사환자연동.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk안과검사환자연동.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk안과검사환자연동.Location = New System.Drawing.Point(6, 237)
        Me.TextInjecter1.SetMultiText(Me.chk안과검사환자연동, "검안실 환자 우클릭 시 WorkList 전송버튼이 생기고, 안과장비에 환자정보를 넘기는 기능")
        Me.chk안과검사환자연동.Name = "chk안과검사환자연동"
        Me.chk안과검사환자연동.Size = New System.Drawing.Size(202, 21)
        Me.chk안과검사환자연동.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk안과검사환자연동.TabIndex = 71
        Me.chk안과검사환자연동.Text = "안과검사 환자연동 기능 사용"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtPwd_Forum)
        Me.GroupBox1.Controls.Add(Me.txtId_Forum)
        Me.GroupBox1.Controls.Add(Me.LabelX3)
        Me.GroupBox1.Controls.Add(Me.LabelX2)
        Me.GroupBox1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(243, 217)
        Me.TextInjecter1.SetMultiText(Me.GroupBox1, "Forum Viewer 콜버튼 기능 사용 ")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 74)
        Me.GroupBox1.TabIndex = 72
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Forum Viewer"
        '
        'txtPwd_Forum
        '
        '
        '
        '
        Me.txtPwd_Forum.Border.Class = "TextBoxBorder"
        Me.txtPwd_Forum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPwd_Forum.Location = New System.Drawing.Point(72, 43)
        Me.TextInjecter1.SetMultiText(Me.txtPwd_Forum, Nothing)
        Me.txtPwd_Forum.Name = "txtPwd_Forum"
        Me.txtPwd_Forum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwd_Forum.PreventEnterBeep = True
        Me.txtPwd_Forum.Size = New System.Drawing.Size(86, 25)
        Me.txtPwd_Forum.TabIndex = 68
        '
        'txtId_Forum
        '
        '
        '
        '
        Me.txtId_Forum.Border.Class = "TextBoxBorder"
        Me.txtId_Forum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtId_Forum.Location = New System.Drawing.Point(72, 17)
        Me.TextInjecter1.SetMultiText(Me.txtId_Forum, Nothing)
        Me.txtId_Forum.Name = "txtId_Forum"
        Me.txtId_Forum.PreventEnterBeep = True
        Me.txtId_Forum.Size = New System.Drawing.Size(86, 25)
        Me.txtId_Forum.TabIndex = 67
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX3.Location = New System.Drawing.Point(13, 45)
        Me.TextInjecter1.SetMultiText(Me.LabelX3, Nothing)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(57, 21)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 66
        Me.LabelX3.Text = "Pwd"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX2.Location = New System.Drawing.Point(13, 20)
        Me.TextInjecter1.SetMultiText(Me.LabelX2, Nothing)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(44, 21)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF069)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 65
        Me.LabelX2.Text = "ID"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.spr검사종류)
        Me.GroupBox2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.GroupBox2.Location = New System.Drawing.Point(175, 3)
        Me.TextInjecter1.SetMultiText(Me.GroupBox2, "검안실, 기초/정밀검사에 검사 종류 추가")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(166, 208)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "검안실 검사 종류 설정"
        '
        'spr검사종류
        '
        Me.spr검사종류.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0"
        Me.spr검사종류.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr검사종류.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spr검사종류.EditModeReplace = True
        Me.spr검사종류.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr검사종류.Location = New System.Drawing.Point(3, 21)
        Me.TextInjecter1.SetMultiText(Me.spr검사종류, Nothing)
        Me.spr검사종류.Name = "spr검사종류"
        Me.spr검사종류.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr검사종류_Sheet1})
        Me.spr검사종류.Size = New System.Drawing.Size(160, 184)
        Me.spr검사종류.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.spr검사종류.TabIndex = 5
        '
        'spr검사종류_Sheet1
        '
        Me.spr검사종류_Sheet1.Reset()
        Me.spr검사종류_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.spr검사종류_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr검사종류_Sheet1.ColumnCount = 1
        Me.spr검사종류_Sheet1.RowCount = 20
        Me.spr검사종류_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.spr검사종류_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr검사종류_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.spr검사종류_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.spr검사종류_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr검사종류_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr검사종류_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.spr검사종류_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.spr검사종류_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr검사종류_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "검사종류"
        Me.spr검사종류_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr검사종류_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.spr검사종류_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.spr검사종류_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr검사종류_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.Columns.Get(0).Label = "검사종류"
        Me.spr검사종류_Sheet1.Columns.Get(0).Tag = "검사종류"
        Me.spr검사종류_Sheet1.Columns.Get(0).Width = 105.0!
        Me.spr검사종류_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.DefaultStyle.Locked = False
        Me.spr검사종류_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.spr검사종류_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr검사종류_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.spr검사종류_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.spr검사종류_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr검사종류_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr검사종류_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.spr검사종류_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.spr검사종류_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr검사종류_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.Protect = True
        Me.spr검사종류_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.spr검사종류_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr검사종류_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.spr검사종류_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.spr검사종류_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr검사종류_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr검사종류_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr검사종류_Sheet1.SheetCornerStyle.Locked = False
        Me.spr검사종류_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.spr검사종류_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr검사종류_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr검사종류_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'chk검사실_저장시검자동체크
        '
        Me.chk검사실_저장시검자동체크.AutoSize = True
        Me.chk검사실_저장시검자동체크.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk검사실_저장시검자동체크.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk검사실_저장시검자동체크.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk검사실_저장시검자동체크.Location = New System.Drawing.Point(13, 81)
        Me.chk검사실_저장시검자동체크.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.TextInjecter1.SetMultiText(Me.chk검사실_저장시검자동체크, "검사서브코드 항목이 여러 개 일 떄 한 개만 입력해도 검 체크 저장되게 설정")
        Me.chk검사실_저장시검자동체크.Name = "chk검사실_저장시검자동체크"
        Me.chk검사실_저장시검자동체크.Size = New System.Drawing.Size(153, 21)
        Me.chk검사실_저장시검자동체크.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk검사실_저장시검자동체크.TabIndex = 74
        Me.chk검사실_저장시검자동체크.Text = "저장 시 검 자동 체크"
        '
        'chk물리치료시간표시안함
        '
        Me.chk물리치료시간표시안함.AutoSize = True
        Me.chk물리치료시간표시안함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk물리치료시간표시안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk물리치료시간표시안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk물리치료시간표시안함.Location = New System.Drawing.Point(7, 41)
        Me.TextInjecter1.SetMultiText(Me.chk물리치료시간표시안함, "물리치료실 환자리스트에 시간 표시 안되게 설정")
        Me.chk물리치료시간표시안함.Name = "chk물리치료시간표시안함"
        Me.chk물리치료시간표시안함.Size = New System.Drawing.Size(242, 21)
        Me.chk물리치료시간표시안함.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk물리치료시간표시안함.TabIndex = 75
        Me.chk물리치료시간표시안함.Text = "물리치료 환자리스트 시간표시 안함"
        '
        'chk검사결과사유입력
        '
        Me.chk검사결과사유입력.AutoSize = True
        Me.chk검사결과사유입력.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk검사결과사유입력.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk검사결과사유입력.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk검사결과사유입력.Location = New System.Drawing.Point(13, 61)
        Me.chk검사결과사유입력.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.TextInjecter1.SetMultiText(Me.chk검사결과사유입력, "결과값을 입력했다가 변경하는 경우 변경사유 입력할 수 있게 설정")
        Me.chk검사결과사유입력.Name = "chk검사결과사유입력"
        Me.chk검사결과사유입력.Size = New System.Drawing.Size(224, 21)
        Me.chk검사결과사유입력.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk검사결과사유입력.TabIndex = 76
        Me.chk검사결과사유입력.Text = "검사결과 변경 시 사유 입력 여부"
        '
        'chk검안실변경알림메세지X
        '
        Me.chk검안실변경알림메세지X.AutoSize = True
        Me.chk검안실변경알림메세지X.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk검안실변경알림메세지X.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk검안실변경알림메세지X.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk검안실변경알림메세지X.Location = New System.Drawing.Point(6, 257)
        Me.TextInjecter1.SetMultiText(Me.chk검안실변경알림메세지X, "검사결과 변경 시 알림 뜨지 않게 설정. 기본은 알림창 뜸")
        Me.chk검안실변경알림메세지X.Name = "chk검안실변경알림메세지X"
        Me.chk검안실변경알림메세지X.Size = New System.Drawing.Size(242, 21)
        Me.chk검안실변경알림메세지X.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk검안실변경알림메세지X.TabIndex = 77
        Me.chk검안실변경알림메세지X.Text = "검사결과 변경 알림메세지 사용안함"
        '
        'chkAVIS
        '
        Me.chkAVIS.AutoSize = True
        Me.chkAVIS.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkAVIS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkAVIS.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkAVIS.Location = New System.Drawing.Point(6, 278)
        Me.TextInjecter1.SetMultiText(Me.chkAVIS, Nothing)
        Me.chkAVIS.Name = "chkAVIS"
        Me.chkAVIS.Size = New System.Drawing.Size(190, 21)
        Me.chkAVIS.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkAVIS.TabIndex = 78
        Me.chkAVIS.Text = "AVIS 안구 이미지 다운로드"
        Me.chkAVIS.Visible = False
        '
        'chk수술실진료예약X
        '
        Me.chk수술실진료예약X.AutoSize = True
        Me.chk수술실진료예약X.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk수술실진료예약X.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk수술실진료예약X.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk수술실진료예약X.Location = New System.Drawing.Point(13, 7)
        Me.TextInjecter1.SetMultiText(Me.chk수술실진료예약X, "수술예약 시 시간에 맞게 진료 예약이 되는데 연동되지 않게 설정")
        Me.chk수술실진료예약X.Name = "chk수술실진료예약X"
        Me.chk수술실진료예약X.Size = New System.Drawing.Size(251, 21)
        Me.chk수술실진료예약X.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk수술실진료예약X.TabIndex = 80
        Me.chk수술실진료예약X.Text = "수술 예약 시 예약관리 연동 사용안함"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 4)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(342, 175)
        Me.GroupControl1.TabIndex = 83
        Me.GroupControl1.Text = "약국 설정"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.chk삭제메세지모두전송)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel1, Nothing)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(338, 144)
        Me.Panel1.TabIndex = 70
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl2.Controls.Add(Me.Panel3)
        Me.GroupControl2.Location = New System.Drawing.Point(351, 4)
        Me.GroupControl2.LookAndFeel.SkinName = "WXI"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl2, Nothing)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(342, 175)
        Me.GroupControl2.TabIndex = 84
        Me.GroupControl2.Text = "검사실 설정"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.chkReceipt)
        Me.Panel3.Controls.Add(Me.chk검사실_검사완료전송X)
        Me.Panel3.Controls.Add(Me.chk검사실_결과치방향표시우측표시)
        Me.Panel3.Controls.Add(Me.chk채혈시검체크)
        Me.Panel3.Controls.Add(Me.chk위탁검사저장리스트완료)
        Me.Panel3.Controls.Add(Me.chk검사결과사유입력)
        Me.Panel3.Controls.Add(Me.chk검사실_저장시검자동체크)
        Me.Panel3.Controls.Add(Me.chk검사실_결과치자동저장X)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.Panel3.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel3, Nothing)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(338, 144)
        Me.Panel3.TabIndex = 82
        '
        'chk검사실_검사완료전송X
        '
        Me.chk검사실_검사완료전송X.AutoSize = True
        Me.chk검사실_검사완료전송X.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk검사실_검사완료전송X.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk검사실_검사완료전송X.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk검사실_검사완료전송X.Location = New System.Drawing.Point(13, 120)
        Me.chk검사실_검사완료전송X.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.TextInjecter1.SetMultiText(Me.chk검사실_검사완료전송X, "검사완료 시 진료대기에 안뜨고 내원사유에 검사완료 메시지 표시 안하게 설정")
        Me.chk검사실_검사완료전송X.Name = "chk검사실_검사완료전송X"
        Me.chk검사실_검사완료전송X.Size = New System.Drawing.Size(197, 21)
        Me.chk검사실_검사완료전송X.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk검사실_검사완료전송X.TabIndex = 78
        Me.chk검사실_검사완료전송X.Text = "검사완료 접수대기 전송안함"
        '
        'chk검사실_결과치방향표시우측표시
        '
        Me.chk검사실_결과치방향표시우측표시.AutoSize = True
        Me.chk검사실_결과치방향표시우측표시.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk검사실_결과치방향표시우측표시.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk검사실_결과치방향표시우측표시.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk검사실_결과치방향표시우측표시.Location = New System.Drawing.Point(13, 100)
        Me.chk검사실_결과치방향표시우측표시.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.TextInjecter1.SetMultiText(Me.chk검사실_결과치방향표시우측표시, "삼각형 우측으로 이동하는 설정")
        Me.chk검사실_결과치방향표시우측표시.Name = "chk검사실_결과치방향표시우측표시"
        Me.chk검사실_결과치방향표시우측표시.Size = New System.Drawing.Size(256, 21)
        Me.chk검사실_결과치방향표시우측표시.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk검사실_결과치방향표시우측표시.TabIndex = 77
        Me.chk검사실_결과치방향표시우측표시.Text = "지원실 결과 결과치 ▲ ▼ 우측에 표시"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl3.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl3.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl3.Controls.Add(Me.Panel4)
        Me.GroupControl3.Location = New System.Drawing.Point(699, 4)
        Me.GroupControl3.LookAndFeel.SkinName = "WXI"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl3, Nothing)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(429, 175)
        Me.GroupControl3.TabIndex = 85
        Me.GroupControl3.Text = "물리치료실 설정"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.chkSalary)
        Me.Panel4.Controls.Add(Me.chk물리치료실접수시간변경)
        Me.Panel4.Controls.Add(Me.chkNotAnother)
        Me.Panel4.Controls.Add(Me.chk물리치료시간표시안함)
        Me.Panel4.Controls.Add(Me.txtMuliTitle)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(425, 144)
        Me.Panel4.TabIndex = 83
        '
        'chkSalary
        '
        Me.chkSalary.AutoSize = True
        Me.chkSalary.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkSalary.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSalary.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkSalary.Location = New System.Drawing.Point(7, 116)
        Me.TextInjecter1.SetMultiText(Me.chkSalary, "물리치료실에서 스케줄에서 접수시 선별급여 적용")
        Me.chkSalary.Name = "chkSalary"
        Me.chkSalary.Size = New System.Drawing.Size(184, 21)
        Me.chkSalary.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkSalary.TabIndex = 77
        Me.chkSalary.Text = "물리치료실 선별급여 적용"
        '
        'chk물리치료실접수시간변경
        '
        Me.chk물리치료실접수시간변경.AutoSize = True
        Me.chk물리치료실접수시간변경.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk물리치료실접수시간변경.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk물리치료실접수시간변경.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk물리치료실접수시간변경.Location = New System.Drawing.Point(7, 92)
        Me.TextInjecter1.SetMultiText(Me.chk물리치료실접수시간변경, "물리치료실 환자리스트에서 마우스 우클릭으로 접수시간을 변경하는 권한")
        Me.chk물리치료실접수시간변경.Name = "chk물리치료실접수시간변경"
        Me.chk물리치료실접수시간변경.Size = New System.Drawing.Size(215, 21)
        Me.chk물리치료실접수시간변경.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk물리치료실접수시간변경.TabIndex = 76
        Me.chk물리치료실접수시간변경.Text = "물리치료실 접수시간 변경 사용"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl4.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl4.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl4.Controls.Add(Me.Panel6)
        Me.GroupControl4.Location = New System.Drawing.Point(5, 185)
        Me.GroupControl4.LookAndFeel.SkinName = "WXI"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl4, Nothing)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(340, 101)
        Me.GroupControl4.TabIndex = 86
        Me.GroupControl4.Text = "방사선실 설정"
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.chk방사선실_촬영완료전송X)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.txt지원실_PacsGubun)
        Me.Panel6.Controls.Add(Me.chk방사선실_처리데이터)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel6, Nothing)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(336, 70)
        Me.Panel6.TabIndex = 90
        '
        'chk방사선실_촬영완료전송X
        '
        Me.chk방사선실_촬영완료전송X.AutoSize = True
        Me.chk방사선실_촬영완료전송X.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk방사선실_촬영완료전송X.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk방사선실_촬영완료전송X.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk방사선실_촬영완료전송X.Location = New System.Drawing.Point(13, 45)
        Me.chk방사선실_촬영완료전송X.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.TextInjecter1.SetMultiText(Me.chk방사선실_촬영완료전송X, "촬영완료 시 진료대기에 안뜨고 내원사유에 촬영완료 메시지 표시 안하게 설정")
        Me.chk방사선실_촬영완료전송X.Name = "chk방사선실_촬영완료전송X"
        Me.chk방사선실_촬영완료전송X.Size = New System.Drawing.Size(197, 21)
        Me.chk방사선실_촬영완료전송X.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk방사선실_촬영완료전송X.TabIndex = 79
        Me.chk방사선실_촬영완료전송X.Text = "촬영완료 접수대기 전송안함"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl5.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl5.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl5.Controls.Add(Me.Panel2)
        Me.GroupControl5.Location = New System.Drawing.Point(5, 478)
        Me.GroupControl5.LookAndFeel.SkinName = "WXI"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl5, Nothing)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(342, 65)
        Me.GroupControl5.TabIndex = 87
        Me.GroupControl5.Text = "수술실 설정"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.chk수술실진료예약X)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel2, Nothing)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(338, 34)
        Me.Panel2.TabIndex = 81
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl6.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl6.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl6.Controls.Add(Me.Panel8)
        Me.GroupControl6.Location = New System.Drawing.Point(699, 185)
        Me.GroupControl6.LookAndFeel.SkinName = "WXI"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl6, Nothing)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(429, 353)
        Me.GroupControl6.TabIndex = 89
        Me.GroupControl6.Text = "검안실 설정"
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.chk검안실워크리스트전송사용)
        Me.Panel8.Controls.Add(Me.GroupBox19)
        Me.Panel8.Controls.Add(Me.chk주요과목저장)
        Me.Panel8.Controls.Add(Me.GroupBox2)
        Me.Panel8.Controls.Add(Me.chkAVIS)
        Me.Panel8.Controls.Add(Me.GroupBox1)
        Me.Panel8.Controls.Add(Me.chk안과검사환자연동)
        Me.Panel8.Controls.Add(Me.chk검안실변경알림메세지X)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel8, Nothing)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(425, 322)
        Me.Panel8.TabIndex = 94
        '
        'chk검안실워크리스트전송사용
        '
        Me.chk검안실워크리스트전송사용.AutoSize = True
        Me.chk검안실워크리스트전송사용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk검안실워크리스트전송사용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk검안실워크리스트전송사용.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk검안실워크리스트전송사용.Location = New System.Drawing.Point(6, 298)
        Me.TextInjecter1.SetMultiText(Me.chk검안실워크리스트전송사용, "검안실 환자리스트에서 우클릭으로 워크리스트전송이 가능한 설정")
        Me.chk검안실워크리스트전송사용.Name = "chk검안실워크리스트전송사용"
        Me.chk검안실워크리스트전송사용.Size = New System.Drawing.Size(187, 21)
        Me.chk검안실워크리스트전송사용.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk검안실워크리스트전송사용.TabIndex = 79
        Me.chk검안실워크리스트전송사용.Text = "검안실워크리스트전송사용"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl7.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl7.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl7.Controls.Add(Me.Panel10)
        Me.GroupControl7.Location = New System.Drawing.Point(5, 290)
        Me.GroupControl7.LookAndFeel.SkinName = "WXI"
        Me.GroupControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl7, Nothing)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(340, 184)
        Me.GroupControl7.TabIndex = 88
        Me.GroupControl7.Text = "기타 설정"
        '
        'Panel10
        '
        Me.Panel10.AutoScroll = True
        Me.Panel10.Controls.Add(Me.chkJiwonPrint_포트변환사용안함)
        Me.Panel10.Controls.Add(Me.GroupBox16)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel10, Nothing)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(336, 153)
        Me.Panel10.TabIndex = 92
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.chk투석실)
        Me.GroupBox16.Controls.Add(Me.chk침구실)
        Me.GroupBox16.Controls.Add(Me.chk한방검사실)
        Me.GroupBox16.Controls.Add(Me.chk한방물리치료실)
        Me.GroupBox16.Controls.Add(Me.chk물리치료실)
        Me.GroupBox16.Controls.Add(Me.chk주사실)
        Me.GroupBox16.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox16.Location = New System.Drawing.Point(13, 48)
        Me.TextInjecter1.SetMultiText(Me.GroupBox16, Nothing)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(239, 94)
        Me.GroupBox16.TabIndex = 58
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "대기자 진행상태 표시여부"
        Me.GroupBox16.Visible = False
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 579)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(1157, 0)
        Me.TextView1.TabIndex = 90
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl8.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl8.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl8.Controls.Add(Me.Panel5)
        Me.GroupControl8.Location = New System.Drawing.Point(351, 290)
        Me.GroupControl8.LookAndFeel.SkinName = "WXI"
        Me.GroupControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl8, Nothing)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(342, 253)
        Me.GroupControl8.TabIndex = 91
        Me.GroupControl8.Text = "검진실 설정"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel9)
        Me.Panel5.Controls.Add(Me.chk자격확인사용)
        Me.Panel5.Controls.Add(Me.sprExamKey)
        Me.Panel5.Controls.Add(Me.chk검진사용)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel5, Nothing)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(338, 222)
        Me.Panel5.TabIndex = 81
        '
        'Panel9
        '
        Me.Panel9.AutoScroll = True
        Me.Panel9.Controls.Add(Me.txtPoterID)
        Me.Panel9.Controls.Add(Me.LabelX5)
        Me.Panel9.Controls.Add(Me.txtPoterPwd)
        Me.Panel9.Controls.Add(Me.LabelX6)
        Me.Panel9.Location = New System.Drawing.Point(2, 33)
        Me.TextInjecter1.SetMultiText(Me.Panel9, Nothing)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(333, 63)
        Me.Panel9.TabIndex = 89
        '
        'txtPoterID
        '
        '
        '
        '
        Me.txtPoterID.Border.Class = "TextBoxBorder"
        Me.txtPoterID.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPoterID.Location = New System.Drawing.Point(142, 8)
        Me.TextInjecter1.SetMultiText(Me.txtPoterID, Nothing)
        Me.txtPoterID.Name = "txtPoterID"
        Me.txtPoterID.PreventEnterBeep = True
        Me.txtPoterID.Size = New System.Drawing.Size(181, 21)
        Me.txtPoterID.TabIndex = 72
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
        Me.LabelX5.Location = New System.Drawing.Point(10, 8)
        Me.TextInjecter1.SetMultiText(Me.LabelX5, "국민건강보험 공단 포털 사이트 아이디 ")
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(84, 21)
        Me.LabelX5.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF068)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 73
        Me.LabelX5.Text = "포털 ID :"
        '
        'txtPoterPwd
        '
        '
        '
        '
        Me.txtPoterPwd.Border.Class = "TextBoxBorder"
        Me.txtPoterPwd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPoterPwd.Location = New System.Drawing.Point(142, 35)
        Me.TextInjecter1.SetMultiText(Me.txtPoterPwd, Nothing)
        Me.txtPoterPwd.Name = "txtPoterPwd"
        Me.txtPoterPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPoterPwd.PreventEnterBeep = True
        Me.txtPoterPwd.Size = New System.Drawing.Size(181, 21)
        Me.txtPoterPwd.TabIndex = 74
        '
        'LabelX6
        '
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX6.Location = New System.Drawing.Point(10, 35)
        Me.TextInjecter1.SetMultiText(Me.LabelX6, "국민건강보험 공단 포털 사이트 비밀번호")
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(123, 21)
        Me.LabelX6.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF068)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 75
        Me.LabelX6.Text = "포털 비밀번호 :"
        '
        'chk자격확인사용
        '
        Me.chk자격확인사용.AutoSize = True
        Me.chk자격확인사용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk자격확인사용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk자격확인사용.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk자격확인사용.Location = New System.Drawing.Point(144, 7)
        Me.TextInjecter1.SetMultiText(Me.chk자격확인사용, "자격확인만 별도로 사용하는 설정(접수는 사용하지 않는 경우 체크)")
        Me.chk자격확인사용.Name = "chk자격확인사용"
        Me.chk자격확인사용.Size = New System.Drawing.Size(130, 21)
        Me.chk자격확인사용.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk자격확인사용.TabIndex = 88
        Me.chk자격확인사용.Text = "자격 확인만 사용"
        '
        'sprExamKey
        '
        Me.sprExamKey.AccessibleDescription = "sprExamKey, Sheet1, Row 0, Column 0"
        Me.sprExamKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprExamKey.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.sprExamKey.EditModeReplace = True
        Me.sprExamKey.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprExamKey.Location = New System.Drawing.Point(0, 114)
        Me.TextInjecter1.SetMultiText(Me.sprExamKey, Nothing)
        Me.sprExamKey.Name = "sprExamKey"
        Me.sprExamKey.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprExamKey_Sheet1})
        Me.sprExamKey.Size = New System.Drawing.Size(338, 108)
        Me.sprExamKey.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprExamKey.TabIndex = 87
        '
        'sprExamKey_Sheet1
        '
        Me.sprExamKey_Sheet1.Reset()
        Me.sprExamKey_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprExamKey_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprExamKey_Sheet1.ColumnCount = 4
        Me.sprExamKey_Sheet1.RowCount = 4
        Me.sprExamKey_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprExamKey_Sheet1.Cells.Get(0, 0).Value = "01"
        Me.sprExamKey_Sheet1.Cells.Get(1, 0).Value = "02"
        Me.sprExamKey_Sheet1.Cells.Get(2, 0).Value = "03"
        Me.sprExamKey_Sheet1.Cells.Get(3, 0).Value = "04"
        Me.sprExamKey_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExamKey_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprExamKey_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprExamKey_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprExamKey_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExamKey_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprExamKey_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprExamKey_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprExamKey_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "사업자"
        Me.sprExamKey_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "검진인증키"
        Me.sprExamKey_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "문진인증키"
        Me.sprExamKey_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "수검인증키"
        Me.sprExamKey_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExamKey_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprExamKey_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprExamKey_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprExamKey_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        ComboBoxCellType1.AllowEditorVerticalAlign = True
        ComboBoxCellType1.ButtonAlign = FarPoint.Win.ButtonAlign.Right
        ComboBoxCellType1.Items = New String() {"", "01", "02", "03", "04"}
        Me.sprExamKey_Sheet1.Columns.Get(0).CellType = ComboBoxCellType1
        Me.sprExamKey_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprExamKey_Sheet1.Columns.Get(0).Label = "사업자"
        Me.sprExamKey_Sheet1.Columns.Get(0).Locked = True
        Me.sprExamKey_Sheet1.Columns.Get(0).Tag = "사업자"
        Me.sprExamKey_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExamKey_Sheet1.Columns.Get(0).Width = 56.0!
        Me.sprExamKey_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprExamKey_Sheet1.Columns.Get(1).Label = "검진인증키"
        Me.sprExamKey_Sheet1.Columns.Get(1).Tag = "검진인증키"
        Me.sprExamKey_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExamKey_Sheet1.Columns.Get(1).Width = 75.0!
        Me.sprExamKey_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprExamKey_Sheet1.Columns.Get(2).Label = "문진인증키"
        Me.sprExamKey_Sheet1.Columns.Get(2).Tag = "문진인증키"
        Me.sprExamKey_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExamKey_Sheet1.Columns.Get(2).Width = 75.0!
        Me.sprExamKey_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprExamKey_Sheet1.Columns.Get(3).Label = "수검인증키"
        Me.sprExamKey_Sheet1.Columns.Get(3).Tag = "수검인증키"
        Me.sprExamKey_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExamKey_Sheet1.Columns.Get(3).Width = 75.0!
        Me.sprExamKey_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.DefaultStyle.Locked = False
        Me.sprExamKey_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprExamKey_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExamKey_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprExamKey_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprExamKey_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprExamKey_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExamKey_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprExamKey_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprExamKey_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprExamKey_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.Protect = True
        Me.sprExamKey_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprExamKey_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExamKey_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprExamKey_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprExamKey_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprExamKey_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExamKey_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExamKey_Sheet1.SheetCornerStyle.Locked = False
        Me.sprExamKey_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprExamKey_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprExamKey_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprExamKey_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'chk검진사용
        '
        Me.chk검진사용.AutoSize = True
        Me.chk검진사용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk검진사용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk검진사용.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk검진사용.Location = New System.Drawing.Point(13, 7)
        Me.TextInjecter1.SetMultiText(Me.chk검진사용, "검진 자격확인 및 접수를 사용 시 체크")
        Me.chk검진사용.Name = "chk검진사용"
        Me.chk검진사용.Size = New System.Drawing.Size(85, 21)
        Me.chk검진사용.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk검진사용.TabIndex = 80
        Me.chk검진사용.Text = "검진 사용"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl9.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl9.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl9.Controls.Add(Me.Panel7)
        Me.GroupControl9.Location = New System.Drawing.Point(351, 185)
        Me.GroupControl9.LookAndFeel.SkinName = "WXI"
        Me.GroupControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl9, Nothing)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(342, 101)
        Me.GroupControl9.TabIndex = 92
        Me.GroupControl9.Text = "투석실 설정"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.chk투석오더사용여부)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel7, Nothing)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(338, 70)
        Me.Panel7.TabIndex = 81
        '
        'chk투석오더사용여부
        '
        Me.chk투석오더사용여부.AutoSize = True
        Me.chk투석오더사용여부.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk투석오더사용여부.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk투석오더사용여부.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk투석오더사용여부.Location = New System.Drawing.Point(13, 7)
        Me.TextInjecter1.SetMultiText(Me.chk투석오더사용여부, "투석실 전용 오더 전송 여부")
        Me.chk투석오더사용여부.Name = "chk투석오더사용여부"
        Me.chk투석오더사용여부.Size = New System.Drawing.Size(161, 21)
        Me.chk투석오더사용여부.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chk투석오더사용여부.TabIndex = 80
        Me.chk투석오더사용여부.Text = "투석실 오더 사용 여부"
        '
        'chkReceipt
        '
        Me.chkReceipt.AutoSize = True
        Me.chkReceipt.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkReceipt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkReceipt.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkReceipt.Location = New System.Drawing.Point(170, 3)
        Me.chkReceipt.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.TextInjecter1.SetMultiText(Me.chkReceipt, "채혈 안하고 위탁검사 검사 의뢰시 채혈이 되지않은 수검자들 자동 채혈 완료 기능")
        Me.chkReceipt.Name = "chkReceipt"
        Me.chkReceipt.Size = New System.Drawing.Size(139, 21)
        Me.chkReceipt.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkReceipt.TabIndex = 79
        Me.chkReceipt.Text = "위탁검사 자동채혈"
        '
        'userMS_지원실
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl9)
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "userMS_지원실"
        Me.Size = New System.Drawing.Size(1157, 579)
        Me.GroupBox19.ResumeLayout(False)
        CType(Me.sprOpKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprOpKind_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.spr검사종류, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr검사종류_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.sprExamKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprExamKey_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chk주요과목저장 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk방사선실_처리데이터 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txt지원실_PacsGubun As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtMuliTitle As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chk채혈시검체크 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkNotAnother As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents sprOpKind As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprOpKind_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents chkJiwonPrint_포트변환사용안함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk투석실 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk침구실 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk한방검사실 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk한방물리치료실 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk물리치료실 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk주사실 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk검사실_결과치자동저장X As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk삭제메세지모두전송 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk위탁검사저장리스트완료 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk안과검사환자연동 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtPwd_Forum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtId_Forum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents spr검사종류 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr검사종류_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents chk검사실_저장시검자동체크 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk물리치료시간표시안함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk검사결과사유입력 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk검안실변경알림메세지X As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkAVIS As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk수술실진료예약X As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents chk검사실_결과치방향표시우측표시 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk검사실_검사완료전송X As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk방사선실_촬영완료전송X As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents TextView1 As TextView
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents chk물리치료실접수시간변경 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk검안실워크리스트전송사용 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel5 As Panel
    Friend WithEvents chk검진사용 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk자격확인사용 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents sprExamKey As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprExamKey_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel9 As Panel
    Friend WithEvents txtPoterID As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtPoterPwd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel7 As Panel
    Friend WithEvents chk투석오더사용여부 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSalary As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkReceipt As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
