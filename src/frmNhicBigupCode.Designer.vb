Imports DevComponents.DotNetBar
Imports Devcomponents
Imports FarPoint.Win.Spread
Imports DevExpress.XtraGrid
Imports pelnodexModCommon
Imports System.Drawing.Color
Imports FarPoint.Win.Spread.Model
Imports pelnodexModComSpread
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNhicBigupCode
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNhicBigupCode))
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)), 1, False, False, True, False)
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMenu0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctmsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuMenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.Bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.pnlCenter = New DevExpress.XtraEditors.PanelControl()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnSeek = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbProcess = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.lblProcess = New DevExpress.XtraEditors.LabelControl()
        Me.cmbYakgu = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.lbYakgu = New DevExpress.XtraEditors.LabelControl()
        Me.grpYH = New System.Windows.Forms.GroupBox()
        Me.optH = New System.Windows.Forms.RadioButton()
        Me.optY = New System.Windows.Forms.RadioButton()
        Me.dtpYmd = New System.Windows.Forms.DateTimePicker()
        Me.lblYmd = New DevExpress.XtraEditors.LabelControl()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.ctmsMenu.SuspendLayout()
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCenter.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.grpYH.SuspendLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'mnuMenu3
        '
        Me.mnuMenu3.Name = "mnuMenu3"
        Me.mnuMenu3.Size = New System.Drawing.Size(170, 22)
        Me.mnuMenu3.Tag = "3"
        Me.mnuMenu3.Text = "제외선택"
        '
        'mnuMenu2
        '
        Me.mnuMenu2.Name = "mnuMenu2"
        Me.mnuMenu2.Size = New System.Drawing.Size(170, 22)
        Me.mnuMenu2.Tag = "2"
        Me.mnuMenu2.Text = "-"
        '
        'mnuMenu1
        '
        Me.mnuMenu1.Name = "mnuMenu1"
        Me.mnuMenu1.Size = New System.Drawing.Size(170, 22)
        Me.mnuMenu1.Tag = "1"
        Me.mnuMenu1.Text = "전체제외선택취소"
        '
        'mnuMenu0
        '
        Me.mnuMenu0.Name = "mnuMenu0"
        Me.mnuMenu0.Size = New System.Drawing.Size(170, 22)
        Me.mnuMenu0.Tag = "0"
        Me.mnuMenu0.Text = "전체제외선택"
        '
        'ctmsMenu
        '
        Me.ctmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMenu0, Me.mnuMenu1, Me.mnuMenu2, Me.mnuMenu3, Me.mnuMenu4, Me.ToolStripSeparator1})
        Me.ctmsMenu.Name = "ctms의뢰기관메뉴"
        Me.ctmsMenu.Size = New System.Drawing.Size(171, 120)
        '
        'mnuMenu4
        '
        Me.mnuMenu4.Name = "mnuMenu4"
        Me.mnuMenu4.Size = New System.Drawing.Size(170, 22)
        Me.mnuMenu4.Tag = "4"
        Me.mnuMenu4.Text = "제외선택취소"
        '
        'btnExcel
        '
        Me.btnExcel.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExcel.Appearance.Options.UseFont = True
        Me.btnExcel.ImageOptions.Image = CType(resources.GetObject("btnExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(1073, 7)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(56, 30)
        Me.btnExcel.TabIndex = 4
        Me.btnExcel.Tag = "EXCEL"
        Me.btnExcel.Text = "엑셀"
        '
        'btnExit
        '
        Me.btnExit.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExit.Appearance.Options.UseFont = True
        Me.btnExit.ImageOptions.Image = CType(resources.GetObject("btnExit.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(1130, 7)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(56, 30)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "종료"
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(1016, 7)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(56, 30)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Tag = "PRINT"
        Me.btnPrint.Text = "출력"
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.ImageOptions.Image = CType(resources.GetObject("btnSave.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(956, 7)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(59, 30)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Tag = "SAVE"
        Me.btnSave.Text = "저장"
        '
        'Bar
        '
        Me.Bar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Bar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar.Location = New System.Drawing.Point(2, 2)
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(1190, 20)
        Me.Bar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.Bar.TabIndex = 1
        '
        'pnlCenter
        '
        Me.pnlCenter.Controls.Add(Me.sprList)
        Me.pnlCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCenter.Location = New System.Drawing.Point(0, 75)
        Me.pnlCenter.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.pnlCenter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlCenter.Name = "pnlCenter"
        Me.pnlCenter.Size = New System.Drawing.Size(1194, 790)
        Me.pnlCenter.TabIndex = 10
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0"
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprList.Location = New System.Drawing.Point(2, 2)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1190, 786)
        Me.sprList.TabIndex = 0
        Me.sprList.TabStripRatio = 0R
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 11
        Me.sprList_Sheet1.RowCount = 10
        Me.sprList_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(0, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(0, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(0, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(0, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(0, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(0, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(0, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(0, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(0, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(1, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(1, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(1, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(1, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(1, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(1, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(1, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(1, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(1, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(1, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(1, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(1, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(1, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(1, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(2, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(2, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(2, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(2, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(2, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(2, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(2, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(2, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(2, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(2, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(2, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(2, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(2, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(2, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(3, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(3, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(3, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(3, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(3, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(3, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(3, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(3, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(3, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(3, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(3, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(3, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(3, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(3, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(4, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(4, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(4, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(4, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(4, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(4, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(4, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(4, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(4, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(4, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(4, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(4, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(4, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(4, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(5, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(5, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(5, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(5, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(5, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(5, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(5, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(5, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(5, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(5, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(5, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(5, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(5, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(5, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(6, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(6, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(6, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(6, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(6, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(6, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(6, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(6, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(6, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(6, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(6, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(6, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(6, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(6, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(7, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(7, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(7, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(7, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(7, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(7, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(7, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(7, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(7, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(7, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(7, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(7, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(7, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(7, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(8, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(8, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(8, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(8, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(8, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(8, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(8, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(8, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(8, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(8, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(8, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(8, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(8, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(8, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(9, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(9, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(9, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(9, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 3).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(9, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 4).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(9, 4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 5).Border = LineBorder1
        Me.sprList_Sheet1.Cells.Get(9, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(9, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 8).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(9, 8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 8).Locked = False
        Me.sprList_Sheet1.Cells.Get(9, 8).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 9).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(9, 9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 9).Locked = False
        Me.sprList_Sheet1.Cells.Get(9, 9).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 10).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(9, 10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 10).Locked = False
        Me.sprList_Sheet1.Cells.Get(9, 10).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnFooter.Columns.Default.Width = 72.0!
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "양/한방"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "전산코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "명칭"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "코드구분"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "보고여부"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "제외"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "표준코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "표준코드명칭"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "보고분야"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "코드구분(진료유형)"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 27.0!
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Default.Width = 72.0!
        Me.sprList_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Label = "양/한방"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).Tag = "양/한방"
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Columns.Get(0).Width = 54.0!
        Me.sprList_Sheet1.Columns.Get(1).CellType = TextCellType2
        Me.sprList_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(1).Label = "코드"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).Tag = "코드"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 109.0!
        Me.sprList_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "전산코드"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).Tag = "전산코드"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(3).CellType = TextCellType2
        Me.sprList_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "명칭"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).Tag = "명칭"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 278.0!
        Me.sprList_Sheet1.Columns.Get(4).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "코드구분"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).Tag = "코드구분"
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 88.0!
        Me.sprList_Sheet1.Columns.Get(5).Border = LineBorder1
        Me.sprList_Sheet1.Columns.Get(5).CellType = TextCellType4
        Me.sprList_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(5).Label = "보고여부"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).Tag = "보고여부"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 66.0!
        Me.sprList_Sheet1.Columns.Get(6).CellType = CheckBoxCellType1
        Me.sprList_Sheet1.Columns.Get(6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Label = "제외"
        Me.sprList_Sheet1.Columns.Get(6).Locked = False
        Me.sprList_Sheet1.Columns.Get(6).Tag = "제외"
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 40.0!
        TextCellType6.MaxLength = 20
        Me.sprList_Sheet1.Columns.Get(7).CellType = TextCellType6
        Me.sprList_Sheet1.Columns.Get(7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(7).Label = "표준코드"
        Me.sprList_Sheet1.Columns.Get(7).Locked = False
        Me.sprList_Sheet1.Columns.Get(7).Tag = "표준코드"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 101.0!
        Me.sprList_Sheet1.Columns.Get(8).CellType = TextCellType5
        Me.sprList_Sheet1.Columns.Get(8).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(8).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(8).Label = "표준코드명칭"
        Me.sprList_Sheet1.Columns.Get(8).Locked = False
        Me.sprList_Sheet1.Columns.Get(8).Tag = "표준코드명칭"
        Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Width = 278.0!
        Me.sprList_Sheet1.Columns.Get(9).CellType = TextCellType5
        Me.sprList_Sheet1.Columns.Get(9).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(9).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(9).Label = "보고분야"
        Me.sprList_Sheet1.Columns.Get(9).Locked = False
        Me.sprList_Sheet1.Columns.Get(9).Tag = "보고분야"
        Me.sprList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(9).Width = 125.0!
        Me.sprList_Sheet1.Columns.Get(10).CellType = TextCellType5
        Me.sprList_Sheet1.Columns.Get(10).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(10).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(10).Label = "코드구분(진료유형)"
        Me.sprList_Sheet1.Columns.Get(10).Locked = False
        Me.sprList_Sheet1.Columns.Get(10).Tag = "코드구분(진료유형)"
        Me.sprList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(10).Width = 123.0!
        Me.sprList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.Locked = False
        Me.sprList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprList_Sheet1.LockFont = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.NullFont = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Protect = True
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.RowHeader.Rows.Default.Visible = True
        Me.sprList_Sheet1.Rows.Default.Height = 26.0!
        Me.sprList_Sheet1.Rows.Default.Visible = True
        Me.sprList_Sheet1.SelectionFont = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.Bar)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 865)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1194, 24)
        Me.pnlBottom.TabIndex = 9
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.btnSeek)
        Me.pnlTop.Controls.Add(Me.cmbProcess)
        Me.pnlTop.Controls.Add(Me.lblProcess)
        Me.pnlTop.Controls.Add(Me.cmbYakgu)
        Me.pnlTop.Controls.Add(Me.lbYakgu)
        Me.pnlTop.Controls.Add(Me.grpYH)
        Me.pnlTop.Controls.Add(Me.dtpYmd)
        Me.pnlTop.Controls.Add(Me.lblYmd)
        Me.pnlTop.Controls.Add(Me.btnExcel)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.btnSave)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 30)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1194, 45)
        Me.pnlTop.TabIndex = 8
        '
        'btnSeek
        '
        Me.btnSeek.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSeek.Appearance.Options.UseFont = True
        Me.btnSeek.ImageOptions.Image = CType(resources.GetObject("btnSeek.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSeek.Location = New System.Drawing.Point(873, 10)
        Me.btnSeek.Name = "btnSeek"
        Me.btnSeek.Size = New System.Drawing.Size(53, 24)
        Me.btnSeek.TabIndex = 118
        Me.btnSeek.Text = "조회"
        '
        'cmbProcess
        '
        Me.cmbProcess.DisplayMember = "Text"
        Me.cmbProcess.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbProcess.DropDownWidth = 200
        Me.cmbProcess.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbProcess.FormattingEnabled = True
        Me.cmbProcess.ItemHeight = 17
        Me.cmbProcess.Location = New System.Drawing.Point(766, 9)
        Me.cmbProcess.Name = "cmbProcess"
        Me.cmbProcess.Size = New System.Drawing.Size(102, 23)
        Me.cmbProcess.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbProcess.TabIndex = 117
        Me.cmbProcess.Tag = "1"
        '
        'lblProcess
        '
        Me.lblProcess.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProcess.Appearance.Options.UseFont = True
        Me.lblProcess.Location = New System.Drawing.Point(709, 14)
        Me.lblProcess.Name = "lblProcess"
        Me.lblProcess.Size = New System.Drawing.Size(52, 13)
        Me.lblProcess.TabIndex = 116
        Me.lblProcess.Text = "보고여부"
        '
        'cmbYakgu
        '
        Me.cmbYakgu.DisplayMember = "Text"
        Me.cmbYakgu.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbYakgu.DropDownWidth = 200
        Me.cmbYakgu.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbYakgu.FormattingEnabled = True
        Me.cmbYakgu.ItemHeight = 17
        Me.cmbYakgu.Location = New System.Drawing.Point(560, 9)
        Me.cmbYakgu.Name = "cmbYakgu"
        Me.cmbYakgu.Size = New System.Drawing.Size(128, 23)
        Me.cmbYakgu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbYakgu.TabIndex = 115
        Me.cmbYakgu.Tag = "0"
        '
        'lbYakgu
        '
        Me.lbYakgu.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbYakgu.Appearance.Options.UseFont = True
        Me.lbYakgu.Location = New System.Drawing.Point(502, 14)
        Me.lbYakgu.Name = "lbYakgu"
        Me.lbYakgu.Size = New System.Drawing.Size(52, 13)
        Me.lbYakgu.TabIndex = 114
        Me.lbYakgu.Text = "코드구분"
        '
        'grpYH
        '
        Me.grpYH.Controls.Add(Me.optH)
        Me.grpYH.Controls.Add(Me.optY)
        Me.grpYH.Location = New System.Drawing.Point(363, -1)
        Me.grpYH.Name = "grpYH"
        Me.grpYH.Size = New System.Drawing.Size(118, 38)
        Me.grpYH.TabIndex = 7
        Me.grpYH.TabStop = False
        Me.grpYH.Visible = False
        '
        'optH
        '
        Me.optH.AutoSize = True
        Me.optH.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH.Location = New System.Drawing.Point(63, 14)
        Me.optH.Name = "optH"
        Me.optH.Size = New System.Drawing.Size(51, 17)
        Me.optH.TabIndex = 1
        Me.optH.Text = "한방"
        Me.optH.UseVisualStyleBackColor = True
        '
        'optY
        '
        Me.optY.AutoSize = True
        Me.optY.Checked = True
        Me.optY.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optY.Location = New System.Drawing.Point(10, 14)
        Me.optY.Name = "optY"
        Me.optY.Size = New System.Drawing.Size(51, 17)
        Me.optY.TabIndex = 0
        Me.optY.TabStop = True
        Me.optY.Text = "양방"
        Me.optY.UseVisualStyleBackColor = True
        '
        'dtpYmd
        '
        Me.dtpYmd.CustomFormat = ""
        Me.dtpYmd.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtpYmd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpYmd.Location = New System.Drawing.Point(260, 9)
        Me.dtpYmd.Name = "dtpYmd"
        Me.dtpYmd.Size = New System.Drawing.Size(88, 22)
        Me.dtpYmd.TabIndex = 6
        '
        'lblYmd
        '
        Me.lblYmd.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblYmd.Appearance.Options.UseFont = True
        Me.lblYmd.Location = New System.Drawing.Point(196, 14)
        Me.lblYmd.Name = "lblYmd"
        Me.lblYmd.Size = New System.Drawing.Size(52, 13)
        Me.lblYmd.TabIndex = 5
        Me.lblYmd.Text = "기준일자"
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1194, 859)
        Me.FluentDesignFormContainer1.TabIndex = 11
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1194, 30)
        Me.FluentDesignFormControl1.TabIndex = 13
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmNhicBigupCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1194, 889)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.pnlCenter)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Icon = CType(resources.GetObject("frmNhicBigupCode.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmNhicBigupCode"
        Me.Text = "비급여코드 매핑작업"
        Me.ctmsMenu.ResumeLayout(False)
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCenter.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.grpYH.ResumeLayout(False)
        Me.grpYH.PerformLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMenu0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctmsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Bar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents pnlCenter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents grpYH As System.Windows.Forms.GroupBox
    Friend WithEvents optH As System.Windows.Forms.RadioButton
    Friend WithEvents optY As System.Windows.Forms.RadioButton
    Friend WithEvents dtpYmd As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblYmd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbProcess As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lblProcess As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbYakgu As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lbYakgu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSeek As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
