<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNhicBigupStat
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNhicBigupStat))
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.Bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.pnlCenter = New DevExpress.XtraEditors.PanelControl()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.cmbSaup = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.dtpYm = New System.Windows.Forms.DateTimePicker()
        Me.lblYmd = New DevExpress.XtraEditors.LabelControl()
        Me.lblSaup = New DevExpress.XtraEditors.LabelControl()
        Me.btnSeek = New DevExpress.XtraEditors.SimpleButton()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCenter.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnExcel
        '
        Me.btnExcel.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExcel.Appearance.Options.UseFont = True
        Me.btnExcel.ImageOptions.Image = CType(resources.GetObject("btnExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(987, 7)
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
        Me.btnExit.Location = New System.Drawing.Point(1044, 7)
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
        Me.btnPrint.Location = New System.Drawing.Point(930, 7)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(56, 30)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Tag = "PRINT"
        Me.btnPrint.Text = "출력"
        '
        'Bar
        '
        Me.Bar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Bar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar.Location = New System.Drawing.Point(2, 2)
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(1102, 20)
        Me.Bar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        Me.pnlCenter.Size = New System.Drawing.Size(1106, 649)
        Me.pnlCenter.TabIndex = 10
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0"
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(121, 121, 121)
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(171, 171, 171)
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(219, 219, 219)
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprList.Location = New System.Drawing.Point(2, 2)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1102, 645)
        Me.sprList.TabIndex = 0
        Me.sprList.TabStripRatio = 0R
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(121, 121, 121)
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(171, 171, 171)
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(219, 219, 219)
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 8
        Me.sprList_Sheet1.RowCount = 10
        Me.sprList_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(0, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(0, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(0, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(0, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(0, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(0, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(0, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(0, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(0, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(0, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(0, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(0, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(1, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(1, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(1, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(1, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(1, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(1, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(1, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(1, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(1, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(1, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(1, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(1, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(1, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(1, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(1, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(1, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(1, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(1, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(2, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(2, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(2, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(2, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(2, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(2, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(2, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(2, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(2, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(2, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(2, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(2, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(2, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(2, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(2, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(2, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(2, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(2, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(3, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(3, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(3, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(3, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(3, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(3, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(3, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(3, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(3, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(3, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(3, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(3, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(3, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(3, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(3, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(3, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(3, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(3, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(3, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(4, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(4, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(4, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(4, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(4, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(4, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(4, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(4, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(4, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(4, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(4, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(4, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(4, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(4, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(4, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(4, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(4, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(4, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(4, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(5, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(5, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(5, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(5, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(5, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(5, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(5, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(5, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(5, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(5, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(5, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(5, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(5, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(5, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(5, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(5, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(5, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(5, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(5, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(6, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(6, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(6, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(6, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(6, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(6, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(6, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(6, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(6, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(6, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(6, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(6, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(6, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(6, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(6, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(6, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(6, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(6, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(6, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(6, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(7, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(7, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(7, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(7, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(7, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(7, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(7, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(7, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(7, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(7, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(7, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(7, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(7, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(7, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(7, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(7, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(7, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(7, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(7, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(7, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(7, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(7, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(7, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(8, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(8, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(8, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(8, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(8, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(8, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(8, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(8, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(8, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(8, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(8, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(8, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(8, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(8, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(8, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(8, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(8, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(8, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(8, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(8, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(8, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(8, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(8, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(8, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 0).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(9, 0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(9, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(9, 1).CellType = TextCellType1
        Me.sprList_Sheet1.Cells.Get(9, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(9, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(9, 2).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(9, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(9, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 3).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(9, 3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(9, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 3).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 3).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 4).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(9, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(9, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(9, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 4).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 4).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 5).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(9, 5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(9, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(9, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(9, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 6).CellType = TextCellType5
        Me.sprList_Sheet1.Cells.Get(9, 6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Cells.Get(9, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(9, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(9, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 7).CellType = TextCellType6
        Me.sprList_Sheet1.Cells.Get(9, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Cells.Get(9, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Cells.Get(9, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnFooter.Columns.Default.Width = 72.0!
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        Me.sprList_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "전산코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "코드명칭"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "표준코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "표준코드명칭"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "단가"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "실시빈도"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "비용"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 27.0!
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Default.Width = 72.0!
        Me.sprList_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(0).Label = "코드"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).Tag = "코드"
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Columns.Get(0).Width = 99.0!
        Me.sprList_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(1).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(1).Label = "전산코드"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).Tag = "전산코드"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Columns.Get(1).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(2).CellType = TextCellType2
        Me.sprList_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(2).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Label = "코드명칭"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).Tag = "코드명칭"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 233.0!
        Me.sprList_Sheet1.Columns.Get(3).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(3).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Label = "표준코드"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).Tag = "표준코드"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(4).CellType = TextCellType4
        Me.sprList_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Columns.Get(4).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "표준코드명칭"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).Tag = "표준코드명칭"
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 228.0!
        Me.sprList_Sheet1.Columns.Get(5).CellType = TextCellType5
        Me.sprList_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Columns.Get(5).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(5).Label = "단가"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).Tag = "단가"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 108.0!
        Me.sprList_Sheet1.Columns.Get(6).CellType = TextCellType5
        Me.sprList_Sheet1.Columns.Get(6).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprList_Sheet1.Columns.Get(6).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(6).Label = "실시빈도"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).Tag = "실시빈도"
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 81.0!
        Me.sprList_Sheet1.Columns.Get(7).CellType = TextCellType6
        Me.sprList_Sheet1.Columns.Get(7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(7).ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(7).Label = "비용"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).Tag = "비용"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 120.0!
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
        Me.pnlBottom.Location = New System.Drawing.Point(0, 724)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1106, 24)
        Me.pnlBottom.TabIndex = 9
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.cmbSaup)
        Me.pnlTop.Controls.Add(Me.dtpYm)
        Me.pnlTop.Controls.Add(Me.lblYmd)
        Me.pnlTop.Controls.Add(Me.lblSaup)
        Me.pnlTop.Controls.Add(Me.btnSeek)
        Me.pnlTop.Controls.Add(Me.btnExcel)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 30)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1106, 45)
        Me.pnlTop.TabIndex = 8
        '
        'cmbSaup
        '
        Me.cmbSaup.DisplayMember = "Text"
        Me.cmbSaup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSaup.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbSaup.FormattingEnabled = True
        Me.cmbSaup.ItemHeight = 17
        Me.cmbSaup.Location = New System.Drawing.Point(371, 9)
        Me.cmbSaup.Name = "cmbSaup"
        Me.cmbSaup.Size = New System.Drawing.Size(102, 23)
        Me.cmbSaup.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.cmbSaup.TabIndex = 122
        '
        'dtpYm
        '
        Me.dtpYm.CustomFormat = "yyyy-MM"
        Me.dtpYm.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtpYm.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpYm.Location = New System.Drawing.Point(567, 9)
        Me.dtpYm.Name = "dtpYm"
        Me.dtpYm.Size = New System.Drawing.Size(84, 22)
        Me.dtpYm.TabIndex = 121
        '
        'lblYmd
        '
        Me.lblYmd.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblYmd.Appearance.Options.UseFont = True
        Me.lblYmd.Location = New System.Drawing.Point(503, 14)
        Me.lblYmd.Name = "lblYmd"
        Me.lblYmd.Size = New System.Drawing.Size(52, 13)
        Me.lblYmd.TabIndex = 120
        Me.lblYmd.Text = "해당년월"
        '
        'lblSaup
        '
        Me.lblSaup.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSaup.Appearance.Options.UseFont = True
        Me.lblSaup.Location = New System.Drawing.Point(326, 14)
        Me.lblSaup.Name = "lblSaup"
        Me.lblSaup.Size = New System.Drawing.Size(39, 13)
        Me.lblSaup.TabIndex = 119
        Me.lblSaup.Text = "사업자"
        '
        'btnSeek
        '
        Me.btnSeek.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSeek.Appearance.Options.UseFont = True
        Me.btnSeek.ImageOptions.Image = CType(resources.GetObject("btnSeek.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSeek.Location = New System.Drawing.Point(658, 9)
        Me.btnSeek.Name = "btnSeek"
        Me.btnSeek.Size = New System.Drawing.Size(53, 24)
        Me.btnSeek.TabIndex = 118
        Me.btnSeek.Text = "조회"
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1106, 718)
        Me.FluentDesignFormContainer1.TabIndex = 11
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1106, 30)
        Me.FluentDesignFormControl1.TabIndex = 13
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmNhicBigupStat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1106, 748)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.pnlCenter)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Icon = CType(resources.GetObject("frmNhicBigupStat.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmNhicBigupStat"
        Me.Text = "코드별 집계"
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCenter.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Bar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents pnlCenter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSeek As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents cmbSaup As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents dtpYm As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblYmd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSaup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
