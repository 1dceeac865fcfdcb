Partial Class UserMS_진료실
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_진료실))
        Me.spr진료실_구분 = New FarPoint.Win.Spread.FpSpread()
        Me.spr진료실_구분_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.iiPRNEndDay = New DevComponents.Editors.IntegerInput()
        Me.chk진료실_통계메뉴사용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbFCJinchal = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPLAN = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPI = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPHx = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSHx = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCC = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFHx = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtROS = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chk진료실_과거력명칭그대로 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk진료실_이전입원으로저장 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk달력색상표시 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk원내체크해제 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk타과선택 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk환자수표시안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk산정특례특정기호X = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkAllUse = New DevExpress.XtraEditors.CheckEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDIAG = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.txtLAB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ChkListBox = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSE = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.chk지원실처리여부체크안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk묶음중지약수가알림 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk달력색상항상표시 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkNoMsg_정맥수액 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk진료실입원전체탭전체환자조회 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk과거력반복총투유지 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk입원구분격리 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk외래원내체크 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk재저장시접수현재시간 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk외래완료내원사유표시안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.chk진료실_영아나이표시 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk진료실_과거력스프레드 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.chk고혈압당뇨병 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBase1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbBase2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chk지시오더종류없이저장 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmb소아과머리둘레 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmb소아과체중 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmb소아과신장 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lb머리둘레 = New DevComponents.DotNetBar.LabelX()
        Me.lb체중 = New DevComponents.DotNetBar.LabelX()
        Me.lb신장 = New DevComponents.DotNetBar.LabelX()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chk소아과머리둘레 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk소아과체중 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk소아과신장 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.ceConsult = New DevExpress.XtraEditors.ColorEdit()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.chk다른부서저장체크 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.TextView1 = New elveNix.TextView()
        Me.chk전체증상제외 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        CType(Me.spr진료실_구분, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr진료실_구분_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iiPRNEndDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.chkAllUse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkListBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.chk고혈압당뇨병.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBase1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBase2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.cmb소아과머리둘레.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb소아과체중.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb소아과신장.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk소아과머리둘레.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk소아과체중.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk소아과신장.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceConsult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'spr진료실_구분
        '
        Me.spr진료실_구분.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.spr진료실_구분.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spr진료실_구분.EditModeReplace = True
        Me.spr진료실_구분.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.spr진료실_구분.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spr진료실_구분.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.spr진료실_구분.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.spr진료실_구분.Location = New System.Drawing.Point(317, 24)
        Me.spr진료실_구분.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.spr진료실_구분, Nothing)
        Me.spr진료실_구분.Name = "spr진료실_구분"
        Me.spr진료실_구분.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr진료실_구분_Sheet1})
        Me.spr진료실_구분.Size = New System.Drawing.Size(160, 284)
        Me.spr진료실_구분.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.spr진료실_구분.TabIndex = 5
        Me.spr진료실_구분.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.spr진료실_구분.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spr진료실_구분.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'spr진료실_구분_Sheet1
        '
        Me.spr진료실_구분_Sheet1.Reset()
        Me.spr진료실_구분_Sheet1.SheetName = "Sheet1"
        Me.spr진료실_구분_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spr진료실_구분_Sheet1.ColumnCount = 1
        Me.spr진료실_구분_Sheet1.RowCount = 20
        Me.spr진료실_구분_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.spr진료실_구분_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr진료실_구분_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.spr진료실_구분_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.spr진료실_구분_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr진료실_구분_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr진료실_구분_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.spr진료실_구분_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.spr진료실_구분_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr진료실_구분_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.spr진료실_구분_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr진료실_구분_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.spr진료실_구분_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.spr진료실_구분_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr진료실_구분_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.Columns.Get(0).Label = "항목"
        Me.spr진료실_구분_Sheet1.Columns.Get(0).Tag = "항목"
        Me.spr진료실_구분_Sheet1.Columns.Get(0).Width = 105.0!
        Me.spr진료실_구분_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.DefaultStyle.Locked = False
        Me.spr진료실_구분_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.spr진료실_구분_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr진료실_구분_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.spr진료실_구분_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.spr진료실_구분_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr진료실_구분_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr진료실_구분_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.spr진료실_구분_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.spr진료실_구분_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr진료실_구분_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.spr진료실_구분_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr진료실_구분_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.spr진료실_구분_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.spr진료실_구분_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr진료실_구분_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.spr진료실_구분_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.spr진료실_구분_Sheet1.SheetCornerStyle.Locked = False
        Me.spr진료실_구분_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.spr진료실_구분_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spr진료실_구분_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.spr진료실_구분_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'iiPRNEndDay
        '
        Me.iiPRNEndDay.AllowEmptyState = False
        Me.iiPRNEndDay.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.iiPRNEndDay.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.iiPRNEndDay.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.iiPRNEndDay.Location = New System.Drawing.Point(232, 7)
        Me.iiPRNEndDay.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.iiPRNEndDay.MaxValue = 999
        Me.iiPRNEndDay.MinValue = 0
        Me.TextInjecter1.SetMultiText(Me.iiPRNEndDay, Nothing)
        Me.iiPRNEndDay.Name = "iiPRNEndDay"
        Me.iiPRNEndDay.ShowUpDown = True
        Me.iiPRNEndDay.Size = New System.Drawing.Size(48, 21)
        Me.iiPRNEndDay.TabIndex = 0
        '
        'chk진료실_통계메뉴사용
        '
        Me.chk진료실_통계메뉴사용.AutoSize = True
        Me.chk진료실_통계메뉴사용.BackColor = System.Drawing.Color.Transparent
        Me.chk진료실_통계메뉴사용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk진료실_통계메뉴사용.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk진료실_통계메뉴사용.Location = New System.Drawing.Point(13, 48)
        Me.chk진료실_통계메뉴사용.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk진료실_통계메뉴사용, "진료실, 수납등록 왼쪽 메뉴에 통계 메뉴 추가")
        Me.chk진료실_통계메뉴사용.Name = "chk진료실_통계메뉴사용"
        Me.chk진료실_통계메뉴사용.Size = New System.Drawing.Size(117, 21)
        Me.chk진료실_통계메뉴사용.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk진료실_통계메뉴사용.TabIndex = 56
        Me.chk진료실_통계메뉴사용.Text = "통계 메뉴 사용"
        '
        'Line1
        '
        Me.Line1.Location = New System.Drawing.Point(5, 29)
        Me.Line1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.Line1, Nothing)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(141, 10)
        Me.Line1.TabIndex = 46
        Me.Line1.Text = "Line1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(1, 11)
        Me.TextInjecter1.SetMultiText(Me.Label20, Nothing)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 17)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "진료실"
        '
        'cmbFCJinchal
        '
        Me.cmbFCJinchal.DisplayMember = "Text"
        Me.cmbFCJinchal.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFCJinchal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFCJinchal.FormattingEnabled = True
        Me.cmbFCJinchal.ItemHeight = 16
        Me.cmbFCJinchal.Location = New System.Drawing.Point(48, 7)
        Me.cmbFCJinchal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.cmbFCJinchal, Nothing)
        Me.cmbFCJinchal.Name = "cmbFCJinchal"
        Me.cmbFCJinchal.Size = New System.Drawing.Size(100, 22)
        Me.cmbFCJinchal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbFCJinchal.TabIndex = 44
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(5, 189)
        Me.TextInjecter1.SetMultiText(Me.Label13, Nothing)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 12)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "PLAN"
        '
        'txtPLAN
        '
        Me.txtPLAN.Border.Class = "TextBoxBorder"
        Me.txtPLAN.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPLAN.Location = New System.Drawing.Point(44, 185)
        Me.txtPLAN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtPLAN, Nothing)
        Me.txtPLAN.Name = "txtPLAN"
        Me.txtPLAN.PreventEnterBeep = True
        Me.txtPLAN.Size = New System.Drawing.Size(100, 21)
        Me.txtPLAN.TabIndex = 42
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(14, 44)
        Me.TextInjecter1.SetMultiText(Me.Label7, Nothing)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "C/C"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(12, 165)
        Me.TextInjecter1.SetMultiText(Me.Label8, Nothing)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 12)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "ROS"
        '
        'txtPI
        '
        Me.txtPI.Border.Class = "TextBoxBorder"
        Me.txtPI.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPI.Location = New System.Drawing.Point(44, 65)
        Me.txtPI.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtPI, Nothing)
        Me.txtPI.Name = "txtPI"
        Me.txtPI.PreventEnterBeep = True
        Me.txtPI.Size = New System.Drawing.Size(100, 21)
        Me.txtPI.TabIndex = 31
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(9, 140)
        Me.TextInjecter1.SetMultiText(Me.Label9, Nothing)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 12)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "F/Hx"
        '
        'txtPHx
        '
        Me.txtPHx.Border.Class = "TextBoxBorder"
        Me.txtPHx.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPHx.Location = New System.Drawing.Point(44, 89)
        Me.txtPHx.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtPHx, Nothing)
        Me.txtPHx.Name = "txtPHx"
        Me.txtPHx.PreventEnterBeep = True
        Me.txtPHx.Size = New System.Drawing.Size(100, 21)
        Me.txtPHx.TabIndex = 32
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(9, 117)
        Me.TextInjecter1.SetMultiText(Me.Label10, Nothing)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 12)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "S/Hx"
        '
        'txtSHx
        '
        Me.txtSHx.Border.Class = "TextBoxBorder"
        Me.txtSHx.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSHx.Location = New System.Drawing.Point(44, 113)
        Me.txtSHx.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtSHx, Nothing)
        Me.txtSHx.Name = "txtSHx"
        Me.txtSHx.PreventEnterBeep = True
        Me.txtSHx.Size = New System.Drawing.Size(100, 21)
        Me.txtSHx.TabIndex = 33
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(9, 93)
        Me.TextInjecter1.SetMultiText(Me.Label11, Nothing)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 12)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "P/Hx"
        '
        'txtCC
        '
        Me.txtCC.Border.Class = "TextBoxBorder"
        Me.txtCC.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCC.Location = New System.Drawing.Point(44, 41)
        Me.txtCC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtCC, Nothing)
        Me.txtCC.Name = "txtCC"
        Me.txtCC.PreventEnterBeep = True
        Me.txtCC.Size = New System.Drawing.Size(100, 21)
        Me.txtCC.TabIndex = 30
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(20, 69)
        Me.TextInjecter1.SetMultiText(Me.Label12, Nothing)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 12)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "P/I"
        '
        'txtFHx
        '
        Me.txtFHx.Border.Class = "TextBoxBorder"
        Me.txtFHx.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFHx.Location = New System.Drawing.Point(44, 137)
        Me.txtFHx.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtFHx, Nothing)
        Me.txtFHx.Name = "txtFHx"
        Me.txtFHx.PreventEnterBeep = True
        Me.txtFHx.Size = New System.Drawing.Size(100, 21)
        Me.txtFHx.TabIndex = 34
        '
        'txtROS
        '
        Me.txtROS.Border.Class = "TextBoxBorder"
        Me.txtROS.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtROS.Location = New System.Drawing.Point(44, 161)
        Me.txtROS.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtROS, Nothing)
        Me.txtROS.Name = "txtROS"
        Me.txtROS.PreventEnterBeep = True
        Me.txtROS.Size = New System.Drawing.Size(100, 21)
        Me.txtROS.TabIndex = 35
        '
        'chk진료실_과거력명칭그대로
        '
        Me.chk진료실_과거력명칭그대로.AutoSize = True
        Me.chk진료실_과거력명칭그대로.BackColor = System.Drawing.Color.Transparent
        Me.chk진료실_과거력명칭그대로.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk진료실_과거력명칭그대로.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk진료실_과거력명칭그대로.Location = New System.Drawing.Point(13, 28)
        Me.chk진료실_과거력명칭그대로.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk진료실_과거력명칭그대로, "과거력에서 반복 시 과거력 명칭 그대로 반복되게 설정. 기본은 약수가등록 명칭 따라가게 되어있음")
        Me.chk진료실_과거력명칭그대로.Name = "chk진료실_과거력명칭그대로"
        Me.chk진료실_과거력명칭그대로.Size = New System.Drawing.Size(274, 21)
        Me.chk진료실_과거력명칭그대로.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk진료실_과거력명칭그대로.TabIndex = 54
        Me.chk진료실_과거력명칭그대로.Text = "과거력반복-명칭 과거력 그대로 처방하기"
        '
        'chk진료실_이전입원으로저장
        '
        Me.chk진료실_이전입원으로저장.AutoSize = True
        Me.chk진료실_이전입원으로저장.BackColor = System.Drawing.Color.Transparent
        Me.chk진료실_이전입원으로저장.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk진료실_이전입원으로저장.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk진료실_이전입원으로저장.Location = New System.Drawing.Point(12, 46)
        Me.chk진료실_이전입원으로저장.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk진료실_이전입원으로저장, "외래에서 입원으로 저장 시 총투 풀리게 설정. 기본은 선택 메시지 발생 함")
        Me.chk진료실_이전입원으로저장.Name = "chk진료실_이전입원으로저장"
        Me.chk진료실_이전입원으로저장.Size = New System.Drawing.Size(295, 21)
        Me.chk진료실_이전입원으로저장.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk진료실_이전입원으로저장.TabIndex = 53
        Me.chk진료실_이전입원으로저장.Text = "입원으로저장 이전방식 사용(원내 처방 풀림)"
        '
        'chk달력색상표시
        '
        Me.chk달력색상표시.AutoSize = True
        Me.chk달력색상표시.BackColor = System.Drawing.Color.Transparent
        Me.chk달력색상표시.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk달력색상표시.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk달력색상표시.Location = New System.Drawing.Point(12, 25)
        Me.chk달력색상표시.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk달력색상표시, "해당 입원구분에 한해서만 달력에 색 표시")
        Me.chk달력색상표시.Name = "chk달력색상표시"
        Me.chk달력색상표시.Size = New System.Drawing.Size(399, 39)
        Me.chk달력색상표시.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk달력색상표시.TabIndex = 52
        Me.chk달력색상표시.Text = "(입원) 달력 색상 항상표시=>외박, 무료입원, 협의진찰, 낮병동" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※수납등록, 처방등록만 적용"
        '
        'chk원내체크해제
        '
        Me.chk원내체크해제.AutoSize = True
        Me.chk원내체크해제.BackColor = System.Drawing.Color.Transparent
        Me.chk원내체크해제.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk원내체크해제.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk원내체크해제.Location = New System.Drawing.Point(10, 80)
        Me.chk원내체크해제.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk원내체크해제, "입원이지만 원외처방 기본으로 검색")
        Me.chk원내체크해제.Name = "chk원내체크해제"
        Me.chk원내체크해제.Size = New System.Drawing.Size(377, 21)
        Me.chk원내체크해제.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk원내체크해제.TabIndex = 51
        Me.chk원내체크해제.Text = "진료실 약수가조회(입원) 원내검색 기본체크값 변경 - 해제"
        '
        'chk타과선택
        '
        Me.chk타과선택.AutoSize = True
        Me.chk타과선택.BackColor = System.Drawing.Color.Transparent
        Me.chk타과선택.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk타과선택.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk타과선택.Location = New System.Drawing.Point(10, 24)
        Me.chk타과선택.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk타과선택, "진료실 사용자만 가능. 타과 오더가 있을 때 환자 우클릭하면 타과선택 버튼이 생김 진료실 선택 가능")
        Me.chk타과선택.Name = "chk타과선택"
        Me.chk타과선택.Size = New System.Drawing.Size(238, 21)
        Me.chk타과선택.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk타과선택.TabIndex = 50
        Me.chk타과선택.Text = "진료실 사용자 타과 선택 기능 추가"
        '
        'chk환자수표시안함
        '
        Me.chk환자수표시안함.AutoSize = True
        Me.chk환자수표시안함.BackColor = System.Drawing.Color.Transparent
        Me.chk환자수표시안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk환자수표시안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk환자수표시안함.Location = New System.Drawing.Point(10, 5)
        Me.chk환자수표시안함.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk환자수표시안함, "환자리스트 탭에 숫자 표시 안함")
        Me.chk환자수표시안함.Name = "chk환자수표시안함"
        Me.chk환자수표시안함.Size = New System.Drawing.Size(251, 21)
        Me.chk환자수표시안함.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk환자수표시안함.TabIndex = 49
        Me.chk환자수표시안함.Text = "진료실 및 수납등록 환자수 표시 안함"
        '
        'chk산정특례특정기호X
        '
        Me.chk산정특례특정기호X.AutoSize = True
        Me.chk산정특례특정기호X.BackColor = System.Drawing.Color.Transparent
        Me.chk산정특례특정기호X.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk산정특례특정기호X.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk산정특례특정기호X.Location = New System.Drawing.Point(9, 6)
        Me.chk산정특례특정기호X.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk산정특례특정기호X, "상병에 산정특례 특정기호를 수동으로 입력")
        Me.chk산정특례특정기호X.Name = "chk산정특례특정기호X"
        Me.chk산정특례특정기호X.Size = New System.Drawing.Size(426, 21)
        Me.chk산정특례특정기호X.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk산정특례특정기호X.TabIndex = 47
        Me.chk산정특례특정기호X.Text = "상병 입력시 산정특례 자격 있는 환자 특정기호 자동으로 입력안함"
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX10.Location = New System.Drawing.Point(13, 4)
        Me.LabelX10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.LabelX10, "진료실별로 초진차트의 항목을 별도 설정할 수 있습니다.")
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(115, 21)
        Me.LabelX10.Symbol = ChrW(&HF069)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 62
        Me.LabelX10.Text = "초진차트 설정"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.chkAllUse)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtDIAG)
        Me.Panel1.Controls.Add(Me.btnDown)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.btnUp)
        Me.Panel1.Controls.Add(Me.txtLAB)
        Me.Panel1.Controls.Add(Me.ChkListBox)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtSE)
        Me.Panel1.Controls.Add(Me.Line1)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.txtROS)
        Me.Panel1.Controls.Add(Me.cmbFCJinchal)
        Me.Panel1.Controls.Add(Me.txtFHx)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtPLAN)
        Me.Panel1.Controls.Add(Me.txtCC)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtSHx)
        Me.Panel1.Controls.Add(Me.txtPI)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtPHx)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(13, 24)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.Panel1, Nothing)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(288, 284)
        Me.Panel1.TabIndex = 63
        '
        'chkAllUse
        '
        Me.chkAllUse.Location = New System.Drawing.Point(156, 21)
        Me.TextInjecter1.SetMultiText(Me.chkAllUse, Nothing)
        Me.chkAllUse.Name = "chkAllUse"
        Me.chkAllUse.Properties.Caption = "전체사용"
        Me.chkAllUse.Size = New System.Drawing.Size(75, 22)
        Me.chkAllUse.TabIndex = 85
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 261)
        Me.TextInjecter1.SetMultiText(Me.Label4, Nothing)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 12)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "DIAG"
        '
        'txtDIAG
        '
        Me.txtDIAG.Border.Class = "TextBoxBorder"
        Me.txtDIAG.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDIAG.Location = New System.Drawing.Point(44, 257)
        Me.txtDIAG.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtDIAG, Nothing)
        Me.txtDIAG.Name = "txtDIAG"
        Me.txtDIAG.PreventEnterBeep = True
        Me.txtDIAG.Size = New System.Drawing.Size(100, 21)
        Me.txtDIAG.TabIndex = 51
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.Color.White
        Me.btnDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDown.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDown.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(246, 160)
        Me.TextInjecter1.SetMultiText(Me.btnDown, Nothing)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(32, 118)
        Me.btnDown.TabIndex = 82
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(14, 237)
        Me.TextInjecter1.SetMultiText(Me.Label3, Nothing)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 12)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "LAB"
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.Color.White
        Me.btnUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnUp.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnUp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(246, 41)
        Me.TextInjecter1.SetMultiText(Me.btnUp, Nothing)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(32, 118)
        Me.btnUp.TabIndex = 81
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'txtLAB
        '
        Me.txtLAB.Border.Class = "TextBoxBorder"
        Me.txtLAB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLAB.Location = New System.Drawing.Point(44, 233)
        Me.txtLAB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtLAB, Nothing)
        Me.txtLAB.Name = "txtLAB"
        Me.txtLAB.PreventEnterBeep = True
        Me.txtLAB.Size = New System.Drawing.Size(100, 21)
        Me.txtLAB.TabIndex = 49
        '
        'ChkListBox
        '
        Me.ChkListBox.CheckOnClick = True
        Me.ChkListBox.ItemHeight = 23
        Me.ChkListBox.Location = New System.Drawing.Point(150, 41)
        Me.TextInjecter1.SetMultiText(Me.ChkListBox, Nothing)
        Me.ChkListBox.Name = "ChkListBox"
        Me.ChkListBox.Size = New System.Drawing.Size(93, 237)
        Me.ChkListBox.TabIndex = 80
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(20, 213)
        Me.TextInjecter1.SetMultiText(Me.Label2, Nothing)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 12)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "SE"
        '
        'txtSE
        '
        Me.txtSE.Border.Class = "TextBoxBorder"
        Me.txtSE.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSE.Location = New System.Drawing.Point(44, 209)
        Me.txtSE.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.txtSE, Nothing)
        Me.txtSE.Name = "txtSE"
        Me.txtSE.PreventEnterBeep = True
        Me.txtSE.Size = New System.Drawing.Size(100, 21)
        Me.txtSE.TabIndex = 47
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(153, 3)
        Me.TextInjecter1.SetMultiText(Me.Label1, Nothing)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 17)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "※ 순서 및 사용항목"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX1.Location = New System.Drawing.Point(317, 4)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.LabelX1, "처방입력하면 용법 옆 구분에 별도 표기되는 기능. 주로 검안실에서 좌안, 우안, 양안으로 많이 쓰임 ")
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(88, 21)
        Me.LabelX1.Symbol = ChrW(&HF069)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 64
        Me.LabelX1.Text = "구분 설정"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX3.Location = New System.Drawing.Point(3, 7)
        Me.LabelX3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.LabelX3, "PRN/인슐린 종료일 설정 가능. 0이면 기본 한달, 최대 999일까지, 진료실설정 월말체크 시 해당 월 말일로 적용됨")
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(234, 21)
        Me.LabelX3.Symbol = ChrW(&HF069)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 66
        Me.LabelX3.Text = "PRN/인슐린 종료일 기간 설정(일)"
        '
        'chk지원실처리여부체크안함
        '
        Me.chk지원실처리여부체크안함.AutoSize = True
        Me.chk지원실처리여부체크안함.BackColor = System.Drawing.Color.Transparent
        Me.chk지원실처리여부체크안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk지원실처리여부체크안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk지원실처리여부체크안함.Location = New System.Drawing.Point(14, 44)
        Me.chk지원실처리여부체크안함.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk지원실처리여부체크안함, "지원실과 수납등록 처리여부가 다른 경우 `지원실 처리여부가 다릅니다.` 라는 메시지 발생 안하게 설정")
        Me.chk지원실처리여부체크안함.Name = "chk지원실처리여부체크안함"
        Me.chk지원실처리여부체크안함.Size = New System.Drawing.Size(295, 21)
        Me.chk지원실처리여부체크안함.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk지원실처리여부체크안함.TabIndex = 67
        Me.chk지원실처리여부체크안함.Text = "수납등록(관리자) 지원실 처리여부 체크 안함"
        '
        'chk묶음중지약수가알림
        '
        Me.chk묶음중지약수가알림.AutoSize = True
        Me.chk묶음중지약수가알림.BackColor = System.Drawing.Color.Transparent
        Me.chk묶음중지약수가알림.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk묶음중지약수가알림.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk묶음중지약수가알림.Location = New System.Drawing.Point(14, 6)
        Me.chk묶음중지약수가알림.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk묶음중지약수가알림, "묶음처방 시 기본은 중지약수가는 입력되지 않으나 중지알림창이 뜨게 설정")
        Me.chk묶음중지약수가알림.Name = "chk묶음중지약수가알림"
        Me.chk묶음중지약수가알림.Size = New System.Drawing.Size(265, 21)
        Me.chk묶음중지약수가알림.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk묶음중지약수가알림.TabIndex = 68
        Me.chk묶음중지약수가알림.Text = "묶음 처방시 중지된 약수가 메세지 알림"
        '
        'chk달력색상항상표시
        '
        Me.chk달력색상항상표시.AutoSize = True
        Me.chk달력색상항상표시.BackColor = System.Drawing.Color.Transparent
        Me.chk달력색상항상표시.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk달력색상항상표시.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk달력색상항상표시.Location = New System.Drawing.Point(12, 6)
        Me.chk달력색상항상표시.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk달력색상항상표시, "타과에서는 색상 표시 안되게 되어있으나 수납등록, 처방등록만 타진료실도 달력에 색상표시")
        Me.chk달력색상항상표시.Name = "chk달력색상항상표시"
        Me.chk달력색상항상표시.Size = New System.Drawing.Size(148, 21)
        Me.chk달력색상항상표시.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk달력색상항상표시.TabIndex = 69
        Me.chk달력색상항상표시.Text = "달력 색상 항상 표시"
        '
        'chkNoMsg_정맥수액
        '
        Me.chkNoMsg_정맥수액.AutoSize = True
        Me.chkNoMsg_정맥수액.BackColor = System.Drawing.Color.Transparent
        Me.chkNoMsg_정맥수액.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNoMsg_정맥수액.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkNoMsg_정맥수액.Location = New System.Drawing.Point(14, 25)
        Me.chkNoMsg_정맥수액.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chkNoMsg_정맥수액, "『정맥내주사는 수액제주입로를 통한 주사처방이 가능합니다.』 알림 메시지 뜨지 않게 설정. 수액이랑 정맥내주사 같이 오더내면 메시지 뜸")
        Me.chkNoMsg_정맥수액.Name = "chkNoMsg_정맥수액"
        Me.chkNoMsg_정맥수액.Size = New System.Drawing.Size(330, 21)
        Me.chkNoMsg_정맥수액.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkNoMsg_정맥수액.TabIndex = 70
        Me.chkNoMsg_정맥수액.Text = "정맥 주사. 수액 처방 시 메세지 알림표시 사용안함"
        '
        'chk진료실입원전체탭전체환자조회
        '
        Me.chk진료실입원전체탭전체환자조회.AutoSize = True
        Me.chk진료실입원전체탭전체환자조회.BackColor = System.Drawing.Color.Transparent
        Me.chk진료실입원전체탭전체환자조회.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk진료실입원전체탭전체환자조회.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk진료실입원전체탭전체환자조회.Location = New System.Drawing.Point(10, 42)
        Me.chk진료실입원전체탭전체환자조회.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk진료실입원전체탭전체환자조회, "양한방 전체 다 보이게 설정")
        Me.chk진료실입원전체탭전체환자조회.Name = "chk진료실입원전체탭전체환자조회"
        Me.chk진료실입원전체탭전체환자조회.Size = New System.Drawing.Size(243, 21)
        Me.chk진료실입원전체탭전체환자조회.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk진료실입원전체탭전체환자조회.TabIndex = 71
        Me.chk진료실입원전체탭전체환자조회.Text = "진료실 입원 전체 탭 전체 환자 조회"
        '
        'chk과거력반복총투유지
        '
        Me.chk과거력반복총투유지.AutoSize = True
        Me.chk과거력반복총투유지.BackColor = System.Drawing.Color.Transparent
        Me.chk과거력반복총투유지.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk과거력반복총투유지.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk과거력반복총투유지.Location = New System.Drawing.Point(9, 45)
        Me.chk과거력반복총투유지.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk과거력반복총투유지, "과거력에서 반복 시 과거력 명칭 그대로 반복, 기본은 약수가등록 명칭 따라가게 되어있음")
        Me.chk과거력반복총투유지.Name = "chk과거력반복총투유지"
        Me.chk과거력반복총투유지.Size = New System.Drawing.Size(314, 21)
        Me.chk과거력반복총투유지.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk과거력반복총투유지.TabIndex = 72
        Me.chk과거력반복총투유지.Text = "과거력 반복 시 총투 값 그대로 반복되도록 적용"
        '
        'chk입원구분격리
        '
        Me.chk입원구분격리.AutoSize = True
        Me.chk입원구분격리.BackColor = System.Drawing.Color.Transparent
        Me.chk입원구분격리.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk입원구분격리.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk입원구분격리.Location = New System.Drawing.Point(9, 25)
        Me.chk입원구분격리.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk입원구분격리, "특정기간 격리실 지정 시 입원구분이 격리(일반)으로 되게 설정")
        Me.chk입원구분격리.Name = "chk입원구분격리"
        Me.chk입원구분격리.Size = New System.Drawing.Size(448, 21)
        Me.chk입원구분격리.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk입원구분격리.TabIndex = 73
        Me.chk입원구분격리.Text = "입퇴원등록 특정기간 격리인 경우 입원구분을 격리로 지정되도록 적용"
        '
        'chk외래원내체크
        '
        Me.chk외래원내체크.AutoSize = True
        Me.chk외래원내체크.BackColor = System.Drawing.Color.Transparent
        Me.chk외래원내체크.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk외래원내체크.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk외래원내체크.Location = New System.Drawing.Point(10, 61)
        Me.chk외래원내체크.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk외래원내체크, "외래이지만 원내처방 기본으로 검색")
        Me.chk외래원내체크.Name = "chk외래원내체크"
        Me.chk외래원내체크.Size = New System.Drawing.Size(377, 21)
        Me.chk외래원내체크.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk외래원내체크.TabIndex = 74
        Me.chk외래원내체크.Text = "진료실 약수가조회(외래) 원내검색 기본체크값 변경 - 체크"
        '
        'chk재저장시접수현재시간
        '
        Me.chk재저장시접수현재시간.AutoSize = True
        Me.chk재저장시접수현재시간.BackColor = System.Drawing.Color.Transparent
        Me.chk재저장시접수현재시간.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk재저장시접수현재시간.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk재저장시접수현재시간.Location = New System.Drawing.Point(12, 26)
        Me.chk재저장시접수현재시간.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk재저장시접수현재시간, "재저장 시 재저장 시간으로 변경되게 설정. 기본은 재저장 시 접수 시간 변경되지 않음")
        Me.chk재저장시접수현재시간.Name = "chk재저장시접수현재시간"
        Me.chk재저장시접수현재시간.Size = New System.Drawing.Size(260, 21)
        Me.chk재저장시접수현재시간.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk재저장시접수현재시간.TabIndex = 75
        Me.chk재저장시접수현재시간.Text = "재저장 시 접수 현재시간으로 업데이트"
        '
        'chk외래완료내원사유표시안함
        '
        Me.chk외래완료내원사유표시안함.AutoSize = True
        Me.chk외래완료내원사유표시안함.BackColor = System.Drawing.Color.Transparent
        Me.chk외래완료내원사유표시안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk외래완료내원사유표시안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk외래완료내원사유표시안함.Location = New System.Drawing.Point(13, 9)
        Me.chk외래완료내원사유표시안함.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk외래완료내원사유표시안함, "진료 완료 시 내원사유 표시 안되게 설정")
        Me.chk외래완료내원사유표시안함.Name = "chk외래완료내원사유표시안함"
        Me.chk외래완료내원사유표시안함.Size = New System.Drawing.Size(246, 21)
        Me.chk외래완료내원사유표시안함.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk외래완료내원사유표시안함.TabIndex = 76
        Me.chk외래완료내원사유표시안함.Text = "외래 완료리스트 내원사유 표시 안함"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel2)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(497, 348)
        Me.GroupControl1.TabIndex = 84
        Me.GroupControl1.Text = "초진차트 / 구분 설정"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.LabelX10)
        Me.Panel2.Controls.Add(Me.spr진료실_구분)
        Me.Panel2.Controls.Add(Me.LabelX1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel2, Nothing)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(493, 317)
        Me.Panel2.TabIndex = 70
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl2.Controls.Add(Me.Panel4)
        Me.GroupControl2.Location = New System.Drawing.Point(406, 495)
        Me.GroupControl2.LookAndFeel.SkinName = "WXI"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.GroupControl2, Nothing)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(795, 160)
        Me.GroupControl2.TabIndex = 85
        Me.GroupControl2.Text = "기타 설정"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.chk진료실_영아나이표시)
        Me.Panel4.Controls.Add(Me.chk진료실_과거력스프레드)
        Me.Panel4.Controls.Add(Me.chk외래완료내원사유표시안함)
        Me.Panel4.Controls.Add(Me.chk진료실_통계메뉴사용)
        Me.Panel4.Controls.Add(Me.chk진료실_과거력명칭그대로)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(791, 129)
        Me.Panel4.TabIndex = 77
        '
        'chk진료실_영아나이표시
        '
        Me.chk진료실_영아나이표시.AutoSize = True
        Me.chk진료실_영아나이표시.BackColor = System.Drawing.Color.Transparent
        Me.chk진료실_영아나이표시.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk진료실_영아나이표시.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk진료실_영아나이표시.Location = New System.Drawing.Point(13, 68)
        Me.chk진료실_영아나이표시.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk진료실_영아나이표시, "1세미만 영아나이는 개월 + 일수로 표시 (체크 안할 시 기존대로 8세 미만은 나이 + 개월로 표시)")
        Me.chk진료실_영아나이표시.Name = "chk진료실_영아나이표시"
        Me.chk진료실_영아나이표시.Size = New System.Drawing.Size(268, 21)
        Me.chk진료실_영아나이표시.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk진료실_영아나이표시.TabIndex = 78
        Me.chk진료실_영아나이표시.Text = "1세미만 영아나이는 개월 + 일수로 표시"
        '
        'chk진료실_과거력스프레드
        '
        Me.chk진료실_과거력스프레드.AutoSize = True
        Me.chk진료실_과거력스프레드.BackColor = System.Drawing.Color.Transparent
        Me.chk진료실_과거력스프레드.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk진료실_과거력스프레드.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk진료실_과거력스프레드.Location = New System.Drawing.Point(13, 89)
        Me.chk진료실_과거력스프레드.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk진료실_과거력스프레드, "진료실, 과거력 스프레드 참고사항 등이 길 경우에도 한줄로만 보이게 하기 (속도증가 위함)")
        Me.chk진료실_과거력스프레드.Name = "chk진료실_과거력스프레드"
        Me.chk진료실_과거력스프레드.Size = New System.Drawing.Size(170, 21)
        Me.chk진료실_과거력스프레드.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk진료실_과거력스프레드.TabIndex = 77
        Me.chk진료실_과거력스프레드.Text = "과거력 펼쳐보이지 않기"
        Me.chk진료실_과거력스프레드.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl3.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl3.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl3.Location = New System.Drawing.Point(3, 64)
        Me.TextInjecter1.SetMultiText(Me.LabelControl3, "고혈압은 기초검사 연동, 당뇨병은 HbA1C D3061")
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(225, 19)
        Me.LabelControl3.TabIndex = 96
        Me.LabelControl3.Text = "고혈압, 당뇨병 참고사항 입력 사용"
        '
        'chk고혈압당뇨병
        '
        Me.chk고혈압당뇨병.Location = New System.Drawing.Point(36, 87)
        Me.TextInjecter1.SetMultiText(Me.chk고혈압당뇨병, Nothing)
        Me.chk고혈압당뇨병.Name = "chk고혈압당뇨병"
        Me.chk고혈압당뇨병.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk고혈압당뇨병.Properties.Appearance.Options.UseFont = True
        Me.chk고혈압당뇨병.Properties.Caption = "사용여부"
        Me.chk고혈압당뇨병.Size = New System.Drawing.Size(90, 22)
        Me.chk고혈압당뇨병.TabIndex = 97
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl4.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl4.Location = New System.Drawing.Point(6, 115)
        Me.TextInjecter1.SetMultiText(Me.LabelControl4, "")
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(114, 17)
        Me.LabelControl4.TabIndex = 98
        Me.LabelControl4.Text = "혈압 기초검사 위치"
        '
        'cmbBase1
        '
        Me.cmbBase1.Enabled = False
        Me.cmbBase1.Location = New System.Drawing.Point(126, 115)
        Me.TextInjecter1.SetMultiText(Me.cmbBase1, Nothing)
        Me.cmbBase1.Name = "cmbBase1"
        Me.cmbBase1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBase1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBase1.Size = New System.Drawing.Size(111, 26)
        Me.cmbBase1.TabIndex = 99
        '
        'cmbBase2
        '
        Me.cmbBase2.Enabled = False
        Me.cmbBase2.Location = New System.Drawing.Point(241, 115)
        Me.TextInjecter1.SetMultiText(Me.cmbBase2, Nothing)
        Me.cmbBase2.Name = "cmbBase2"
        Me.cmbBase2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBase2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBase2.Size = New System.Drawing.Size(111, 26)
        Me.cmbBase2.TabIndex = 100
        '
        'chk지시오더종류없이저장
        '
        Me.chk지시오더종류없이저장.AutoSize = True
        Me.chk지시오더종류없이저장.BackColor = System.Drawing.Color.Transparent
        Me.chk지시오더종류없이저장.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk지시오더종류없이저장.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk지시오더종류없이저장.Location = New System.Drawing.Point(12, 6)
        Me.TextInjecter1.SetMultiText(Me.chk지시오더종류없이저장, "진료실, 지시오더 창에서 내용없이 발병일자만 입력 후 저장 가능하게 설정")
        Me.chk지시오더종류없이저장.Name = "chk지시오더종류없이저장"
        Me.chk지시오더종류없이저장.Size = New System.Drawing.Size(296, 21)
        Me.chk지시오더종류없이저장.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk지시오더종류없이저장.TabIndex = 82
        Me.chk지시오더종류없이저장.Text = "물리치료 지시오더 치료 종류 없이 저장 가능"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl3.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl3.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl3.Controls.Add(Me.Panel3)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 356)
        Me.GroupControl3.LookAndFeel.SkinName = "WXI"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl3, Nothing)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(397, 299)
        Me.GroupControl3.TabIndex = 86
        Me.GroupControl3.Text = "기능 설정"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.cmb소아과머리둘레)
        Me.Panel3.Controls.Add(Me.cmb소아과체중)
        Me.Panel3.Controls.Add(Me.cmb소아과신장)
        Me.Panel3.Controls.Add(Me.lb머리둘레)
        Me.Panel3.Controls.Add(Me.lb체중)
        Me.Panel3.Controls.Add(Me.lb신장)
        Me.Panel3.Controls.Add(Me.LabelControl1)
        Me.Panel3.Controls.Add(Me.LabelControl3)
        Me.Panel3.Controls.Add(Me.chk소아과머리둘레)
        Me.Panel3.Controls.Add(Me.chk소아과체중)
        Me.Panel3.Controls.Add(Me.chk소아과신장)
        Me.Panel3.Controls.Add(Me.chk고혈압당뇨병)
        Me.Panel3.Controls.Add(Me.LabelX16)
        Me.Panel3.Controls.Add(Me.LabelControl4)
        Me.Panel3.Controls.Add(Me.ceConsult)
        Me.Panel3.Controls.Add(Me.cmbBase1)
        Me.Panel3.Controls.Add(Me.cmbBase2)
        Me.Panel3.Controls.Add(Me.iiPRNEndDay)
        Me.Panel3.Controls.Add(Me.LabelX6)
        Me.Panel3.Controls.Add(Me.LabelX3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel3, Nothing)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(393, 268)
        Me.Panel3.TabIndex = 70
        '
        'cmb소아과머리둘레
        '
        Me.cmb소아과머리둘레.Enabled = False
        Me.cmb소아과머리둘레.Location = New System.Drawing.Point(207, 229)
        Me.TextInjecter1.SetMultiText(Me.cmb소아과머리둘레, Nothing)
        Me.cmb소아과머리둘레.Name = "cmb소아과머리둘레"
        Me.cmb소아과머리둘레.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb소아과머리둘레.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb소아과머리둘레.Size = New System.Drawing.Size(145, 26)
        Me.cmb소아과머리둘레.TabIndex = 100
        '
        'cmb소아과체중
        '
        Me.cmb소아과체중.Enabled = False
        Me.cmb소아과체중.Location = New System.Drawing.Point(207, 202)
        Me.TextInjecter1.SetMultiText(Me.cmb소아과체중, Nothing)
        Me.cmb소아과체중.Name = "cmb소아과체중"
        Me.cmb소아과체중.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb소아과체중.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb소아과체중.Size = New System.Drawing.Size(145, 26)
        Me.cmb소아과체중.TabIndex = 100
        '
        'cmb소아과신장
        '
        Me.cmb소아과신장.Enabled = False
        Me.cmb소아과신장.Location = New System.Drawing.Point(207, 174)
        Me.TextInjecter1.SetMultiText(Me.cmb소아과신장, Nothing)
        Me.cmb소아과신장.Name = "cmb소아과신장"
        Me.cmb소아과신장.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb소아과신장.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb소아과신장.Size = New System.Drawing.Size(145, 26)
        Me.cmb소아과신장.TabIndex = 100
        '
        'lb머리둘레
        '
        Me.lb머리둘레.AutoSize = True
        Me.lb머리둘레.BackColor = System.Drawing.Color.Transparent
        Me.lb머리둘레.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lb머리둘레.Enabled = False
        Me.lb머리둘레.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb머리둘레.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lb머리둘레.Location = New System.Drawing.Point(109, 229)
        Me.lb머리둘레.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.lb머리둘레, Nothing)
        Me.lb머리둘레.Name = "lb머리둘레"
        Me.lb머리둘레.Size = New System.Drawing.Size(92, 21)
        Me.lb머리둘레.Symbol = ChrW(&HF068)
        Me.lb머리둘레.SymbolSize = 10.0!
        Me.lb머리둘레.TabIndex = 119
        Me.lb머리둘레.Text = "머리둘레 :"
        '
        'lb체중
        '
        Me.lb체중.AutoSize = True
        Me.lb체중.BackColor = System.Drawing.Color.Transparent
        Me.lb체중.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lb체중.Enabled = False
        Me.lb체중.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb체중.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lb체중.Location = New System.Drawing.Point(109, 202)
        Me.lb체중.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.lb체중, Nothing)
        Me.lb체중.Name = "lb체중"
        Me.lb체중.Size = New System.Drawing.Size(73, 21)
        Me.lb체중.Symbol = ChrW(&HF068)
        Me.lb체중.SymbolSize = 10.0!
        Me.lb체중.TabIndex = 119
        Me.lb체중.Text = "체중 : "
        '
        'lb신장
        '
        Me.lb신장.AutoSize = True
        Me.lb신장.BackColor = System.Drawing.Color.Transparent
        Me.lb신장.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lb신장.Enabled = False
        Me.lb신장.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lb신장.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lb신장.Location = New System.Drawing.Point(109, 174)
        Me.lb신장.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.lb신장, "")
        Me.lb신장.Name = "lb신장"
        Me.lb신장.Size = New System.Drawing.Size(65, 21)
        Me.lb신장.Symbol = ChrW(&HF068)
        Me.lb신장.SymbolSize = 10.0!
        Me.lb신장.TabIndex = 119
        Me.lb신장.Text = "신장 :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl1.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl1.Location = New System.Drawing.Point(3, 149)
        Me.TextInjecter1.SetMultiText(Me.LabelControl1, "소아과 관련 설정")
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(173, 19)
        Me.LabelControl1.TabIndex = 118
        Me.LabelControl1.Text = "소아과 성장곡선 입력사용"
        '
        'chk소아과머리둘레
        '
        Me.chk소아과머리둘레.Location = New System.Drawing.Point(13, 228)
        Me.TextInjecter1.SetMultiText(Me.chk소아과머리둘레, Nothing)
        Me.chk소아과머리둘레.Name = "chk소아과머리둘레"
        Me.chk소아과머리둘레.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk소아과머리둘레.Properties.Appearance.Options.UseFont = True
        Me.chk소아과머리둘레.Properties.Caption = "사용여부"
        Me.chk소아과머리둘레.Size = New System.Drawing.Size(90, 22)
        Me.chk소아과머리둘레.TabIndex = 97
        '
        'chk소아과체중
        '
        Me.chk소아과체중.Location = New System.Drawing.Point(13, 201)
        Me.TextInjecter1.SetMultiText(Me.chk소아과체중, Nothing)
        Me.chk소아과체중.Name = "chk소아과체중"
        Me.chk소아과체중.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk소아과체중.Properties.Appearance.Options.UseFont = True
        Me.chk소아과체중.Properties.Caption = "사용여부"
        Me.chk소아과체중.Size = New System.Drawing.Size(90, 22)
        Me.chk소아과체중.TabIndex = 97
        '
        'chk소아과신장
        '
        Me.chk소아과신장.Location = New System.Drawing.Point(13, 173)
        Me.TextInjecter1.SetMultiText(Me.chk소아과신장, Nothing)
        Me.chk소아과신장.Name = "chk소아과신장"
        Me.chk소아과신장.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk소아과신장.Properties.Appearance.Options.UseFont = True
        Me.chk소아과신장.Properties.Caption = "사용여부"
        Me.chk소아과신장.Size = New System.Drawing.Size(90, 22)
        Me.chk소아과신장.TabIndex = 97
        '
        'LabelX16
        '
        Me.LabelX16.AutoSize = True
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX16.Location = New System.Drawing.Point(3, 37)
        Me.TextInjecter1.SetMultiText(Me.LabelX16, "consult 완료 시 진료실 환자리스트에 진료실 이름이 빨간색으로 보여지는데 색상 변경 할 수 있음")
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(239, 21)
        Me.LabelX16.Symbol = ChrW(&HF069)
        Me.LabelX16.SymbolSize = 10.0!
        Me.LabelX16.TabIndex = 115
        Me.LabelX16.Text = "환자리스트 Consult완료 색상 설정"
        '
        'ceConsult
        '
        Me.ceConsult.EditValue = System.Drawing.Color.Empty
        Me.ceConsult.Location = New System.Drawing.Point(243, 38)
        Me.TextInjecter1.SetMultiText(Me.ceConsult, Nothing)
        Me.ceConsult.Name = "ceConsult"
        Me.ceConsult.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceConsult.Size = New System.Drawing.Size(100, 26)
        Me.ceConsult.TabIndex = 116
        '
        'LabelX6
        '
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("맑은 고딕", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX6.Location = New System.Drawing.Point(285, 10)
        Me.TextInjecter1.SetMultiText(Me.LabelX6, Nothing)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(72, 18)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 117
        Me.LabelX6.Text = "기본값 : 한달"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl6.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl6.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl6.Controls.Add(Me.Panel6)
        Me.GroupControl6.Location = New System.Drawing.Point(506, 3)
        Me.GroupControl6.LookAndFeel.SkinName = "WXI"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl6, Nothing)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(695, 136)
        Me.GroupControl6.TabIndex = 128
        Me.GroupControl6.Text = "조회 설정"
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.chk전체증상제외)
        Me.Panel6.Controls.Add(Me.chk환자수표시안함)
        Me.Panel6.Controls.Add(Me.chk원내체크해제)
        Me.Panel6.Controls.Add(Me.chk타과선택)
        Me.Panel6.Controls.Add(Me.chk외래원내체크)
        Me.Panel6.Controls.Add(Me.chk진료실입원전체탭전체환자조회)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel6, Nothing)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(691, 105)
        Me.Panel6.TabIndex = 70
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl7.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl7.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl7.Controls.Add(Me.Panel7)
        Me.GroupControl7.Location = New System.Drawing.Point(406, 356)
        Me.GroupControl7.LookAndFeel.SkinName = "WXI"
        Me.GroupControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl7, Nothing)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(403, 126)
        Me.GroupControl7.TabIndex = 131
        Me.GroupControl7.Text = "달력 설정"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.chk달력색상항상표시)
        Me.Panel7.Controls.Add(Me.chk달력색상표시)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel7, Nothing)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(399, 95)
        Me.Panel7.TabIndex = 70
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl8.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl8.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl8.Controls.Add(Me.Panel8)
        Me.GroupControl8.Location = New System.Drawing.Point(508, 249)
        Me.GroupControl8.LookAndFeel.SkinName = "WXI"
        Me.GroupControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl8, Nothing)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(693, 102)
        Me.GroupControl8.TabIndex = 132
        Me.GroupControl8.Text = "입력 설정"
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.chk산정특례특정기호X)
        Me.Panel8.Controls.Add(Me.chk과거력반복총투유지)
        Me.Panel8.Controls.Add(Me.chk입원구분격리)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel8, Nothing)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(689, 71)
        Me.Panel8.TabIndex = 70
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl9.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl9.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl9.Controls.Add(Me.Panel9)
        Me.GroupControl9.Location = New System.Drawing.Point(506, 142)
        Me.GroupControl9.LookAndFeel.SkinName = "WXI"
        Me.GroupControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl9, Nothing)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(693, 104)
        Me.GroupControl9.TabIndex = 133
        Me.GroupControl9.Text = "메세지/알림 설정"
        '
        'Panel9
        '
        Me.Panel9.AutoScroll = True
        Me.Panel9.Controls.Add(Me.chk지원실처리여부체크안함)
        Me.Panel9.Controls.Add(Me.chk묶음중지약수가알림)
        Me.Panel9.Controls.Add(Me.chkNoMsg_정맥수액)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel9, Nothing)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(689, 73)
        Me.Panel9.TabIndex = 70
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl10.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl10.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl10.Controls.Add(Me.Panel10)
        Me.GroupControl10.Location = New System.Drawing.Point(814, 356)
        Me.GroupControl10.LookAndFeel.SkinName = "WXI"
        Me.GroupControl10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl10, Nothing)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(385, 126)
        Me.GroupControl10.TabIndex = 134
        Me.GroupControl10.Text = "저장 설정"
        '
        'Panel10
        '
        Me.Panel10.AutoScroll = True
        Me.Panel10.Controls.Add(Me.chk다른부서저장체크)
        Me.Panel10.Controls.Add(Me.chk지시오더종류없이저장)
        Me.Panel10.Controls.Add(Me.chk재저장시접수현재시간)
        Me.Panel10.Controls.Add(Me.chk진료실_이전입원으로저장)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel10, Nothing)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(381, 95)
        Me.Panel10.TabIndex = 70
        '
        'chk다른부서저장체크
        '
        Me.chk다른부서저장체크.AutoSize = True
        Me.chk다른부서저장체크.BackColor = System.Drawing.Color.Transparent
        Me.chk다른부서저장체크.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk다른부서저장체크.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk다른부서저장체크.Location = New System.Drawing.Point(12, 67)
        Me.chk다른부서저장체크.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk다른부서저장체크, "다른부서에서 새로고침 없이 저장된 처방이 있는지 체크")
        Me.chk다른부서저장체크.Name = "chk다른부서저장체크"
        Me.chk다른부서저장체크.Size = New System.Drawing.Size(363, 21)
        Me.chk다른부서저장체크.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk다른부서저장체크.TabIndex = 83
        Me.chk다른부서저장체크.Text = "다른부서에서 새로고침 없이 저장된 처방이 있는지 체크"
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 658)
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(2604, 0)
        Me.TextView1.TabIndex = 136
        '
        'chk전체증상제외
        '
        Me.chk전체증상제외.AutoSize = True
        Me.chk전체증상제외.BackColor = System.Drawing.Color.Transparent
        Me.chk전체증상제외.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk전체증상제외.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk전체증상제외.Location = New System.Drawing.Point(383, 5)
        Me.chk전체증상제외.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me.chk전체증상제외, "입원이지만 원외처방 기본으로 검색")
        Me.chk전체증상제외.Name = "chk전체증상제외"
        Me.chk전체증상제외.Size = New System.Drawing.Size(242, 21)
        Me.chk전체증상제외.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk전체증상제외.TabIndex = 75
        Me.chk전체증상제외.Text = "진료실 전체증상에 진료실증상 제외"
        '
        'UserMS_진료실
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.GroupControl9)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl6)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "UserMS_진료실"
        Me.Size = New System.Drawing.Size(2604, 658)
        CType(Me.spr진료실_구분, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr진료실_구분_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iiPRNEndDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.chkAllUse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkListBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.chk고혈압당뇨병.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBase1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBase2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.cmb소아과머리둘레.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb소아과체중.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb소아과신장.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk소아과머리둘레.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk소아과체중.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk소아과신장.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceConsult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
