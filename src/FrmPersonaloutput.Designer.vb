<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPersonaloutput
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EnhancedRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPersonaloutput))
        Me.PnlTitle = New System.Windows.Forms.Panel()
        Me.TxtDay = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TxtMonth = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TxtYear = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PgBar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.LblOutputdate = New System.Windows.Forms.Label()
        Me.LblPersonaloutput = New System.Windows.Forms.Label()
        Me.TxtEndchart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PnlMod = New System.Windows.Forms.Panel()
        Me.ChkMemo = New System.Windows.Forms.CheckBox()
        Me.ChkChamgo = New System.Windows.Forms.CheckBox()
        Me.ChkForeigner = New System.Windows.Forms.CheckBox()
        Me.lblseq = New DevComponents.DotNetBar.LabelX()
        Me.BtnExit = New DevComponents.DotNetBar.ButtonX()
        Me.BtnStart1 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnCancel1 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.BtnFont1 = New DevComponents.DotNetBar.ButtonX()
        Me.BtnOutput1 = New DevComponents.DotNetBar.ButtonX()
        Me.GrpRadiobtn = New System.Windows.Forms.GroupBox()
        Me.RoptExcel = New System.Windows.Forms.RadioButton()
        Me.RoptPrint = New System.Windows.Forms.RadioButton()
        Me.ChkBlacklist = New System.Windows.Forms.CheckBox()
        Me.GrpPostcode = New System.Windows.Forms.GroupBox()
        Me.txtPost1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BtnWoo2 = New DevComponents.DotNetBar.ButtonX()
        Me.txtPost2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ItemPanel2 = New DevComponents.DotNetBar.ItemPanel()
        Me.optdoro = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optjibun = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.BtnWoo1 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ChkPostcode = New System.Windows.Forms.CheckBox()
        Me.GrpDateofbirth = New System.Windows.Forms.GroupBox()
        Me.LblEnd3 = New DevComponents.DotNetBar.LabelX()
        Me.ChkDateofbirth = New System.Windows.Forms.CheckBox()
        Me.LblSt3 = New DevComponents.DotNetBar.LabelX()
        Me.EdTp03 = New System.Windows.Forms.DateTimePicker()
        Me.SdTp03 = New System.Windows.Forms.DateTimePicker()
        Me.RbtnHolsu = New System.Windows.Forms.RadioButton()
        Me.RbtnJjaksu = New System.Windows.Forms.RadioButton()
        Me.GrpGender = New System.Windows.Forms.GroupBox()
        Me.ChkGender = New System.Windows.Forms.CheckBox()
        Me.RbtnWoman = New System.Windows.Forms.RadioButton()
        Me.RbtnMan = New System.Windows.Forms.RadioButton()
        Me.GrpFinalvisit = New System.Windows.Forms.GroupBox()
        Me.LblEnd2 = New DevComponents.DotNetBar.LabelX()
        Me.ChkFinalvisit = New System.Windows.Forms.CheckBox()
        Me.LblSt2 = New DevComponents.DotNetBar.LabelX()
        Me.EdTp02 = New System.Windows.Forms.DateTimePicker()
        Me.SdTp02 = New System.Windows.Forms.DateTimePicker()
        Me.GrpFirstvisit = New System.Windows.Forms.GroupBox()
        Me.LblEnd1 = New DevComponents.DotNetBar.LabelX()
        Me.LblSt1 = New DevComponents.DotNetBar.LabelX()
        Me.ChkFirstvisit = New System.Windows.Forms.CheckBox()
        Me.EdTp01 = New System.Windows.Forms.DateTimePicker()
        Me.SdTp01 = New System.Windows.Forms.DateTimePicker()
        Me.GrpType = New System.Windows.Forms.GroupBox()
        Me.ChkType = New System.Windows.Forms.CheckBox()
        Me.ChkHundred = New System.Windows.Forms.CheckBox()
        Me.ChkSanjae = New System.Windows.Forms.CheckBox()
        Me.ChkJabo = New System.Windows.Forms.CheckBox()
        Me.ChkNormal = New System.Windows.Forms.CheckBox()
        Me.ChkUegueb = New System.Windows.Forms.CheckBox()
        Me.ChkBoheom = New System.Windows.Forms.CheckBox()
        Me.GrpChart = New System.Windows.Forms.GroupBox()
        Me.TxtStchart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LblEndchart = New DevComponents.DotNetBar.LabelX()
        Me.LblStchart = New DevComponents.DotNetBar.LabelX()
        Me.ChkChart = New System.Windows.Forms.CheckBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PnlTitle.SuspendLayout()
        Me.PnlMod.SuspendLayout()
        Me.GrpRadiobtn.SuspendLayout()
        Me.GrpPostcode.SuspendLayout()
        Me.ItemPanel2.SuspendLayout()
        Me.GrpDateofbirth.SuspendLayout()
        Me.GrpGender.SuspendLayout()
        Me.GrpFinalvisit.SuspendLayout()
        Me.GrpFirstvisit.SuspendLayout()
        Me.GrpType.SuspendLayout()
        Me.GrpChart.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlTitle
        '
        Me.PnlTitle.AutoSize = True
        Me.PnlTitle.Controls.Add(Me.TxtDay)
        Me.PnlTitle.Controls.Add(Me.TxtMonth)
        Me.PnlTitle.Controls.Add(Me.TxtYear)
        Me.PnlTitle.Controls.Add(Me.PgBar)
        Me.PnlTitle.Controls.Add(Me.LblOutputdate)
        Me.PnlTitle.Controls.Add(Me.LblPersonaloutput)
        Me.PnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.PnlTitle.Name = "PnlTitle"
        Me.PnlTitle.Size = New System.Drawing.Size(1264, 64)
        Me.PnlTitle.TabIndex = 0
        '
        'TxtDay
        '
        Me.TxtDay.Border.Class = "TextBoxBorder"
        Me.TxtDay.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TxtDay.Location = New System.Drawing.Point(499, 40)
        Me.TxtDay.Name = "TxtDay"
        Me.TxtDay.PreventEnterBeep = True
        Me.TxtDay.ReadOnly = True
        Me.TxtDay.Size = New System.Drawing.Size(30, 21)
        Me.TxtDay.TabIndex = 13
        '
        'TxtMonth
        '
        Me.TxtMonth.Border.Class = "TextBoxBorder"
        Me.TxtMonth.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TxtMonth.Location = New System.Drawing.Point(434, 40)
        Me.TxtMonth.Name = "TxtMonth"
        Me.TxtMonth.PreventEnterBeep = True
        Me.TxtMonth.ReadOnly = True
        Me.TxtMonth.Size = New System.Drawing.Size(30, 21)
        Me.TxtMonth.TabIndex = 12
        '
        'TxtYear
        '
        Me.TxtYear.Border.Class = "TextBoxBorder"
        Me.TxtYear.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TxtYear.Location = New System.Drawing.Point(347, 40)
        Me.TxtYear.Name = "TxtYear"
        Me.TxtYear.PreventEnterBeep = True
        Me.TxtYear.ReadOnly = True
        Me.TxtYear.Size = New System.Drawing.Size(50, 21)
        Me.TxtYear.TabIndex = 11
        '
        'PgBar
        '
        Me.PgBar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PgBar.Location = New System.Drawing.Point(603, 43)
        Me.PgBar.Name = "PgBar"
        Me.PgBar.Size = New System.Drawing.Size(584, 18)
        Me.PgBar.TabIndex = 8
        Me.PgBar.TextVisible = True
        Me.PgBar.Visible = False
        '
        'LblOutputdate
        '
        Me.LblOutputdate.AutoSize = True
        Me.LblOutputdate.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblOutputdate.Location = New System.Drawing.Point(267, 43)
        Me.LblOutputdate.Name = "LblOutputdate"
        Me.LblOutputdate.Size = New System.Drawing.Size(290, 16)
        Me.LblOutputdate.TabIndex = 4
        Me.LblOutputdate.Text = "출력일자              년          월          일"
        '
        'LblPersonaloutput
        '
        Me.LblPersonaloutput.AutoSize = True
        Me.LblPersonaloutput.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblPersonaloutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPersonaloutput.Location = New System.Drawing.Point(38, 19)
        Me.LblPersonaloutput.Name = "LblPersonaloutput"
        Me.LblPersonaloutput.Size = New System.Drawing.Size(162, 24)
        Me.LblPersonaloutput.TabIndex = 0
        Me.LblPersonaloutput.Text = "인적사항 출력"
        '
        'TxtEndchart
        '
        Me.TxtEndchart.Border.Class = "TextBoxBorder"
        Me.TxtEndchart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TxtEndchart.Location = New System.Drawing.Point(96, 50)
        Me.TxtEndchart.Name = "TxtEndchart"
        Me.TxtEndchart.PreventEnterBeep = True
        Me.TxtEndchart.Size = New System.Drawing.Size(128, 21)
        Me.TxtEndchart.TabIndex = 10
        '
        'PnlMod
        '
        Me.PnlMod.AutoSize = True
        Me.PnlMod.Controls.Add(Me.ChkMemo)
        Me.PnlMod.Controls.Add(Me.ChkChamgo)
        Me.PnlMod.Controls.Add(Me.ChkForeigner)
        Me.PnlMod.Controls.Add(Me.lblseq)
        Me.PnlMod.Controls.Add(Me.BtnExit)
        Me.PnlMod.Controls.Add(Me.BtnStart1)
        Me.PnlMod.Controls.Add(Me.BtnCancel1)
        Me.PnlMod.Controls.Add(Me.BtnPrint)
        Me.PnlMod.Controls.Add(Me.BtnFont1)
        Me.PnlMod.Controls.Add(Me.BtnOutput1)
        Me.PnlMod.Controls.Add(Me.GrpRadiobtn)
        Me.PnlMod.Controls.Add(Me.ChkBlacklist)
        Me.PnlMod.Controls.Add(Me.GrpPostcode)
        Me.PnlMod.Controls.Add(Me.GrpDateofbirth)
        Me.PnlMod.Controls.Add(Me.GrpGender)
        Me.PnlMod.Controls.Add(Me.GrpFinalvisit)
        Me.PnlMod.Controls.Add(Me.GrpFirstvisit)
        Me.PnlMod.Controls.Add(Me.GrpType)
        Me.PnlMod.Controls.Add(Me.GrpChart)
        Me.PnlMod.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlMod.Location = New System.Drawing.Point(0, 64)
        Me.PnlMod.Name = "PnlMod"
        Me.PnlMod.Size = New System.Drawing.Size(317, 797)
        Me.PnlMod.TabIndex = 0
        '
        'ChkMemo
        '
        Me.ChkMemo.AutoSize = True
        Me.ChkMemo.Location = New System.Drawing.Point(128, 722)
        Me.ChkMemo.Name = "ChkMemo"
        Me.ChkMemo.Size = New System.Drawing.Size(76, 16)
        Me.ChkMemo.TabIndex = 117
        Me.ChkMemo.Text = "메모 표시"
        Me.ChkMemo.UseVisualStyleBackColor = True
        '
        'ChkChamgo
        '
        Me.ChkChamgo.AutoSize = True
        Me.ChkChamgo.Location = New System.Drawing.Point(21, 723)
        Me.ChkChamgo.Name = "ChkChamgo"
        Me.ChkChamgo.Size = New System.Drawing.Size(100, 16)
        Me.ChkChamgo.TabIndex = 116
        Me.ChkChamgo.Text = "특이사항 표시"
        Me.ChkChamgo.UseVisualStyleBackColor = True
        '
        'ChkForeigner
        '
        Me.ChkForeigner.AutoSize = True
        Me.ChkForeigner.Location = New System.Drawing.Point(21, 679)
        Me.ChkForeigner.Name = "ChkForeigner"
        Me.ChkForeigner.Size = New System.Drawing.Size(60, 16)
        Me.ChkForeigner.TabIndex = 115
        Me.ChkForeigner.Text = "외국인"
        Me.ChkForeigner.UseVisualStyleBackColor = True
        '
        'lblseq
        '
        Me.lblseq.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.lblseq.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblseq.ForeColor = System.Drawing.Color.White
        Me.lblseq.Location = New System.Drawing.Point(280, 520)
        Me.lblseq.Name = "lblseq"
        Me.lblseq.Size = New System.Drawing.Size(26, 22)
        Me.lblseq.TabIndex = 114
        Me.lblseq.Text = "lblseq"
        Me.lblseq.Visible = False
        '
        'BtnExit
        '
        Me.BtnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnExit.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnExit.Location = New System.Drawing.Point(264, 745)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(10)
        Me.BtnExit.Size = New System.Drawing.Size(50, 47)
        Me.BtnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnExit.Symbol = ChrW(&HF011)
        Me.BtnExit.SymbolColor = System.Drawing.Color.Red
        Me.BtnExit.SymbolSize = 18.0!
        Me.BtnExit.TabIndex = 12
        Me.BtnExit.Text = "종 료"
        '
        'BtnStart1
        '
        Me.BtnStart1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnStart1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BtnStart1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnStart1.Location = New System.Drawing.Point(5, 745)
        Me.BtnStart1.Name = "BtnStart1"
        Me.BtnStart1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(10)
        Me.BtnStart1.Size = New System.Drawing.Size(50, 47)
        Me.BtnStart1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnStart1.Symbol = ChrW(&HF144)
        Me.BtnStart1.SymbolColor = System.Drawing.Color.Black
        Me.BtnStart1.SymbolSize = 18.0!
        Me.BtnStart1.TabIndex = 7
        Me.BtnStart1.Text = "시 작"
        Me.BtnStart1.TextColor = System.Drawing.Color.Black
        '
        'BtnCancel1
        '
        Me.BtnCancel1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnCancel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BtnCancel1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnCancel1.Location = New System.Drawing.Point(212, 745)
        Me.BtnCancel1.Name = "BtnCancel1"
        Me.BtnCancel1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(10)
        Me.BtnCancel1.Size = New System.Drawing.Size(50, 47)
        Me.BtnCancel1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnCancel1.Symbol = ChrW(&HF01E)
        Me.BtnCancel1.SymbolSize = 18.0!
        Me.BtnCancel1.TabIndex = 11
        Me.BtnCancel1.Text = "취 소"
        Me.BtnCancel1.TextColor = System.Drawing.Color.Black
        '
        'BtnPrint
        '
        Me.BtnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BtnPrint.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnPrint.Location = New System.Drawing.Point(161, 745)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(10)
        Me.BtnPrint.Size = New System.Drawing.Size(50, 47)
        Me.BtnPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnPrint.Symbol = "58709"
        Me.BtnPrint.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.BtnPrint.SymbolSize = 19.0!
        Me.BtnPrint.TabIndex = 10
        Me.BtnPrint.Text = "프린터"
        Me.BtnPrint.TextColor = System.Drawing.Color.Black
        '
        'BtnFont1
        '
        Me.BtnFont1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnFont1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BtnFont1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnFont1.Location = New System.Drawing.Point(109, 745)
        Me.BtnFont1.Name = "BtnFont1"
        Me.BtnFont1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(10)
        Me.BtnFont1.Size = New System.Drawing.Size(50, 47)
        Me.BtnFont1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnFont1.Symbol = ChrW(&HF034)
        Me.BtnFont1.SymbolSize = 18.0!
        Me.BtnFont1.TabIndex = 9
        Me.BtnFont1.Text = "글 꼴"
        Me.BtnFont1.TextColor = System.Drawing.Color.Black
        '
        'BtnOutput1
        '
        Me.BtnOutput1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnOutput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BtnOutput1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.BtnOutput1.Location = New System.Drawing.Point(57, 745)
        Me.BtnOutput1.Name = "BtnOutput1"
        Me.BtnOutput1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(10)
        Me.BtnOutput1.Size = New System.Drawing.Size(50, 47)
        Me.BtnOutput1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnOutput1.Symbol = ChrW(&HF0F6)
        Me.BtnOutput1.SymbolSize = 18.0!
        Me.BtnOutput1.TabIndex = 8
        Me.BtnOutput1.Text = "출 력"
        Me.BtnOutput1.TextColor = System.Drawing.Color.Black
        '
        'GrpRadiobtn
        '
        Me.GrpRadiobtn.Controls.Add(Me.RoptExcel)
        Me.GrpRadiobtn.Controls.Add(Me.RoptPrint)
        Me.GrpRadiobtn.Location = New System.Drawing.Point(118, 676)
        Me.GrpRadiobtn.Name = "GrpRadiobtn"
        Me.GrpRadiobtn.Size = New System.Drawing.Size(180, 40)
        Me.GrpRadiobtn.TabIndex = 6
        Me.GrpRadiobtn.TabStop = False
        '
        'RoptExcel
        '
        Me.RoptExcel.AutoSize = True
        Me.RoptExcel.Location = New System.Drawing.Point(110, 16)
        Me.RoptExcel.Name = "RoptExcel"
        Me.RoptExcel.Size = New System.Drawing.Size(55, 16)
        Me.RoptExcel.TabIndex = 13
        Me.RoptExcel.Text = "Excel"
        Me.RoptExcel.UseVisualStyleBackColor = True
        '
        'RoptPrint
        '
        Me.RoptPrint.AutoSize = True
        Me.RoptPrint.Checked = True
        Me.RoptPrint.Location = New System.Drawing.Point(21, 16)
        Me.RoptPrint.Name = "RoptPrint"
        Me.RoptPrint.Size = New System.Drawing.Size(71, 16)
        Me.RoptPrint.TabIndex = 12
        Me.RoptPrint.TabStop = True
        Me.RoptPrint.Text = "서면출력"
        Me.RoptPrint.UseVisualStyleBackColor = True
        '
        'ChkBlacklist
        '
        Me.ChkBlacklist.AutoSize = True
        Me.ChkBlacklist.Location = New System.Drawing.Point(21, 701)
        Me.ChkBlacklist.Name = "ChkBlacklist"
        Me.ChkBlacklist.Size = New System.Drawing.Size(84, 16)
        Me.ChkBlacklist.TabIndex = 0
        Me.ChkBlacklist.Text = "체크리스트"
        Me.ChkBlacklist.UseVisualStyleBackColor = True
        '
        'GrpPostcode
        '
        Me.GrpPostcode.Controls.Add(Me.txtPost1)
        Me.GrpPostcode.Controls.Add(Me.BtnWoo2)
        Me.GrpPostcode.Controls.Add(Me.txtPost2)
        Me.GrpPostcode.Controls.Add(Me.ItemPanel2)
        Me.GrpPostcode.Controls.Add(Me.BtnWoo1)
        Me.GrpPostcode.Controls.Add(Me.LabelX2)
        Me.GrpPostcode.Controls.Add(Me.LabelX1)
        Me.GrpPostcode.Controls.Add(Me.ChkPostcode)
        Me.GrpPostcode.Location = New System.Drawing.Point(12, 557)
        Me.GrpPostcode.Name = "GrpPostcode"
        Me.GrpPostcode.Size = New System.Drawing.Size(294, 114)
        Me.GrpPostcode.TabIndex = 3
        Me.GrpPostcode.TabStop = False
        '
        'txtPost1
        '
        Me.txtPost1.Border.Class = "TextBoxBorder"
        Me.txtPost1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPost1.Location = New System.Drawing.Point(99, 50)
        Me.txtPost1.Name = "txtPost1"
        Me.txtPost1.PreventEnterBeep = True
        Me.txtPost1.Size = New System.Drawing.Size(95, 21)
        Me.txtPost1.TabIndex = 79
        '
        'BtnWoo2
        '
        Me.BtnWoo2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnWoo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BtnWoo2.Location = New System.Drawing.Point(198, 78)
        Me.BtnWoo2.Name = "BtnWoo2"
        Me.BtnWoo2.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.BtnWoo2.Size = New System.Drawing.Size(72, 21)
        Me.BtnWoo2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnWoo2.Symbol = ChrW(&HF002)
        Me.BtnWoo2.SymbolSize = 12.0!
        Me.BtnWoo2.TabIndex = 78
        Me.BtnWoo2.Text = "조 회"
        Me.BtnWoo2.TextColor = System.Drawing.Color.Black
        '
        'txtPost2
        '
        Me.txtPost2.Border.Class = "TextBoxBorder"
        Me.txtPost2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPost2.Location = New System.Drawing.Point(99, 78)
        Me.txtPost2.Name = "txtPost2"
        Me.txtPost2.PreventEnterBeep = True
        Me.txtPost2.Size = New System.Drawing.Size(95, 21)
        Me.txtPost2.TabIndex = 77
        '
        'ItemPanel2
        '
        '
        '
        '
        Me.ItemPanel2.BackgroundStyle.Class = "ItemPanel"
        Me.ItemPanel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemPanel2.ContainerControlProcessDialogKey = True
        Me.ItemPanel2.Controls.Add(Me.optdoro)
        Me.ItemPanel2.Controls.Add(Me.optjibun)
        Me.ItemPanel2.DragDropSupport = True
        Me.ItemPanel2.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemPanel2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ItemPanel2.Location = New System.Drawing.Point(80, 21)
        Me.ItemPanel2.Name = "ItemPanel2"
        Me.ItemPanel2.Size = New System.Drawing.Size(136, 21)
        Me.ItemPanel2.TabIndex = 74
        '
        'optdoro
        '
        Me.optdoro.BackColor = System.Drawing.Color.Transparent
        Me.optdoro.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optdoro.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optdoro.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.optdoro.Location = New System.Drawing.Point(60, 1)
        Me.optdoro.Name = "optdoro"
        Me.optdoro.Size = New System.Drawing.Size(60, 20)
        Me.optdoro.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optdoro.TabIndex = 8
        Me.optdoro.Text = "도로명"
        '
        'optjibun
        '
        Me.optjibun.BackColor = System.Drawing.Color.Transparent
        Me.optjibun.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optjibun.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optjibun.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.optjibun.Location = New System.Drawing.Point(7, 1)
        Me.optjibun.Name = "optjibun"
        Me.optjibun.Size = New System.Drawing.Size(48, 21)
        Me.optjibun.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.optjibun.TabIndex = 7
        Me.optjibun.Text = "지번"
        '
        'BtnWoo1
        '
        Me.BtnWoo1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnWoo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BtnWoo1.Location = New System.Drawing.Point(198, 50)
        Me.BtnWoo1.Name = "BtnWoo1"
        Me.BtnWoo1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.BtnWoo1.Size = New System.Drawing.Size(72, 21)
        Me.BtnWoo1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnWoo1.Symbol = ChrW(&HF002)
        Me.BtnWoo1.SymbolSize = 12.0!
        Me.BtnWoo1.TabIndex = 13
        Me.BtnWoo1.Text = "조 회"
        Me.BtnWoo1.TextColor = System.Drawing.Color.Black
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.White
        Me.LabelX2.Location = New System.Drawing.Point(22, 78)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(73, 21)
        Me.LabelX2.Symbol = ChrW(&HF0DA)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 19
        Me.LabelX2.Text = "우편번호"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.SteelBlue
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.White
        Me.LabelX1.Location = New System.Drawing.Point(22, 50)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(73, 21)
        Me.LabelX1.Symbol = ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 18
        Me.LabelX1.Text = "우편번호"
        '
        'ChkPostcode
        '
        Me.ChkPostcode.AutoSize = True
        Me.ChkPostcode.Checked = True
        Me.ChkPostcode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkPostcode.Location = New System.Drawing.Point(102, 0)
        Me.ChkPostcode.Name = "ChkPostcode"
        Me.ChkPostcode.Size = New System.Drawing.Size(48, 16)
        Me.ChkPostcode.TabIndex = 0
        Me.ChkPostcode.Text = "전체"
        Me.ChkPostcode.UseVisualStyleBackColor = True
        '
        'GrpDateofbirth
        '
        Me.GrpDateofbirth.Controls.Add(Me.LblEnd3)
        Me.GrpDateofbirth.Controls.Add(Me.ChkDateofbirth)
        Me.GrpDateofbirth.Controls.Add(Me.LblSt3)
        Me.GrpDateofbirth.Controls.Add(Me.EdTp03)
        Me.GrpDateofbirth.Controls.Add(Me.SdTp03)
        Me.GrpDateofbirth.Controls.Add(Me.RbtnHolsu)
        Me.GrpDateofbirth.Controls.Add(Me.RbtnJjaksu)
        Me.GrpDateofbirth.Location = New System.Drawing.Point(39, 376)
        Me.GrpDateofbirth.Name = "GrpDateofbirth"
        Me.GrpDateofbirth.Size = New System.Drawing.Size(237, 100)
        Me.GrpDateofbirth.TabIndex = 2
        Me.GrpDateofbirth.TabStop = False
        Me.GrpDateofbirth.Text = "생년월일"
        '
        'LblEnd3
        '
        Me.LblEnd3.BackColor = System.Drawing.Color.SteelBlue
        Me.LblEnd3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblEnd3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblEnd3.ForeColor = System.Drawing.Color.White
        Me.LblEnd3.Location = New System.Drawing.Point(16, 65)
        Me.LblEnd3.Name = "LblEnd3"
        Me.LblEnd3.Size = New System.Drawing.Size(66, 21)
        Me.LblEnd3.Symbol = ChrW(&HF0DA)
        Me.LblEnd3.SymbolSize = 10.0!
        Me.LblEnd3.TabIndex = 18
        Me.LblEnd3.Text = "종료일"
        '
        'ChkDateofbirth
        '
        Me.ChkDateofbirth.AutoSize = True
        Me.ChkDateofbirth.Checked = True
        Me.ChkDateofbirth.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkDateofbirth.Location = New System.Drawing.Point(102, 0)
        Me.ChkDateofbirth.Name = "ChkDateofbirth"
        Me.ChkDateofbirth.Size = New System.Drawing.Size(48, 16)
        Me.ChkDateofbirth.TabIndex = 0
        Me.ChkDateofbirth.Text = "전체"
        Me.ChkDateofbirth.UseVisualStyleBackColor = True
        '
        'LblSt3
        '
        Me.LblSt3.BackColor = System.Drawing.Color.SteelBlue
        Me.LblSt3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblSt3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblSt3.ForeColor = System.Drawing.Color.White
        Me.LblSt3.Location = New System.Drawing.Point(16, 40)
        Me.LblSt3.Name = "LblSt3"
        Me.LblSt3.Size = New System.Drawing.Size(66, 21)
        Me.LblSt3.Symbol = ChrW(&HF0DA)
        Me.LblSt3.SymbolSize = 10.0!
        Me.LblSt3.TabIndex = 17
        Me.LblSt3.Text = "시작일"
        '
        'EdTp03
        '
        Me.EdTp03.Location = New System.Drawing.Point(96, 65)
        Me.EdTp03.Name = "EdTp03"
        Me.EdTp03.Size = New System.Drawing.Size(123, 21)
        Me.EdTp03.TabIndex = 2
        '
        'SdTp03
        '
        Me.SdTp03.Location = New System.Drawing.Point(96, 40)
        Me.SdTp03.Name = "SdTp03"
        Me.SdTp03.Size = New System.Drawing.Size(123, 21)
        Me.SdTp03.TabIndex = 1
        '
        'RbtnHolsu
        '
        Me.RbtnHolsu.AutoSize = True
        Me.RbtnHolsu.Location = New System.Drawing.Point(137, 19)
        Me.RbtnHolsu.Name = "RbtnHolsu"
        Me.RbtnHolsu.Size = New System.Drawing.Size(47, 16)
        Me.RbtnHolsu.TabIndex = 1
        Me.RbtnHolsu.TabStop = True
        Me.RbtnHolsu.Text = "홀수"
        Me.RbtnHolsu.UseVisualStyleBackColor = True
        '
        'RbtnJjaksu
        '
        Me.RbtnJjaksu.AutoSize = True
        Me.RbtnJjaksu.Location = New System.Drawing.Point(54, 19)
        Me.RbtnJjaksu.Name = "RbtnJjaksu"
        Me.RbtnJjaksu.Size = New System.Drawing.Size(47, 16)
        Me.RbtnJjaksu.TabIndex = 0
        Me.RbtnJjaksu.TabStop = True
        Me.RbtnJjaksu.Text = "짝수"
        Me.RbtnJjaksu.UseVisualStyleBackColor = True
        '
        'GrpGender
        '
        Me.GrpGender.Controls.Add(Me.ChkGender)
        Me.GrpGender.Controls.Add(Me.RbtnWoman)
        Me.GrpGender.Controls.Add(Me.RbtnMan)
        Me.GrpGender.Location = New System.Drawing.Point(39, 487)
        Me.GrpGender.Name = "GrpGender"
        Me.GrpGender.Size = New System.Drawing.Size(237, 55)
        Me.GrpGender.TabIndex = 4
        Me.GrpGender.TabStop = False
        Me.GrpGender.Text = "성  별"
        '
        'ChkGender
        '
        Me.ChkGender.AutoSize = True
        Me.ChkGender.Checked = True
        Me.ChkGender.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkGender.Location = New System.Drawing.Point(102, 0)
        Me.ChkGender.Name = "ChkGender"
        Me.ChkGender.Size = New System.Drawing.Size(48, 16)
        Me.ChkGender.TabIndex = 0
        Me.ChkGender.Text = "전체"
        Me.ChkGender.UseVisualStyleBackColor = True
        '
        'RbtnWoman
        '
        Me.RbtnWoman.AutoSize = True
        Me.RbtnWoman.Location = New System.Drawing.Point(137, 20)
        Me.RbtnWoman.Name = "RbtnWoman"
        Me.RbtnWoman.Size = New System.Drawing.Size(47, 16)
        Me.RbtnWoman.TabIndex = 2
        Me.RbtnWoman.TabStop = True
        Me.RbtnWoman.Text = "여자"
        Me.RbtnWoman.UseVisualStyleBackColor = True
        '
        'RbtnMan
        '
        Me.RbtnMan.AutoSize = True
        Me.RbtnMan.Location = New System.Drawing.Point(54, 20)
        Me.RbtnMan.Name = "RbtnMan"
        Me.RbtnMan.Size = New System.Drawing.Size(47, 16)
        Me.RbtnMan.TabIndex = 1
        Me.RbtnMan.TabStop = True
        Me.RbtnMan.Text = "남자"
        Me.RbtnMan.UseVisualStyleBackColor = True
        '
        'GrpFinalvisit
        '
        Me.GrpFinalvisit.Controls.Add(Me.LblEnd2)
        Me.GrpFinalvisit.Controls.Add(Me.ChkFinalvisit)
        Me.GrpFinalvisit.Controls.Add(Me.LblSt2)
        Me.GrpFinalvisit.Controls.Add(Me.EdTp02)
        Me.GrpFinalvisit.Controls.Add(Me.SdTp02)
        Me.GrpFinalvisit.Location = New System.Drawing.Point(39, 284)
        Me.GrpFinalvisit.Name = "GrpFinalvisit"
        Me.GrpFinalvisit.Size = New System.Drawing.Size(237, 79)
        Me.GrpFinalvisit.TabIndex = 2
        Me.GrpFinalvisit.TabStop = False
        Me.GrpFinalvisit.Text = "최종내원일"
        '
        'LblEnd2
        '
        Me.LblEnd2.BackColor = System.Drawing.Color.SteelBlue
        Me.LblEnd2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblEnd2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblEnd2.ForeColor = System.Drawing.Color.White
        Me.LblEnd2.Location = New System.Drawing.Point(16, 46)
        Me.LblEnd2.Name = "LblEnd2"
        Me.LblEnd2.Size = New System.Drawing.Size(66, 21)
        Me.LblEnd2.Symbol = ChrW(&HF0DA)
        Me.LblEnd2.SymbolSize = 10.0!
        Me.LblEnd2.TabIndex = 16
        Me.LblEnd2.Text = "종료일"
        '
        'ChkFinalvisit
        '
        Me.ChkFinalvisit.AutoSize = True
        Me.ChkFinalvisit.Checked = True
        Me.ChkFinalvisit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkFinalvisit.Location = New System.Drawing.Point(105, -1)
        Me.ChkFinalvisit.Name = "ChkFinalvisit"
        Me.ChkFinalvisit.Size = New System.Drawing.Size(48, 16)
        Me.ChkFinalvisit.TabIndex = 0
        Me.ChkFinalvisit.Text = "전체"
        Me.ChkFinalvisit.UseVisualStyleBackColor = True
        '
        'LblSt2
        '
        Me.LblSt2.BackColor = System.Drawing.Color.SteelBlue
        Me.LblSt2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblSt2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblSt2.ForeColor = System.Drawing.Color.White
        Me.LblSt2.Location = New System.Drawing.Point(16, 21)
        Me.LblSt2.Name = "LblSt2"
        Me.LblSt2.Size = New System.Drawing.Size(66, 21)
        Me.LblSt2.Symbol = ChrW(&HF0DA)
        Me.LblSt2.SymbolSize = 10.0!
        Me.LblSt2.TabIndex = 15
        Me.LblSt2.Text = "시작일"
        '
        'EdTp02
        '
        Me.EdTp02.Location = New System.Drawing.Point(96, 46)
        Me.EdTp02.Name = "EdTp02"
        Me.EdTp02.Size = New System.Drawing.Size(123, 21)
        Me.EdTp02.TabIndex = 2
        '
        'SdTp02
        '
        Me.SdTp02.Location = New System.Drawing.Point(96, 21)
        Me.SdTp02.Name = "SdTp02"
        Me.SdTp02.Size = New System.Drawing.Size(123, 21)
        Me.SdTp02.TabIndex = 1
        '
        'GrpFirstvisit
        '
        Me.GrpFirstvisit.Controls.Add(Me.LblEnd1)
        Me.GrpFirstvisit.Controls.Add(Me.LblSt1)
        Me.GrpFirstvisit.Controls.Add(Me.ChkFirstvisit)
        Me.GrpFirstvisit.Controls.Add(Me.EdTp01)
        Me.GrpFirstvisit.Controls.Add(Me.SdTp01)
        Me.GrpFirstvisit.Location = New System.Drawing.Point(39, 194)
        Me.GrpFirstvisit.Name = "GrpFirstvisit"
        Me.GrpFirstvisit.Size = New System.Drawing.Size(237, 79)
        Me.GrpFirstvisit.TabIndex = 2
        Me.GrpFirstvisit.TabStop = False
        Me.GrpFirstvisit.Text = "최초내원일"
        '
        'LblEnd1
        '
        Me.LblEnd1.BackColor = System.Drawing.Color.SteelBlue
        Me.LblEnd1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblEnd1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblEnd1.ForeColor = System.Drawing.Color.White
        Me.LblEnd1.Location = New System.Drawing.Point(16, 45)
        Me.LblEnd1.Name = "LblEnd1"
        Me.LblEnd1.Size = New System.Drawing.Size(66, 21)
        Me.LblEnd1.Symbol = ChrW(&HF0DA)
        Me.LblEnd1.SymbolSize = 10.0!
        Me.LblEnd1.TabIndex = 14
        Me.LblEnd1.Text = "종료일"
        '
        'LblSt1
        '
        Me.LblSt1.BackColor = System.Drawing.Color.SteelBlue
        Me.LblSt1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblSt1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblSt1.ForeColor = System.Drawing.Color.White
        Me.LblSt1.Location = New System.Drawing.Point(16, 20)
        Me.LblSt1.Name = "LblSt1"
        Me.LblSt1.Size = New System.Drawing.Size(66, 21)
        Me.LblSt1.Symbol = ChrW(&HF0DA)
        Me.LblSt1.SymbolSize = 10.0!
        Me.LblSt1.TabIndex = 13
        Me.LblSt1.Text = "시작일"
        '
        'ChkFirstvisit
        '
        Me.ChkFirstvisit.AutoSize = True
        Me.ChkFirstvisit.Checked = True
        Me.ChkFirstvisit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkFirstvisit.Location = New System.Drawing.Point(105, 0)
        Me.ChkFirstvisit.Name = "ChkFirstvisit"
        Me.ChkFirstvisit.Size = New System.Drawing.Size(48, 16)
        Me.ChkFirstvisit.TabIndex = 0
        Me.ChkFirstvisit.Text = "전체"
        Me.ChkFirstvisit.UseVisualStyleBackColor = True
        '
        'EdTp01
        '
        Me.EdTp01.Enabled = False
        Me.EdTp01.Location = New System.Drawing.Point(96, 45)
        Me.EdTp01.Name = "EdTp01"
        Me.EdTp01.Size = New System.Drawing.Size(123, 21)
        Me.EdTp01.TabIndex = 2
        '
        'SdTp01
        '
        Me.SdTp01.Checked = False
        Me.SdTp01.Enabled = False
        Me.SdTp01.Location = New System.Drawing.Point(96, 20)
        Me.SdTp01.Name = "SdTp01"
        Me.SdTp01.Size = New System.Drawing.Size(123, 21)
        Me.SdTp01.TabIndex = 1
        Me.SdTp01.Value = New Date(2018, 8, 20, 0, 0, 0, 0)
        '
        'GrpType
        '
        Me.GrpType.Controls.Add(Me.ChkType)
        Me.GrpType.Controls.Add(Me.ChkHundred)
        Me.GrpType.Controls.Add(Me.ChkSanjae)
        Me.GrpType.Controls.Add(Me.ChkJabo)
        Me.GrpType.Controls.Add(Me.ChkNormal)
        Me.GrpType.Controls.Add(Me.ChkUegueb)
        Me.GrpType.Controls.Add(Me.ChkBoheom)
        Me.GrpType.Location = New System.Drawing.Point(39, 109)
        Me.GrpType.Name = "GrpType"
        Me.GrpType.Size = New System.Drawing.Size(237, 71)
        Me.GrpType.TabIndex = 1
        Me.GrpType.TabStop = False
        Me.GrpType.Text = "유형구분"
        '
        'ChkType
        '
        Me.ChkType.AutoSize = True
        Me.ChkType.Checked = True
        Me.ChkType.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkType.Location = New System.Drawing.Point(102, 0)
        Me.ChkType.Name = "ChkType"
        Me.ChkType.Size = New System.Drawing.Size(48, 16)
        Me.ChkType.TabIndex = 0
        Me.ChkType.Text = "전체"
        Me.ChkType.UseVisualStyleBackColor = True
        '
        'ChkHundred
        '
        Me.ChkHundred.AutoSize = True
        Me.ChkHundred.Location = New System.Drawing.Point(163, 46)
        Me.ChkHundred.Name = "ChkHundred"
        Me.ChkHundred.Size = New System.Drawing.Size(52, 16)
        Me.ChkHundred.TabIndex = 6
        Me.ChkHundred.Text = "100%"
        Me.ChkHundred.UseVisualStyleBackColor = True
        '
        'ChkSanjae
        '
        Me.ChkSanjae.AutoSize = True
        Me.ChkSanjae.Location = New System.Drawing.Point(96, 46)
        Me.ChkSanjae.Name = "ChkSanjae"
        Me.ChkSanjae.Size = New System.Drawing.Size(48, 16)
        Me.ChkSanjae.TabIndex = 5
        Me.ChkSanjae.Text = "산재"
        Me.ChkSanjae.UseVisualStyleBackColor = True
        '
        'ChkJabo
        '
        Me.ChkJabo.AutoSize = True
        Me.ChkJabo.Location = New System.Drawing.Point(26, 46)
        Me.ChkJabo.Name = "ChkJabo"
        Me.ChkJabo.Size = New System.Drawing.Size(48, 16)
        Me.ChkJabo.TabIndex = 4
        Me.ChkJabo.Text = "자보"
        Me.ChkJabo.UseVisualStyleBackColor = True
        '
        'ChkNormal
        '
        Me.ChkNormal.AutoSize = True
        Me.ChkNormal.Location = New System.Drawing.Point(163, 24)
        Me.ChkNormal.Name = "ChkNormal"
        Me.ChkNormal.Size = New System.Drawing.Size(48, 16)
        Me.ChkNormal.TabIndex = 3
        Me.ChkNormal.Text = "일반"
        Me.ChkNormal.UseVisualStyleBackColor = True
        '
        'ChkUegueb
        '
        Me.ChkUegueb.AutoSize = True
        Me.ChkUegueb.Location = New System.Drawing.Point(96, 24)
        Me.ChkUegueb.Name = "ChkUegueb"
        Me.ChkUegueb.Size = New System.Drawing.Size(48, 16)
        Me.ChkUegueb.TabIndex = 2
        Me.ChkUegueb.Text = "의급"
        Me.ChkUegueb.UseVisualStyleBackColor = True
        '
        'ChkBoheom
        '
        Me.ChkBoheom.AutoSize = True
        Me.ChkBoheom.Location = New System.Drawing.Point(26, 24)
        Me.ChkBoheom.Name = "ChkBoheom"
        Me.ChkBoheom.Size = New System.Drawing.Size(48, 16)
        Me.ChkBoheom.TabIndex = 1
        Me.ChkBoheom.Text = "보험"
        Me.ChkBoheom.UseVisualStyleBackColor = True
        '
        'GrpChart
        '
        Me.GrpChart.Controls.Add(Me.TxtEndchart)
        Me.GrpChart.Controls.Add(Me.TxtStchart)
        Me.GrpChart.Controls.Add(Me.LblEndchart)
        Me.GrpChart.Controls.Add(Me.LblStchart)
        Me.GrpChart.Controls.Add(Me.ChkChart)
        Me.GrpChart.Location = New System.Drawing.Point(39, 10)
        Me.GrpChart.Name = "GrpChart"
        Me.GrpChart.Size = New System.Drawing.Size(237, 85)
        Me.GrpChart.TabIndex = 0
        Me.GrpChart.TabStop = False
        Me.GrpChart.Text = "차트번호"
        '
        'TxtStchart
        '
        Me.TxtStchart.Border.Class = "TextBoxBorder"
        Me.TxtStchart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TxtStchart.Location = New System.Drawing.Point(96, 24)
        Me.TxtStchart.Name = "TxtStchart"
        Me.TxtStchart.PreventEnterBeep = True
        Me.TxtStchart.Size = New System.Drawing.Size(128, 21)
        Me.TxtStchart.TabIndex = 9
        '
        'LblEndchart
        '
        Me.LblEndchart.BackColor = System.Drawing.Color.SteelBlue
        Me.LblEndchart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblEndchart.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblEndchart.ForeColor = System.Drawing.Color.White
        Me.LblEndchart.Location = New System.Drawing.Point(15, 50)
        Me.LblEndchart.Name = "LblEndchart"
        Me.LblEndchart.Size = New System.Drawing.Size(74, 21)
        Me.LblEndchart.Symbol = ChrW(&HF0DA)
        Me.LblEndchart.SymbolSize = 10.0!
        Me.LblEndchart.TabIndex = 4
        Me.LblEndchart.Text = "종료차트"
        '
        'LblStchart
        '
        Me.LblStchart.BackColor = System.Drawing.Color.SteelBlue
        Me.LblStchart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LblStchart.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LblStchart.ForeColor = System.Drawing.Color.White
        Me.LblStchart.Location = New System.Drawing.Point(15, 24)
        Me.LblStchart.Name = "LblStchart"
        Me.LblStchart.Size = New System.Drawing.Size(74, 21)
        Me.LblStchart.Symbol = ChrW(&HF0DA)
        Me.LblStchart.SymbolSize = 10.0!
        Me.LblStchart.TabIndex = 3
        Me.LblStchart.Text = "시작차트"
        '
        'ChkChart
        '
        Me.ChkChart.AutoSize = True
        Me.ChkChart.Checked = True
        Me.ChkChart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkChart.Location = New System.Drawing.Point(105, 0)
        Me.ChkChart.Name = "ChkChart"
        Me.ChkChart.Size = New System.Drawing.Size(48, 16)
        Me.ChkChart.TabIndex = 0
        Me.ChkChart.Text = "전체"
        Me.ChkChart.UseVisualStyleBackColor = True
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0"
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprList.Location = New System.Drawing.Point(317, 64)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(947, 797)
        Me.sprList.TabIndex = 6
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 17
        Me.sprList_Sheet1.RowCount = 473
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterDefaultEnhanced"
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "차트번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "수진자명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "주민번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "피보명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "유"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "사업기호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "사업명칭"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "증번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "종"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "전화"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "휴대전화"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "최초내원"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "최종내원"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "우편번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = "주    소"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 15).Value = "특이사항"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 16).Value = "메모"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderDefaultEnhanced"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Label = "차트번호"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 80.0!
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "수진자명"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 80.0!
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "주민번호"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 110.0!
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Label = "피보명"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 80.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Label = "유"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 40.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(5).Label = "사업기호"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 80.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(6).Label = "사업명칭"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 150.0!
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Label = "증번호"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Label = "종"
        Me.sprList_Sheet1.Columns.Get(8).Locked = True
        Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Width = 40.0!
        Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(9).Label = "전화"
        Me.sprList_Sheet1.Columns.Get(9).Locked = True
        Me.sprList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(9).Width = 110.0!
        Me.sprList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(10).Label = "휴대전화"
        Me.sprList_Sheet1.Columns.Get(10).Locked = True
        Me.sprList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(10).Width = 110.0!
        Me.sprList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).Label = "최초내원"
        Me.sprList_Sheet1.Columns.Get(11).Locked = True
        Me.sprList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).Width = 110.0!
        Me.sprList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(12).Label = "최종내원"
        Me.sprList_Sheet1.Columns.Get(12).Locked = True
        Me.sprList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(12).Width = 110.0!
        Me.sprList_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(13).Label = "우편번호"
        Me.sprList_Sheet1.Columns.Get(13).Locked = True
        Me.sprList_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(13).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(14).Label = "주    소"
        Me.sprList_Sheet1.Columns.Get(14).Locked = False
        Me.sprList_Sheet1.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(14).Width = 300.0!
        TextCellType1.Multiline = True
        Me.sprList_Sheet1.Columns.Get(15).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(15).Label = "특이사항"
        Me.sprList_Sheet1.Columns.Get(15).Tag = "특이사항"
        Me.sprList_Sheet1.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(15).Visible = False
        Me.sprList_Sheet1.Columns.Get(15).Width = 200.0!
        TextCellType2.Multiline = True
        Me.sprList_Sheet1.Columns.Get(16).CellType = TextCellType2
        Me.sprList_Sheet1.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(16).Label = "메모"
        Me.sprList_Sheet1.Columns.Get(16).Locked = False
        Me.sprList_Sheet1.Columns.Get(16).Tag = "메모"
        Me.sprList_Sheet1.Columns.Get(16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(16).Visible = False
        Me.sprList_Sheet1.Columns.Get(16).Width = 200.0!
        Me.sprList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.DefaultStyle.Locked = False
        Me.sprList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList_Sheet1.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefaultEnhanced"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.sprList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefaultEnhanced"
        EnhancedRowHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.Font = Nothing
        EnhancedRowHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        EnhancedRowHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer1.Name = Nothing
        EnhancedRowHeaderRenderer1.TextRotationAngle = CType(0, Double)
        EnhancedRowHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        Me.sprList_Sheet1.FilterBarHeaderStyle.Renderer = EnhancedRowHeaderRenderer1
        Me.sprList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.Protect = True
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderDefaultEnhanced"
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerDefaultEnhanced"
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'FrmPersonaloutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1264, 861)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.PnlMod)
        Me.Controls.Add(Me.PnlTitle)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(2500, 1500)
        Me.Name = "FrmPersonaloutput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "인적사항출력"
        Me.PnlTitle.ResumeLayout(False)
        Me.PnlTitle.PerformLayout()
        Me.PnlMod.ResumeLayout(False)
        Me.PnlMod.PerformLayout()
        Me.GrpRadiobtn.ResumeLayout(False)
        Me.GrpRadiobtn.PerformLayout()
        Me.GrpPostcode.ResumeLayout(False)
        Me.GrpPostcode.PerformLayout()
        Me.ItemPanel2.ResumeLayout(False)
        Me.GrpDateofbirth.ResumeLayout(False)
        Me.GrpDateofbirth.PerformLayout()
        Me.GrpGender.ResumeLayout(False)
        Me.GrpGender.PerformLayout()
        Me.GrpFinalvisit.ResumeLayout(False)
        Me.GrpFinalvisit.PerformLayout()
        Me.GrpFirstvisit.ResumeLayout(False)
        Me.GrpFirstvisit.PerformLayout()
        Me.GrpType.ResumeLayout(False)
        Me.GrpType.PerformLayout()
        Me.GrpChart.ResumeLayout(False)
        Me.GrpChart.PerformLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PnlTitle As System.Windows.Forms.Panel
    Friend WithEvents PnlMod As System.Windows.Forms.Panel
    Friend WithEvents LblPersonaloutput As System.Windows.Forms.Label
    Friend WithEvents LblOutputdate As System.Windows.Forms.Label
    Friend WithEvents GrpChart As System.Windows.Forms.GroupBox
    Friend WithEvents ChkBlacklist As System.Windows.Forms.CheckBox
    Friend WithEvents GrpPostcode As System.Windows.Forms.GroupBox
    Friend WithEvents GrpDateofbirth As System.Windows.Forms.GroupBox
    Friend WithEvents GrpGender As System.Windows.Forms.GroupBox
    Friend WithEvents GrpFinalvisit As System.Windows.Forms.GroupBox
    Friend WithEvents GrpFirstvisit As System.Windows.Forms.GroupBox
    Friend WithEvents GrpType As System.Windows.Forms.GroupBox
    Friend WithEvents ChkHundred As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSanjae As System.Windows.Forms.CheckBox
    Friend WithEvents ChkJabo As System.Windows.Forms.CheckBox
    Friend WithEvents ChkNormal As System.Windows.Forms.CheckBox
    Friend WithEvents ChkUegueb As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBoheom As System.Windows.Forms.CheckBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents RbtnHolsu As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnJjaksu As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnWoman As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnMan As System.Windows.Forms.RadioButton
    Friend WithEvents SdTp01 As DateTimePicker
    Friend WithEvents EdTp03 As DateTimePicker
    Friend WithEvents SdTp03 As DateTimePicker
    Friend WithEvents EdTp02 As DateTimePicker
    Friend WithEvents SdTp02 As DateTimePicker
    Friend WithEvents EdTp01 As DateTimePicker
    Friend WithEvents ChkChart As CheckBox
    Friend WithEvents ChkPostcode As CheckBox
    Friend WithEvents ChkDateofbirth As CheckBox
    Friend WithEvents ChkGender As CheckBox
    Friend WithEvents ChkFinalvisit As CheckBox
    Friend WithEvents ChkFirstvisit As CheckBox
    Friend WithEvents ChkType As CheckBox
    Friend WithEvents BtnStart1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LblEndchart As DevComponents.DotNetBar.LabelX
    Friend WithEvents BtnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnCancel1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnOutput1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnFont1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LblEnd3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LblSt3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LblEnd2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LblSt2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LblEnd1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LblSt1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LblStchart As DevComponents.DotNetBar.LabelX
    Friend WithEvents GrpRadiobtn As System.Windows.Forms.GroupBox
    Friend WithEvents RoptExcel As System.Windows.Forms.RadioButton
    Friend WithEvents RoptPrint As System.Windows.Forms.RadioButton
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PgBar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TxtStchart As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TxtEndchart As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TxtDay As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TxtMonth As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TxtYear As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BtnWoo1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ItemPanel2 As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents optdoro As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optjibun As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents lblseq As DevComponents.DotNetBar.LabelX
    Friend WithEvents BtnWoo2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtPost2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtPost1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ChkForeigner As System.Windows.Forms.CheckBox
    Friend WithEvents ChkMemo As CheckBox
    Friend WithEvents ChkChamgo As CheckBox
End Class
