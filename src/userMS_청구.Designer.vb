<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userMS_청구
    Inherits System.Windows.Forms.UserControl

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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userMS_청구))
        Me.chkEClick = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkMaxIlto = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk코로나19선별급여포함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk코로나19비급여포함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk점점표작성기준 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk수액항목용법적용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chk100수기료산정안함 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk수납등록픽업비해제 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.chk마감사용여부 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk수납마감사용여부 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk청구마감사용여부 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.chk영수증기간 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk영수증진료실설정 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.chk간식비완료환자체크 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.chk퇴원심사 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk퇴원심사청구자료이동 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk퇴원심사마감사용여부 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.TextView1 = New elveNix.TextView()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.chk산재API연동테스트여부 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txt산재API핀코드 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txt산재API인증키 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.chk산재API연동사용 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.chk보험100 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chk외래수납마감사용여부 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.txt산재API핀코드.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkEClick
        '
        Me.chkEClick.AutoSize = True
        Me.chkEClick.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkEClick.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkEClick.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkEClick.Location = New System.Drawing.Point(21, 10)
        Me.TextInjecter1.SetMultiText(Me.chkEClick, "New클릭에서 e클릭으로 변경 시 e클릭 인증번호로 적용되게 하는 설정. e클릭 변경 시 청구 전 " &
        "무조건 설정 필요함")
        Me.chkEClick.Name = "chkEClick"
        Me.chkEClick.Size = New System.Drawing.Size(197, 21)
        Me.chkEClick.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkEClick.TabIndex = 3
        Me.chkEClick.Text = "청구시 eClick 인증번호 적용"
        '
        'chkMaxIlto
        '
        Me.chkMaxIlto.AutoSize = True
        Me.chkMaxIlto.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkMaxIlto.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkMaxIlto.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chkMaxIlto.Location = New System.Drawing.Point(21, 13)
        Me.TextInjecter1.SetMultiText(Me.chkMaxIlto, "최대 일투 설정이 1보다 클 경우만 적용되는데 0보다 큰 경우 적용되게 하는 설정")
        Me.chkMaxIlto.Name = "chkMaxIlto"
        Me.chkMaxIlto.Size = New System.Drawing.Size(151, 21)
        Me.chkMaxIlto.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkMaxIlto.TabIndex = 4
        Me.chkMaxIlto.Text = "최대일투 1부터 적용"
        '
        'chk코로나19선별급여포함
        '
        Me.chk코로나19선별급여포함.AutoSize = True
        Me.chk코로나19선별급여포함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk코로나19선별급여포함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk코로나19선별급여포함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk코로나19선별급여포함.Location = New System.Drawing.Point(21, 39)
        Me.TextInjecter1.SetMultiText(Me.chk코로나19선별급여포함, "선별급여를 코로나19 지원금에 포함되게 설정")
        Me.chk코로나19선별급여포함.Name = "chk코로나19선별급여포함"
        Me.chk코로나19선별급여포함.Size = New System.Drawing.Size(269, 21)
        Me.chk코로나19선별급여포함.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk코로나19선별급여포함.TabIndex = 5
        Me.chk코로나19선별급여포함.Text = "코로나19 진료비지원대상(선별급여포함)"
        '
        'chk코로나19비급여포함
        '
        Me.chk코로나19비급여포함.AutoSize = True
        Me.chk코로나19비급여포함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk코로나19비급여포함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk코로나19비급여포함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk코로나19비급여포함.Location = New System.Drawing.Point(21, 66)
        Me.TextInjecter1.SetMultiText(Me.chk코로나19비급여포함, "비급여를 코로나19 지원금에 포함되게 설정")
        Me.chk코로나19비급여포함.Name = "chk코로나19비급여포함"
        Me.chk코로나19비급여포함.Size = New System.Drawing.Size(255, 21)
        Me.chk코로나19비급여포함.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk코로나19비급여포함.TabIndex = 6
        Me.chk코로나19비급여포함.Text = "코로나19 진료비지원대상(비급여포함)"
        '
        'chk점점표작성기준
        '
        Me.chk점점표작성기준.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk점점표작성기준.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk점점표작성기준.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk점점표작성기준.Location = New System.Drawing.Point(21, 87)
        Me.TextInjecter1.SetMultiText(Me.chk점점표작성기준, "입퇴원등록 분리 시 분리 기간별로 점검표 작성해야 하나 1건만 작성할 수 있음")
        Me.chk점점표작성기준.Name = "chk점점표작성기준"
        Me.chk점점표작성기준.Size = New System.Drawing.Size(312, 50)
        Me.chk점점표작성기준.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk점점표작성기준.TabIndex = 88
        Me.chk점점표작성기준.Text = "환자평가표 한달에 한번, 폐렴(패혈증, 체내출혈)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "점검표 특정기간당 한번 작" &
    "성"
        '
        'chk수액항목용법적용
        '
        Me.chk수액항목용법적용.AutoSize = True
        Me.chk수액항목용법적용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk수액항목용법적용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk수액항목용법적용.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk수액항목용법적용.Location = New System.Drawing.Point(21, 135)
        Me.TextInjecter1.SetMultiText(Me.chk수액항목용법적용, "수액은 무조건 목코드 기준으로 수기료 산정이 되는데 용법 기준으로 수기료 산정되게" &
        " 설정")
        Me.chk수액항목용법적용.Name = "chk수액항목용법적용"
        Me.chk수액항목용법적용.Size = New System.Drawing.Size(184, 21)
        Me.chk수액항목용법적용.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk수액항목용법적용.TabIndex = 89
        Me.chk수액항목용법적용.Text = "수액수기료 용법으로 적용"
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
        Me.GroupControl1.Size = New System.Drawing.Size(356, 71)
        Me.GroupControl1.TabIndex = 111
        Me.GroupControl1.Text = "청구 설정"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.chkEClick)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel2, Nothing)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(352, 40)
        Me.Panel2.TabIndex = 70
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl2.Controls.Add(Me.Panel1)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 78)
        Me.GroupControl2.LookAndFeel.SkinName = "WXI"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl2, Nothing)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(356, 248)
        Me.GroupControl2.TabIndex = 112
        Me.GroupControl2.Text = "계산 설정"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.chk100수기료산정안함)
        Me.Panel1.Controls.Add(Me.chk수납등록픽업비해제)
        Me.Panel1.Controls.Add(Me.chkMaxIlto)
        Me.Panel1.Controls.Add(Me.chk수액항목용법적용)
        Me.Panel1.Controls.Add(Me.chk코로나19선별급여포함)
        Me.Panel1.Controls.Add(Me.chk점점표작성기준)
        Me.Panel1.Controls.Add(Me.chk코로나19비급여포함)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel1, Nothing)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(352, 217)
        Me.Panel1.TabIndex = 70
        '
        'chk100수기료산정안함
        '
        Me.chk100수기료산정안함.AutoSize = True
        Me.chk100수기료산정안함.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk100수기료산정안함.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk100수기료산정안함.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk100수기료산정안함.Location = New System.Drawing.Point(21, 188)
        Me.TextInjecter1.SetMultiText(Me.chk100수기료산정안함, "100/100항목 입력시 수기료 산정 안하고 싶을때 설정")
        Me.chk100수기료산정안함.Name = "chk100수기료산정안함"
        Me.chk100수기료산정안함.Size = New System.Drawing.Size(180, 21)
        Me.chk100수기료산정안함.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk100수기료산정안함.TabIndex = 91
        Me.chk100수기료산정안함.Text = "100/100 수기료 산정안함"
        '
        'chk수납등록픽업비해제
        '
        Me.chk수납등록픽업비해제.AutoSize = True
        Me.chk수납등록픽업비해제.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk수납등록픽업비해제.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk수납등록픽업비해제.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk수납등록픽업비해제.Location = New System.Drawing.Point(21, 162)
        Me.TextInjecter1.SetMultiText(Me.chk수납등록픽업비해제, "체크되어 있을 경우, 수납등록에서 주사용법 등 수정을 해도 픽업해제가 되지 않도" &
        "록 하는 설정")
        Me.chk수납등록픽업비해제.Name = "chk수납등록픽업비해제"
        Me.chk수납등록픽업비해제.Size = New System.Drawing.Size(246, 21)
        Me.chk수납등록픽업비해제.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk수납등록픽업비해제.TabIndex = 90
        Me.chk수납등록픽업비해제.Text = "수납등록에서 수정시 픽업 해제 안함"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl3.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl3.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl3.Controls.Add(Me.Panel3)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 332)
        Me.GroupControl3.LookAndFeel.SkinName = "WXI"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl3, Nothing)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(356, 129)
        Me.GroupControl3.TabIndex = 128
        Me.GroupControl3.Text = "마감 설정"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.chk외래수납마감사용여부)
        Me.Panel3.Controls.Add(Me.chk마감사용여부)
        Me.Panel3.Controls.Add(Me.chk수납마감사용여부)
        Me.Panel3.Controls.Add(Me.chk청구마감사용여부)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel3, Nothing)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(352, 98)
        Me.Panel3.TabIndex = 70
        '
        'chk마감사용여부
        '
        Me.chk마감사용여부.AutoSize = True
        Me.chk마감사용여부.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk마감사용여부.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk마감사용여부.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk마감사용여부.Location = New System.Drawing.Point(21, 63)
        Me.TextInjecter1.SetMultiText(Me.chk마감사용여부, Nothing)
        Me.chk마감사용여부.Name = "chk마감사용여부"
        Me.chk마감사용여부.Size = New System.Drawing.Size(80, 21)
        Me.chk마감사용여부.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk마감사용여부.TabIndex = 79
        Me.chk마감사용여부.Text = "사용여부"
        Me.chk마감사용여부.Visible = False
        '
        'chk수납마감사용여부
        '
        Me.chk수납마감사용여부.AutoSize = True
        Me.chk수납마감사용여부.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk수납마감사용여부.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk수납마감사용여부.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk수납마감사용여부.Location = New System.Drawing.Point(21, 14)
        Me.TextInjecter1.SetMultiText(Me.chk수납마감사용여부, "수납 처리한 영수증 우클릭 시 완료 처리할 수 있으며 완료 후 해당 기간 진료내역 " &
        "수정 안 됨")
        Me.chk수납마감사용여부.Name = "chk수납마감사용여부"
        Me.chk수납마감사용여부.Size = New System.Drawing.Size(134, 21)
        Me.chk수납마감사용여부.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk수납마감사용여부.TabIndex = 92
        Me.chk수납마감사용여부.Text = "수납마감사용여부"
        '
        'chk청구마감사용여부
        '
        Me.chk청구마감사용여부.AutoSize = True
        Me.chk청구마감사용여부.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk청구마감사용여부.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk청구마감사용여부.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk청구마감사용여부.Location = New System.Drawing.Point(21, 38)
        Me.TextInjecter1.SetMultiText(Me.chk청구마감사용여부, "영수증 계산 시 시작일 기준의 진료실로 조회되나 종료일 기준으로 진료실로 저장되게 " &
        "설정. 매출내역 산출관련")
        Me.chk청구마감사용여부.Name = "chk청구마감사용여부"
        Me.chk청구마감사용여부.Size = New System.Drawing.Size(134, 21)
        Me.chk청구마감사용여부.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk청구마감사용여부.TabIndex = 93
        Me.chk청구마감사용여부.Text = "청구마감사용여부"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl4.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl4.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl4.Controls.Add(Me.Panel4)
        Me.GroupControl4.Location = New System.Drawing.Point(3, 465)
        Me.GroupControl4.LookAndFeel.SkinName = "WXI"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl4, Nothing)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(356, 113)
        Me.GroupControl4.TabIndex = 129
        Me.GroupControl4.Text = "영수증, 진료비내역서 설정"
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.chk영수증기간)
        Me.Panel4.Controls.Add(Me.chk영수증진료실설정)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel4, Nothing)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(352, 82)
        Me.Panel4.TabIndex = 70
        '
        'chk영수증기간
        '
        Me.chk영수증기간.AutoSize = True
        Me.chk영수증기간.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk영수증기간.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk영수증기간.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk영수증기간.Location = New System.Drawing.Point(21, 15)
        Me.TextInjecter1.SetMultiText(Me.chk영수증기간, "영수증 계산기간이 입원일~현재일이나 해당 설정 시 입퇴원등록 분리기간 기준으로 설" &
        "정")
        Me.chk영수증기간.Name = "chk영수증기간"
        Me.chk영수증기간.Size = New System.Drawing.Size(192, 21)
        Me.chk영수증기간.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk영수증기간.TabIndex = 95
        Me.chk영수증기간.Text = "청구분리기간으로 기간설정"
        '
        'chk영수증진료실설정
        '
        Me.chk영수증진료실설정.AutoSize = True
        Me.chk영수증진료실설정.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk영수증진료실설정.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk영수증진료실설정.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk영수증진료실설정.Location = New System.Drawing.Point(21, 42)
        Me.TextInjecter1.SetMultiText(Me.chk영수증진료실설정, "영수증 계산 시 시작일 기준의 진료실로 조회되나 종료일 기준으로 진료실로 저장되게" &
        " 설정. 매출내역 산출관련")
        Me.chk영수증진료실설정.Name = "chk영수증진료실설정"
        Me.chk영수증진료실설정.Size = New System.Drawing.Size(260, 21)
        Me.chk영수증진료실설정.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk영수증진료실설정.TabIndex = 100
        Me.chk영수증진료실설정.Text = "영수증 종료일자 기준으로 진료실 설정"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl5.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl5.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl5.Controls.Add(Me.Panel5)
        Me.GroupControl5.Location = New System.Drawing.Point(363, 3)
        Me.GroupControl5.LookAndFeel.SkinName = "WXI"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl5, Nothing)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(358, 71)
        Me.GroupControl5.TabIndex = 130
        Me.GroupControl5.Text = "간식비 퇴원환자완료 마감 사용 여부"
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.chk간식비완료환자체크)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel5, Nothing)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(354, 40)
        Me.Panel5.TabIndex = 70
        '
        'chk간식비완료환자체크
        '
        Me.chk간식비완료환자체크.AutoSize = True
        Me.chk간식비완료환자체크.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk간식비완료환자체크.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk간식비완료환자체크.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk간식비완료환자체크.Location = New System.Drawing.Point(20, 10)
        Me.TextInjecter1.SetMultiText(Me.chk간식비완료환자체크, "입퇴원등록 완료 처리 시 간식비도 수정 불가능하게 설정")
        Me.chk간식비완료환자체크.Name = "chk간식비완료환자체크"
        Me.chk간식비완료환자체크.Size = New System.Drawing.Size(112, 21)
        Me.chk간식비완료환자체크.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk간식비완료환자체크.TabIndex = 105
        Me.chk간식비완료환자체크.Text = "완료환자 체크"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl6.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl6.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl6.Controls.Add(Me.Panel6)
        Me.GroupControl6.Location = New System.Drawing.Point(363, 78)
        Me.GroupControl6.LookAndFeel.SkinName = "WXI"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl6, Nothing)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(358, 247)
        Me.GroupControl6.TabIndex = 132
        Me.GroupControl6.Text = "퇴원심사 설정"
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.chk퇴원심사)
        Me.Panel6.Controls.Add(Me.chk퇴원심사청구자료이동)
        Me.Panel6.Controls.Add(Me.chk퇴원심사마감사용여부)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel6, Nothing)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(354, 216)
        Me.Panel6.TabIndex = 70
        '
        'chk퇴원심사
        '
        Me.chk퇴원심사.AutoSize = True
        Me.chk퇴원심사.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk퇴원심사.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk퇴원심사.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk퇴원심사.Location = New System.Drawing.Point(20, 13)
        Me.TextInjecter1.SetMultiText(Me.chk퇴원심사, Nothing)
        Me.chk퇴원심사.Name = "chk퇴원심사"
        Me.chk퇴원심사.Size = New System.Drawing.Size(54, 21)
        Me.chk퇴원심사.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk퇴원심사.TabIndex = 122
        Me.chk퇴원심사.Text = "사용"
        '
        'chk퇴원심사청구자료이동
        '
        Me.chk퇴원심사청구자료이동.AutoSize = True
        Me.chk퇴원심사청구자료이동.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk퇴원심사청구자료이동.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk퇴원심사청구자료이동.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk퇴원심사청구자료이동.Location = New System.Drawing.Point(20, 37)
        Me.TextInjecter1.SetMultiText(Me.chk퇴원심사청구자료이동, Nothing)
        Me.chk퇴원심사청구자료이동.Name = "chk퇴원심사청구자료이동"
        Me.chk퇴원심사청구자료이동.Size = New System.Drawing.Size(161, 21)
        Me.chk퇴원심사청구자료이동.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk퇴원심사청구자료이동.TabIndex = 123
        Me.chk퇴원심사청구자료이동.Text = "청구자료이동사용안함"
        '
        'chk퇴원심사마감사용여부
        '
        Me.chk퇴원심사마감사용여부.AutoSize = True
        Me.chk퇴원심사마감사용여부.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk퇴원심사마감사용여부.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk퇴원심사마감사용여부.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk퇴원심사마감사용여부.Location = New System.Drawing.Point(20, 60)
        Me.TextInjecter1.SetMultiText(Me.chk퇴원심사마감사용여부, Nothing)
        Me.chk퇴원심사마감사용여부.Name = "chk퇴원심사마감사용여부"
        Me.chk퇴원심사마감사용여부.Size = New System.Drawing.Size(139, 21)
        Me.chk퇴원심사마감사용여부.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk퇴원심사마감사용여부.TabIndex = 124
        Me.chk퇴원심사마감사용여부.Text = "퇴원심사마감 사용"
        '
        'TextView1
        '
        Me.TextView1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.TextView1.Appearance.Options.UseBackColor = True
        Me.TextView1.Appearance.Options.UseForeColor = True
        Me.TextView1.AutoSize = True
        Me.TextView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextView1.Location = New System.Drawing.Point(0, 599)
        Me.TextView1.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.TextView1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.TextView1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextView1.MultiText = Nothing
        Me.TextInjecter1.SetMultiText(Me.TextView1, Nothing)
        Me.TextView1.Name = "TextView1"
        Me.TextView1.Size = New System.Drawing.Size(1096, 0)
        Me.TextView1.TabIndex = 133
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl7.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl7.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl7.Controls.Add(Me.Panel7)
        Me.GroupControl7.Location = New System.Drawing.Point(365, 334)
        Me.GroupControl7.LookAndFeel.SkinName = "WXI"
        Me.GroupControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl7, Nothing)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(356, 242)
        Me.GroupControl7.TabIndex = 134
        Me.GroupControl7.Text = "산재 API 연동"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.chk산재API연동테스트여부)
        Me.Panel7.Controls.Add(Me.txt산재API핀코드)
        Me.Panel7.Controls.Add(Me.LabelControl25)
        Me.Panel7.Controls.Add(Me.txt산재API인증키)
        Me.Panel7.Controls.Add(Me.LabelControl23)
        Me.Panel7.Controls.Add(Me.chk산재API연동사용)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel7, Nothing)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(352, 211)
        Me.Panel7.TabIndex = 70
        '
        'chk산재API연동테스트여부
        '
        Me.chk산재API연동테스트여부.AutoSize = True
        Me.chk산재API연동테스트여부.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk산재API연동테스트여부.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk산재API연동테스트여부.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk산재API연동테스트여부.Location = New System.Drawing.Point(125, 15)
        Me.TextInjecter1.SetMultiText(Me.chk산재API연동테스트여부, "산재 API연동 사용여부")
        Me.chk산재API연동테스트여부.Name = "chk산재API연동테스트여부"
        Me.chk산재API연동테스트여부.Size = New System.Drawing.Size(94, 21)
        Me.chk산재API연동테스트여부.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk산재API연동테스트여부.TabIndex = 612
        Me.chk산재API연동테스트여부.Text = "테스트여부"
        '
        'txt산재API핀코드
        '
        Me.txt산재API핀코드.EditValue = ""
        Me.txt산재API핀코드.Enabled = False
        Me.txt산재API핀코드.Location = New System.Drawing.Point(63, 39)
        Me.TextInjecter1.SetMultiText(Me.txt산재API핀코드, "산재 API 연동 핀코드")
        Me.txt산재API핀코드.Name = "txt산재API핀코드"
        Me.txt산재API핀코드.Size = New System.Drawing.Size(94, 26)
        Me.txt산재API핀코드.TabIndex = 611
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl25.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl25.Location = New System.Drawing.Point(10, 40)
        Me.TextInjecter1.SetMultiText(Me.LabelControl25, Nothing)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(47, 17)
        Me.LabelControl25.TabIndex = 610
        Me.LabelControl25.Text = "핀코드 :"
        '
        'txt산재API인증키
        '
        '
        '
        '
        Me.txt산재API인증키.Border.Class = "TextBoxBorder"
        Me.txt산재API인증키.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt산재API인증키.Enabled = False
        Me.txt산재API인증키.Location = New System.Drawing.Point(63, 64)
        Me.txt산재API인증키.MaxLength = 999999
        Me.txt산재API인증키.Multiline = True
        Me.TextInjecter1.SetMultiText(Me.txt산재API인증키, "산재 API 연동 인증키")
        Me.txt산재API인증키.Name = "txt산재API인증키"
        Me.txt산재API인증키.PreventEnterBeep = True
        Me.txt산재API인증키.Size = New System.Drawing.Size(280, 44)
        Me.txt산재API인증키.TabIndex = 604
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl23.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl23.Location = New System.Drawing.Point(10, 64)
        Me.TextInjecter1.SetMultiText(Me.LabelControl23, Nothing)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(47, 17)
        Me.LabelControl23.TabIndex = 603
        Me.LabelControl23.Text = "인증키 :"
        '
        'chk산재API연동사용
        '
        Me.chk산재API연동사용.AutoSize = True
        Me.chk산재API연동사용.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk산재API연동사용.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk산재API연동사용.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk산재API연동사용.Location = New System.Drawing.Point(63, 15)
        Me.TextInjecter1.SetMultiText(Me.chk산재API연동사용, "산재 API연동 사용여부")
        Me.chk산재API연동사용.Name = "chk산재API연동사용"
        Me.chk산재API연동사용.Size = New System.Drawing.Size(54, 21)
        Me.chk산재API연동사용.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk산재API연동사용.TabIndex = 95
        Me.chk산재API연동사용.Text = "사용"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl8.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl8.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl8.Controls.Add(Me.Panel8)
        Me.GroupControl8.Location = New System.Drawing.Point(725, 3)
        Me.GroupControl8.LookAndFeel.SkinName = "WXI"
        Me.GroupControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me.GroupControl8, Nothing)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(358, 322)
        Me.GroupControl8.TabIndex = 131
        Me.GroupControl8.Text = "약수가등록 "
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.chk보험100)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(2, 29)
        Me.TextInjecter1.SetMultiText(Me.Panel8, Nothing)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(354, 291)
        Me.Panel8.TabIndex = 70
        '
        'chk보험100
        '
        Me.chk보험100.AutoSize = True
        Me.chk보험100.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk보험100.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk보험100.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk보험100.Location = New System.Drawing.Point(20, 10)
        Me.TextInjecter1.SetMultiText(Me.chk보험100, "보험100 인경우 약가 업데이트에 적용 시켜서 업데이트 할지 말지 여부")
        Me.chk보험100.Name = "chk보험100"
        Me.chk보험100.Size = New System.Drawing.Size(291, 39)
        Me.chk보험100.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk보험100.TabIndex = 105
        Me.chk보험100.Text = "보험100인경우 약가업데이트 여부" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(반드시 이전 데이터 확인 후 체크 해주세요)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'chk외래수납마감사용여부
        '
        Me.chk외래수납마감사용여부.AutoSize = True
        Me.chk외래수납마감사용여부.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chk외래수납마감사용여부.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chk외래수납마감사용여부.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.chk외래수납마감사용여부.Location = New System.Drawing.Point(168, 14)
        Me.TextInjecter1.SetMultiText(Me.chk외래수납마감사용여부, "(외래)수납 처리한 영수증은 자동 완료 처리가 되며, 완료 후 진료내역 수정 안 됨")
        Me.chk외래수납마감사용여부.Name = "chk외래수납마감사용여부"
        Me.chk외래수납마감사용여부.Size = New System.Drawing.Size(165, 21)
        Me.chk외래수납마감사용여부.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chk외래수납마감사용여부.TabIndex = 94
        Me.chk외래수납마감사용여부.Text = "외래수납마감 사용여부"
        '
        'userMS_청구
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.TextView1)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "userMS_청구"
        Me.Size = New System.Drawing.Size(1096, 599)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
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
        CType(Me.txt산재API핀코드.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkEClick As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkMaxIlto As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk코로나19선별급여포함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk코로나19비급여포함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk점점표작성기준 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk수액항목용법적용 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel3 As Panel
    Friend WithEvents chk마감사용여부 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk수납마감사용여부 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk청구마감사용여부 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel4 As Panel
    Friend WithEvents chk영수증기간 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk영수증진료실설정 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel5 As Panel
    Friend WithEvents chk간식비완료환자체크 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel6 As Panel
    Friend WithEvents chk퇴원심사 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk퇴원심사청구자료이동 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk퇴원심사마감사용여부 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents TextView1 As TextView
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel7 As Panel
    Friend WithEvents chk산재API연동사용 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txt산재API인증키 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt산재API핀코드 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk산재API연동테스트여부 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel8 As Panel
    Friend WithEvents chk보험100 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk수납등록픽업비해제 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk100수기료산정안함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk외래수납마감사용여부 As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
