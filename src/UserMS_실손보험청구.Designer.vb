<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMS_실손보험청구
    Inherits System.Windows.Forms.UserControl

    'UserControl이 구성 요소 목록을 정리하는 데 사용하는
    'Dispose를 재정의합니다.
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
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FarPoint_Win_Spread_CellType_CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_실손보험청구))
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlSMS = New System.Windows.Forms.Panel()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.txtBasicKumak = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chkSMSDBadd = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSMSJupsu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSMSDirect = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSMSSunap = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtSocketPort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.chkSMS3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSMS2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSMS1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sprJin = New FarPoint.Win.Spread.FpSpread(CType(29, FarPoint.Win.Spread.LegacyBehaviors))
        Me.sprJin_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.pnlibSunap = New DevComponents.DotNetBar.PanelEx()
        Me.chkIbSunapUseY = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkIbSunapUseN = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.chkUseT = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.chkUseR = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtHPintroduction = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.txtykAlarm = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtDaegiNum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.txtWaitTime = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.cmbInsGateWay = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtInsPort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtInsIP = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtInsName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chkInsUse = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.btnManual = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1.SuspendLayout()
        Me.pnlSMS.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.sprJin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprJin_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlibSunap.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel4.SuspendLayout()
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
        Me.LabelX10.Location = New System.Drawing.Point(3, 3)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(88, 21)
        Me.LabelX10.Symbol = ChrW(&HF069)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 86
        Me.LabelX10.Text = "사용 설정"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.pnlSMS)
        Me.Panel1.Controls.Add(Me.txtSocketPort)
        Me.Panel1.Controls.Add(Me.LabelX18)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.pnlibSunap)
        Me.Panel1.Controls.Add(Me.LabelX15)
        Me.Panel1.Controls.Add(Me.LabelX14)
        Me.Panel1.Controls.Add(Me.chkUseT)
        Me.Panel1.Controls.Add(Me.LabelX13)
        Me.Panel1.Controls.Add(Me.chkUseR)
        Me.Panel1.Controls.Add(Me.txtHPintroduction)
        Me.Panel1.Controls.Add(Me.LabelX12)
        Me.Panel1.Controls.Add(Me.LabelX11)
        Me.Panel1.Controls.Add(Me.txtykAlarm)
        Me.Panel1.Controls.Add(Me.LabelX6)
        Me.Panel1.Controls.Add(Me.LabelX5)
        Me.Panel1.Controls.Add(Me.txtDaegiNum)
        Me.Panel1.Controls.Add(Me.LabelX4)
        Me.Panel1.Controls.Add(Me.LabelX7)
        Me.Panel1.Controls.Add(Me.LabelX9)
        Me.Panel1.Controls.Add(Me.txtWaitTime)
        Me.Panel1.Controls.Add(Me.LabelX8)
        Me.Panel1.Controls.Add(Me.cmbInsGateWay)
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Controls.Add(Me.txtInsPort)
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Controls.Add(Me.txtInsIP)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.txtInsName)
        Me.Panel1.Controls.Add(Me.chkInsUse)
        Me.Panel1.Location = New System.Drawing.Point(15, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(731, 430)
        Me.Panel1.TabIndex = 87
        '
        'pnlSMS
        '
        Me.pnlSMS.Controls.Add(Me.LabelX21)
        Me.pnlSMS.Controls.Add(Me.LabelX20)
        Me.pnlSMS.Controls.Add(Me.txtBasicKumak)
        Me.pnlSMS.Controls.Add(Me.chkSMSDBadd)
        Me.pnlSMS.Controls.Add(Me.chkSMSJupsu)
        Me.pnlSMS.Controls.Add(Me.chkSMSDirect)
        Me.pnlSMS.Controls.Add(Me.chkSMSSunap)
        Me.pnlSMS.Location = New System.Drawing.Point(182, 233)
        Me.pnlSMS.Name = "pnlSMS"
        Me.pnlSMS.Size = New System.Drawing.Size(245, 83)
        Me.pnlSMS.TabIndex = 118
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX21.Location = New System.Drawing.Point(67, 29)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(60, 23)
        Me.LabelX21.TabIndex = 123
        Me.LabelX21.Text = "기본금액"
        Me.LabelX21.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX20
        '
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX20.Location = New System.Drawing.Point(209, 30)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(18, 23)
        Me.LabelX20.TabIndex = 122
        Me.LabelX20.Text = "원"
        '
        'txtBasicKumak
        '
        '
        '
        '
        Me.txtBasicKumak.Border.Class = "TextBoxBorder"
        Me.txtBasicKumak.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBasicKumak.Location = New System.Drawing.Point(131, 30)
        Me.txtBasicKumak.Name = "txtBasicKumak"
        Me.txtBasicKumak.PreventEnterBeep = True
        Me.txtBasicKumak.Size = New System.Drawing.Size(78, 21)
        Me.txtBasicKumak.TabIndex = 71
        Me.txtBasicKumak.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkSMSDBadd
        '
        Me.chkSMSDBadd.AutoSize = True
        Me.chkSMSDBadd.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkSMSDBadd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSMSDBadd.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkSMSDBadd.Location = New System.Drawing.Point(8, 56)
        Me.chkSMSDBadd.Name = "chkSMSDBadd"
        Me.chkSMSDBadd.Size = New System.Drawing.Size(134, 20)
        Me.chkSMSDBadd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSMSDBadd.TabIndex = 66
        Me.chkSMSDBadd.Text = "직접전송 버튼 추가"
        '
        'chkSMSJupsu
        '
        Me.chkSMSJupsu.AutoSize = True
        Me.chkSMSJupsu.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkSMSJupsu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSMSJupsu.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkSMSJupsu.Checked = True
        Me.chkSMSJupsu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSMSJupsu.CheckValue = "Y"
        Me.chkSMSJupsu.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkSMSJupsu.Location = New System.Drawing.Point(7, 5)
        Me.chkSMSJupsu.Name = "chkSMSJupsu"
        Me.chkSMSJupsu.Size = New System.Drawing.Size(64, 20)
        Me.chkSMSJupsu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSMSJupsu.TabIndex = 63
        Me.chkSMSJupsu.Text = "접수시"
        '
        'chkSMSDirect
        '
        Me.chkSMSDirect.AutoSize = True
        Me.chkSMSDirect.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkSMSDirect.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSMSDirect.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkSMSDirect.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkSMSDirect.Location = New System.Drawing.Point(74, 5)
        Me.chkSMSDirect.Name = "chkSMSDirect"
        Me.chkSMSDirect.Size = New System.Drawing.Size(76, 20)
        Me.chkSMSDirect.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSMSDirect.TabIndex = 65
        Me.chkSMSDirect.Text = "직접전송"
        '
        'chkSMSSunap
        '
        Me.chkSMSSunap.AutoSize = True
        Me.chkSMSSunap.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkSMSSunap.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSMSSunap.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkSMSSunap.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkSMSSunap.Location = New System.Drawing.Point(7, 30)
        Me.chkSMSSunap.Name = "chkSMSSunap"
        Me.chkSMSSunap.Size = New System.Drawing.Size(64, 20)
        Me.chkSMSSunap.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSMSSunap.TabIndex = 64
        Me.chkSMSSunap.Text = "수납시"
        '
        'txtSocketPort
        '
        '
        '
        '
        Me.txtSocketPort.Border.Class = "TextBoxBorder"
        Me.txtSocketPort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSocketPort.Enabled = False
        Me.txtSocketPort.Location = New System.Drawing.Point(333, 122)
        Me.txtSocketPort.Name = "txtSocketPort"
        Me.txtSocketPort.PreventEnterBeep = True
        Me.txtSocketPort.Size = New System.Drawing.Size(76, 21)
        Me.txtSocketPort.TabIndex = 111
        '
        'LabelX18
        '
        '
        '
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX18.Location = New System.Drawing.Point(274, 121)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(53, 23)
        Me.LabelX18.TabIndex = 110
        Me.LabelX18.Text = "S_PORT"
        Me.LabelX18.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelX17)
        Me.Panel2.Controls.Add(Me.chkSMS3)
        Me.Panel2.Controls.Add(Me.chkSMS2)
        Me.Panel2.Controls.Add(Me.chkSMS1)
        Me.Panel2.Controls.Add(Me.sprJin)
        Me.Panel2.Controls.Add(Me.LabelX16)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(433, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(296, 428)
        Me.Panel2.TabIndex = 103
        '
        'LabelX17
        '
        '
        '
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX17.Location = New System.Drawing.Point(3, 5)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(146, 23)
        Me.LabelX17.TabIndex = 107
        Me.LabelX17.Text = "※ 가입된 문자 서비스"
        '
        'chkSMS3
        '
        '
        '
        '
        Me.chkSMS3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSMS3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkSMS3.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkSMS3.Location = New System.Drawing.Point(211, 28)
        Me.chkSMS3.Name = "chkSMS3"
        Me.chkSMS3.Size = New System.Drawing.Size(84, 23)
        Me.chkSMS3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSMS3.TabIndex = 106
        Me.chkSMS3.Text = "별도SMS"
        '
        'chkSMS2
        '
        '
        '
        '
        Me.chkSMS2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSMS2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkSMS2.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkSMS2.Location = New System.Drawing.Point(110, 28)
        Me.chkSMS2.Name = "chkSMS2"
        Me.chkSMS2.Size = New System.Drawing.Size(107, 23)
        Me.chkSMS2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSMS2.TabIndex = 105
        Me.chkSMS2.Text = "카카오알림톡"
        '
        'chkSMS1
        '
        '
        '
        '
        Me.chkSMS1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSMS1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkSMS1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkSMS1.Location = New System.Drawing.Point(6, 28)
        Me.chkSMS1.Name = "chkSMS1"
        Me.chkSMS1.Size = New System.Drawing.Size(102, 23)
        Me.chkSMS1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSMS1.TabIndex = 104
        Me.chkSMS1.Text = "클릭연동SMS"
        '
        'sprJin
        '
        Me.sprJin.AccessibleDescription = "sprJin, Sheet1, Row 0, Column 0"
        Me.sprJin.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJin.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer3.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer3.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer3.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprJin.HorizontalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprJin.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprJin.Location = New System.Drawing.Point(1, 95)
        Me.sprJin.Name = "sprJin"
        Me.sprJin.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprJin_Sheet1})
        Me.sprJin.Size = New System.Drawing.Size(290, 327)
        Me.sprJin.TabIndex = 103
        Me.sprJin.TabStripInsertTab = False
        Me.sprJin.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJin.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer4.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer4.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer4.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprJin.VerticalScrollBar.Renderer = FlatScrollBarRenderer4
        '
        'sprJin_Sheet1
        '
        Me.sprJin_Sheet1.Reset()
        Me.sprJin_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprJin_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprJin_Sheet1.ColumnCount = 4
        Me.sprJin_Sheet1.RowCount = 1
        Me.sprJin_Sheet1.RowHeader.ColumnCount = 0
        Me.sprJin_Sheet1.ColumnFooter.Columns.Default.Width = 72.0!
        Me.sprJin_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprJin_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJin_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        Me.sprJin_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJin_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = False
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = False
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "코드"
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 2).Locked = False
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "진료과목"
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 3).Locked = False
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "의사명"
        Me.sprJin_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJin_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprJin_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJin_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        Me.sprJin_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJin_Sheet1.Columns.Default.Width = 72.0!
        Me.sprJin_Sheet1.Columns.Get(0).CellType = FarPoint_Win_Spread_CellType_CheckBoxCellType1
        Me.sprJin_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprJin_Sheet1.Columns.Get(0).Label = "C"
        Me.sprJin_Sheet1.Columns.Get(0).Locked = False
        Me.sprJin_Sheet1.Columns.Get(0).Tag = "C"
        Me.sprJin_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJin_Sheet1.Columns.Get(0).Width = 18.0!
        Me.sprJin_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.Columns.Get(1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJin_Sheet1.Columns.Get(1).Label = "코드"
        Me.sprJin_Sheet1.Columns.Get(1).Locked = False
        Me.sprJin_Sheet1.Columns.Get(1).Tag = "코드"
        Me.sprJin_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprJin_Sheet1.Columns.Get(1).Width = 46.0!
        Me.sprJin_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.Columns.Get(2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJin_Sheet1.Columns.Get(2).Label = "진료과목"
        Me.sprJin_Sheet1.Columns.Get(2).Locked = False
        Me.sprJin_Sheet1.Columns.Get(2).Tag = "진료과목"
        Me.sprJin_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprJin_Sheet1.Columns.Get(2).Width = 112.0!
        Me.sprJin_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprJin_Sheet1.Columns.Get(3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprJin_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJin_Sheet1.Columns.Get(3).Label = "의사명"
        Me.sprJin_Sheet1.Columns.Get(3).Locked = False
        Me.sprJin_Sheet1.Columns.Get(3).Tag = "의사명"
        Me.sprJin_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprJin_Sheet1.Columns.Get(3).Width = 89.0!
        Me.sprJin_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.DefaultStyle.Locked = False
        Me.sprJin_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprJin_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprJin_Sheet1.Protect = True
        Me.sprJin_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprJin_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprJin_Sheet1.Rows.Default.Height = 21.0!
        Me.sprJin_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJin_Sheet1.SheetCornerStyle.Locked = False
        Me.sprJin_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJin_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelX16
        '
        '
        '
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX16.Location = New System.Drawing.Point(3, 66)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(207, 23)
        Me.LabelX16.TabIndex = 102
        Me.LabelX16.Text = "※ 접수 및 예약이 가능한 진료과"
        '
        'pnlibSunap
        '
        Me.pnlibSunap.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlibSunap.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlibSunap.Controls.Add(Me.chkIbSunapUseY)
        Me.pnlibSunap.Controls.Add(Me.chkIbSunapUseN)
        Me.pnlibSunap.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlibSunap.Location = New System.Drawing.Point(182, 322)
        Me.pnlibSunap.Name = "pnlibSunap"
        Me.pnlibSunap.Size = New System.Drawing.Size(151, 26)
        Me.pnlibSunap.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlibSunap.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.pnlibSunap.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.pnlibSunap.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlibSunap.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlibSunap.Style.GradientAngle = 90
        Me.pnlibSunap.TabIndex = 95
        '
        'chkIbSunapUseY
        '
        Me.chkIbSunapUseY.AutoSize = True
        Me.chkIbSunapUseY.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkIbSunapUseY.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkIbSunapUseY.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkIbSunapUseY.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkIbSunapUseY.Location = New System.Drawing.Point(3, 4)
        Me.chkIbSunapUseY.Name = "chkIbSunapUseY"
        Me.chkIbSunapUseY.Size = New System.Drawing.Size(51, 20)
        Me.chkIbSunapUseY.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkIbSunapUseY.TabIndex = 63
        Me.chkIbSunapUseY.Text = "사용"
        '
        'chkIbSunapUseN
        '
        Me.chkIbSunapUseN.AutoSize = True
        Me.chkIbSunapUseN.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkIbSunapUseN.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkIbSunapUseN.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkIbSunapUseN.Checked = True
        Me.chkIbSunapUseN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIbSunapUseN.CheckValue = "Y"
        Me.chkIbSunapUseN.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkIbSunapUseN.Location = New System.Drawing.Point(68, 4)
        Me.chkIbSunapUseN.Name = "chkIbSunapUseN"
        Me.chkIbSunapUseN.Size = New System.Drawing.Size(76, 20)
        Me.chkIbSunapUseN.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkIbSunapUseN.TabIndex = 64
        Me.chkIbSunapUseN.Text = "사용안함"
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX15.Location = New System.Drawing.Point(23, 322)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(156, 23)
        Me.LabelX15.TabIndex = 91
        Me.LabelX15.Text = "입원 중간수납 사용여부"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX14
        '
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(393, 1)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(10, 23)
        Me.LabelX14.TabIndex = 87
        Me.LabelX14.Text = ")"
        '
        'chkUseT
        '
        '
        '
        '
        Me.chkUseT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseT.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseT.Checked = True
        Me.chkUseT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseT.CheckValue = "Y"
        Me.chkUseT.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkUseT.Location = New System.Drawing.Point(333, 0)
        Me.chkUseT.Name = "chkUseT"
        Me.chkUseT.Size = New System.Drawing.Size(67, 23)
        Me.chkUseT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseT.TabIndex = 86
        Me.chkUseT.Text = "테스트"
        '
        'LabelX13
        '
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(255, 1)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(10, 23)
        Me.LabelX13.TabIndex = 85
        Me.LabelX13.Text = "("
        '
        'chkUseR
        '
        '
        '
        '
        Me.chkUseR.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkUseR.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkUseR.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkUseR.Location = New System.Drawing.Point(269, 0)
        Me.chkUseR.Name = "chkUseR"
        Me.chkUseR.Size = New System.Drawing.Size(67, 23)
        Me.chkUseR.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkUseR.TabIndex = 84
        Me.chkUseR.Text = "실운영"
        '
        'txtHPintroduction
        '
        '
        '
        '
        Me.txtHPintroduction.Border.Class = "TextBoxBorder"
        Me.txtHPintroduction.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtHPintroduction.Location = New System.Drawing.Point(182, 351)
        Me.txtHPintroduction.Multiline = True
        Me.txtHPintroduction.Name = "txtHPintroduction"
        Me.txtHPintroduction.PreventEnterBeep = True
        Me.txtHPintroduction.Size = New System.Drawing.Size(225, 73)
        Me.txtHPintroduction.TabIndex = 80
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX12.Location = New System.Drawing.Point(119, 345)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(60, 23)
        Me.LabelX12.TabIndex = 79
        Me.LabelX12.Text = "병원소개"
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX11.Location = New System.Drawing.Point(225, 204)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(81, 23)
        Me.LabelX11.TabIndex = 71
        Me.LabelX11.Text = "시간 전 알림"
        '
        'txtykAlarm
        '
        '
        '
        '
        Me.txtykAlarm.Border.Class = "TextBoxBorder"
        Me.txtykAlarm.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtykAlarm.Location = New System.Drawing.Point(185, 204)
        Me.txtykAlarm.Name = "txtykAlarm"
        Me.txtykAlarm.PreventEnterBeep = True
        Me.txtykAlarm.Size = New System.Drawing.Size(35, 21)
        Me.txtykAlarm.TabIndex = 70
        Me.txtykAlarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX6.Location = New System.Drawing.Point(-3, 205)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(182, 23)
        Me.LabelX6.TabIndex = 69
        Me.LabelX6.Text = "예약알림 -> 예약시간"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX5.Location = New System.Drawing.Point(225, 178)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(27, 23)
        Me.LabelX5.TabIndex = 68
        Me.LabelX5.Text = "명"
        '
        'txtDaegiNum
        '
        '
        '
        '
        Me.txtDaegiNum.Border.Class = "TextBoxBorder"
        Me.txtDaegiNum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDaegiNum.Location = New System.Drawing.Point(185, 177)
        Me.txtDaegiNum.Name = "txtDaegiNum"
        Me.txtDaegiNum.PreventEnterBeep = True
        Me.txtDaegiNum.Size = New System.Drawing.Size(35, 21)
        Me.txtDaegiNum.TabIndex = 67
        Me.txtDaegiNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX4.Location = New System.Drawing.Point(-3, 178)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(182, 23)
        Me.LabelX4.TabIndex = 66
        Me.LabelX4.Text = "대기순번알림 인원"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX7.Location = New System.Drawing.Point(54, 235)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(125, 23)
        Me.LabelX7.TabIndex = 65
        Me.LabelX7.Text = "SMS요청"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX9
        '
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX9.Location = New System.Drawing.Point(225, 150)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(27, 23)
        Me.LabelX9.TabIndex = 62
        Me.LabelX9.Text = "분"
        '
        'txtWaitTime
        '
        '
        '
        '
        Me.txtWaitTime.Border.Class = "TextBoxBorder"
        Me.txtWaitTime.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWaitTime.Location = New System.Drawing.Point(185, 150)
        Me.txtWaitTime.Name = "txtWaitTime"
        Me.txtWaitTime.PreventEnterBeep = True
        Me.txtWaitTime.Size = New System.Drawing.Size(35, 21)
        Me.txtWaitTime.TabIndex = 61
        Me.txtWaitTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX8
        '
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX8.Location = New System.Drawing.Point(-3, 150)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(182, 23)
        Me.LabelX8.TabIndex = 60
        Me.LabelX8.Text = "진료대기시간 설정(1인)"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cmbInsGateWay
        '
        Me.cmbInsGateWay.DisplayMember = "Text"
        Me.cmbInsGateWay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbInsGateWay.Enabled = False
        Me.cmbInsGateWay.FormattingEnabled = True
        Me.cmbInsGateWay.ItemHeight = 17
        Me.cmbInsGateWay.Location = New System.Drawing.Point(185, 66)
        Me.cmbInsGateWay.Name = "cmbInsGateWay"
        Me.cmbInsGateWay.Size = New System.Drawing.Size(115, 23)
        Me.cmbInsGateWay.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbInsGateWay.TabIndex = 59
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX3.Location = New System.Drawing.Point(5, 66)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(174, 23)
        Me.LabelX3.TabIndex = 58
        Me.LabelX3.Text = "게이트웨이 설치 드라이브"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtInsPort
        '
        '
        '
        '
        Me.txtInsPort.Border.Class = "TextBoxBorder"
        Me.txtInsPort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtInsPort.Enabled = False
        Me.txtInsPort.Location = New System.Drawing.Point(185, 122)
        Me.txtInsPort.Name = "txtInsPort"
        Me.txtInsPort.PreventEnterBeep = True
        Me.txtInsPort.Size = New System.Drawing.Size(76, 21)
        Me.txtInsPort.TabIndex = 57
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX2.Location = New System.Drawing.Point(138, 121)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(41, 23)
        Me.LabelX2.TabIndex = 56
        Me.LabelX2.Text = "PORT"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtInsIP
        '
        '
        '
        '
        Me.txtInsIP.Border.Class = "TextBoxBorder"
        Me.txtInsIP.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtInsIP.Enabled = False
        Me.txtInsIP.Location = New System.Drawing.Point(185, 95)
        Me.txtInsIP.Name = "txtInsIP"
        Me.txtInsIP.PreventEnterBeep = True
        Me.txtInsIP.Size = New System.Drawing.Size(115, 21)
        Me.txtInsIP.TabIndex = 55
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.LabelX1.Location = New System.Drawing.Point(138, 94)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(41, 23)
        Me.LabelX1.TabIndex = 54
        Me.LabelX1.Text = "IP"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(138, 36)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 15)
        Me.Label19.TabIndex = 53
        Me.Label19.Text = "업체명"
        '
        'txtInsName
        '
        '
        '
        '
        Me.txtInsName.Border.Class = "TextBoxBorder"
        Me.txtInsName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtInsName.Enabled = False
        Me.txtInsName.Location = New System.Drawing.Point(185, 31)
        Me.txtInsName.Name = "txtInsName"
        Me.txtInsName.PreventEnterBeep = True
        Me.txtInsName.Size = New System.Drawing.Size(137, 21)
        Me.txtInsName.TabIndex = 52
        '
        'chkInsUse
        '
        Me.chkInsUse.AutoSize = True
        '
        '
        '
        Me.chkInsUse.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkInsUse.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.chkInsUse.Location = New System.Drawing.Point(185, 3)
        Me.chkInsUse.Name = "chkInsUse"
        Me.chkInsUse.Size = New System.Drawing.Size(76, 20)
        Me.chkInsUse.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkInsUse.TabIndex = 51
        Me.chkInsUse.Text = "사용여부"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl2.Controls.Add(Me.Panel4)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 0)
        Me.GroupControl2.LookAndFeel.SkinName = "WXI"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(768, 502)
        Me.GroupControl2.TabIndex = 128
        Me.GroupControl2.Text = "메디홈[실손보험청구]"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.LabelX19)
        Me.Panel4.Controls.Add(Me.btnManual)
        Me.Panel4.Controls.Add(Me.LabelX10)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(764, 471)
        Me.Panel4.TabIndex = 70
        '
        'LabelX19
        '
        '
        '
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Font = New System.Drawing.Font("맑은 고딕", 8.0!)
        Me.LabelX19.Location = New System.Drawing.Point(463, 2)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(159, 23)
        Me.LabelX19.TabIndex = 108
        Me.LabelX19.Text = "※ 다운로드시 바탕화면에 생성" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnManual
        '
        Me.btnManual.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnManual.Appearance.Options.UseFont = True
        Me.btnManual.ImageOptions.Image = My.Resources.Resources.download_16x16
        Me.btnManual.Location = New System.Drawing.Point(628, 3)
        Me.btnManual.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.btnManual.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnManual.Name = "btnManual"
        Me.btnManual.Size = New System.Drawing.Size(118, 22)
        Me.btnManual.TabIndex = 88
        Me.btnManual.Text = "메뉴얼 다운로드"
        '
        'UserMS_실손보험청구
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupControl2)
        Me.Name = "UserMS_실손보험청구"
        Me.Size = New System.Drawing.Size(790, 522)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlSMS.ResumeLayout(False)
        Me.pnlSMS.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.sprJin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprJin_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlibSunap.ResumeLayout(False)
        Me.pnlibSunap.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtWaitTime As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbInsGateWay As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtInsPort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtInsIP As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label19 As Label
    Friend WithEvents txtInsName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chkInsUse As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkSMSSunap As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSMSJupsu As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtDaegiNum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtykAlarm As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtHPintroduction As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkUseT As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkUseR As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSMSDirect As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents pnlibSunap As DevComponents.DotNetBar.PanelEx
    Friend WithEvents chkIbSunapUseY As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkIbSunapUseN As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel2 As Panel
    Friend WithEvents sprJin As FarPoint.Win.Spread.FpSpread
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprJin_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkSMS3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSMS2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSMS1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtSocketPort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkSMSDBadd As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel4 As Panel
    Friend WithEvents btnManual As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlSMS As Panel
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBasicKumak As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
End Class
