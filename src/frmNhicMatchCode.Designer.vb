<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNhicMatchCode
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
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNhicMatchCode))
        Me.pnlCenter = New DevExpress.XtraEditors.PanelControl()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlSelect = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.cmbSClass = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.lblSClass = New DevExpress.XtraEditors.LabelControl()
        Me.cmbMClass = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.lblMClass = New DevExpress.XtraEditors.LabelControl()
        Me.cmbLClass = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnSeek = New DevExpress.XtraEditors.SimpleButton()
        Me.dtpYmd = New System.Windows.Forms.DateTimePicker()
        Me.lblYmd = New DevExpress.XtraEditors.LabelControl()
        Me.lbLClass = New DevExpress.XtraEditors.LabelControl()
        Me.Bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCenter.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSelect.SuspendLayout()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCenter
        '
        Me.pnlCenter.Controls.Add(Me.sprList)
        Me.pnlCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCenter.Location = New System.Drawing.Point(0, 120)
        Me.pnlCenter.Name = "pnlCenter"
        Me.pnlCenter.Size = New System.Drawing.Size(1194, 628)
        Me.pnlCenter.TabIndex = 7
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0"
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.EditModeReplace = True
        Me.sprList.Font = New System.Drawing.Font("돋움", 9.75!)
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprList.Location = New System.Drawing.Point(2, 2)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1190, 624)
        Me.sprList.TabIndex = 1
        Me.sprList.TabStripRatio = 0.0R
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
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
        Me.sprList_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 0).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.sprList_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(0, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(0, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(0, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(0, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(0, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(0, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(0, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(0, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(1, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(1, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(1, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(1, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(1, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(1, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(1, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(1, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(1, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(1, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(1, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(1, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(2, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(2, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(2, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(2, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(2, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(2, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(2, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(2, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(2, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(2, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(2, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(2, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(3, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(3, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(3, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(3, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(3, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(3, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(3, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(3, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(3, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(3, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(3, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(3, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(4, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(4, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(4, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(4, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(4, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(4, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(4, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(4, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(4, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(4, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(4, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(4, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(5, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(5, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(5, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(5, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(5, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(5, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(5, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(5, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(5, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(5, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(5, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(5, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(6, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(6, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(6, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(6, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(6, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(6, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(6, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(6, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(6, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(6, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(6, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(6, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Cells.Get(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(7, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(7, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(7, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(7, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(7, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(7, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(7, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(7, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(7, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(7, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(7, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(7, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Cells.Get(8, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(8, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(8, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(8, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(8, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(8, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(8, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(8, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(8, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(8, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(8, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(8, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(8, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Cells.Get(9, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 1).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 1).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Cells.Get(9, 2).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(9, 2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 2).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 2).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 3).CellType = TextCellType3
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
        Me.sprList_Sheet1.Cells.Get(9, 5).CellType = TextCellType4
        Me.sprList_Sheet1.Cells.Get(9, 5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 5).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 5).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 6).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(9, 6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 6).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 6).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Cells.Get(9, 7).CellType = TextCellType3
        Me.sprList_Sheet1.Cells.Get(9, 7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Cells.Get(9, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Cells.Get(9, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Cells.Get(9, 7).Locked = True
        Me.sprList_Sheet1.Cells.Get(9, 7).Value = ""
        Me.sprList_Sheet1.Cells.Get(9, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "표준코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "명칭"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "보고분야"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "코드구분(진료유형)"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "중분류"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "소분류"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Locked = False
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "세부분류"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.Columns.Get(0).Width = 53.0!
        Me.sprList_Sheet1.Columns.Get(1).CellType = TextCellType2
        Me.sprList_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "표준코드"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).Tag = "표준코드"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Columns.Get(1).Width = 95.0!
        Me.sprList_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "명칭"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).Tag = "명칭"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 317.0!
        Me.sprList_Sheet1.Columns.Get(3).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "보고분야"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).Tag = "보고분야"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 125.0!
        Me.sprList_Sheet1.Columns.Get(4).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "코드구분(진료유형)"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).Tag = "코드구분(진료유형)"
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 125.0!
        Me.sprList_Sheet1.Columns.Get(5).CellType = TextCellType4
        Me.sprList_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(5).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(5).Label = "중분류"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).Tag = "중분류"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 196.0!
        Me.sprList_Sheet1.Columns.Get(6).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(6).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(6).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(6).Label = "소분류"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).Tag = "소분류"
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 196.0!
        Me.sprList_Sheet1.Columns.Get(7).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(7).Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(7).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(7).Label = "세부분류"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).Tag = "세부분류"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 196.0!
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
        Me.sprList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.[ReadOnly]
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
        'pnlSelect
        '
        Me.pnlSelect.Controls.Add(Me.LabelControl1)
        Me.pnlSelect.Controls.Add(Me.txtName)
        Me.pnlSelect.Controls.Add(Me.cmbSClass)
        Me.pnlSelect.Controls.Add(Me.lblSClass)
        Me.pnlSelect.Controls.Add(Me.cmbMClass)
        Me.pnlSelect.Controls.Add(Me.lblMClass)
        Me.pnlSelect.Controls.Add(Me.cmbLClass)
        Me.pnlSelect.Controls.Add(Me.btnSeek)
        Me.pnlSelect.Controls.Add(Me.dtpYmd)
        Me.pnlSelect.Controls.Add(Me.lblYmd)
        Me.pnlSelect.Controls.Add(Me.lbLClass)
        Me.pnlSelect.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSelect.Location = New System.Drawing.Point(0, 75)
        Me.pnlSelect.Name = "pnlSelect"
        Me.pnlSelect.Size = New System.Drawing.Size(1194, 45)
        Me.pnlSelect.TabIndex = 6
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(843, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl1.TabIndex = 116
        Me.LabelControl1.Text = "검색"
        '
        'txtName
        '
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtName.Location = New System.Drawing.Point(878, 8)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.AutoHeight = False
        Me.txtName.Size = New System.Drawing.Size(251, 27)
        Me.txtName.TabIndex = 0
        '
        'cmbSClass
        '
        Me.cmbSClass.DisplayMember = "Text"
        Me.cmbSClass.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSClass.DropDownHeight = 300
        Me.cmbSClass.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbSClass.FormattingEnabled = True
        Me.cmbSClass.IntegralHeight = False
        Me.cmbSClass.ItemHeight = 17
        Me.cmbSClass.Location = New System.Drawing.Point(675, 8)
        Me.cmbSClass.Name = "cmbSClass"
        Me.cmbSClass.Size = New System.Drawing.Size(141, 23)
        Me.cmbSClass.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbSClass.TabIndex = 115
        Me.cmbSClass.Tag = "2"
        '
        'lblSClass
        '
        Me.lblSClass.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSClass.Appearance.Options.UseFont = True
        Me.lblSClass.Location = New System.Drawing.Point(617, 13)
        Me.lblSClass.Name = "lblSClass"
        Me.lblSClass.Size = New System.Drawing.Size(52, 13)
        Me.lblSClass.TabIndex = 114
        Me.lblSClass.Text = "세부분류"
        '
        'cmbMClass
        '
        Me.cmbMClass.DisplayMember = "Text"
        Me.cmbMClass.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbMClass.DropDownWidth = 300
        Me.cmbMClass.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbMClass.FormattingEnabled = True
        Me.cmbMClass.ItemHeight = 17
        Me.cmbMClass.Location = New System.Drawing.Point(449, 8)
        Me.cmbMClass.Name = "cmbMClass"
        Me.cmbMClass.Size = New System.Drawing.Size(141, 23)
        Me.cmbMClass.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbMClass.TabIndex = 113
        Me.cmbMClass.Tag = "1"
        '
        'lblMClass
        '
        Me.lblMClass.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblMClass.Appearance.Options.UseFont = True
        Me.lblMClass.Location = New System.Drawing.Point(405, 13)
        Me.lblMClass.Name = "lblMClass"
        Me.lblMClass.Size = New System.Drawing.Size(39, 13)
        Me.lblMClass.TabIndex = 112
        Me.lblMClass.Text = "소분류"
        '
        'cmbLClass
        '
        Me.cmbLClass.DisplayMember = "Text"
        Me.cmbLClass.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbLClass.DropDownWidth = 300
        Me.cmbLClass.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbLClass.FormattingEnabled = True
        Me.cmbLClass.ItemHeight = 17
        Me.cmbLClass.Location = New System.Drawing.Point(238, 8)
        Me.cmbLClass.Name = "cmbLClass"
        Me.cmbLClass.Size = New System.Drawing.Size(141, 23)
        Me.cmbLClass.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbLClass.TabIndex = 111
        Me.cmbLClass.Tag = "0"
        '
        'btnSeek
        '
        Me.btnSeek.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSeek.Appearance.Options.UseFont = True
        Me.btnSeek.ImageOptions.Image = CType(resources.GetObject("btnSeek.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSeek.Location = New System.Drawing.Point(1133, 9)
        Me.btnSeek.Name = "btnSeek"
        Me.btnSeek.Size = New System.Drawing.Size(53, 24)
        Me.btnSeek.TabIndex = 1
        Me.btnSeek.Text = "조회"
        '
        'dtpYmd
        '
        Me.dtpYmd.CustomFormat = ""
        Me.dtpYmd.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtpYmd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpYmd.Location = New System.Drawing.Point(89, 8)
        Me.dtpYmd.Name = "dtpYmd"
        Me.dtpYmd.Size = New System.Drawing.Size(88, 22)
        Me.dtpYmd.TabIndex = 3
        '
        'lblYmd
        '
        Me.lblYmd.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblYmd.Appearance.Options.UseFont = True
        Me.lblYmd.Location = New System.Drawing.Point(25, 13)
        Me.lblYmd.Name = "lblYmd"
        Me.lblYmd.Size = New System.Drawing.Size(52, 13)
        Me.lblYmd.TabIndex = 2
        Me.lblYmd.Text = "기준일자"
        '
        'lbLClass
        '
        Me.lbLClass.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbLClass.Appearance.Options.UseFont = True
        Me.lbLClass.Location = New System.Drawing.Point(194, 13)
        Me.lbLClass.Name = "lbLClass"
        Me.lbLClass.Size = New System.Drawing.Size(39, 13)
        Me.lbLClass.TabIndex = 1
        Me.lbLClass.Text = "중분류"
        '
        'Bar
        '
        Me.Bar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Bar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar.Location = New System.Drawing.Point(2, 2)
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(1190, 20)
        Me.Bar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar.TabIndex = 1
        '
        'btnExit
        '
        Me.btnExit.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExit.Appearance.Options.UseFont = True
        Me.btnExit.ImageOptions.Image = CType(resources.GetObject("btnExit.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(1133, 7)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(56, 30)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "종료"
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.Bar)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 748)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1194, 24)
        Me.pnlBottom.TabIndex = 5
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 30)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1194, 45)
        Me.pnlTop.TabIndex = 4
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1194, 742)
        Me.FluentDesignFormContainer1.TabIndex = 8
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1194, 30)
        Me.FluentDesignFormControl1.TabIndex = 10
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmNhicMatchCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1194, 772)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.pnlCenter)
        Me.Controls.Add(Me.pnlSelect)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Icon = CType(resources.GetObject("frmNhicMatchCode.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmNhicMatchCode"
        Me.Text = "표준코드 조회"
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCenter.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSelect.ResumeLayout(False)
        Me.pnlSelect.PerformLayout()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlCenter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlSelect As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmbLClass As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents btnSeek As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtpYmd As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblYmd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbLClass As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Bar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbSClass As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lblSClass As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbMClass As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lblMClass As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
