Partial Class userMS_연동관련
    Inherits System.Windows.Forms.UserControl

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userMS_연동관련))
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLoginUri = New DevExpress.XtraEditors.TextEdit()
        Me.txtQpisUri = New DevExpress.XtraEditors.TextEdit()
        Me.chkUseB2N = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrev3Months = New DevExpress.XtraEditors.CheckEdit()
        Me.chkQpis = New DevExpress.XtraEditors.CheckEdit()
        Me.txtQpisOfficeCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInfectToken = New DevExpress.XtraEditors.TextEdit()
        Me.txtInfectTokenPW = New DevExpress.XtraEditors.TextEdit()
        Me.btnRequestToken = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.chk한방추나요법 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk일차의료만성질환 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk자동차보험 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk심평원연동테스트 = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlPDS = New System.Windows.Forms.Panel()
        Me.btnPDSMyCom = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPDSip = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.chkNoUse = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbPDSComName = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkPDStest = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPDSCertified2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPDSadd = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPDSCertified = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPDSSaup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.sprPDS = New FarPoint.Win.Spread.FpSpread()
        Me.CMSpds = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.해당사업자연동삭제ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sprPDS_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnManual = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbSaup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.chkKHealthUse = New DevExpress.XtraEditors.CheckEdit()
        Me.chkKHealth_ReConsent = New DevExpress.XtraEditors.CheckEdit()
        Me.btnStartKHealth = New DevExpress.XtraEditors.SimpleButton()
        Me.grpB2N = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnlCsMedi = New System.Windows.Forms.Panel()
        Me.txtCsMediKey = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.pnl진료정보교류사업 = New System.Windows.Forms.Panel()
        Me.chk상종구조전환사업참여 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.chkNotAI = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUseTClick = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSocketDaemon = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.pnl신장계혈압계연동 = New System.Windows.Forms.Panel()
        Me.pnl혈압계연동 = New System.Windows.Forms.Panel()
        Me.cmbBMI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.cmb체중 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cmb신장 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.cmb맥박 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cmb혈압1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmb혈압2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cmb연동업체 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chk신장계혈압계연동 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlDUR = New System.Windows.Forms.Panel()
        Me.chkDUR_출생신고 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Pnl심평원Agent = New System.Windows.Forms.Panel()
        Me.chk진료의뢰회송시범사업 = New DevExpress.XtraEditors.CheckEdit()
        Me.chk출생통보연동 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUseHerbs = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkConsultDB = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtConsultDBComName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TextView1 = New elveNix.TextView()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        CType(Me.txtLoginUri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQpisUri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseB2N.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrev3Months.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkQpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQpisOfficeCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInfectToken.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInfectTokenPW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk한방추나요법.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk일차의료만성질환.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk자동차보험.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk심평원연동테스트.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlPDS.SuspendLayout()
        CType(Me.txtPDSip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoUse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPDSComName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPDStest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPDSSaup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.sprPDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSpds.SuspendLayout()
        CType(Me.sprPDS_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSaup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKHealthUse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKHealth_ReConsent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.pnlCsMedi.SuspendLayout()
        CType(Me.txtCsMediKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl진료정보교류사업.SuspendLayout()
        CType(Me.chk상종구조전환사업참여.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNotAI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseTClick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl신장계혈압계연동.SuspendLayout()
        Me.pnl혈압계연동.SuspendLayout()
        CType(Me.cmbBMI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb체중.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb신장.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb맥박.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb혈압1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb혈압2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb연동업체.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk신장계혈압계연동.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDUR.SuspendLayout()
        CType(Me.chkDUR_출생신고.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl심평원Agent.SuspendLayout()
        CType(Me.chk진료의뢰회송시범사업.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk출생통보연동.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseHerbs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl1.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl1.Location = New System.Drawing.Point(242, 6)
        Me.TextInjecter1.SetMultiText(Me.LabelControl1, Nothing)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 19)
        Me.LabelControl1.TabIndex = 91
        Me.LabelControl1.Text = "로그인 연동"
        Me.LabelControl1.Visible = False
        '
        'txtLoginUri
        '
        Me.txtLoginUri.Location = New System.Drawing.Point(244, 63)
        Me.TextInjecter1.SetMultiText(Me.txtLoginUri, Nothing)
        Me.txtLoginUri.Name = "txtLoginUri"
        Me.txtLoginUri.Size = New System.Drawing.Size(498, 28)
        Me.txtLoginUri.TabIndex = 92
        Me.txtLoginUri.Visible = False
        '
        'txtQpisUri
        '
        Me.txtQpisUri.Location = New System.Drawing.Point(244, 31)
        Me.TextInjecter1.SetMultiText(Me.txtQpisUri, Nothing)
        Me.txtQpisUri.Name = "txtQpisUri"
        Me.txtQpisUri.Size = New System.Drawing.Size(498, 28)
        Me.txtQpisUri.TabIndex = 94
        Me.txtQpisUri.Visible = False
        '
        'chkUseB2N
        '
        Me.chkUseB2N.Location = New System.Drawing.Point(16, 35)
        Me.TextInjecter1.SetMultiText(Me.chkUseB2N, Nothing)
        Me.chkUseB2N.Name = "chkUseB2N"
        Me.chkUseB2N.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkUseB2N.Properties.Appearance.Options.UseFont = True
        Me.chkUseB2N.Properties.Caption = "사용여부"
        Me.chkUseB2N.Size = New System.Drawing.Size(84, 22)
        Me.chkUseB2N.TabIndex = 102
        '
        'chkPrev3Months
        '
        Me.chkPrev3Months.Location = New System.Drawing.Point(16, 64)
        Me.TextInjecter1.SetMultiText(Me.chkPrev3Months, Nothing)
        Me.chkPrev3Months.Name = "chkPrev3Months"
        Me.chkPrev3Months.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkPrev3Months.Properties.Appearance.Options.UseFont = True
        Me.chkPrev3Months.Properties.Caption = "월별 테이블 3개월 이전까지 뷰 생성"
        Me.chkPrev3Months.Size = New System.Drawing.Size(253, 22)
        Me.chkPrev3Months.TabIndex = 103
        '
        'chkQpis
        '
        Me.chkQpis.Location = New System.Drawing.Point(12, 32)
        Me.TextInjecter1.SetMultiText(Me.chkQpis, Nothing)
        Me.chkQpis.Name = "chkQpis"
        Me.chkQpis.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkQpis.Properties.Appearance.Options.UseFont = True
        Me.chkQpis.Properties.Caption = "사용여부"
        Me.chkQpis.Size = New System.Drawing.Size(84, 22)
        Me.chkQpis.TabIndex = 104
        '
        'txtQpisOfficeCode
        '
        Me.txtQpisOfficeCode.Location = New System.Drawing.Point(147, 30)
        Me.TextInjecter1.SetMultiText(Me.txtQpisOfficeCode, Nothing)
        Me.txtQpisOfficeCode.Name = "txtQpisOfficeCode"
        Me.txtQpisOfficeCode.Size = New System.Drawing.Size(80, 28)
        Me.txtQpisOfficeCode.TabIndex = 105
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl6.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl6.Location = New System.Drawing.Point(102, 34)
        Me.TextInjecter1.SetMultiText(Me.LabelControl6, "병원별로 아이디가 부여됨. 누리케어 업체에 문의하여 아이디 부여받기")
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 17)
        Me.LabelControl6.TabIndex = 106
        Me.LabelControl6.Text = "아이디"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl7.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl7.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl7.Location = New System.Drawing.Point(10, 100)
        Me.TextInjecter1.SetMultiText(Me.LabelControl7, "2024부터 변동된 감염병 자동신고를 위한 자동신고 시스템 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  → 메뉴얼 필요시 『메뉴얼 다운로드』 클릭 ★")
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(217, 19)
        Me.LabelControl7.TabIndex = 107
        Me.LabelControl7.Text = "감염병 자동신고지원 시스템 연동"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl8.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl8.Location = New System.Drawing.Point(147, 138)
        Me.TextInjecter1.SetMultiText(Me.LabelControl8, Nothing)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(85, 17)
        Me.LabelControl8.TabIndex = 108
        Me.LabelControl8.Text = "토큰 key      :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl9.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl9.Location = New System.Drawing.Point(147, 167)
        Me.TextInjecter1.SetMultiText(Me.LabelControl9, Nothing)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(86, 17)
        Me.LabelControl9.TabIndex = 109
        Me.LabelControl9.Text = "토큰 암호key :"
        '
        'txtInfectToken
        '
        Me.txtInfectToken.Location = New System.Drawing.Point(242, 132)
        Me.TextInjecter1.SetMultiText(Me.txtInfectToken, Nothing)
        Me.txtInfectToken.Name = "txtInfectToken"
        Me.txtInfectToken.Size = New System.Drawing.Size(450, 28)
        Me.txtInfectToken.TabIndex = 110
        '
        'txtInfectTokenPW
        '
        Me.txtInfectTokenPW.Location = New System.Drawing.Point(242, 164)
        Me.TextInjecter1.SetMultiText(Me.txtInfectTokenPW, Nothing)
        Me.txtInfectTokenPW.Name = "txtInfectTokenPW"
        Me.txtInfectTokenPW.Size = New System.Drawing.Size(450, 28)
        Me.txtInfectTokenPW.TabIndex = 111
        '
        'btnRequestToken
        '
        Me.btnRequestToken.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRequestToken.Appearance.Options.UseFont = True
        Me.btnRequestToken.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRequestToken.ImageOptions.SvgImage = CType(resources.GetObject("btnRequestToken.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRequestToken.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.btnRequestToken.Location = New System.Drawing.Point(698, 134)
        Me.TextInjecter1.SetMultiText(Me.btnRequestToken, Nothing)
        Me.btnRequestToken.Name = "btnRequestToken"
        Me.btnRequestToken.Size = New System.Drawing.Size(75, 56)
        Me.btnRequestToken.TabIndex = 112
        Me.btnRequestToken.Text = "신청하기"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl10.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl10.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl10.Location = New System.Drawing.Point(19, 16)
        Me.TextInjecter1.SetMultiText(Me.LabelControl10, Nothing)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(158, 19)
        Me.LabelControl10.TabIndex = 113
        Me.LabelControl10.Text = "심평원 Agent연동 여부"
        '
        'chk한방추나요법
        '
        Me.chk한방추나요법.Location = New System.Drawing.Point(19, 79)
        Me.TextInjecter1.SetMultiText(Me.chk한방추나요법, "한방 진료실 추나요법 인증서 연동 허용 체크")
        Me.chk한방추나요법.Name = "chk한방추나요법"
        Me.chk한방추나요법.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk한방추나요법.Properties.Appearance.Options.UseFont = True
        Me.chk한방추나요법.Properties.Caption = "한방추나요법 연동"
        Me.chk한방추나요법.Size = New System.Drawing.Size(155, 22)
        Me.chk한방추나요법.TabIndex = 114
        '
        'chk일차의료만성질환
        '
        Me.chk일차의료만성질환.Location = New System.Drawing.Point(19, 108)
        Me.TextInjecter1.SetMultiText(Me.chk일차의료만성질환, Nothing)
        Me.chk일차의료만성질환.Name = "chk일차의료만성질환"
        Me.chk일차의료만성질환.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk일차의료만성질환.Properties.Appearance.Options.UseFont = True
        Me.chk일차의료만성질환.Properties.Caption = "일차의료 만성질환 시범사업 연동"
        Me.chk일차의료만성질환.Size = New System.Drawing.Size(240, 22)
        Me.chk일차의료만성질환.TabIndex = 115
        '
        'chk자동차보험
        '
        Me.chk자동차보험.Location = New System.Drawing.Point(19, 136)
        Me.TextInjecter1.SetMultiText(Me.chk자동차보험, Nothing)
        Me.chk자동차보험.Name = "chk자동차보험"
        Me.chk자동차보험.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk자동차보험.Properties.Appearance.Options.UseFont = True
        Me.chk자동차보험.Properties.Caption = "자동차보험(첩약) 연동"
        Me.chk자동차보험.Size = New System.Drawing.Size(240, 22)
        Me.chk자동차보험.TabIndex = 117
        '
        'chk심평원연동테스트
        '
        Me.chk심평원연동테스트.Location = New System.Drawing.Point(19, 50)
        Me.TextInjecter1.SetMultiText(Me.chk심평원연동테스트, "심평원연동테스트")
        Me.chk심평원연동테스트.Name = "chk심평원연동테스트"
        Me.chk심평원연동테스트.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk심평원연동테스트.Properties.Appearance.Options.UseFont = True
        Me.chk심평원연동테스트.Properties.Caption = "테스트"
        Me.chk심평원연동테스트.Size = New System.Drawing.Size(64, 22)
        Me.chk심평원연동테스트.TabIndex = 116
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 383)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl1, Nothing)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1112, 335)
        Me.GroupControl1.TabIndex = 129
        Me.GroupControl1.Text = "연동로그인 설정"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.pnlPDS)
        Me.Panel1.Controls.Add(Me.btnManual)
        Me.Panel1.Controls.Add(Me.cmbSaup)
        Me.Panel1.Controls.Add(Me.LabelControl11)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.LabelControl7)
        Me.Panel1.Controls.Add(Me.LabelControl8)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.LabelControl9)
        Me.Panel1.Controls.Add(Me.txtLoginUri)
        Me.Panel1.Controls.Add(Me.txtInfectToken)
        Me.Panel1.Controls.Add(Me.txtQpisUri)
        Me.Panel1.Controls.Add(Me.txtInfectTokenPW)
        Me.Panel1.Controls.Add(Me.chkQpis)
        Me.Panel1.Controls.Add(Me.btnRequestToken)
        Me.Panel1.Controls.Add(Me.txtQpisOfficeCode)
        Me.Panel1.Controls.Add(Me.LabelControl6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel1, Nothing)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1108, 304)
        Me.Panel1.TabIndex = 70
        '
        'pnlPDS
        '
        Me.pnlPDS.Controls.Add(Me.btnPDSMyCom)
        Me.pnlPDS.Controls.Add(Me.txtPDSip)
        Me.pnlPDS.Controls.Add(Me.LabelControl25)
        Me.pnlPDS.Controls.Add(Me.chkNoUse)
        Me.pnlPDS.Controls.Add(Me.cmbPDSComName)
        Me.pnlPDS.Controls.Add(Me.chkPDStest)
        Me.pnlPDS.Controls.Add(Me.txtPDSCertified2)
        Me.pnlPDS.Controls.Add(Me.LabelControl22)
        Me.pnlPDS.Controls.Add(Me.btnPDSadd)
        Me.pnlPDS.Controls.Add(Me.LabelControl21)
        Me.pnlPDS.Controls.Add(Me.txtPDSCertified)
        Me.pnlPDS.Controls.Add(Me.LabelControl23)
        Me.pnlPDS.Controls.Add(Me.cmbPDSSaup)
        Me.pnlPDS.Controls.Add(Me.LabelControl20)
        Me.pnlPDS.Controls.Add(Me.PanelControl1)
        Me.pnlPDS.Controls.Add(Me.LabelControl5)
        Me.pnlPDS.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlPDS.Location = New System.Drawing.Point(786, 0)
        Me.TextInjecter1.SetMultiText(Me.pnlPDS, Nothing)
        Me.pnlPDS.Name = "pnlPDS"
        Me.pnlPDS.Size = New System.Drawing.Size(322, 304)
        Me.pnlPDS.TabIndex = 120
        '
        'btnPDSMyCom
        '
        Me.btnPDSMyCom.Location = New System.Drawing.Point(74, 59)
        Me.TextInjecter1.SetMultiText(Me.btnPDSMyCom, Nothing)
        Me.btnPDSMyCom.Name = "btnPDSMyCom"
        Me.btnPDSMyCom.Size = New System.Drawing.Size(90, 23)
        Me.btnPDSMyCom.TabIndex = 610
        Me.btnPDSMyCom.Text = "내컴퓨터찾기"
        '
        'txtPDSip
        '
        Me.txtPDSip.EditValue = ""
        Me.txtPDSip.Location = New System.Drawing.Point(204, 88)
        Me.TextInjecter1.SetMultiText(Me.txtPDSip, Nothing)
        Me.txtPDSip.Name = "txtPDSip"
        Me.txtPDSip.Size = New System.Drawing.Size(103, 28)
        Me.txtPDSip.TabIndex = 609
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl25.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl25.Location = New System.Drawing.Point(174, 89)
        Me.TextInjecter1.SetMultiText(Me.LabelControl25, Nothing)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(20, 17)
        Me.LabelControl25.TabIndex = 608
        Me.LabelControl25.Text = "IP :"
        '
        'chkNoUse
        '
        Me.chkNoUse.Location = New System.Drawing.Point(8, 29)
        Me.TextInjecter1.SetMultiText(Me.chkNoUse, Nothing)
        Me.chkNoUse.Name = "chkNoUse"
        Me.chkNoUse.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoUse.Properties.Appearance.Options.UseFont = True
        Me.chkNoUse.Properties.Caption = "사용안함"
        Me.chkNoUse.Size = New System.Drawing.Size(74, 22)
        Me.chkNoUse.TabIndex = 607
        '
        'cmbPDSComName
        '
        Me.cmbPDSComName.Location = New System.Drawing.Point(74, 88)
        Me.TextInjecter1.SetMultiText(Me.cmbPDSComName, Nothing)
        Me.cmbPDSComName.Name = "cmbPDSComName"
        Me.cmbPDSComName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPDSComName.Size = New System.Drawing.Size(93, 28)
        Me.cmbPDSComName.TabIndex = 606
        '
        'chkPDStest
        '
        Me.chkPDStest.Location = New System.Drawing.Point(95, 29)
        Me.TextInjecter1.SetMultiText(Me.chkPDStest, Nothing)
        Me.chkPDStest.Name = "chkPDStest"
        Me.chkPDStest.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPDStest.Properties.Appearance.Options.UseFont = True
        Me.chkPDStest.Properties.Caption = "테스트 연동"
        Me.chkPDStest.Size = New System.Drawing.Size(94, 22)
        Me.chkPDStest.TabIndex = 605
        Me.chkPDStest.Visible = False
        '
        'txtPDSCertified2
        '
        '
        '
        '
        Me.txtPDSCertified2.Border.Class = "TextBoxBorder"
        Me.txtPDSCertified2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPDSCertified2.Location = New System.Drawing.Point(74, 167)
        Me.txtPDSCertified2.MaxLength = 999999
        Me.txtPDSCertified2.Multiline = True
        Me.TextInjecter1.SetMultiText(Me.txtPDSCertified2, Nothing)
        Me.txtPDSCertified2.Name = "txtPDSCertified2"
        Me.txtPDSCertified2.PreventEnterBeep = True
        Me.txtPDSCertified2.Size = New System.Drawing.Size(234, 44)
        Me.txtPDSCertified2.TabIndex = 603
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl22.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl22.Location = New System.Drawing.Point(8, 166)
        Me.TextInjecter1.SetMultiText(Me.LabelControl22, Nothing)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(60, 17)
        Me.LabelControl22.TabIndex = 510
        Me.LabelControl22.Text = "암호화키 :"
        '
        'btnPDSadd
        '
        Me.btnPDSadd.ImageOptions.Image = CType(resources.GetObject("btnPDSadd.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPDSadd.Location = New System.Drawing.Point(6, 201)
        Me.TextInjecter1.SetMultiText(Me.btnPDSadd, Nothing)
        Me.btnPDSadd.Name = "btnPDSadd"
        Me.btnPDSadd.Size = New System.Drawing.Size(51, 21)
        Me.btnPDSadd.TabIndex = 604
        Me.btnPDSadd.Text = "추가"
        Me.btnPDSadd.Visible = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl21.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl21.Location = New System.Drawing.Point(8, 89)
        Me.TextInjecter1.SetMultiText(Me.LabelControl21, Nothing)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(60, 17)
        Me.LabelControl21.TabIndex = 507
        Me.LabelControl21.Text = "컴퓨터명 :"
        '
        'txtPDSCertified
        '
        '
        '
        '
        Me.txtPDSCertified.Border.Class = "TextBoxBorder"
        Me.txtPDSCertified.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPDSCertified.Location = New System.Drawing.Point(74, 118)
        Me.txtPDSCertified.MaxLength = 999999
        Me.txtPDSCertified.Multiline = True
        Me.TextInjecter1.SetMultiText(Me.txtPDSCertified, Nothing)
        Me.txtPDSCertified.Name = "txtPDSCertified"
        Me.txtPDSCertified.PreventEnterBeep = True
        Me.txtPDSCertified.Size = New System.Drawing.Size(233, 44)
        Me.txtPDSCertified.TabIndex = 602
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl23.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl23.Location = New System.Drawing.Point(21, 118)
        Me.TextInjecter1.SetMultiText(Me.LabelControl23, Nothing)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(47, 17)
        Me.LabelControl23.TabIndex = 505
        Me.LabelControl23.Text = "인증키 :"
        '
        'cmbPDSSaup
        '
        Me.cmbPDSSaup.Location = New System.Drawing.Point(248, 28)
        Me.TextInjecter1.SetMultiText(Me.cmbPDSSaup, Nothing)
        Me.cmbPDSSaup.Name = "cmbPDSSaup"
        Me.cmbPDSSaup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPDSSaup.Size = New System.Drawing.Size(54, 28)
        Me.cmbPDSSaup.TabIndex = 600
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl20.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl20.Location = New System.Drawing.Point(195, 31)
        Me.TextInjecter1.SetMultiText(Me.LabelControl20, Nothing)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(47, 17)
        Me.LabelControl20.TabIndex = 503
        Me.LabelControl20.Text = "사업자 :"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.sprPDS)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 229)
        Me.TextInjecter1.SetMultiText(Me.PanelControl1, Nothing)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(322, 75)
        Me.PanelControl1.TabIndex = 502
        '
        'sprPDS
        '
        Me.sprPDS.AccessibleDescription = "sprPDS, Sheet1, Row 0, Column 0"
        Me.sprPDS.ContextMenuStrip = Me.CMSpds
        Me.sprPDS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprPDS.Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprPDS.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprPDS.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprPDS.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprPDS.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprPDS.Location = New System.Drawing.Point(0, 0)
        Me.TextInjecter1.SetMultiText(Me.sprPDS, Nothing)
        Me.sprPDS.Name = "sprPDS"
        Me.sprPDS.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPDS_Sheet1})
        Me.sprPDS.Size = New System.Drawing.Size(322, 75)
        Me.sprPDS.TabIndex = 0
        Me.sprPDS.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprPDS.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprPDS.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'CMSpds
        '
        Me.CMSpds.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.해당사업자연동삭제ToolStripMenuItem})
        Me.TextInjecter1.SetMultiText(Me.CMSpds, Nothing)
        Me.CMSpds.Name = "CMSpds"
        Me.CMSpds.Size = New System.Drawing.Size(187, 26)
        '
        '해당사업자연동삭제ToolStripMenuItem
        '
        Me.해당사업자연동삭제ToolStripMenuItem.Name = "해당사업자연동삭제ToolStripMenuItem"
        Me.해당사업자연동삭제ToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.해당사업자연동삭제ToolStripMenuItem.Text = "해당사업자 연동삭제"
        '
        'sprPDS_Sheet1
        '
        Me.sprPDS_Sheet1.Reset()
        Me.sprPDS_Sheet1.SheetName = "Sheet1"
        Me.sprPDS_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPDS_Sheet1.ColumnCount = 6
        Me.sprPDS_Sheet1.RowCount = 1
        Me.sprPDS_Sheet1.ColumnFooter.Columns.Default.Width = 72.0!
        Me.sprPDS_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprPDS_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprPDS_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprPDS_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPDS_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        Me.sprPDS_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = False
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "사"
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = False
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "컴퓨터명"
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 2).Locked = False
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "IP주소"
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 3).Locked = False
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "인증키"
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "암호화키"
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprPDS_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "test"
        Me.sprPDS_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprPDS_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprPDS_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprPDS_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPDS_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        Me.sprPDS_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Default.Width = 72.0!
        Me.sprPDS_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprPDS_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Get(0).Label = "사"
        Me.sprPDS_Sheet1.Columns.Get(0).Tag = "사업자"
        Me.sprPDS_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Get(0).Width = 27.0!
        Me.sprPDS_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprPDS_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPDS_Sheet1.Columns.Get(1).Label = "컴퓨터명"
        Me.sprPDS_Sheet1.Columns.Get(1).Tag = "컴퓨터명"
        Me.sprPDS_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprPDS_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Get(2).Label = "IP주소"
        Me.sprPDS_Sheet1.Columns.Get(2).Tag = "IP주소"
        Me.sprPDS_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Get(2).Width = 90.0!
        Me.sprPDS_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprPDS_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPDS_Sheet1.Columns.Get(3).Label = "인증키"
        Me.sprPDS_Sheet1.Columns.Get(3).Tag = "인증키"
        Me.sprPDS_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Get(3).Width = 422.0!
        Me.sprPDS_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPDS_Sheet1.Columns.Get(4).Label = "암호화키"
        Me.sprPDS_Sheet1.Columns.Get(4).Tag = "암호화키"
        Me.sprPDS_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Get(4).Width = 419.0!
        Me.sprPDS_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprPDS_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Get(5).Label = "test"
        Me.sprPDS_Sheet1.Columns.Get(5).Tag = "test"
        Me.sprPDS_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.Columns.Get(5).Width = 35.0!
        Me.sprPDS_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.DefaultStyle.Locked = False
        Me.sprPDS_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprPDS_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprPDS_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprPDS_Sheet1.Protect = True
        Me.sprPDS_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprPDS_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprPDS_Sheet1.Rows.Default.Height = 26.0!
        Me.sprPDS_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprPDS_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprPDS_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPDS_Sheet1.SheetCornerStyle.Locked = False
        Me.sprPDS_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPDS_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl5.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl5.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl5.Location = New System.Drawing.Point(6, 8)
        Me.TextInjecter1.SetMultiText(Me.LabelControl5, "2024년 6월14일부터 펜타닐 관련 처방시 의무적으로 해야하는 투약내역조회를 위한 연동에 " &
        "필요한 인증설정")
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(222, 19)
        Me.LabelControl5.TabIndex = 117
        Me.LabelControl5.Text = "마약류 투약내역조회(의쇼망) 연동"
        '
        'btnManual
        '
        Me.btnManual.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.btnManual.Appearance.Options.UseFont = True
        Me.btnManual.ImageOptions.Image = My.Resources.Resources.download_16x16
        Me.btnManual.Location = New System.Drawing.Point(243, 99)
        Me.btnManual.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.btnManual.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.btnManual, Nothing)
        Me.btnManual.Name = "btnManual"
        Me.btnManual.Size = New System.Drawing.Size(118, 22)
        Me.btnManual.TabIndex = 116
        Me.btnManual.Text = "메뉴얼 다운로드"
        '
        'cmbSaup
        '
        Me.cmbSaup.Location = New System.Drawing.Point(70, 149)
        Me.TextInjecter1.SetMultiText(Me.cmbSaup, Nothing)
        Me.cmbSaup.Name = "cmbSaup"
        Me.cmbSaup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSaup.Size = New System.Drawing.Size(59, 28)
        Me.cmbSaup.TabIndex = 115
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl11.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl11.Location = New System.Drawing.Point(16, 154)
        Me.TextInjecter1.SetMultiText(Me.LabelControl11, Nothing)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(47, 17)
        Me.LabelControl11.TabIndex = 114
        Me.LabelControl11.Text = "사업자 :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl3.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl3.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl3.Location = New System.Drawing.Point(10, 7)
        Me.TextInjecter1.SetMultiText(Me.LabelControl3, "환자안전 사고보고 연동 기능" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " - 가나병원, 다라병원, 마바병원 누리케어")
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(204, 19)
        Me.LabelControl3.TabIndex = 113
        Me.LabelControl3.Text = "큐피스 환자안전 사고보고 연동"
        '
        'chkKHealthUse
        '
        Me.chkKHealthUse.Location = New System.Drawing.Point(281, 35)
        Me.TextInjecter1.SetMultiText(Me.chkKHealthUse, Nothing)
        Me.chkKHealthUse.Name = "chkKHealthUse"
        Me.chkKHealthUse.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkKHealthUse.Properties.Appearance.Options.UseFont = True
        Me.chkKHealthUse.Properties.Caption = "사용여부"
        Me.chkKHealthUse.Size = New System.Drawing.Size(86, 22)
        Me.chkKHealthUse.TabIndex = 1
        '
        'chkKHealth_ReConsent
        '
        Me.chkKHealth_ReConsent.Location = New System.Drawing.Point(281, 64)
        Me.TextInjecter1.SetMultiText(Me.chkKHealth_ReConsent, Nothing)
        Me.chkKHealth_ReConsent.Name = "chkKHealth_ReConsent"
        Me.chkKHealth_ReConsent.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkKHealth_ReConsent.Properties.Appearance.Options.UseFont = True
        Me.chkKHealth_ReConsent.Properties.Caption = "개인정보재동의"
        Me.chkKHealth_ReConsent.Size = New System.Drawing.Size(190, 22)
        Me.chkKHealth_ReConsent.TabIndex = 3
        '
        'btnStartKHealth
        '
        Me.btnStartKHealth.Location = New System.Drawing.Point(376, 36)
        Me.TextInjecter1.SetMultiText(Me.btnStartKHealth, Nothing)
        Me.btnStartKHealth.Name = "btnStartKHealth"
        Me.btnStartKHealth.Size = New System.Drawing.Size(126, 21)
        Me.btnStartKHealth.TabIndex = 2
        Me.btnStartKHealth.Text = "K-Health 데몬 실행"
        '
        'grpB2N
        '
        Me.grpB2N.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpB2N.Appearance.Options.UseFont = True
        Me.grpB2N.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.grpB2N.ImageOptions.SvgImage = CType(resources.GetObject("grpB2N.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.grpB2N.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.grpB2N.Location = New System.Drawing.Point(16, 13)
        Me.TextInjecter1.SetMultiText(Me.grpB2N, "사아요양병원 데이터연동 기능사용")
        Me.grpB2N.Name = "grpB2N"
        Me.grpB2N.Size = New System.Drawing.Size(134, 19)
        Me.grpB2N.TabIndex = 101
        Me.grpB2N.Text = "B2N연동 기능 사용"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl2.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl2.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl2.Location = New System.Drawing.Point(281, 13)
        Me.TextInjecter1.SetMultiText(Me.LabelControl2, Nothing)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(69, 19)
        Me.LabelControl2.TabIndex = 101
        Me.LabelControl2.Text = "KHealth"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.pnlCsMedi)
        Me.Panel4.Controls.Add(Me.pnl진료정보교류사업)
        Me.Panel4.Controls.Add(Me.chkNotAI)
        Me.Panel4.Controls.Add(Me.LabelControl26)
        Me.Panel4.Controls.Add(Me.chkUseTClick)
        Me.Panel4.Controls.Add(Me.LabelControl24)
        Me.Panel4.Controls.Add(Me.txtSocketDaemon)
        Me.Panel4.Controls.Add(Me.pnl신장계혈압계연동)
        Me.Panel4.Controls.Add(Me.pnlDUR)
        Me.Panel4.Controls.Add(Me.Pnl심평원Agent)
        Me.Panel4.Controls.Add(Me.LabelControl4)
        Me.Panel4.Controls.Add(Me.chkConsultDB)
        Me.Panel4.Controls.Add(Me.chkKHealthUse)
        Me.Panel4.Controls.Add(Me.LabelX5)
        Me.Panel4.Controls.Add(Me.chkUseB2N)
        Me.Panel4.Controls.Add(Me.txtConsultDBComName)
        Me.Panel4.Controls.Add(Me.chkKHealth_ReConsent)
        Me.Panel4.Controls.Add(Me.btnStartKHealth)
        Me.Panel4.Controls.Add(Me.chkPrev3Months)
        Me.Panel4.Controls.Add(Me.LabelControl2)
        Me.Panel4.Controls.Add(Me.grpB2N)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1108, 343)
        Me.Panel4.TabIndex = 70
        '
        'pnlCsMedi
        '
        Me.pnlCsMedi.Controls.Add(Me.txtCsMediKey)
        Me.pnlCsMedi.Controls.Add(Me.LabelControl28)
        Me.pnlCsMedi.Location = New System.Drawing.Point(265, 264)
        Me.TextInjecter1.SetMultiText(Me.pnlCsMedi, Nothing)
        Me.pnlCsMedi.Name = "pnlCsMedi"
        Me.pnlCsMedi.Size = New System.Drawing.Size(517, 76)
        Me.pnlCsMedi.TabIndex = 128
        '
        'txtCsMediKey
        '
        Me.txtCsMediKey.Location = New System.Drawing.Point(16, 36)
        Me.TextInjecter1.SetMultiText(Me.txtCsMediKey, Nothing)
        Me.txtCsMediKey.Name = "txtCsMediKey"
        Me.txtCsMediKey.Properties.LookAndFeel.SkinName = "WXI"
        Me.txtCsMediKey.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCsMediKey.Size = New System.Drawing.Size(494, 28)
        Me.txtCsMediKey.TabIndex = 128
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl28.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl28.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl28.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl28.Location = New System.Drawing.Point(16, 11)
        Me.TextInjecter1.SetMultiText(Me.LabelControl28, "CsMedi 연동을 위한 인증키 입니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. CsMEdi 회원가입 후 연동관련에서 인증키를 발급받으실 수 있습니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. 발급받은 인증키를 TEXT 상자에 입력 해주세요.")
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(141, 19)
        Me.LabelControl28.TabIndex = 127
        Me.LabelControl28.Text = "CsMedi 연동 인증키"
        '
        'pnl진료정보교류사업
        '
        Me.pnl진료정보교류사업.Controls.Add(Me.chk상종구조전환사업참여)
        Me.pnl진료정보교류사업.Controls.Add(Me.LabelControl27)
        Me.pnl진료정보교류사업.Enabled = False
        Me.pnl진료정보교류사업.Location = New System.Drawing.Point(265, 180)
        Me.TextInjecter1.SetMultiText(Me.pnl진료정보교류사업, Nothing)
        Me.pnl진료정보교류사업.Name = "pnl진료정보교류사업"
        Me.pnl진료정보교류사업.Size = New System.Drawing.Size(245, 81)
        Me.pnl진료정보교류사업.TabIndex = 126
        '
        'chk상종구조전환사업참여
        '
        Me.chk상종구조전환사업참여.Location = New System.Drawing.Point(19, 50)
        Me.TextInjecter1.SetMultiText(Me.chk상종구조전환사업참여, "심평원DUR출생신고")
        Me.chk상종구조전환사업참여.Name = "chk상종구조전환사업참여"
        Me.chk상종구조전환사업참여.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk상종구조전환사업참여.Properties.Appearance.Options.UseFont = True
        Me.chk상종구조전환사업참여.Properties.Caption = "상급종합 구조전환사업 참여"
        Me.chk상종구조전환사업참여.Size = New System.Drawing.Size(205, 22)
        Me.chk상종구조전환사업참여.TabIndex = 116
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl27.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl27.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl27.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl27.Location = New System.Drawing.Point(19, 16)
        Me.TextInjecter1.SetMultiText(Me.LabelControl27, Nothing)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl27.TabIndex = 113
        Me.LabelControl27.Text = "진료정보교류사업"
        '
        'chkNotAI
        '
        Me.chkNotAI.Location = New System.Drawing.Point(29, 269)
        Me.TextInjecter1.SetMultiText(Me.chkNotAI, "AI가 추천해주는 상병 기능 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "체크시 사용 안함")
        Me.chkNotAI.Name = "chkNotAI"
        Me.chkNotAI.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkNotAI.Properties.Appearance.Options.UseFont = True
        Me.chkNotAI.Properties.Caption = "AI 추천 사용안함"
        Me.chkNotAI.Properties.LookAndFeel.SkinName = "WXI"
        Me.chkNotAI.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkNotAI.Size = New System.Drawing.Size(160, 22)
        Me.chkNotAI.TabIndex = 125
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl26.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl26.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl26.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl26.Location = New System.Drawing.Point(15, 242)
        Me.TextInjecter1.SetMultiText(Me.LabelControl26, Nothing)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(33, 19)
        Me.LabelControl26.TabIndex = 124
        Me.LabelControl26.Text = "AI"
        '
        'chkUseTClick
        '
        Me.chkUseTClick.Location = New System.Drawing.Point(126, 210)
        Me.TextInjecter1.SetMultiText(Me.chkUseTClick, "tClick 사용 시 체크하세요." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "진료실, 병동에서 T노트 버튼이 보입니다.")
        Me.chkUseTClick.Name = "chkUseTClick"
        Me.chkUseTClick.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkUseTClick.Properties.Appearance.Options.UseFont = True
        Me.chkUseTClick.Properties.Caption = "tClick 사용"
        Me.chkUseTClick.Size = New System.Drawing.Size(103, 22)
        Me.chkUseTClick.TabIndex = 123
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl24.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl24.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl24.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl24.Location = New System.Drawing.Point(16, 183)
        Me.TextInjecter1.SetMultiText(Me.LabelControl24, "클릭 데스크, Web 문진표, Web App 사용시 설정")
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(108, 19)
        Me.LabelControl24.TabIndex = 121
        Me.LabelControl24.Text = "클릭 소켓 데몬"
        '
        'txtSocketDaemon
        '
        '
        '
        '
        Me.txtSocketDaemon.Border.Class = "TextBoxBorder"
        Me.txtSocketDaemon.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSocketDaemon.Location = New System.Drawing.Point(29, 211)
        Me.TextInjecter1.SetMultiText(Me.txtSocketDaemon, Nothing)
        Me.txtSocketDaemon.Name = "txtSocketDaemon"
        Me.txtSocketDaemon.PreventEnterBeep = True
        Me.txtSocketDaemon.Size = New System.Drawing.Size(86, 22)
        Me.txtSocketDaemon.TabIndex = 122
        '
        'pnl신장계혈압계연동
        '
        Me.pnl신장계혈압계연동.Controls.Add(Me.pnl혈압계연동)
        Me.pnl신장계혈압계연동.Controls.Add(Me.chk신장계혈압계연동)
        Me.pnl신장계혈압계연동.Controls.Add(Me.LabelControl13)
        Me.pnl신장계혈압계연동.Location = New System.Drawing.Point(791, 8)
        Me.TextInjecter1.SetMultiText(Me.pnl신장계혈압계연동, Nothing)
        Me.pnl신장계혈압계연동.Name = "pnl신장계혈압계연동"
        Me.pnl신장계혈압계연동.Size = New System.Drawing.Size(294, 270)
        Me.pnl신장계혈압계연동.TabIndex = 120
        '
        'pnl혈압계연동
        '
        Me.pnl혈압계연동.Controls.Add(Me.cmbBMI)
        Me.pnl혈압계연동.Controls.Add(Me.LabelControl19)
        Me.pnl혈압계연동.Controls.Add(Me.cmb체중)
        Me.pnl혈압계연동.Controls.Add(Me.LabelControl18)
        Me.pnl혈압계연동.Controls.Add(Me.cmb신장)
        Me.pnl혈압계연동.Controls.Add(Me.LabelControl17)
        Me.pnl혈압계연동.Controls.Add(Me.cmb맥박)
        Me.pnl혈압계연동.Controls.Add(Me.LabelControl16)
        Me.pnl혈압계연동.Controls.Add(Me.LabelControl15)
        Me.pnl혈압계연동.Controls.Add(Me.cmb혈압1)
        Me.pnl혈압계연동.Controls.Add(Me.cmb혈압2)
        Me.pnl혈압계연동.Controls.Add(Me.LabelControl14)
        Me.pnl혈압계연동.Controls.Add(Me.cmb연동업체)
        Me.pnl혈압계연동.Enabled = False
        Me.pnl혈압계연동.Location = New System.Drawing.Point(5, 77)
        Me.TextInjecter1.SetMultiText(Me.pnl혈압계연동, Nothing)
        Me.pnl혈압계연동.Name = "pnl혈압계연동"
        Me.pnl혈압계연동.Size = New System.Drawing.Size(283, 188)
        Me.pnl혈압계연동.TabIndex = 121
        '
        'cmbBMI
        '
        Me.cmbBMI.Location = New System.Drawing.Point(70, 153)
        Me.TextInjecter1.SetMultiText(Me.cmbBMI, Nothing)
        Me.cmbBMI.Name = "cmbBMI"
        Me.cmbBMI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBMI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBMI.Size = New System.Drawing.Size(86, 28)
        Me.cmbBMI.TabIndex = 112
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl19.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl19.Location = New System.Drawing.Point(12, 153)
        Me.TextInjecter1.SetMultiText(Me.LabelControl19, "")
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(51, 17)
        Me.LabelControl19.TabIndex = 111
        Me.LabelControl19.Text = "BMI설정"
        '
        'cmb체중
        '
        Me.cmb체중.Location = New System.Drawing.Point(70, 124)
        Me.TextInjecter1.SetMultiText(Me.cmb체중, Nothing)
        Me.cmb체중.Name = "cmb체중"
        Me.cmb체중.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb체중.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb체중.Size = New System.Drawing.Size(86, 28)
        Me.cmb체중.TabIndex = 110
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl18.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl18.Location = New System.Drawing.Point(12, 124)
        Me.TextInjecter1.SetMultiText(Me.LabelControl18, "")
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(52, 17)
        Me.LabelControl18.TabIndex = 109
        Me.LabelControl18.Text = "체중설정"
        '
        'cmb신장
        '
        Me.cmb신장.Location = New System.Drawing.Point(70, 95)
        Me.TextInjecter1.SetMultiText(Me.cmb신장, Nothing)
        Me.cmb신장.Name = "cmb신장"
        Me.cmb신장.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb신장.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb신장.Size = New System.Drawing.Size(86, 28)
        Me.cmb신장.TabIndex = 108
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl17.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl17.Location = New System.Drawing.Point(12, 95)
        Me.TextInjecter1.SetMultiText(Me.LabelControl17, "")
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(52, 17)
        Me.LabelControl17.TabIndex = 107
        Me.LabelControl17.Text = "신장설정"
        '
        'cmb맥박
        '
        Me.cmb맥박.Location = New System.Drawing.Point(70, 66)
        Me.TextInjecter1.SetMultiText(Me.cmb맥박, Nothing)
        Me.cmb맥박.Name = "cmb맥박"
        Me.cmb맥박.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb맥박.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb맥박.Size = New System.Drawing.Size(86, 28)
        Me.cmb맥박.TabIndex = 106
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl16.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl16.Location = New System.Drawing.Point(12, 66)
        Me.TextInjecter1.SetMultiText(Me.LabelControl16, "")
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(52, 17)
        Me.LabelControl16.TabIndex = 105
        Me.LabelControl16.Text = "맥박설정"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl15.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl15.Location = New System.Drawing.Point(12, 37)
        Me.TextInjecter1.SetMultiText(Me.LabelControl15, "")
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(52, 17)
        Me.LabelControl15.TabIndex = 102
        Me.LabelControl15.Text = "혈압설정"
        '
        'cmb혈압1
        '
        Me.cmb혈압1.Location = New System.Drawing.Point(70, 37)
        Me.TextInjecter1.SetMultiText(Me.cmb혈압1, Nothing)
        Me.cmb혈압1.Name = "cmb혈압1"
        Me.cmb혈압1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb혈압1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb혈압1.Size = New System.Drawing.Size(86, 28)
        Me.cmb혈압1.TabIndex = 103
        '
        'cmb혈압2
        '
        Me.cmb혈압2.Location = New System.Drawing.Point(159, 37)
        Me.TextInjecter1.SetMultiText(Me.cmb혈압2, Nothing)
        Me.cmb혈압2.Name = "cmb혈압2"
        Me.cmb혈압2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb혈압2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb혈압2.Size = New System.Drawing.Size(86, 28)
        Me.cmb혈압2.TabIndex = 104
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl14.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl14.Location = New System.Drawing.Point(12, 8)
        Me.TextInjecter1.SetMultiText(Me.LabelControl14, "")
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(52, 17)
        Me.LabelControl14.TabIndex = 100
        Me.LabelControl14.Text = "연동업체"
        '
        'cmb연동업체
        '
        Me.cmb연동업체.Location = New System.Drawing.Point(70, 8)
        Me.TextInjecter1.SetMultiText(Me.cmb연동업체, Nothing)
        Me.cmb연동업체.Name = "cmb연동업체"
        Me.cmb연동업체.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmb연동업체.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmb연동업체.Size = New System.Drawing.Size(111, 28)
        Me.cmb연동업체.TabIndex = 101
        '
        'chk신장계혈압계연동
        '
        Me.chk신장계혈압계연동.Location = New System.Drawing.Point(19, 50)
        Me.TextInjecter1.SetMultiText(Me.chk신장계혈압계연동, "심평원DUR출생신고")
        Me.chk신장계혈압계연동.Name = "chk신장계혈압계연동"
        Me.chk신장계혈압계연동.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk신장계혈압계연동.Properties.Appearance.Options.UseFont = True
        Me.chk신장계혈압계연동.Properties.Caption = "사용"
        Me.chk신장계혈압계연동.Size = New System.Drawing.Size(160, 22)
        Me.chk신장계혈압계연동.TabIndex = 116
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl13.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl13.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl13.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl13.Location = New System.Drawing.Point(19, 16)
        Me.TextInjecter1.SetMultiText(Me.LabelControl13, Nothing)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(132, 19)
        Me.LabelControl13.TabIndex = 113
        Me.LabelControl13.Text = "신장계,혈압계 연동"
        '
        'pnlDUR
        '
        Me.pnlDUR.Controls.Add(Me.chkDUR_출생신고)
        Me.pnlDUR.Controls.Add(Me.LabelControl12)
        Me.pnlDUR.Enabled = False
        Me.pnlDUR.Location = New System.Drawing.Point(263, 91)
        Me.TextInjecter1.SetMultiText(Me.pnlDUR, Nothing)
        Me.pnlDUR.Name = "pnlDUR"
        Me.pnlDUR.Size = New System.Drawing.Size(245, 81)
        Me.pnlDUR.TabIndex = 119
        '
        'chkDUR_출생신고
        '
        Me.chkDUR_출생신고.Location = New System.Drawing.Point(19, 50)
        Me.TextInjecter1.SetMultiText(Me.chkDUR_출생신고, "심평원DUR출생신고")
        Me.chkDUR_출생신고.Name = "chkDUR_출생신고"
        Me.chkDUR_출생신고.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkDUR_출생신고.Properties.Appearance.Options.UseFont = True
        Me.chkDUR_출생신고.Properties.Caption = "출생신고시범사업"
        Me.chkDUR_출생신고.Size = New System.Drawing.Size(160, 22)
        Me.chkDUR_출생신고.TabIndex = 116
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl12.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl12.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl12.Location = New System.Drawing.Point(19, 16)
        Me.TextInjecter1.SetMultiText(Me.LabelControl12, Nothing)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(123, 19)
        Me.LabelControl12.TabIndex = 113
        Me.LabelControl12.Text = "심평원 DUR 연동"
        '
        'Pnl심평원Agent
        '
        Me.Pnl심평원Agent.Controls.Add(Me.chk진료의뢰회송시범사업)
        Me.Pnl심평원Agent.Controls.Add(Me.chk출생통보연동)
        Me.Pnl심평원Agent.Controls.Add(Me.chkUseHerbs)
        Me.Pnl심평원Agent.Controls.Add(Me.chk자동차보험)
        Me.Pnl심평원Agent.Controls.Add(Me.chk심평원연동테스트)
        Me.Pnl심평원Agent.Controls.Add(Me.chk한방추나요법)
        Me.Pnl심평원Agent.Controls.Add(Me.LabelControl10)
        Me.Pnl심평원Agent.Controls.Add(Me.chk일차의료만성질환)
        Me.Pnl심평원Agent.Enabled = False
        Me.Pnl심평원Agent.Location = New System.Drawing.Point(516, 8)
        Me.TextInjecter1.SetMultiText(Me.Pnl심평원Agent, Nothing)
        Me.Pnl심평원Agent.Name = "Pnl심평원Agent"
        Me.Pnl심평원Agent.Size = New System.Drawing.Size(265, 253)
        Me.Pnl심평원Agent.TabIndex = 118
        '
        'chk진료의뢰회송시범사업
        '
        Me.chk진료의뢰회송시범사업.Location = New System.Drawing.Point(19, 221)
        Me.TextInjecter1.SetMultiText(Me.chk진료의뢰회송시범사업, "AI가 추천해주는 상병 기능 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "체크시 사용 안함")
        Me.chk진료의뢰회송시범사업.Name = "chk진료의뢰회송시범사업"
        Me.chk진료의뢰회송시범사업.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk진료의뢰회송시범사업.Properties.Appearance.Options.UseFont = True
        Me.chk진료의뢰회송시범사업.Properties.Caption = "진료의뢰,회송 시범사업"
        Me.chk진료의뢰회송시범사업.Properties.LookAndFeel.SkinName = "WXI"
        Me.chk진료의뢰회송시범사업.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chk진료의뢰회송시범사업.Size = New System.Drawing.Size(181, 22)
        Me.chk진료의뢰회송시범사업.TabIndex = 126
        '
        'chk출생통보연동
        '
        Me.chk출생통보연동.Location = New System.Drawing.Point(19, 192)
        Me.TextInjecter1.SetMultiText(Me.chk출생통보연동, Nothing)
        Me.chk출생통보연동.Name = "chk출생통보연동"
        Me.chk출생통보연동.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chk출생통보연동.Properties.Appearance.Options.UseFont = True
        Me.chk출생통보연동.Properties.Caption = "출생통보연동"
        Me.chk출생통보연동.Size = New System.Drawing.Size(240, 22)
        Me.chk출생통보연동.TabIndex = 119
        '
        'chkUseHerbs
        '
        Me.chkUseHerbs.Location = New System.Drawing.Point(19, 164)
        Me.TextInjecter1.SetMultiText(Me.chkUseHerbs, Nothing)
        Me.chkUseHerbs.Name = "chkUseHerbs"
        Me.chkUseHerbs.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkUseHerbs.Properties.Appearance.Options.UseFont = True
        Me.chkUseHerbs.Properties.Caption = "건강보험 첩약 시범사업"
        Me.chkUseHerbs.Size = New System.Drawing.Size(240, 22)
        Me.chkUseHerbs.TabIndex = 118
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl4.ImageOptions.SvgImage = CType(resources.GetObject("LabelControl4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LabelControl4.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl4.Location = New System.Drawing.Point(14, 106)
        Me.TextInjecter1.SetMultiText(Me.LabelControl4, "데이터베이스 이름 : consultDB, 가나병원… ")
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(147, 19)
        Me.LabelControl4.TabIndex = 113
        Me.LabelControl4.Text = "ConsultDB 사용 여부"
        '
        'chkConsultDB
        '
        Me.chkConsultDB.AutoSize = True
        Me.chkConsultDB.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkConsultDB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkConsultDB.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkConsultDB.Location = New System.Drawing.Point(29, 131)
        Me.TextInjecter1.SetMultiText(Me.chkConsultDB, Nothing)
        Me.chkConsultDB.Name = "chkConsultDB"
        Me.chkConsultDB.Size = New System.Drawing.Size(54, 21)
        Me.chkConsultDB.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.chkConsultDB.TabIndex = 102
        Me.chkConsultDB.Text = "사용"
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
        Me.LabelX5.Location = New System.Drawing.Point(86, 131)
        Me.TextInjecter1.SetMultiText(Me.LabelX5, Nothing)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(73, 21)
        Me.LabelX5.Symbol = Global.Microsoft.VisualBasic.ChrW(61604)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 103
        Me.LabelX5.Text = "데몬PC"
        '
        'txtConsultDBComName
        '
        '
        '
        '
        Me.txtConsultDBComName.Border.Class = "TextBoxBorder"
        Me.txtConsultDBComName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtConsultDBComName.Location = New System.Drawing.Point(165, 131)
        Me.TextInjecter1.SetMultiText(Me.txtConsultDBComName, Nothing)
        Me.txtConsultDBComName.Name = "txtConsultDBComName"
        Me.txtConsultDBComName.PreventEnterBeep = True
        Me.txtConsultDBComName.Size = New System.Drawing.Size(86, 22)
        Me.txtConsultDBComName.TabIndex = 104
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
        Me.GroupControl2.Size = New System.Drawing.Size(1112, 374)
        Me.GroupControl2.TabIndex = 128
        Me.GroupControl2.Text = "연동기능 설정"
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 733)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(1218, 0)
        Me.TextView1.TabIndex = 130
        '
        'ContextMenuStrip1
        '
        Me.TextInjecter1.SetMultiText(Me.ContextMenuStrip1, Nothing)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'userMS_연동관련
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "userMS_연동관련"
        Me.Size = New System.Drawing.Size(1218, 733)
        CType(Me.txtLoginUri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQpisUri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseB2N.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrev3Months.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkQpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQpisOfficeCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInfectToken.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInfectTokenPW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk한방추나요법.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk일차의료만성질환.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk자동차보험.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk심평원연동테스트.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlPDS.ResumeLayout(False)
        Me.pnlPDS.PerformLayout()
        CType(Me.txtPDSip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoUse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPDSComName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPDStest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPDSSaup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.sprPDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSpds.ResumeLayout(False)
        CType(Me.sprPDS_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSaup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKHealthUse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKHealth_ReConsent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.pnlCsMedi.ResumeLayout(False)
        Me.pnlCsMedi.PerformLayout()
        CType(Me.txtCsMediKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl진료정보교류사업.ResumeLayout(False)
        Me.pnl진료정보교류사업.PerformLayout()
        CType(Me.chk상종구조전환사업참여.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNotAI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseTClick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl신장계혈압계연동.ResumeLayout(False)
        Me.pnl신장계혈압계연동.PerformLayout()
        Me.pnl혈압계연동.ResumeLayout(False)
        Me.pnl혈압계연동.PerformLayout()
        CType(Me.cmbBMI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb체중.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb신장.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb맥박.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb혈압1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb혈압2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb연동업체.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk신장계혈압계연동.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDUR.ResumeLayout(False)
        Me.pnlDUR.PerformLayout()
        CType(Me.chkDUR_출생신고.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl심평원Agent.ResumeLayout(False)
        Me.Pnl심평원Agent.PerformLayout()
        CType(Me.chk진료의뢰회송시범사업.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk출생통보연동.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseHerbs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
