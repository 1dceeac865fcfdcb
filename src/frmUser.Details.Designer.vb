Partial Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim namedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color951636246562997965934", "DataAreaDefault")
        Dim namedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text1033636246562997965934", "DataAreaDefault")
        Dim textCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim namedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1146636246562997965934")
        Dim namedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1194636246562997965934")
        Dim textCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim namedStyle15 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color1227636246562997965934")
        Dim namedStyle16 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CheckBox1333636246562997965934")
        Dim checkBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim namedStyle17 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CheckBox1450636246562997965934")
        Dim checkBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim namedStyle18 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1988636246562997965934")
        Dim textCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim namedStyle19 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color2238636246562998277935", "DataAreaDefault")
        Dim tipAppearance1 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim textCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim inputMap11 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Dim inputMap12 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Dim inputMap13 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Dim inputMap14 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Dim inputMap15 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Dim inputMap16 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Me.dtpJungji.MonthCalendar.TodayButtonVisible = True
        Me.dtpJungji.Name = "dtpJungji"
        Me.dtpJungji.Size = New System.Drawing.Size(178, 22)
        Me.dtpJungji.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpJungji.TabIndex = 26
        '
        'cmbJikgub
        '
        Me.cmbJikgub.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbJikgub.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbJikgub.DisplayMember = "Text"
        Me.cmbJikgub.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbJikgub.FormattingEnabled = True
        Me.cmbJikgub.ItemHeight = 17
        Me.cmbJikgub.Location = New System.Drawing.Point(134, 208)
        Me.cmbJikgub.Name = "cmbJikgub"
        Me.cmbJikgub.Size = New System.Drawing.Size(179, 23)
        Me.cmbJikgub.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbJikgub.TabIndex = 16
        '
        'cmbPart
        '
        Me.cmbPart.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPart.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPart.DisplayMember = "Text"
        Me.cmbPart.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbPart.FormattingEnabled = True
        Me.cmbPart.ItemHeight = 17
        Me.cmbPart.Location = New System.Drawing.Point(134, 177)
        Me.cmbPart.Name = "cmbPart"
        Me.cmbPart.Size = New System.Drawing.Size(179, 23)
        Me.cmbPart.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbPart.TabIndex = 15
        '
        'cmbSebuCode
        '
        Me.cmbSebuCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbSebuCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSebuCode.DisplayMember = "Text"
        Me.cmbSebuCode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSebuCode.FormattingEnabled = True
        Me.cmbSebuCode.ItemHeight = 17
        Me.cmbSebuCode.Location = New System.Drawing.Point(134, 146)
        Me.cmbSebuCode.Name = "cmbSebuCode"
        Me.cmbSebuCode.Size = New System.Drawing.Size(179, 23)
        Me.cmbSebuCode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbSebuCode.TabIndex = 14
        '
        'cmbBuCode
        '
        Me.cmbBuCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBuCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBuCode.DisplayMember = "Text"
        Me.cmbBuCode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbBuCode.FormattingEnabled = True
        Me.cmbBuCode.ItemHeight = 17
        Me.cmbBuCode.Location = New System.Drawing.Point(134, 115)
        Me.cmbBuCode.Name = "cmbBuCode"
        Me.cmbBuCode.Size = New System.Drawing.Size(179, 23)
        Me.cmbBuCode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbBuCode.TabIndex = 13
        '
        'cmdChange
        '
        Me.cmdChange.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdChange.BackColor = System.Drawing.Color.Silver
        Me.cmdChange.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdChange.Location = New System.Drawing.Point(319, 50)
        Me.cmdChange.Name = "cmdChange"
        Me.cmdChange.Size = New System.Drawing.Size(135, 25)
        Me.cmdChange.Symbol = ChrW(&HF021)
        Me.cmdChange.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdChange.SymbolSize = 15.0!
        Me.cmdChange.TabIndex = 25
        Me.cmdChange.Text = "암호초기화"
        '
        'cmdCert
        '
        Me.cmdCert.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCert.BackColor = System.Drawing.Color.Silver
        Me.cmdCert.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdCert.Location = New System.Drawing.Point(319, 349)
        Me.cmdCert.Name = "cmdCert"
        Me.cmdCert.Size = New System.Drawing.Size(135, 25)
        Me.cmdCert.Symbol = ChrW(&HF019)
        Me.cmdCert.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdCert.SymbolSize = 15.0!
        Me.cmdCert.TabIndex = 24
        Me.cmdCert.Text = "인증서 가져오기"
        Me.cmdCert.Visible = False
        '
        'cmdSignClear
        '
        Me.cmdSignClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSignClear.BackColor = System.Drawing.Color.Silver
        Me.cmdSignClear.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSignClear.Location = New System.Drawing.Point(263, 479)
        Me.cmdSignClear.Name = "cmdSignClear"
        Me.cmdSignClear.Size = New System.Drawing.Size(55, 25)
        Me.cmdSignClear.TabIndex = 23
        Me.cmdSignClear.Text = "초기화"
        '
        'cmdSign
        '
        Me.cmdSign.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSign.BackColor = System.Drawing.Color.Silver
        Me.cmdSign.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSign.Location = New System.Drawing.Point(263, 448)
        Me.cmdSign.Name = "cmdSign"
        Me.cmdSign.Size = New System.Drawing.Size(55, 25)
        Me.cmdSign.TabIndex = 22
        Me.cmdSign.Text = "서명조회"
        '
        'imgSign
        '
        Me.imgSign.BackColor = System.Drawing.Color.White
        Me.imgSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgSign.Location = New System.Drawing.Point(135, 448)
        Me.imgSign.Name = "imgSign"
        Me.imgSign.Size = New System.Drawing.Size(115, 107)
        Me.imgSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgSign.TabIndex = 21
        Me.imgSign.TabStop = False
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX11.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelX11.Location = New System.Drawing.Point(17, 444)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(111, 25)
        Me.LabelX11.Symbol = ChrW(&HF0DA)
        Me.LabelX11.SymbolSize = 10.0!
        Me.LabelX11.TabIndex = 20
        Me.LabelX11.Text = "  사용자서명"
        '
        'txtCertDN
        '
        '
        '
        '
        Me.txtCertDN.Border.Class = "TextBoxBorder"
        Me.txtCertDN.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCertDN.Location = New System.Drawing.Point(134, 378)
        Me.txtCertDN.Multiline = True
        Me.txtCertDN.Name = "txtCertDN"
        Me.txtCertDN.PreventEnterBeep = True
        Me.txtCertDN.Size = New System.Drawing.Size(320, 64)
        Me.txtCertDN.TabIndex = 19
        '
        'txtCertId
        '
        '
        '
        '
        Me.txtCertId.Border.Class = "TextBoxBorder"
        Me.txtCertId.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCertId.Location = New System.Drawing.Point(134, 351)
        Me.txtCertId.Name = "txtCertId"
        Me.txtCertId.PreventEnterBeep = True
        Me.txtCertId.Size = New System.Drawing.Size(179, 22)
        Me.txtCertId.TabIndex = 18
        '
        'txtName
        '
        '
        '
        '
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(134, 84)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.Size = New System.Drawing.Size(179, 22)
        Me.txtName.TabIndex = 12
        '
        'txtPass
        '
        Me.txtPass.BackColor = System.Drawing.Color.Gainsboro
        '
        '
        '
        Me.txtPass.Border.Class = "TextBoxBorder"
        Me.txtPass.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPass.Enabled = False
        Me.txtPass.Location = New System.Drawing.Point(134, 53)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPass.PreventEnterBeep = True
        Me.txtPass.Size = New System.Drawing.Size(179, 22)
        Me.txtPass.TabIndex = 11
        '
        'txtUser
        '
        Me.txtUser.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtUser.Border.Class = "TextBoxBorder"
        Me.txtUser.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUser.Location = New System.Drawing.Point(134, 22)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.PreventEnterBeep = True
        Me.txtUser.Size = New System.Drawing.Size(179, 22)
        Me.txtUser.TabIndex = 10
        '
        'lblCertDN
        '
        Me.lblCertDN.BackColor = System.Drawing.Color.SteelBlue
        Me.lblCertDN.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblCertDN.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCertDN.ForeColor = System.Drawing.Color.White
        Me.lblCertDN.Location = New System.Drawing.Point(17, 378)
        Me.lblCertDN.Name = "lblCertDN"
        Me.lblCertDN.Size = New System.Drawing.Size(111, 25)
        Me.lblCertDN.Symbol = ChrW(&HF0DA)
        Me.lblCertDN.SymbolSize = 10.0!
        Me.lblCertDN.TabIndex = 9
        Me.lblCertDN.Text = "  인증서 DN"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.White
        Me.LabelX9.Location = New System.Drawing.Point(17, 349)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(111, 25)
        Me.LabelX9.Symbol = ChrW(&HF0DA)
        Me.LabelX9.SymbolSize = 10.0!
        Me.LabelX9.TabIndex = 8
        Me.LabelX9.Text = "  인증서 ID"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.White
        Me.LabelX8.Location = New System.Drawing.Point(17, 263)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(111, 25)
        Me.LabelX8.Symbol = ChrW(&HF0DA)
        Me.LabelX8.SymbolSize = 10.0!
        Me.LabelX8.TabIndex = 7
        Me.LabelX8.Text = "  중지일자"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.White
        Me.LabelX7.Location = New System.Drawing.Point(17, 206)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(111, 25)
        Me.LabelX7.Symbol = ChrW(&HF0DA)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 6
        Me.LabelX7.Text = "  직  급"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.White
        Me.LabelX6.Location = New System.Drawing.Point(17, 175)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(111, 25)
        Me.LabelX6.Symbol = ChrW(&HF0DA)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 5
        Me.LabelX6.Text = "  소속그룹"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.White
        Me.LabelX5.Location = New System.Drawing.Point(17, 144)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(111, 25)
        Me.LabelX5.Symbol = ChrW(&HF0DA)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 4
        Me.LabelX5.Text = "  세부부서"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.White
        Me.LabelX4.Location = New System.Drawing.Point(17, 113)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(111, 25)
        Me.LabelX4.Symbol = ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 3
        Me.LabelX4.Text = "  부  서"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.White
        Me.LabelX3.Location = New System.Drawing.Point(17, 82)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(111, 25)
        Me.LabelX3.Symbol = ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "  사용자 성명"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.White
        Me.LabelX2.Location = New System.Drawing.Point(17, 51)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(111, 25)
        Me.LabelX2.Symbol = ChrW(&HF0DA)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 1
        Me.LabelX2.Text = "  비밀번호"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.White
        Me.LabelX1.Location = New System.Drawing.Point(17, 20)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(111, 25)
        Me.LabelX1.Symbol = ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "  사용자 ID"
        '
        'sprUserAuth1
        '
        Me.sprUserAuth1.AccessibleDescription = "sprUserAuth, 프로그램별, Row 0, Column 0, "
        Me.sprUserAuth1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprUserAuth1.Location = New System.Drawing.Point(195, 217)
        Me.sprUserAuth1.Name = "sprUserAuth1"
        namedStyle11.BackColor = System.Drawing.Color.Empty
        namedStyle11.Font = New System.Drawing.Font("돋움", 9.0!)
        namedStyle11.ForeColor = System.Drawing.Color.Empty
        namedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        namedStyle11.Parent = "DataAreaDefault"
        namedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        namedStyle12.BackColor = System.Drawing.Color.Empty
        textCellType1.MaxLength = 60
        namedStyle12.CellType = textCellType1
        namedStyle12.Font = New System.Drawing.Font("돋움", 9.0!)
        namedStyle12.ForeColor = System.Drawing.Color.Empty
        namedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        namedStyle12.Parent = "DataAreaDefault"
        namedStyle12.Renderer = textCellType1
        namedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        namedStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(216, Byte), Integer))
        namedStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        namedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        namedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        namedStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(216, Byte), Integer))
        textCellType2.Static = True
        namedStyle14.CellType = textCellType2
        namedStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        namedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        namedStyle14.Renderer = textCellType2
        namedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(247, Byte), Integer))
        namedStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        namedStyle15.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        namedStyle15.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        namedStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(247, Byte), Integer))
        namedStyle16.CellType = checkBoxCellType1
        namedStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        namedStyle16.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle16.Renderer = checkBoxCellType1
        namedStyle16.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle17.BackColor = System.Drawing.Color.Empty
        namedStyle17.CellType = checkBoxCellType2
        namedStyle17.ForeColor = System.Drawing.Color.Empty
        namedStyle17.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle17.Renderer = checkBoxCellType2
        namedStyle17.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle18.BackColor = System.Drawing.Color.Empty
        textCellType3.Static = True
        namedStyle18.CellType = textCellType3
        namedStyle18.ForeColor = System.Drawing.Color.Empty
        namedStyle18.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle18.Renderer = textCellType3
        namedStyle18.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle19.BackColor = System.Drawing.Color.Empty
        namedStyle19.ForeColor = System.Drawing.Color.Empty
        namedStyle19.Parent = "DataAreaDefault"
        Me.sprUserAuth1.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {namedStyle11, namedStyle12, namedStyle13, namedStyle14, namedStyle15, namedStyle16, namedStyle17, namedStyle18, namedStyle19})
        Me.sprUserAuth1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprUserAuth_프로그램별, Me.sprUserAuth_분류별})
        Me.sprUserAuth1.Size = New System.Drawing.Size(75, 77)
        Me.sprUserAuth1.TabIndex = 0
        Me.sprUserAuth1.TabStripInsertTab = False
        Me.sprUserAuth1.TabStripRatio = 0.6R
        tipAppearance1.BackColor = System.Drawing.SystemColors.Info
        tipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        tipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprUserAuth1.TextTipAppearance = tipAppearance1
        Me.sprUserAuth1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        inputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprUserAuth1.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, inputMap11)
        inputMap12.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        inputMap12.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprUserAuth1.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, inputMap12)
        inputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        inputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        inputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        inputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        inputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        inputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        inputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        inputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        inputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprUserAuth1.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.RowMode, inputMap13)
        inputMap14.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprUserAuth1.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, inputMap14)
        inputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        inputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprUserAuth1.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, inputMap15)
        inputMap16.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprUserAuth1.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.RowMode, inputMap16)
        Me.sprUserAuth1.SetActiveViewport(1, -1, -1)
        '
        'sprUserAuth_프로그램별
        '
        Me.sprUserAuth_프로그램별.Reset()
        Me.sprUserAuth_프로그램별.SheetName = "프로그램별"
        Me.sprUserAuth_프로그램별.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprUserAuth_프로그램별.ColumnCount = 10
        Me.sprUserAuth_프로그램별.RowCount = 0
        Me.sprUserAuth_프로그램별.ActiveColumnIndex = -1
        Me.sprUserAuth_프로그램별.ActiveRowIndex = -1
        Me.sprUserAuth_프로그램별.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Classic
        Me.sprUserAuth_프로그램별.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprUserAuth_프로그램별.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_프로그램별.ColumnFooter.DefaultStyle.Locked = False
        Me.sprUserAuth_프로그램별.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_프로그램별.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_프로그램별.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_프로그램별.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprUserAuth_프로그램별.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_프로그램별.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_프로그램별.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 0).Value = "프로그램"
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 1).Value = "전체"
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 2).Value = "조회"
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 3).Value = "입력"
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 4).Value = "수정"
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 5).Value = "삭제"
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 6).Value = "인쇄"
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 7).Value = "권한"
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 8).Value = "프로그램코드"
        Me.sprUserAuth_프로그램별.ColumnHeader.Cells.Get(0, 9).Value = "Seq"
        Me.sprUserAuth_프로그램별.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprUserAuth_프로그램별.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_프로그램별.ColumnHeader.DefaultStyle.Locked = False
        Me.sprUserAuth_프로그램별.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_프로그램별.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_프로그램별.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.sprUserAuth_프로그램별.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprUserAuth_프로그램별.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.sprUserAuth_프로그램별.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprUserAuth_프로그램별.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserAuth_프로그램별.Columns.Get(0).Label = "프로그램"
        Me.sprUserAuth_프로그램별.Columns.Get(0).Locked = True
        Me.sprUserAuth_프로그램별.Columns.Get(0).Tag = "프로그램"
        Me.sprUserAuth_프로그램별.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserAuth_프로그램별.Columns.Get(0).Width = 253.0!
        Me.sprUserAuth_프로그램별.Columns.Get(1).Label = "전체"
        Me.sprUserAuth_프로그램별.Columns.Get(1).StyleName = "CheckBox1333636246562997965934"
        Me.sprUserAuth_프로그램별.Columns.Get(1).Tag = "전체"
        Me.sprUserAuth_프로그램별.Columns.Get(1).Width = 30.0!
        Me.sprUserAuth_프로그램별.Columns.Get(2).Label = "조회"
        Me.sprUserAuth_프로그램별.Columns.Get(2).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_프로그램별.Columns.Get(2).Tag = "조회"
        Me.sprUserAuth_프로그램별.Columns.Get(2).Width = 30.0!
        Me.sprUserAuth_프로그램별.Columns.Get(3).Label = "입력"
        Me.sprUserAuth_프로그램별.Columns.Get(3).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_프로그램별.Columns.Get(3).Tag = "입력"
        Me.sprUserAuth_프로그램별.Columns.Get(3).Width = 30.0!
        Me.sprUserAuth_프로그램별.Columns.Get(4).Label = "수정"
        Me.sprUserAuth_프로그램별.Columns.Get(4).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_프로그램별.Columns.Get(4).Tag = "수정"
        Me.sprUserAuth_프로그램별.Columns.Get(4).Width = 30.0!
        Me.sprUserAuth_프로그램별.Columns.Get(5).Label = "삭제"
        Me.sprUserAuth_프로그램별.Columns.Get(5).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_프로그램별.Columns.Get(5).Tag = "삭제"
        Me.sprUserAuth_프로그램별.Columns.Get(5).Width = 30.0!
        Me.sprUserAuth_프로그램별.Columns.Get(6).Label = "인쇄"
        Me.sprUserAuth_프로그램별.Columns.Get(6).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_프로그램별.Columns.Get(6).Tag = "인쇄"
        Me.sprUserAuth_프로그램별.Columns.Get(6).Width = 30.0!
        Me.sprUserAuth_프로그램별.Columns.Get(7).Label = "권한"
        Me.sprUserAuth_프로그램별.Columns.Get(7).StyleName = "Static1988636246562997965934"
        Me.sprUserAuth_프로그램별.Columns.Get(7).Visible = False
        Me.sprUserAuth_프로그램별.Columns.Get(8).Label = "프로그램코드"
        Me.sprUserAuth_프로그램별.Columns.Get(8).Width = 81.0!
        Me.sprUserAuth_프로그램별.Columns.Get(9).Label = "Seq"
        Me.sprUserAuth_프로그램별.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.DefaultStyle.Locked = False
        Me.sprUserAuth_프로그램별.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprUserAuth_프로그램별.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_프로그램별.FilterBar.DefaultStyle.Locked = False
        Me.sprUserAuth_프로그램별.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprUserAuth_프로그램별.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_프로그램별.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_프로그램별.FilterBarHeaderStyle.Locked = False
        Me.sprUserAuth_프로그램별.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprUserAuth_프로그램별.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_프로그램별.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.RowHeader.Columns.Default.Resizable = False
        Me.sprUserAuth_프로그램별.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_프로그램별.RowHeader.DefaultStyle.Locked = False
        Me.sprUserAuth_프로그램별.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_프로그램별.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_프로그램별.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.RowHeader.Visible = False
        Me.sprUserAuth_프로그램별.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_프로그램별.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_프로그램별.SheetCornerStyle.Locked = False
        Me.sprUserAuth_프로그램별.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_프로그램별.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_프로그램별.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_프로그램별.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprUserAuth_분류별
        '
        Me.sprUserAuth_분류별.Reset()
        Me.sprUserAuth_분류별.SheetName = "분류별"
        Me.sprUserAuth_분류별.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprUserAuth_분류별.ColumnCount = 13
        Me.sprUserAuth_분류별.RowCount = 0
        Me.sprUserAuth_분류별.ActiveColumnIndex = -1
        Me.sprUserAuth_분류별.ActiveRowIndex = -1
        Me.sprUserAuth_분류별.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Classic
        Me.sprUserAuth_분류별.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprUserAuth_분류별.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_분류별.ColumnFooter.DefaultStyle.Locked = False
        Me.sprUserAuth_분류별.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_분류별.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_분류별.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_분류별.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprUserAuth_분류별.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_분류별.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_분류별.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 0).ColumnSpan = 3
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 0).Value = "프로그램"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 1).Value = "프로그램"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 2).Value = "프로그램"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 3).Value = "전체"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 4).Value = "조회"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 5).Value = "입력"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 6).Value = "수정"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 7).Value = "삭제"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 8).Value = "인쇄"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 9).Value = "순번"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 10).Value = "그룹"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 11).Value = "서브그룹"
        Me.sprUserAuth_분류별.ColumnHeader.Cells.Get(0, 12).Value = "권한"
        Me.sprUserAuth_분류별.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprUserAuth_분류별.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUserAuth_분류별.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUserAuth_분류별.ColumnHeader.DefaultStyle.Locked = False
        Me.sprUserAuth_분류별.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprUserAuth_분류별.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUserAuth_분류별.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprUserAuth_분류별.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.sprUserAuth_분류별.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprUserAuth_분류별.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(216, Byte), Integer))
        textCellType4.Static = True
        Me.sprUserAuth_분류별.Columns.Get(0).CellType = textCellType4
        Me.sprUserAuth_분류별.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprUserAuth_분류별.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUserAuth_분류별.Columns.Get(0).Label = "프로그램"
        Me.sprUserAuth_분류별.Columns.Get(0).Locked = True
        Me.sprUserAuth_분류별.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUserAuth_분류별.Columns.Get(0).Width = 15.0!
        Me.sprUserAuth_분류별.Columns.Get(1).Label = "프로그램"
        Me.sprUserAuth_분류별.Columns.Get(1).StyleName = "Static1194636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(1).Width = 15.0!
        Me.sprUserAuth_분류별.Columns.Get(2).Label = "프로그램"
        Me.sprUserAuth_분류별.Columns.Get(2).StyleName = "Static1194636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(2).Tag = "프로그램"
        Me.sprUserAuth_분류별.Columns.Get(2).Width = 222.0!
        Me.sprUserAuth_분류별.Columns.Get(3).Label = "전체"
        Me.sprUserAuth_분류별.Columns.Get(3).StyleName = "CheckBox1333636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(3).Tag = "전체"
        Me.sprUserAuth_분류별.Columns.Get(3).Width = 35.0!
        Me.sprUserAuth_분류별.Columns.Get(4).Label = "조회"
        Me.sprUserAuth_분류별.Columns.Get(4).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(4).Tag = "조회"
        Me.sprUserAuth_분류별.Columns.Get(4).Width = 35.0!
        Me.sprUserAuth_분류별.Columns.Get(5).Label = "입력"
        Me.sprUserAuth_분류별.Columns.Get(5).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(5).Tag = "입력"
        Me.sprUserAuth_분류별.Columns.Get(5).Width = 35.0!
        Me.sprUserAuth_분류별.Columns.Get(6).Label = "수정"
        Me.sprUserAuth_분류별.Columns.Get(6).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(6).Tag = "수정"
        Me.sprUserAuth_분류별.Columns.Get(6).Width = 35.0!
        Me.sprUserAuth_분류별.Columns.Get(7).Label = "삭제"
        Me.sprUserAuth_분류별.Columns.Get(7).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(7).Tag = "삭제"
        Me.sprUserAuth_분류별.Columns.Get(7).Width = 35.0!
        Me.sprUserAuth_분류별.Columns.Get(8).Label = "인쇄"
        Me.sprUserAuth_분류별.Columns.Get(8).StyleName = "CheckBox1450636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(8).Tag = "인쇄"
        Me.sprUserAuth_분류별.Columns.Get(8).Width = 35.0!
        Me.sprUserAuth_분류별.Columns.Get(9).Label = "순번"
        Me.sprUserAuth_분류별.Columns.Get(9).StyleName = "Static1988636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(9).Visible = False
        Me.sprUserAuth_분류별.Columns.Get(9).Width = 35.0!
        Me.sprUserAuth_분류별.Columns.Get(10).Label = "그룹"
        Me.sprUserAuth_분류별.Columns.Get(10).StyleName = "Static1988636246562997965934"
        Me.sprUserAuth_분류별.Columns.Get(10).Visible = False
    End Sub

End Class
