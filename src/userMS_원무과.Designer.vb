<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class userMS_원무과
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
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userMS_원무과))
        Me.chkYkT1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkYkT2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtBohunID = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtBohunPW = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.cmbYeyakPnum = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.chk접수구분사용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sprJGubun = New FarPoint.Win.Spread.FpSpread()
        Me.sprJGubun_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.txtCertPwd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.cmbCertCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.cmbYeyakTerm = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.chk수납대장마감구분 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk통장수납분리표시 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.chkCardBase = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.chkPIC = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.chk일계표 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.picHiraCertImage = New DevExpress.XtraEditors.PictureEdit()
        Me.btnHiraCertImageDel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHiraCertImage = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHiraCertCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHiraCertPwd = New DevExpress.XtraEditors.TextEdit()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.TextView1 = New elveNix.TextView()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.chkQRCode = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.chkQR선택진료실 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        CType(Me.sprJGubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprJGubun_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCertCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.picHiraCertImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.txtHiraCertCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiraCertPwd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkYkT1
        '
        Me.chkYkT1.AutoSize = True
        Me.chkYkT1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkYkT1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkYkT1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkYkT1.Checked = True
        Me.chkYkT1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkYkT1.CheckValue = "Y"
        Me.chkYkT1.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkYkT1.Location = New System.Drawing.Point(9, 5)
        Me.TextInjecter1.SetMultiText(Me.chkYkT1, "한 환자가 하루에 하나의 시간만 예약 가능하게 설정")
        Me.chkYkT1.Name = "chkYkT1"
        Me.chkYkT1.Size = New System.Drawing.Size(117, 21)
        Me.chkYkT1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkYkT1.TabIndex = 65
        Me.chkYkT1.Text = "하루에 한 번만"
        '
        'chkYkT2
        '
        Me.chkYkT2.AutoSize = True
        Me.chkYkT2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkYkT2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkYkT2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkYkT2.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkYkT2.Location = New System.Drawing.Point(131, 5)
        Me.TextInjecter1.SetMultiText(Me.chkYkT2, "한 환자가 하루에 두 개 이상 예약을 잡을 수 있게 설정")
        Me.chkYkT2.Name = "chkYkT2"
        Me.chkYkT2.Size = New System.Drawing.Size(180, 21)
        Me.chkYkT2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkYkT2.TabIndex = 66
        Me.chkYkT2.Text = "하루에 여러 번 예약 가능"
        '
        'txtBohunID
        '
        '
        '
        '
        Me.txtBohunID.Border.Class = "TextBoxBorder"
        Me.txtBohunID.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBohunID.Location = New System.Drawing.Point(196, 16)
        Me.TextInjecter1.SetMultiText(Me.txtBohunID, Nothing)
        Me.txtBohunID.Name = "txtBohunID"
        Me.txtBohunID.PreventEnterBeep = True
        Me.txtBohunID.Size = New System.Drawing.Size(146, 21)
        Me.txtBohunID.TabIndex = 68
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
        Me.LabelX2.Location = New System.Drawing.Point(12, 16)
        Me.TextInjecter1.SetMultiText(Me.LabelX2, Nothing)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(163, 21)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(61544)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 69
        Me.LabelX2.Text = "보훈자격조회 아이디 :"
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
        Me.LabelX3.Location = New System.Drawing.Point(12, 43)
        Me.TextInjecter1.SetMultiText(Me.LabelX3, Nothing)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(150, 21)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(61544)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 71
        Me.LabelX3.Text = "보훈자격조회 비번 :"
        '
        'txtBohunPW
        '
        '
        '
        '
        Me.txtBohunPW.Border.Class = "TextBoxBorder"
        Me.txtBohunPW.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBohunPW.Location = New System.Drawing.Point(196, 43)
        Me.TextInjecter1.SetMultiText(Me.txtBohunPW, Nothing)
        Me.txtBohunPW.Name = "txtBohunPW"
        Me.txtBohunPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtBohunPW.PreventEnterBeep = True
        Me.txtBohunPW.Size = New System.Drawing.Size(146, 21)
        Me.txtBohunPW.TabIndex = 70
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.LabelX5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX5.Location = New System.Drawing.Point(22, 214)
        Me.TextInjecter1.SetMultiText(Me.LabelX5, Nothing)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(155, 21)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 73
        Me.LabelX5.Text = "- 시간당 최대 예약인원 :"
        '
        'cmbYeyakPnum
        '
        Me.cmbYeyakPnum.DisplayMember = "Text"
        Me.cmbYeyakPnum.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbYeyakPnum.FormattingEnabled = True
        Me.cmbYeyakPnum.ItemHeight = 16
        Me.cmbYeyakPnum.Location = New System.Drawing.Point(179, 214)
        Me.TextInjecter1.SetMultiText(Me.cmbYeyakPnum, Nothing)
        Me.cmbYeyakPnum.Name = "cmbYeyakPnum"
        Me.cmbYeyakPnum.Size = New System.Drawing.Size(45, 22)
        Me.cmbYeyakPnum.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbYeyakPnum.TabIndex = 74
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
        Me.LabelX6.Location = New System.Drawing.Point(228, 214)
        Me.TextInjecter1.SetMultiText(Me.LabelX6, Nothing)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(20, 21)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 75
        Me.LabelX6.Text = "명"
        '
        'chk접수구분사용
        '
        Me.chk접수구분사용.AutoSize = True
        Me.chk접수구분사용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk접수구분사용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk접수구분사용.Location = New System.Drawing.Point(135, 31)
        Me.TextInjecter1.SetMultiText(Me.chk접수구분사용, Nothing)
        Me.chk접수구분사용.Name = "chk접수구분사용"
        Me.chk접수구분사용.Size = New System.Drawing.Size(51, 18)
        Me.chk접수구분사용.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk접수구분사용.TabIndex = 58
        Me.chk접수구분사용.Text = "사용"
        '
        'sprJGubun
        '
        Me.sprJGubun.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.sprJGubun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprJGubun.EditModeReplace = True
        Me.sprJGubun.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJGubun.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprJGubun.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprJGubun.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprJGubun.Location = New System.Drawing.Point(22, 55)
        Me.TextInjecter1.SetMultiText(Me.sprJGubun, Nothing)
        Me.sprJGubun.Name = "sprJGubun"
        Me.sprJGubun.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprJGubun_Sheet1})
        Me.sprJGubun.Size = New System.Drawing.Size(160, 123)
        Me.sprJGubun.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprJGubun.TabIndex = 5
        Me.sprJGubun.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJGubun.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprJGubun.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprJGubun_Sheet1
        '
        Me.sprJGubun_Sheet1.Reset()
        Me.sprJGubun_Sheet1.SheetName = "Sheet1"
        '데이터 모델 초기화
        Me.sprJGubun_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprJGubun_Sheet1.ColumnCount = 1
        Me.sprJGubun_Sheet1.RowCount = 20
        Me.sprJGubun_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprJGubun_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJGubun_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprJGubun_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprJGubun_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJGubun_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJGubun_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprJGubun_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprJGubun_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJGubun_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprJGubun_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJGubun_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprJGubun_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprJGubun_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJGubun_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprJGubun_Sheet1.Columns.Get(0).Tag = "항목"
        Me.sprJGubun_Sheet1.Columns.Get(0).Width = 105.0!
        Me.sprJGubun_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.DefaultStyle.Locked = False
        Me.sprJGubun_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprJGubun_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJGubun_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprJGubun_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprJGubun_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJGubun_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJGubun_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprJGubun_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprJGubun_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJGubun_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprJGubun_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJGubun_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprJGubun_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprJGubun_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJGubun_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJGubun_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJGubun_Sheet1.SheetCornerStyle.Locked = False
        Me.sprJGubun_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprJGubun_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJGubun_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJGubun_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX8.Location = New System.Drawing.Point(14, 20)
        Me.TextInjecter1.SetMultiText(Me.LabelX8, "접수실 자격확인 시 자동로그인 설" &
        "정, 만료일 1주일 전 알림" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " \AppData\LocalLow\NPKI 경로에 인증서 " &
        "있어야 함")
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(106, 21)
        Me.LabelX8.SymbolSize = 10.0!
        Me.LabelX8.TabIndex = 79
        Me.LabelX8.Text = "- 사용자인증서 :"
        '
        'txtCertPwd
        '
        '
        '
        '
        Me.txtCertPwd.Border.Class = "TextBoxBorder"
        Me.txtCertPwd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCertPwd.Location = New System.Drawing.Point(126, 50)
        Me.TextInjecter1.SetMultiText(Me.txtCertPwd, Nothing)
        Me.txtCertPwd.Name = "txtCertPwd"
        Me.txtCertPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtCertPwd.PreventEnterBeep = True
        Me.txtCertPwd.Size = New System.Drawing.Size(218, 21)
        Me.txtCertPwd.TabIndex = 82
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX9.Location = New System.Drawing.Point(14, 50)
        Me.TextInjecter1.SetMultiText(Me.LabelX9, Nothing)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(102, 21)
        Me.LabelX9.SymbolSize = 10.0!
        Me.LabelX9.TabIndex = 81
        Me.LabelX9.Text = "- 비밀번호      :"
        '
        'cmbCertCode
        '
        Me.cmbCertCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCertCode.Location = New System.Drawing.Point(126, 21)
        Me.TextInjecter1.SetMultiText(Me.cmbCertCode, Nothing)
        Me.cmbCertCode.Name = "cmbCertCode"
        Me.cmbCertCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCertCode.Size = New System.Drawing.Size(1089, 26)
        Me.cmbCertCode.TabIndex = 83
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Location = New System.Drawing.Point(1, 1)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(371, 334)
        Me.GroupControl1.TabIndex = 84
        Me.GroupControl1.Text = "예약 설정"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.LabelX11)
        Me.Panel1.Controls.Add(Me.LabelX7)
        Me.Panel1.Controls.Add(Me.cmbYeyakTerm)
        Me.Panel1.Controls.Add(Me.sprJGubun)
        Me.Panel1.Controls.Add(Me.chk접수구분사용)
        Me.Panel1.Controls.Add(Me.chkYkT2)
        Me.Panel1.Controls.Add(Me.chkYkT1)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Controls.Add(Me.LabelX4)
        Me.Panel1.Controls.Add(Me.LabelX5)
        Me.Panel1.Controls.Add(Me.cmbYeyakPnum)
        Me.Panel1.Controls.Add(Me.LabelX6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel1, Nothing)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(367, 303)
        Me.Panel1.TabIndex = 70
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = True
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX11.Location = New System.Drawing.Point(228, 250)
        Me.TextInjecter1.SetMultiText(Me.LabelX11, Nothing)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(20, 21)
        Me.LabelX11.SymbolSize = 10.0!
        Me.LabelX11.TabIndex = 79
        Me.LabelX11.Text = "분"
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelX7.Location = New System.Drawing.Point(9, 250)
        Me.TextInjecter1.SetMultiText(Me.LabelX7, "동일 진료실, 지정된 시간에 최대 예약인원 설정")
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(142, 21)
        Me.LabelX7.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 76
        Me.LabelX7.Text = "예약현황 시간간격"
        '
        'cmbYeyakTerm
        '
        Me.cmbYeyakTerm.DisplayMember = "Text"
        Me.cmbYeyakTerm.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbYeyakTerm.FormattingEnabled = True
        Me.cmbYeyakTerm.ItemHeight = 16
        Me.cmbYeyakTerm.Location = New System.Drawing.Point(157, 250)
        Me.TextInjecter1.SetMultiText(Me.cmbYeyakTerm, Nothing)
        Me.cmbYeyakTerm.Name = "cmbYeyakTerm"
        Me.cmbYeyakTerm.Size = New System.Drawing.Size(67, 22)
        Me.cmbYeyakTerm.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbYeyakTerm.TabIndex = 78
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
        Me.LabelX1.Location = New System.Drawing.Point(9, 28)
        Me.TextInjecter1.SetMultiText(Me.LabelX1, "접수실 진료대기 구분에서 선택 가능")
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(120, 21)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 72
        Me.LabelX1.Text = "접수 구분 설정"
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
        Me.LabelX4.Location = New System.Drawing.Point(9, 187)
        Me.TextInjecter1.SetMultiText(Me.LabelX4, "동일 진료실, 지정된 시간에 최대 예약인원 설정")
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(120, 21)
        Me.LabelX4.Symbol = Global.Microsoft.VisualBasic.ChrW(61545)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 72
        Me.LabelX4.Text = "예약 인원 설정"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl2.Controls.Add(Me.Panel2)
        Me.GroupControl2.Location = New System.Drawing.Point(1, 339)
        Me.GroupControl2.LookAndFeel.SkinName = "WXI"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl2, Nothing)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(371, 110)
        Me.GroupControl2.TabIndex = 85
        Me.GroupControl2.Text = "보훈자격조회 설정"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.txtBohunID)
        Me.Panel2.Controls.Add(Me.LabelX2)
        Me.Panel2.Controls.Add(Me.txtBohunPW)
        Me.Panel2.Controls.Add(Me.LabelX3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel2, Nothing)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(367, 79)
        Me.Panel2.TabIndex = 70
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl4.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl4.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl4.Controls.Add(Me.Panel4)
        Me.GroupControl4.Location = New System.Drawing.Point(1, 453)
        Me.GroupControl4.LookAndFeel.SkinName = "WXI"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl4, Nothing)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1222, 118)
        Me.GroupControl4.TabIndex = 87
        Me.GroupControl4.Text = "자격확인 공인인증서 자동로그인 가능"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.LabelX8)
        Me.Panel4.Controls.Add(Me.LabelX9)
        Me.Panel4.Controls.Add(Me.txtCertPwd)
        Me.Panel4.Controls.Add(Me.cmbCertCode)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1218, 87)
        Me.Panel4.TabIndex = 70
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl3.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl3.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl3.Controls.Add(Me.Panel3)
        Me.GroupControl3.Location = New System.Drawing.Point(376, 118)
        Me.GroupControl3.LookAndFeel.SkinName = "WXI"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl3, Nothing)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(388, 104)
        Me.GroupControl3.TabIndex = 128
        Me.GroupControl3.Text = "수납대장 설정"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.chk수납대장마감구분)
        Me.Panel3.Controls.Add(Me.chk통장수납분리표시)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel3, Nothing)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(384, 73)
        Me.Panel3.TabIndex = 70
        '
        'chk수납대장마감구분
        '
        Me.chk수납대장마감구분.AutoSize = True
        Me.chk수납대장마감구분.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk수납대장마감구분.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk수납대장마감구분.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk수납대장마감구분.Location = New System.Drawing.Point(5, 7)
        Me.TextInjecter1.SetMultiText(Me.chk수납대장마감구분, "수납대장 시작일자 옆 구분 변경")
        Me.chk수납대장마감구분.Name = "chk수납대장마감구분"
        Me.chk수납대장마감구분.Size = New System.Drawing.Size(324, 21)
        Me.chk수납대장마감구분.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk수납대장마감구분.TabIndex = 108
        Me.chk수납대장마감구분.Text = "마감구분 심야2~심야1으로 설정(기본 정상~정상)"
        '
        'chk통장수납분리표시
        '
        Me.chk통장수납분리표시.AutoSize = True
        Me.chk통장수납분리표시.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk통장수납분리표시.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk통장수납분리표시.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk통장수납분리표시.Location = New System.Drawing.Point(5, 31)
        Me.TextInjecter1.SetMultiText(Me.chk통장수납분리표시, "통장수납 시 현금수납에 포함되어 보여지는데 각각 분리하여 보여지게 설정")
        Me.chk통장수납분리표시.Name = "chk통장수납분리표시"
        Me.chk통장수납분리표시.Size = New System.Drawing.Size(229, 21)
        Me.chk통장수납분리표시.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk통장수납분리표시.TabIndex = 112
        Me.chk통장수납분리표시.Text = "현금수납/통장수납 금액 분리표시"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl5.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl5.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl5.Controls.Add(Me.Panel5)
        Me.GroupControl5.Location = New System.Drawing.Point(376, 1)
        Me.GroupControl5.LookAndFeel.SkinName = "WXI"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl5, Nothing)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(388, 113)
        Me.GroupControl5.TabIndex = 130
        Me.GroupControl5.Text = "수납 설정"
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.chkCardBase)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel5, Nothing)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(384, 82)
        Me.Panel5.TabIndex = 70
        '
        'chkCardBase
        '
        Me.chkCardBase.AutoSize = True
        Me.chkCardBase.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkCardBase.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCardBase.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkCardBase.Location = New System.Drawing.Point(5, 6)
        Me.TextInjecter1.SetMultiText(Me.chkCardBase, "수납처리 시 수납금액이 카드에 입력되게 설정. 기본은 현금")
        Me.chkCardBase.Name = "chkCardBase"
        Me.chkCardBase.Size = New System.Drawing.Size(184, 21)
        Me.chkCardBase.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCardBase.TabIndex = 97
        Me.chkCardBase.Text = "카드금액을 기본으로 설정"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl6.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl6.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl6.Controls.Add(Me.Panel6)
        Me.GroupControl6.Location = New System.Drawing.Point(768, 1)
        Me.GroupControl6.LookAndFeel.SkinName = "WXI"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl6, Nothing)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(455, 113)
        Me.GroupControl6.TabIndex = 131
        Me.GroupControl6.Text = "개인정보동의서(SMS 전송관련)"
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.chkPIC)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel6, Nothing)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(451, 82)
        Me.Panel6.TabIndex = 70
        '
        'chkPIC
        '
        Me.chkPIC.AutoSize = True
        Me.chkPIC.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkPIC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkPIC.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkPIC.Location = New System.Drawing.Point(8, 6)
        Me.TextInjecter1.SetMultiText(Me.chkPIC, "개인정보동의 여부와 상관없이 sms전송이 가능")
        Me.chkPIC.Name = "chkPIC"
        Me.chkPIC.Size = New System.Drawing.Size(420, 21)
        Me.chkPIC.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkPIC.TabIndex = 118
        Me.chkPIC.Text = "개인정보 동의를 받지 않아도 SMS전송가능(서면으로 수취해야함)"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl7.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl7.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl7.Controls.Add(Me.Panel7)
        Me.GroupControl7.Location = New System.Drawing.Point(768, 118)
        Me.GroupControl7.LookAndFeel.SkinName = "WXI"
        Me.GroupControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl7, Nothing)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(455, 104)
        Me.GroupControl7.TabIndex = 132
        Me.GroupControl7.Text = "통계 관련 설정"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.chk일계표)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel7, Nothing)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(451, 73)
        Me.Panel7.TabIndex = 70
        '
        'chk일계표
        '
        Me.chk일계표.AutoSize = True
        Me.chk일계표.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk일계표.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk일계표.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk일계표.Location = New System.Drawing.Point(11, 7)
        Me.TextInjecter1.SetMultiText(Me.chk일계표, "일일 진료실적 보고서 서식 변경")
        Me.chk일계표.Name = "chk일계표"
        Me.chk일계표.Size = New System.Drawing.Size(220, 21)
        Me.chk일계표.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chk일계표.TabIndex = 114
        Me.chk일계표.Text = "일일실적보고서서식-일계표사용"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl8.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl8.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl8.Controls.Add(Me.Panel8)
        Me.GroupControl8.Location = New System.Drawing.Point(376, 339)
        Me.GroupControl8.LookAndFeel.SkinName = "WXI"
        Me.GroupControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl8, Nothing)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(388, 111)
        Me.GroupControl8.TabIndex = 134
        Me.GroupControl8.Text = "매칭률이 낮은 경우 이미지 추가(컴퓨터별 설정)"
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.picHiraCertImage)
        Me.Panel8.Controls.Add(Me.btnHiraCertImageDel)
        Me.Panel8.Controls.Add(Me.btnHiraCertImage)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel8, Nothing)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(384, 80)
        Me.Panel8.TabIndex = 70
        '
        'picHiraCertImage
        '
        Me.picHiraCertImage.Location = New System.Drawing.Point(39, 5)
        Me.TextInjecter1.SetMultiText(Me.picHiraCertImage, "배율 설정 되어있는 경우 공인인증서가 " &
        "제대로 선택되지 않아 스크린샷으로 캡쳐하여 이미지 업로드 시 가능함")
        Me.picHiraCertImage.Name = "picHiraCertImage"
        Me.picHiraCertImage.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.[Auto]
        Me.picHiraCertImage.Properties.ShowMenu = False
        Me.picHiraCertImage.Size = New System.Drawing.Size(168, 69)
        Me.picHiraCertImage.TabIndex = 96
        '
        'btnHiraCertImageDel
        '
        Me.btnHiraCertImageDel.Location = New System.Drawing.Point(213, 40)
        Me.TextInjecter1.SetMultiText(Me.btnHiraCertImageDel, Nothing)
        Me.btnHiraCertImageDel.Name = "btnHiraCertImageDel"
        Me.btnHiraCertImageDel.Size = New System.Drawing.Size(71, 23)
        Me.btnHiraCertImageDel.TabIndex = 98
        Me.btnHiraCertImageDel.Text = "이미지삭제"
        '
        'btnHiraCertImage
        '
        Me.btnHiraCertImage.Location = New System.Drawing.Point(213, 11)
        Me.TextInjecter1.SetMultiText(Me.btnHiraCertImage, Nothing)
        Me.btnHiraCertImage.Name = "btnHiraCertImage"
        Me.btnHiraCertImage.Size = New System.Drawing.Size(71, 23)
        Me.btnHiraCertImage.TabIndex = 97
        Me.btnHiraCertImage.Text = "이미지추가"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl9.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl9.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl9.Controls.Add(Me.Panel9)
        Me.GroupControl9.Location = New System.Drawing.Point(768, 339)
        Me.GroupControl9.LookAndFeel.SkinName = "WXI"
        Me.GroupControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl9, Nothing)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(455, 111)
        Me.GroupControl9.TabIndex = 133
        Me.GroupControl9.Text = "HIRA e-Form 공인인증서 자동 로그인"
        '
        'Panel9
        '
        Me.Panel9.AutoScroll = True
        Me.Panel9.Controls.Add(Me.LabelControl4)
        Me.Panel9.Controls.Add(Me.txtHiraCertCode)
        Me.Panel9.Controls.Add(Me.LabelControl2)
        Me.Panel9.Controls.Add(Me.txtHiraCertPwd)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel9, Nothing)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(451, 80)
        Me.Panel9.TabIndex = 70
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl4.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl4.ImageOptions.SvgImageSize = New System.Drawing.Size(5, 5)
        Me.LabelControl4.Location = New System.Drawing.Point(15, 43)
        Me.TextInjecter1.SetMultiText(Me.LabelControl4, "추나요법제출시스템 자동로그인 설정. \AppData" &
        "\LocalLow\NPKI 경로에 인증서 있어야 함")
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl4.TabIndex = 91
        Me.LabelControl4.Text = "비밀번호 :"
        '
        'txtHiraCertCode
        '
        Me.txtHiraCertCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHiraCertCode.Location = New System.Drawing.Point(98, 14)
        Me.TextInjecter1.SetMultiText(Me.txtHiraCertCode, Nothing)
        Me.txtHiraCertCode.Name = "txtHiraCertCode"
        Me.txtHiraCertCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHiraCertCode.Size = New System.Drawing.Size(317, 26)
        Me.txtHiraCertCode.TabIndex = 88
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl2.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl2.ImageOptions.SvgImageSize = New System.Drawing.Size(5, 5)
        Me.LabelControl2.Location = New System.Drawing.Point(15, 17)
        Me.TextInjecter1.SetMultiText(Me.LabelControl2, "추나요법제출시스템 자동로그인 설정. \AppData" &
        "\LocalLow\NPKI 경로에 인증서 있어야 함")
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl2.TabIndex = 91
        Me.LabelControl2.Text = "인증서    :"
        '
        'txtHiraCertPwd
        '
        Me.txtHiraCertPwd.Location = New System.Drawing.Point(98, 40)
        Me.TextInjecter1.SetMultiText(Me.txtHiraCertPwd, Nothing)
        Me.txtHiraCertPwd.Name = "txtHiraCertPwd"
        Me.txtHiraCertPwd.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtHiraCertPwd.Size = New System.Drawing.Size(334, 26)
        Me.txtHiraCertPwd.TabIndex = 89
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 663)
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(1266, 0)
        Me.TextView1.TabIndex = 135
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.Control
        Me.Panel10.Controls.Add(Me.GroupControl11)
        Me.Panel10.Controls.Add(Me.GroupControl7)
        Me.Panel10.Controls.Add(Me.GroupControl3)
        Me.Panel10.Controls.Add(Me.GroupControl10)
        Me.Panel10.Controls.Add(Me.TextView1)
        Me.Panel10.Controls.Add(Me.GroupControl8)
        Me.Panel10.Controls.Add(Me.GroupControl9)
        Me.Panel10.Controls.Add(Me.GroupControl6)
        Me.Panel10.Controls.Add(Me.GroupControl5)
        Me.Panel10.Controls.Add(Me.GroupControl4)
        Me.Panel10.Controls.Add(Me.GroupControl2)
        Me.Panel10.Controls.Add(Me.GroupControl1)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.TextInjecter1.SetMultiText(Me.Panel10, Nothing)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1266, 663)
        Me.Panel10.TabIndex = 136
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl11.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl11.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl11.Controls.Add(Me.Panel12)
        Me.GroupControl11.Location = New System.Drawing.Point(3, 578)
        Me.GroupControl11.LookAndFeel.SkinName = "WXI"
        Me.GroupControl11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl11, Nothing)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(372, 69)
        Me.GroupControl11.TabIndex = 137
        Me.GroupControl11.Text = "자격확인시 QR코드 연동"
        '
        'Panel12
        '
        Me.Panel12.AutoScroll = True
        Me.Panel12.Controls.Add(Me.chkQR선택진료실)
        Me.Panel12.Controls.Add(Me.chkQRCode)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel12, Nothing)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(368, 38)
        Me.Panel12.TabIndex = 70
        '
        'chkQRCode
        '
        Me.chkQRCode.AutoSize = True
        Me.chkQRCode.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkQRCode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkQRCode.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkQRCode.Location = New System.Drawing.Point(12, 9)
        Me.TextInjecter1.SetMultiText(Me.chkQRCode, "자격확인시 QR코드 연동 사용")
        Me.chkQRCode.Name = "chkQRCode"
        Me.chkQRCode.Size = New System.Drawing.Size(54, 21)
        Me.chkQRCode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkQRCode.TabIndex = 98
        Me.chkQRCode.Text = "사용"
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl10.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl10.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl10.Controls.Add(Me.Panel11)
        Me.GroupControl10.Location = New System.Drawing.Point(376, 226)
        Me.GroupControl10.LookAndFeel.SkinName = "WXI"
        Me.GroupControl10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl10, Nothing)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(847, 109)
        Me.GroupControl10.TabIndex = 136
        Me.GroupControl10.Visible = False
        '
        'Panel11
        '
        Me.Panel11.AutoScroll = True
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel11, Nothing)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(843, 78)
        Me.Panel11.TabIndex = 70
        '
        'chkQR선택진료실
        '
        Me.chkQR선택진료실.AutoSize = True
        Me.chkQR선택진료실.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkQR선택진료실.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkQR선택진료실.Enabled = False
        Me.chkQR선택진료실.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkQR선택진료실.Location = New System.Drawing.Point(96, 9)
        Me.TextInjecter1.SetMultiText(Me.chkQR선택진료실, "자격확인시 QR코드 연동 사용")
        Me.chkQR선택진료실.Name = "chkQR선택진료실"
        Me.chkQR선택진료실.Size = New System.Drawing.Size(157, 21)
        Me.chkQR선택진료실.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkQR선택진료실.TabIndex = 99
        Me.chkQR선택진료실.Text = "선택된 진료실로 조회"
        '
        'userMS_원무과
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel10)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "userMS_원무과"
        Me.Size = New System.Drawing.Size(1266, 663)
        CType(Me.sprJGubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprJGubun_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCertCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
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
        CType(Me.picHiraCertImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        CType(Me.txtHiraCertCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiraCertPwd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkYkT1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkYkT2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtBohunID As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBohunPW As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbYeyakPnum As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprJGubun As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprJGubun_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents chk접수구분사용 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtCertPwd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbCertCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents chk수납대장마감구분 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk통장수납분리표시 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents chkCardBase As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents chkPIC As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents chk일계표 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents picHiraCertImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnHiraCertImageDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHiraCertImage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHiraCertCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHiraCertPwd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextInjecter1 As elveNix.TextInjecter
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextView1 As elveNix.TextView
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbYeyakTerm As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents chkQRCode As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkQR선택진료실 As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
