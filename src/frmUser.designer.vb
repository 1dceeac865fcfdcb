Partial Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1007636246560238731937", "DataAreaDefault")
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text1097636246560238731937", "DataAreaDefault")
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1201636246560238731937")
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1657636246560239823939", "DataAreaDefault")
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdCertMng = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSave = New DevComponents.DotNetBar.ButtonX()
        Me.cmdDel = New DevComponents.DotNetBar.ButtonX()
        Me.cmdEnd = New DevComponents.DotNetBar.ButtonX()
        Me.cmdCancel = New DevComponents.DotNetBar.ButtonX()
        Me.cmdKita = New DevComponents.DotNetBar.ButtonX()
        Me.mnuButton1 = New DevComponents.DotNetBar.ButtonItem()
        Me.mnuButton2 = New DevComponents.DotNetBar.ButtonItem()
        Me.mnuButton3 = New DevComponents.DotNetBar.ButtonItem()
        btn비밀번호변경이력 = New DevComponents.DotNetBar.ButtonItem()
        Me.mnuButton4 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnLoginAccList = New DevComponents.DotNetBar.ButtonItem()
        Me.btnProgramLog = New DevComponents.DotNetBar.ButtonItem()
        Me.btnDestruction = New DevComponents.DotNetBar.ButtonItem()
        Me.mnuButton5 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnFixedFormAuth = New DevComponents.DotNetBar.ButtonItem()
        Me.txtManagerPass = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.XTabUser2 = New DevExpress.XtraTab.XtraTabControl()
        Me.Tab아이디별 = New DevExpress.XtraTab.XtraTabPage()
        Me.sprUserList1 = New FarPoint.Win.Spread.FpSpread()
        Me.sprUserList1_현재사용중 = New FarPoint.Win.Spread.SheetView()
        Me.sprUserList1_중지 = New FarPoint.Win.Spread.SheetView()
        Me.Tab부서별 = New DevExpress.XtraTab.XtraTabPage()
        Me.sprUserList2 = New FarPoint.Win.Spread.FpSpread()
        Me.sprUserList2_현재사용중 = New FarPoint.Win.Spread.SheetView()
        Me.sprUserList2_중지 = New FarPoint.Win.Spread.SheetView()
        Me.Tab서식관리 = New DevExpress.XtraTab.XtraTabPage()
        Me.User서식조회1 = New elveNix.User서식조회()
        Me.ExpandableSplitter1 = New DevComponents.DotNetBar.ExpandableSplitter()
        Me.txtMeditongId = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.btnSignPad = New DevComponents.DotNetBar.ButtonX()
        Me.cmbReading = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.dtpYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.dtpJungji = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.cmbJikgub = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbPart = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbSebuCode = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbBuCode = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmdChange = New DevComponents.DotNetBar.ButtonX()
        Me.cmdCert = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSignClear = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSign = New DevComponents.DotNetBar.ButtonX()
        Me.imgSign = New System.Windows.Forms.PictureBox()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.txtCertDN = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtCertId = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPass = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtUser = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblCertDN = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.sprUserAuth1 = New FarPoint.Win.Spread.FpSpread()
        Me.sprUserAuth_프로그램별 = New FarPoint.Win.Spread.SheetView()
        Me.sprUserAuth_분류별 = New FarPoint.Win.Spread.SheetView()
        Me.XTabUser3 = New DevExpress.XtraTab.XtraTabControl()
        Me.Tab일반권한 = New DevExpress.XtraTab.XtraTabPage()
        Me.sprUserAuth = New FarPoint.Win.Spread.FpSpread()
        Me.SheetView1 = New FarPoint.Win.Spread.SheetView()
        Me.SheetView2 = New FarPoint.Win.Spread.SheetView()
        Me.Tab서식권한 = New DevExpress.XtraTab.XtraTabPage()
        Me.User서식1 = New elveNix.User서식()
        Me.Tab제증명권한 = New DevExpress.XtraTab.XtraTabPage()
        Me.User제증명관리1 = New elveNix.User제증명관리()
        Me.Tab공통서식권한 = New DevExpress.XtraTab.XtraTabPage()
        Me.User공통서식관리1 = New elveNix.User공통서식관리()
        Me.XTabUser1 = New DevExpress.XtraTab.XtraTabControl()
        Me.Tab일반사항 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlPreCheck = New DevComponents.DotNetBar.PanelEx()
        Me.txtPrePwd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.txtPreID = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.Tab권한등록 = New DevExpress.XtraTab.XtraTabPage()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.PanelEx5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.XTabUser2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XTabUser2.SuspendLayout()
        Me.Tab아이디별.SuspendLayout()
        CType(Me.sprUserList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprUserList1_현재사용중, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprUserList1_중지, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab부서별.SuspendLayout()
        CType(Me.sprUserList2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprUserList2_현재사용중, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprUserList2_중지, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab서식관리.SuspendLayout()
        CType(Me.dtpYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpJungji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprUserAuth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprUserAuth_프로그램별, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprUserAuth_분류별, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTabUser3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XTabUser3.SuspendLayout()
        Me.Tab일반권한.SuspendLayout()
        CType(Me.sprUserAuth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SheetView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab서식권한.SuspendLayout()
        Me.Tab제증명권한.SuspendLayout()
        Me.Tab공통서식권한.SuspendLayout()
        CType(Me.XTabUser1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XTabUser1.SuspendLayout()
        Me.Tab일반사항.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlPreCheck.SuspendLayout()
        Me.Tab권한등록.SuspendLayout()
        Me.SuspendLayout()
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerColorTint = System.Drawing.Color.DarkSlateGray
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer)))
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.Panel2)
        Me.PanelEx5.Controls.Add(Me.txtManagerPass)
        Me.PanelEx5.Controls.Add(Me.Label1)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx5.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(1043, 37)
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 186
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdCertMng)
        Me.Panel2.Controls.Add(Me.cmdSave)
        Me.Panel2.Controls.Add(Me.cmdDel)
        Me.Panel2.Controls.Add(Me.cmdEnd)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.cmdKita)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(577, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(466, 37)
        Me.Panel2.TabIndex = 26
        '
        'cmdCertMng
        '
        Me.cmdCertMng.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCertMng.Enabled = False
        Me.cmdCertMng.Location = New System.Drawing.Point(6, 4)
        Me.cmdCertMng.Name = "cmdCertMng"
        Me.cmdCertMng.Size = New System.Drawing.Size(97, 28)
        Me.cmdCertMng.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdCertMng.Symbol = ChrW(&HF0C6)
        Me.cmdCertMng.SymbolSize = 12.0!
        Me.cmdCertMng.TabIndex = 25
        Me.cmdCertMng.Tag = "4"
        Me.cmdCertMng.Text = "인증서 관리"
        Me.cmdCertMng.Visible = False
        '
        'cmdSave
        '
        Me.cmdSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(105, 4)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(70, 28)
        Me.cmdSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSave.Symbol = ChrW(&HF0C7)
        Me.cmdSave.SymbolSize = 12.0!
        Me.cmdSave.TabIndex = 20
        Me.cmdSave.Tag = "0"
        Me.cmdSave.Text = "저 장"
        '
        'cmdDel
        '
        Me.cmdDel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDel.Enabled = False
        Me.cmdDel.Location = New System.Drawing.Point(177, 4)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(70, 28)
        Me.cmdDel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdDel.Symbol = ChrW(&HF014)
        Me.cmdDel.SymbolSize = 12.0!
        Me.cmdDel.TabIndex = 21
        Me.cmdDel.Tag = "1"
        Me.cmdDel.Text = "삭 제"
        '
        'cmdEnd
        '
        Me.cmdEnd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdEnd.BackColor = System.Drawing.Color.Maroon
        Me.cmdEnd.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdEnd.Location = New System.Drawing.Point(393, 4)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(70, 28)
        Me.cmdEnd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdEnd.Symbol = ChrW(&HF011)
        Me.cmdEnd.SymbolSize = 12.0!
        Me.cmdEnd.TabIndex = 24
        Me.cmdEnd.Text = "종 료"
        Me.cmdEnd.TextColor = System.Drawing.Color.White
        '
        'cmdCancel
        '
        Me.cmdCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCancel.Enabled = False
        Me.cmdCancel.Location = New System.Drawing.Point(249, 4)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(70, 28)
        Me.cmdCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdCancel.Symbol = ChrW(&HF01E)
        Me.cmdCancel.SymbolSize = 12.0!
        Me.cmdCancel.TabIndex = 22
        Me.cmdCancel.Tag = "2"
        Me.cmdCancel.Text = "취 소"
        '
        'cmdKita
        '
        Me.cmdKita.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdKita.AutoExpandOnClick = True
        Me.cmdKita.Enabled = False
        Me.cmdKita.Location = New System.Drawing.Point(321, 4)
        Me.cmdKita.Name = "cmdKita"
        Me.cmdKita.Size = New System.Drawing.Size(70, 28)
        Me.cmdKita.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdKita.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.mnuButton1, Me.mnuButton2, Me.mnuButton3, btn비밀번호변경이력, Me.mnuButton4, Me.btnLoginAccList, Me.btnProgramLog, Me.btnDestruction, Me.mnuButton5, Me.btnFixedFormAuth})
        Me.cmdKita.Symbol = ChrW(&HF005)
        Me.cmdKita.SymbolSize = 12.0!
        Me.cmdKita.TabIndex = 23
        Me.cmdKita.Tag = "3"
        Me.cmdKita.Text = "기 타"
        '
        'mnuButton1
        '
        Me.mnuButton1.GlobalItem = False
        Me.mnuButton1.Name = "mnuButton1"
        Me.mnuButton1.Tag = "0"
        Me.mnuButton1.Text = "기본권한"
        '
        'mnuButton2
        '
        Me.mnuButton2.GlobalItem = False
        Me.mnuButton2.Name = "mnuButton2"
        Me.mnuButton2.Tag = "1"
        Me.mnuButton2.Text = "권한일괄"
        '
        'mnuButton3
        '
        Me.mnuButton3.BeginGroup = True
        Me.mnuButton3.GlobalItem = False
        Me.mnuButton3.Name = "mnuButton3"
        Me.mnuButton3.Tag = "3"
        Me.mnuButton3.Text = "로그인기록"
        '
        'btn비밀번호변경이력
        '
        btn비밀번호변경이력.GlobalItem = False
        btn비밀번호변경이력.Name = "btn비밀번호변경이력"
        btn비밀번호변경이력.Text = "비밀번호 변경 이력"
        '
        'mnuButton4
        '
        Me.mnuButton4.Name = "mnuButton4"
        Me.mnuButton4.Tag = "4"
        Me.mnuButton4.Text = "권한이력"
        '
        'btnLoginAccList
        '
        Me.btnLoginAccList.GlobalItem = False
        Me.btnLoginAccList.Name = "btnLoginAccList"
        Me.btnLoginAccList.Tag = "6"
        Me.btnLoginAccList.Text = "개인정보접속기록"
        '
        'btnProgramLog
        '
        Me.btnProgramLog.GlobalItem = False
        Me.btnProgramLog.Name = "btnProgramLog"
        Me.btnProgramLog.Text = "출력(엑셀저장)로그"
        '
        'btnDestruction
        '
        Me.btnDestruction.GlobalItem = False
        Me.btnDestruction.Name = "btnDestruction"
        Me.btnDestruction.Text = "의무기록파기"
        '
        'mnuButton5
        '
        Me.mnuButton5.BeginGroup = True
        Me.mnuButton5.Name = "mnuButton5"
        Me.mnuButton5.Tag = "5"
        Me.mnuButton5.Text = "처리자등록"
        '
        'btnFixedFormAuth
        '
        Me.btnFixedFormAuth.GlobalItem = False
        Me.btnFixedFormAuth.Name = "btnFixedFormAuth"
        Me.btnFixedFormAuth.Text = "공통서식 권한부여"
        '
        'txtManagerPass
        '
        Me.txtManagerPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtManagerPass.Location = New System.Drawing.Point(81, 8)
        Me.txtManagerPass.Name = "txtManagerPass"
        Me.txtManagerPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtManagerPass.Size = New System.Drawing.Size(148, 21)
        Me.txtManagerPass.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 14)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "관리자"
        '
        'XTabUser2
        '
        Me.XTabUser2.Dock = System.Windows.Forms.DockStyle.Left
        Me.XTabUser2.Enabled = False
        Me.XTabUser2.Location = New System.Drawing.Point(0, 37)
        Me.XTabUser2.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.XTabUser2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XTabUser2.Name = "XTabUser2"
        Me.XTabUser2.SelectedTabPage = Me.Tab아이디별
        Me.XTabUser2.Size = New System.Drawing.Size(529, 731)
        Me.XTabUser2.TabIndex = 26
        Me.XTabUser2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.Tab아이디별, Me.Tab부서별, Me.Tab서식관리})
        '
        'Tab아이디별
        '
        Me.Tab아이디별.Controls.Add(Me.sprUserList1)
        Me.Tab아이디별.Name = "Tab아이디별"
        Me.Tab아이디별.Size = New System.Drawing.Size(523, 702)
        Me.Tab아이디별.Text = "아이디별"
        '
        'sprUserList1
        '
        Me.sprUserList1.AccessibleDescription = "sprUserList1, 현재사용중, Row 0, Column 0, "
        Me.sprUserList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprUserList1.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprUserList1.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprUserList1.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprUserList1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprUserList1.Location = New System.Drawing.Point(0, 0)
        Me.sprUserList1.Name = "sprUserList1"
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
        Me.sprUserList1.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4})
        Me.sprUserList1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprUserList1_현재사용중, Me.sprUserList1_중지})
        Me.sprUserList1.Size = New System.Drawing.Size(523, 702)
        Me.sprUserList1.TabIndex = 0
        Me.sprUserList1.TabStrip.DefaultSheetTab.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.sprUserList1.TabStripInsertTab = False
        Me.sprUserList1.TabStripRatio = 0.6R
        TipAppearance1.BackColor = System.Drawing.SystemColors.Info
        TipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        TipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprUserList1.TextTipAppearance = TipAppearance1
        Me.sprUserList1.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprUserList1.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprUserList1.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprUserList1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprUserList1.SetActiveViewport(1, -1, -1)
        '
        'sprUserList1_현재사용중
        '
        Me.sprUserList1_현재사용중.Reset()
        Me.sprUserList1_현재사용중.SheetName = "현재사용중"
        Me.sprUserList1_현재사용중.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprUserList1_현재사용중.ColumnCount = 12
        Me.sprUserList1_현재사용중.RowCount = 0
        Me.sprUserList1_현재사용중.NamedStyles = New FarPoint.Win.Spread.NamedStyleCollection()
        Me.sprUserList1_현재사용중.ActiveColumnIndex = -1
        Me.sprUserList1_현재사용중.ActiveRowIndex = -1
        Me.sprUserList1_현재사용중.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        Me.sprUserList1_현재사용중.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_현재사용중.ColumnFooter.DefaultStyle.Locked = False
        Me.sprUserList1_현재사용중.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList1_현재사용중.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_현재사용중.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_현재사용중.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprUserList1_현재사용중.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserList1_현재사용중.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_현재사용중.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 0).Value = "사용자ID"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 1).Value = "사용자이름"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 2).Value = "부서"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 3).Value = "세부부서"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 4).Value = "소속"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 5).Value = "등록일자"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 6).Value = "중지일자"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 7).Value = "최초등록일시"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 8).Value = "등록담당자"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 9).Value = "최종수정일시"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 10).Value = "수정담당자"
        Me.sprUserList1_현재사용중.ColumnHeader.Cells.Get(0, 11).Value = "비밀번호변경일자"
        Me.sprUserList1_현재사용중.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        Me.sprUserList1_현재사용중.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_현재사용중.ColumnHeader.DefaultStyle.Locked = False
        Me.sprUserList1_현재사용중.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList1_현재사용중.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_현재사용중.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.sprUserList1_현재사용중.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        TextCellType3.Static = True
        Me.sprUserList1_현재사용중.Columns.Get(0).CellType = TextCellType3
        Me.sprUserList1_현재사용중.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_현재사용중.Columns.Get(0).Label = "사용자ID"
        Me.sprUserList1_현재사용중.Columns.Get(0).Locked = True
        Me.sprUserList1_현재사용중.Columns.Get(0).Tag = "사용자ID"
        Me.sprUserList1_현재사용중.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_현재사용중.Columns.Get(0).Width = 80.0!
        TextCellType4.Static = True
        Me.sprUserList1_현재사용중.Columns.Get(1).CellType = TextCellType4
        Me.sprUserList1_현재사용중.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_현재사용중.Columns.Get(1).Label = "사용자이름"
        Me.sprUserList1_현재사용중.Columns.Get(1).Locked = True
        Me.sprUserList1_현재사용중.Columns.Get(1).Tag = "사용자이름"
        Me.sprUserList1_현재사용중.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_현재사용중.Columns.Get(1).Width = 90.0!
        TextCellType5.Static = True
        Me.sprUserList1_현재사용중.Columns.Get(2).CellType = TextCellType5
        Me.sprUserList1_현재사용중.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_현재사용중.Columns.Get(2).Label = "부서"
        Me.sprUserList1_현재사용중.Columns.Get(2).Locked = True
        Me.sprUserList1_현재사용중.Columns.Get(2).Tag = "부서"
        Me.sprUserList1_현재사용중.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType6.Static = True
        Me.sprUserList1_현재사용중.Columns.Get(3).CellType = TextCellType6
        Me.sprUserList1_현재사용중.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_현재사용중.Columns.Get(3).Label = "세부부서"
        Me.sprUserList1_현재사용중.Columns.Get(3).Locked = True
        Me.sprUserList1_현재사용중.Columns.Get(3).Tag = "세부부서"
        Me.sprUserList1_현재사용중.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType7.Static = True
        Me.sprUserList1_현재사용중.Columns.Get(4).CellType = TextCellType7
        Me.sprUserList1_현재사용중.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_현재사용중.Columns.Get(4).Label = "소속"
        Me.sprUserList1_현재사용중.Columns.Get(4).Locked = True
        Me.sprUserList1_현재사용중.Columns.Get(4).Tag = "소속"
        Me.sprUserList1_현재사용중.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_현재사용중.Columns.Get(4).Width = 98.0!
        Me.sprUserList1_현재사용중.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList1_현재사용중.Columns.Get(5).Label = "등록일자"
        Me.sprUserList1_현재사용중.Columns.Get(5).Locked = True
        Me.sprUserList1_현재사용중.Columns.Get(5).Tag = "등록일자"
        Me.sprUserList1_현재사용중.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_현재사용중.Columns.Get(5).Width = 80.0!
        Me.sprUserList1_현재사용중.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList1_현재사용중.Columns.Get(6).Label = "중지일자"
        Me.sprUserList1_현재사용중.Columns.Get(6).Locked = True
        Me.sprUserList1_현재사용중.Columns.Get(6).Tag = "중지일자"
        Me.sprUserList1_현재사용중.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_현재사용중.Columns.Get(6).Width = 80.0!
        Me.sprUserList1_현재사용중.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList1_현재사용중.Columns.Get(7).Label = "최초등록일시"
        Me.sprUserList1_현재사용중.Columns.Get(7).Tag = "최초등록일시"
        Me.sprUserList1_현재사용중.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_현재사용중.Columns.Get(7).Width = 125.0!
        Me.sprUserList1_현재사용중.Columns.Get(8).Label = "등록담당자"
        Me.sprUserList1_현재사용중.Columns.Get(8).Tag = "등록담당자"
        Me.sprUserList1_현재사용중.Columns.Get(8).Width = 80.0!
        Me.sprUserList1_현재사용중.Columns.Get(9).Label = "최종수정일시"
        Me.sprUserList1_현재사용중.Columns.Get(9).Tag = "최종수정일시"
        Me.sprUserList1_현재사용중.Columns.Get(9).Width = 125.0!
        Me.sprUserList1_현재사용중.Columns.Get(10).Label = "수정담당자"
        Me.sprUserList1_현재사용중.Columns.Get(10).Tag = "수정담당자"
        Me.sprUserList1_현재사용중.Columns.Get(10).Width = 80.0!
        Me.sprUserList1_현재사용중.Columns.Get(11).Label = "비밀번호변경일자"
        Me.sprUserList1_현재사용중.Columns.Get(11).Locked = True
        Me.sprUserList1_현재사용중.Columns.Get(11).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Descending
        Me.sprUserList1_현재사용중.Columns.Get(11).Tag = "비밀번호변경일자"
        Me.sprUserList1_현재사용중.Columns.Get(11).Width = 125.0!
        Me.sprUserList1_현재사용중.DataAutoSizeColumns = False
        Me.sprUserList1_현재사용중.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.DefaultStyle.Locked = False
        Me.sprUserList1_현재사용중.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_현재사용중.FilterBar.DefaultStyle.Locked = False
        Me.sprUserList1_현재사용중.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprUserList1_현재사용중.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_현재사용중.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_현재사용중.FilterBarHeaderStyle.Locked = False
        Me.sprUserList1_현재사용중.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprUserList1_현재사용중.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_현재사용중.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        NamedStyle5.BackColor = System.Drawing.Color.Empty
        NamedStyle5.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle5.ForeColor = System.Drawing.Color.Empty
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle5.Parent = "DataAreaDefault"
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle6.BackColor = System.Drawing.Color.Empty
        TextCellType8.MaxLength = 32000
        NamedStyle6.CellType = TextCellType8
        NamedStyle6.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle6.ForeColor = System.Drawing.Color.Empty
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle6.Parent = "DataAreaDefault"
        NamedStyle6.Renderer = TextCellType8
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle7.BackColor = System.Drawing.Color.Empty
        TextCellType9.Static = True
        NamedStyle7.CellType = TextCellType9
        NamedStyle7.ForeColor = System.Drawing.Color.Empty
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        NamedStyle7.Renderer = TextCellType9
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle8.BackColor = System.Drawing.Color.Empty
        NamedStyle8.ForeColor = System.Drawing.Color.Empty
        NamedStyle8.Parent = "DataAreaDefault"
        Me.sprUserList1_현재사용중.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle5, NamedStyle6, NamedStyle7, NamedStyle8})
        Me.sprUserList1_현재사용중.OperationMode = FarPoint.Win.Spread.OperationMode.ReadOnly
        Me.sprUserList1_현재사용중.Protect = True
        Me.sprUserList1_현재사용중.RowHeader.Columns.Default.Resizable = False
        Me.sprUserList1_현재사용중.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_현재사용중.RowHeader.DefaultStyle.Locked = False
        Me.sprUserList1_현재사용중.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList1_현재사용중.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_현재사용중.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_현재사용중.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_현재사용중.SheetCornerStyle.Locked = False
        Me.sprUserList1_현재사용중.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserList1_현재사용중.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_현재사용중.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_현재사용중.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprUserList1_중지
        '
        Me.sprUserList1_중지.Reset()
        Me.sprUserList1_중지.SheetName = "중지"
        Me.sprUserList1_중지.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprUserList1_중지.ColumnCount = 12
        Me.sprUserList1_중지.RowCount = 0
        Me.sprUserList1_중지.ActiveColumnIndex = -1
        Me.sprUserList1_중지.ActiveRowIndex = -1
        Me.sprUserList1_중지.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Classic
        Me.sprUserList1_중지.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        Me.sprUserList1_중지.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_중지.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_중지.ColumnFooter.DefaultStyle.Locked = False
        Me.sprUserList1_중지.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList1_중지.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_중지.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_중지.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_중지.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_중지.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprUserList1_중지.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserList1_중지.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_중지.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 0).Value = "사용자ID"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 1).Value = "사용자이름"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 2).Value = "부서"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 3).Value = "세부부서"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 4).Value = "소속"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 5).Value = "등록일자"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 6).Value = "중지일자"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 7).Value = "최초등록일시"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 8).Value = "등록담당자"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 9).Value = "최종수정일시"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 10).Value = "수정담당자"
        Me.sprUserList1_중지.ColumnHeader.Cells.Get(0, 11).Value = "비밀번호변경일자"
        Me.sprUserList1_중지.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        Me.sprUserList1_중지.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_중지.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserList1_중지.ColumnHeader.DefaultStyle.Locked = False
        Me.sprUserList1_중지.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserList1_중지.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserList1_중지.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_중지.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprUserList1_중지.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.sprUserList1_중지.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.None
        TextCellType10.Static = True
        Me.sprUserList1_중지.Columns.Get(0).CellType = TextCellType10
        Me.sprUserList1_중지.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_중지.Columns.Get(0).Label = "사용자ID"
        Me.sprUserList1_중지.Columns.Get(0).Locked = True
        Me.sprUserList1_중지.Columns.Get(0).Tag = "사용자ID"
        Me.sprUserList1_중지.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_중지.Columns.Get(0).Width = 80.0!
        TextCellType11.Static = True
        Me.sprUserList1_중지.Columns.Get(1).CellType = TextCellType11
        Me.sprUserList1_중지.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_중지.Columns.Get(1).Label = "사용자이름"
        Me.sprUserList1_중지.Columns.Get(1).Locked = True
        Me.sprUserList1_중지.Columns.Get(1).Tag = "사용자이름"
        Me.sprUserList1_중지.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_중지.Columns.Get(1).Width = 90.0!
        TextCellType12.Static = True
        Me.sprUserList1_중지.Columns.Get(2).CellType = TextCellType12
        Me.sprUserList1_중지.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_중지.Columns.Get(2).Label = "부서"
        Me.sprUserList1_중지.Columns.Get(2).Locked = True
        Me.sprUserList1_중지.Columns.Get(2).Tag = "부서"
        Me.sprUserList1_중지.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType13.Static = True
        Me.sprUserList1_중지.Columns.Get(3).CellType = TextCellType13
        Me.sprUserList1_중지.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_중지.Columns.Get(3).Label = "세부부서"
        Me.sprUserList1_중지.Columns.Get(3).Locked = True
        Me.sprUserList1_중지.Columns.Get(3).Tag = "세부부서"
        Me.sprUserList1_중지.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType14.Static = True
        Me.sprUserList1_중지.Columns.Get(4).CellType = TextCellType14
        Me.sprUserList1_중지.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserList1_중지.Columns.Get(4).Label = "소속"
        Me.sprUserList1_중지.Columns.Get(4).Locked = True
        Me.sprUserList1_중지.Columns.Get(4).Tag = "소속"
        Me.sprUserList1_중지.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_중지.Columns.Get(4).Width = 98.0!
        Me.sprUserList1_중지.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList1_중지.Columns.Get(5).Label = "등록일자"
        Me.sprUserList1_중지.Columns.Get(5).Locked = True
        Me.sprUserList1_중지.Columns.Get(5).Tag = "등록일자"
        Me.sprUserList1_중지.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_중지.Columns.Get(5).Width = 80.0!
        Me.sprUserList1_중지.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList1_중지.Columns.Get(6).Label = "중지일자"
        Me.sprUserList1_중지.Columns.Get(6).Locked = True
        Me.sprUserList1_중지.Columns.Get(6).Tag = "중지일자"
        Me.sprUserList1_중지.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_중지.Columns.Get(6).Width = 80.0!
        Me.sprUserList1_중지.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUserList1_중지.Columns.Get(7).Label = "최초등록일시"
        Me.sprUserList1_중지.Columns.Get(7).Tag = "최초등록일시"
        Me.sprUserList1_중지.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserList1_중지.Columns.Get(7).Width = 125.0!
        Me.sprUserList1_중지.Columns.Get(8).Label = "등록담당자"
        Me.sprUserList1_중지.Columns.Get(8).Tag = "등록담당자"
        Me.sprUserList1_중지.Columns.Get(8).Width = 80.0!
        Me.sprUserList1_중지.Columns.Get(9).Label = "최종수정일시"
        Me.sprUserList1_중지.Columns.Get(9).Tag = "최종수정일시"
        Me.sprUserList1_중지.Columns.Get(9).Width = 125.0!
        Me.sprUserList1_중지.Columns.Get(10).Label = "수정담당자"
        Me.sprUserList1_중지.Columns.Get(10).Tag = "수정담당자"
        Me.sprUserList1_중지.Columns.Get(10).Width = 80.0!
        Me.sprUserList1_중지.Columns.Get(11).Label = "비밀번호변경일자"
        Me.sprUserList1_중지.Columns.Get(11).Locked = True
        Me.sprUserList1_중지.Columns.Get(11).SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Descending
        Me.sprUserList1_중지.Columns.Get(11).Width = 125.0!
        Me.sprUserList1_중지.DataAutoSizeColumns = False
        Me.sprUserList1_중지.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserList1_중지.DefaultStyle.Locked = False
        Me.sprUserList1_중지.DefaultStyle.Parent = "DataAreaDefault"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
