Partial Class frmNhicBigupUpload
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNhicBigupUpload))
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.pnlSelect = New DevExpress.XtraEditors.PanelControl()
        Me.lblSaup = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSaup = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.lblYmd = New DevExpress.XtraEditors.LabelControl()
        Me.dtpYm = New System.Windows.Forms.DateTimePicker()
        Me.chkReMapping = New DevExpress.XtraEditors.CheckEdit()
        Me.btnSeek = New DevExpress.XtraEditors.SimpleButton()
        Me.lblErrorCount = New DevExpress.XtraEditors.LabelControl()
        Me.txtErrorCount = New DevExpress.XtraEditors.TextEdit()
        Me.lblCodeCount = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodeCount = New DevExpress.XtraEditors.TextEdit()
        Me.btnMatch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnError = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEtc = New DevExpress.XtraEditors.DropDownButton()
        Me.mnuEtcMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.mnuEtc1 = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuEtc2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlCenter = New DevExpress.XtraEditors.PanelControl()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.Bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.pnlSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSelect.SuspendLayout()
        CType(Me.chkReMapping.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtErrorCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodeCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCenter.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.pnlSelect)
        Me.pnlTop.Controls.Add(Me.btnMatch)
        Me.pnlTop.Controls.Add(Me.btnError)
        Me.pnlTop.Controls.Add(Me.btnEtc)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.btnExcel)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 30)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1280, 45)
        Me.pnlTop.TabIndex = 0
        '
        'pnlSelect
        '
        Me.pnlSelect.Controls.Add(Me.lblSaup)
        Me.pnlSelect.Controls.Add(Me.cmbSaup)
        Me.pnlSelect.Controls.Add(Me.lblYmd)
        Me.pnlSelect.Controls.Add(Me.dtpYm)
        Me.pnlSelect.Controls.Add(Me.chkReMapping)
        Me.pnlSelect.Controls.Add(Me.btnSeek)
        Me.pnlSelect.Controls.Add(Me.lblErrorCount)
        Me.pnlSelect.Controls.Add(Me.txtErrorCount)
        Me.pnlSelect.Controls.Add(Me.lblCodeCount)
        Me.pnlSelect.Controls.Add(Me.txtCodeCount)
        Me.pnlSelect.Location = New System.Drawing.Point(5, 3)
        Me.pnlSelect.Name = "pnlSelect"
        Me.pnlSelect.Size = New System.Drawing.Size(820, 39)
        Me.pnlSelect.TabIndex = 0
        '
        'lblSaup
        '
        Me.lblSaup.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSaup.Appearance.Options.UseFont = True
        Me.lblSaup.Location = New System.Drawing.Point(10, 13)
        Me.lblSaup.Name = "lblSaup"
        Me.lblSaup.Size = New System.Drawing.Size(39, 13)
        Me.lblSaup.TabIndex = 0
        Me.lblSaup.Text = "사업자"
        '
        'cmbSaup
        '
        Me.cmbSaup.DisplayMember = "Text"
        Me.cmbSaup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSaup.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbSaup.FormattingEnabled = True
        Me.cmbSaup.ItemHeight = 17
        Me.cmbSaup.Location = New System.Drawing.Point(55, 8)
        Me.cmbSaup.Name = "cmbSaup"
        Me.cmbSaup.Size = New System.Drawing.Size(102, 23)
        Me.cmbSaup.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.cmbSaup.TabIndex = 1
        '
        'lblYmd
        '
        Me.lblYmd.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblYmd.Appearance.Options.UseFont = True
        Me.lblYmd.Location = New System.Drawing.Point(172, 13)
        Me.lblYmd.Name = "lblYmd"
        Me.lblYmd.Size = New System.Drawing.Size(52, 13)
        Me.lblYmd.TabIndex = 2
        Me.lblYmd.Text = "보고년월"
        '
        'dtpYm
        '
        Me.dtpYm.CustomFormat = "yyyy-MM"
        Me.dtpYm.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtpYm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpYm.Location = New System.Drawing.Point(230, 8)
        Me.dtpYm.Name = "dtpYm"
        Me.dtpYm.Size = New System.Drawing.Size(84, 22)
        Me.dtpYm.TabIndex = 3
        '
        'chkReMapping
        '
        Me.chkReMapping.Location = New System.Drawing.Point(322, 10)
        Me.chkReMapping.Name = "chkReMapping"
        Me.chkReMapping.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.chkReMapping.Properties.Caption = "재매핑"
        Me.chkReMapping.Size = New System.Drawing.Size(70, 20)
        Me.chkReMapping.TabIndex = 4
        '
        'btnSeek
        '
        Me.btnSeek.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSeek.Appearance.Options.UseFont = True
        Me.btnSeek.ImageOptions.Image = CType(resources.GetObject("btnSeek.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSeek.Location = New System.Drawing.Point(398, 7)
        Me.btnSeek.Name = "btnSeek"
        Me.btnSeek.Size = New System.Drawing.Size(60, 26)
        Me.btnSeek.TabIndex = 5
        Me.btnSeek.Text = "조회"
        '
        'lblErrorCount
        '
        Me.lblErrorCount.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblErrorCount.Appearance.Options.UseFont = True
        Me.lblErrorCount.Location = New System.Drawing.Point(478, 13)
        Me.lblErrorCount.Name = "lblErrorCount"
        Me.lblErrorCount.Size = New System.Drawing.Size(65, 13)
        Me.lblErrorCount.TabIndex = 6
        Me.lblErrorCount.Text = "미매핑코드"
        '
        'txtErrorCount
        '
        Me.txtErrorCount.Location = New System.Drawing.Point(549, 9)
        Me.txtErrorCount.Name = "txtErrorCount"
        Me.txtErrorCount.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtErrorCount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtErrorCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtErrorCount.Properties.ReadOnly = True
        Me.txtErrorCount.Size = New System.Drawing.Size(70, 20)
        Me.txtErrorCount.TabIndex = 7
        '
        'lblCodeCount
        '
        Me.lblCodeCount.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCodeCount.Appearance.Options.UseFont = True
        Me.lblCodeCount.Location = New System.Drawing.Point(635, 13)
        Me.lblCodeCount.Name = "lblCodeCount"
        Me.lblCodeCount.Size = New System.Drawing.Size(65, 13)
        Me.lblCodeCount.TabIndex = 8
        Me.lblCodeCount.Text = "비급여코드"
        '
        'txtCodeCount
        '
        Me.txtCodeCount.Location = New System.Drawing.Point(706, 9)
        Me.txtCodeCount.Name = "txtCodeCount"
        Me.txtCodeCount.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtCodeCount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodeCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCodeCount.Properties.ReadOnly = True
        Me.txtCodeCount.Size = New System.Drawing.Size(70, 20)
        Me.txtCodeCount.TabIndex = 9
        '
        'btnMatch
        '
        Me.btnMatch.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMatch.Appearance.Options.UseFont = True
        Me.btnMatch.Location = New System.Drawing.Point(870, 7)
        Me.btnMatch.Name = "btnMatch"
        Me.btnMatch.Size = New System.Drawing.Size(72, 30)
        Me.btnMatch.TabIndex = 1
        Me.btnMatch.Text = "코드매핑"
        '
        'btnError
        '
        Me.btnError.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnError.Appearance.Options.UseFont = True
        Me.btnError.Location = New System.Drawing.Point(943, 7)
        Me.btnError.Name = "btnError"
        Me.btnError.Size = New System.Drawing.Size(56, 30)
        Me.btnError.TabIndex = 2
        Me.btnError.Text = "오류"
        '
        'btnEtc
        '
        Me.btnEtc.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnEtc.Appearance.Options.UseFont = True
        Me.btnEtc.DropDownControl = Me.mnuEtcMenu
        Me.btnEtc.Location = New System.Drawing.Point(1000, 7)
        Me.btnEtc.Name = "btnEtc"
        Me.btnEtc.Size = New System.Drawing.Size(70, 30)
        Me.btnEtc.TabIndex = 3
        Me.btnEtc.Text = "기타"
        '
        'mnuEtcMenu
        '
        Me.mnuEtcMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuEtc1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuEtc2)})
        Me.mnuEtcMenu.Manager = Me.BarManager1
        Me.mnuEtcMenu.Name = "mnuEtcMenu"
        '
        'mnuEtc1
        '
        Me.mnuEtc1.Caption = "코드별집계"
        Me.mnuEtc1.Id = 0
        Me.mnuEtc1.Name = "mnuEtc1"
        '
        'mnuEtc2
        '
        Me.mnuEtc2.Caption = "조회로그"
        Me.mnuEtc2.Id = 1
        Me.mnuEtc2.Name = "mnuEtc2"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuEtc1, Me.mnuEtc2})
        Me.BarManager1.MaxItemId = 2
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1280, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 800)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1280, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 800)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1280, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 800)
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(1086, 7)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(60, 30)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Tag = "PRINT"
        Me.btnPrint.Text = "출력"
        '
        'btnExcel
        '
        Me.btnExcel.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExcel.Appearance.Options.UseFont = True
        Me.btnExcel.ImageOptions.Image = CType(resources.GetObject("btnExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(1147, 7)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(60, 30)
        Me.btnExcel.TabIndex = 5
        Me.btnExcel.Tag = "EXCEL"
        Me.btnExcel.Text = "엑셀"
        '
        'btnExit
        '
        Me.btnExit.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExit.Appearance.Options.UseFont = True
        Me.btnExit.ImageOptions.Image = CType(resources.GetObject("btnExit.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(1208, 7)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(60, 30)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "종료"
        '
        'pnlCenter
        '
        Me.pnlCenter.Controls.Add(Me.sprList)
        Me.pnlCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCenter.Location = New System.Drawing.Point(0, 75)
        Me.pnlCenter.Name = "pnlCenter"
        Me.pnlCenter.Size = New System.Drawing.Size(1280, 701)
        Me.pnlCenter.TabIndex = 1
        '
        'sprList
        '
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList.Location = New System.Drawing.Point(2, 2)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1276, 697)
        Me.sprList.TabIndex = 0
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ColumnCount = 20
        Me.sprList_Sheet1.RowCount = 0
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 40.0!
        Me.sprList_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Label = "요양기관기호"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "일련번호"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).Width = 110.0!
        Me.sprList_Sheet1.Columns.Get(2).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Label = "생년성별"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(3).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Label = "보험자종별구분"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).Width = 60.0!
        Me.sprList_Sheet1.Columns.Get(4).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Label = "진료과목코드"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).Width = 60.0!
        Me.sprList_Sheet1.Columns.Get(5).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Label = "입원/외래구분"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).Width = 60.0!
        Me.sprList_Sheet1.Columns.Get(6).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(6).Label = "입원기간"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).Width = 60.0!
        Me.sprList_Sheet1.Columns.Get(7).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Label = "영역구분(보고분야)"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).Width = 60.0!
        Me.sprList_Sheet1.Columns.Get(8).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(8).Label = "코드"
        Me.sprList_Sheet1.Columns.Get(8).Locked = True
        Me.sprList_Sheet1.Columns.Get(8).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(9).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(9).Label = "명칭"
        Me.sprList_Sheet1.Columns.Get(9).Locked = True
        Me.sprList_Sheet1.Columns.Get(9).Width = 200.0!
        Me.sprList_Sheet1.Columns.Get(10).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(10).Label = "의료기관사용코드"
        Me.sprList_Sheet1.Columns.Get(10).Locked = True
        Me.sprList_Sheet1.Columns.Get(10).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(11).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(11).Label = "의료기관사용명칭"
        Me.sprList_Sheet1.Columns.Get(11).Locked = True
        Me.sprList_Sheet1.Columns.Get(11).Width = 200.0!
        Me.sprList_Sheet1.Columns.Get(12).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(12).Label = "항목구분"
        Me.sprList_Sheet1.Columns.Get(12).Locked = True
        Me.sprList_Sheet1.Columns.Get(12).Width = 50.0!
        Me.sprList_Sheet1.Columns.Get(13).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(13).Label = "코드구분(진료유형)"
        Me.sprList_Sheet1.Columns.Get(13).Locked = True
        Me.sprList_Sheet1.Columns.Get(13).Width = 60.0!
        Me.sprList_Sheet1.Columns.Get(14).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(14).Label = "당해년도단가"
        Me.sprList_Sheet1.Columns.Get(14).Locked = True
        Me.sprList_Sheet1.Columns.Get(14).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(15).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(15).Label = "실시빈도"
        Me.sprList_Sheet1.Columns.Get(15).Locked = True
        Me.sprList_Sheet1.Columns.Get(15).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(16).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(16).Label = "비용"
        Me.sprList_Sheet1.Columns.Get(16).Locked = True
        Me.sprList_Sheet1.Columns.Get(16).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(17).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(17).Label = "주상병명"
        Me.sprList_Sheet1.Columns.Get(17).Locked = True
        Me.sprList_Sheet1.Columns.Get(17).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(18).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(18).Label = "부상병명"
        Me.sprList_Sheet1.Columns.Get(18).Locked = True
        Me.sprList_Sheet1.Columns.Get(18).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(19).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(19).Label = "주수술명/시술명"
        Me.sprList_Sheet1.Columns.Get(19).Locked = True
        Me.sprList_Sheet1.Columns.Get(19).Width = 90.0!
        Me.sprList_Sheet1.Protect = True
        Me.sprList_Sheet1.Rows.Default.Height = 24.0!
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.Bar)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 776)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1280, 24)
        Me.pnlBottom.TabIndex = 2
        '
        'Bar
        '
        Me.Bar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Bar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar.Location = New System.Drawing.Point(2, 2)
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(1276, 20)
        Me.Bar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar.TabIndex = 0
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1280, 770)
        Me.FluentDesignFormContainer1.TabIndex = 3
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1280, 30)
        Me.FluentDesignFormControl1.TabIndex = 4
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmNhicBigupUpload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 800)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.pnlCenter)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Icon = CType(resources.GetObject("frmNhicBigupUpload.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmNhicBigupUpload"
        Me.Text = "건강보험공단 비급여보고"
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.pnlSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSelect.ResumeLayout(False)
        Me.pnlSelect.PerformLayout()
        CType(Me.chkReMapping.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtErrorCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodeCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCenter.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
