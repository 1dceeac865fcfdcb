Partial Class frmOptEvalHemoBase
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EnhancedFocusIndicatorRenderer1 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer()
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedFocusIndicatorRenderer2 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer()
        Dim EnhancedScrollBarRenderer3 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedScrollBarRenderer4 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedFocusIndicatorRenderer3 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer()
        Dim EnhancedScrollBarRenderer5 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim EnhancedFocusIndicatorRenderer4 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer()
        Dim EnhancedScrollBarRenderer6 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedScrollBarRenderer7 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tabBase = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.sprList1 = New FarPoint.Win.Spread.FpSpread()
        Me.sprList1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbDoctor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtWorkDay = New DevExpress.XtraEditors.TextEdit()
        Me.txtDay = New DevExpress.XtraEditors.TextEdit()
        Me.txtOnlyDay = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.sprList2 = New FarPoint.Win.Spread.FpSpread()
        Me.sprList2_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbNurse = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtWorkDay1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDay1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtOnlyDay1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.sprList3 = New FarPoint.Win.Spread.FpSpread()
        Me.sprList3_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkErEquip4 = New System.Windows.Forms.CheckBox()
        Me.chkErEquip5 = New System.Windows.Forms.CheckBox()
        Me.chkErEquip3 = New System.Windows.Forms.CheckBox()
        Me.chkErEquip2 = New System.Windows.Forms.CheckBox()
        Me.chkErEquip1 = New System.Windows.Forms.CheckBox()
        Me.txtBEquipCount = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipCount = New DevExpress.XtraEditors.TextEdit()
        Me.txtBCount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.sprList4 = New FarPoint.Win.Spread.FpSpread()
        Me.sprList4_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkWater3 = New System.Windows.Forms.CheckBox()
        Me.chkWater2 = New System.Windows.Forms.CheckBox()
        Me.chkWater1 = New System.Windows.Forms.CheckBox()
        Me.txtIlsu = New DevExpress.XtraEditors.TextEdit()
        Me.txtNightIlsu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.TablePanel2 = New DevExpress.Utils.Layout.TablePanel()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbYear = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSaup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.FluentDesignFormContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabBase.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.sprList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cmbDoctor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOnlyDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.sprList2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList2_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.cmbNurse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkDay1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOnlyDay1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.sprList3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList3_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txtBEquipCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.sprList4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList4_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.txtIlsu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNightIlsu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.TablePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel2.SuspendLayout()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.cmbYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.cmbSaup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'FluentDesignFormContainer1
        Me.FluentDesignFormContainer1.Controls.Add(Me.Panel1)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(878, 505)
        Me.FluentDesignFormContainer1.TabIndex = 0
        'Panel1
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.PanelEx5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(878, 505)
        Me.Panel1.TabIndex = 2
        'Panel2
        Me.Panel2.Controls.Add(Me.tabBase)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(878, 461)
        Me.Panel2.TabIndex = 267
        'tabBase
        Me.tabBase.Controls.Add(Me.TabPage1)
        Me.tabBase.Controls.Add(Me.TabPage2)
        Me.tabBase.Controls.Add(Me.TabPage3)
        Me.tabBase.Controls.Add(Me.TabPage4)
        Me.tabBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBase.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabBase.Location = New System.Drawing.Point(0, 10)
        Me.tabBase.Name = "tabBase"
        Me.tabBase.SelectedIndex = 0
        Me.tabBase.Size = New System.Drawing.Size(878, 451)
        Me.tabBase.TabIndex = 1
        'TabPage1
        Me.TabPage1.Controls.Add(Me.sprList1)
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(870, 425)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "의사등록"
        Me.TabPage1.UseVisualStyleBackColor = True
        'sprList1
        Me.sprList1.AccessibleDescription = "sprEvaluation, Sheet1, Row 0, Column 0"
        Me.sprList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList1.FocusRenderer = EnhancedFocusIndicatorRenderer1
        Me.sprList1.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList1.HorizontalScrollBar.Name = ""
        Me.sprList1.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.sprList1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprList1.Location = New System.Drawing.Point(3, 93)
        Me.sprList1.Name = "sprList1"
        Me.sprList1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList1_Sheet1})
        Me.sprList1.Size = New System.Drawing.Size(864, 329)
        Me.sprList1.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprList1.TabIndex = 273
        Me.sprList1.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList1.VerticalScrollBar.Name = ""
        Me.sprList1.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer2
        'sprList1_Sheet1
        Me.sprList1_Sheet1.Reset()
        Me.sprList1_Sheet1.SheetName = "Sheet1"
        '列定数を設定
        Me.sprList1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList1_Sheet1.ColumnCount = 7
        Me.sprList1_Sheet1.RowCount = 1
        Me.sprList1_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList1_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.White
        Me.sprList1_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList1_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprList1_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList1_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList1_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "해당년도"
        Me.sprList1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "코드"
        Me.sprList1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "의사명"
        Me.sprList1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "재직일수"
        Me.sprList1_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "근무일수"
        Me.sprList1_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "투석전문" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재직일수"
        Me.sprList1_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "사업"
        Me.sprList1_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList1_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprList1_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.ColumnHeader.Rows.Get(0).Height = 34.0!
        Me.sprList1_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(0).Label = "해당년도"
        Me.sprList1_Sheet1.Columns.Get(0).Tag = "해당년도"
        Me.sprList1_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(0).Width = 78.0!
        Me.sprList1_Sheet1.Columns.Get(1).CanFocus = True
        Me.sprList1_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(1).Label = "코드"
        Me.sprList1_Sheet1.Columns.Get(1).Tag = "코드"
        Me.sprList1_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(1).Width = 113.0!
        Me.sprList1_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(2).Label = "의사명"
        Me.sprList1_Sheet1.Columns.Get(2).Tag = "의사명"
        Me.sprList1_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(2).Width = 104.0!
        Me.sprList1_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(3).Label = "재직일수"
        Me.sprList1_Sheet1.Columns.Get(3).Tag = "재직일수"
        Me.sprList1_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(3).Width = 97.0!
        Me.sprList1_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(4).Label = "근무일수"
        Me.sprList1_Sheet1.Columns.Get(4).Tag = "근무일수"
        Me.sprList1_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(4).Width = 109.0!
        Me.sprList1_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(5).Label = "투석전문" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재직일수"
        Me.sprList1_Sheet1.Columns.Get(5).Tag = "투석전문재직일수"
        Me.sprList1_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(5).Width = 124.0!
        Me.sprList1_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(6).Label = "사업"
        Me.sprList1_Sheet1.Columns.Get(6).Tag = "사업"
        Me.sprList1_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList1_Sheet1.Columns.Get(6).Width = 50.0!
        Me.sprList1_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.DefaultStyle.Locked = True
        Me.sprList1_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList1_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList1_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList1_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprList1_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList1_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList1_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprList1_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprList1_Sheet1.Protect = True
        Me.sprList1_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList1_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList1_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprList1_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList1_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList1_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList1_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList1_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'Panel6
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.GroupBox1)
        Me.Panel6.Controls.Add(Me.Panel12)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(864, 90)
        Me.Panel6.TabIndex = 272
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.cmbDoctor)
        Me.GroupBox1.Controls.Add(Me.txtWorkDay)
        Me.GroupBox1.Controls.Add(Me.txtDay)
        Me.GroupBox1.Controls.Add(Me.txtOnlyDay)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(860, 72)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "의사등록"
        'cmbDoctor
        Me.cmbDoctor.Location = New System.Drawing.Point(51, 22)
        Me.cmbDoctor.Name = "cmbDoctor"
        Me.cmbDoctor.Properties.Appearance.Options.UseFont = True
        Me.cmbDoctor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDoctor.Properties.DisplayFormat.FormatString = "hh:mm:ss"
        Me.cmbDoctor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.cmbDoctor.Properties.EditFormat.FormatString = "hh:mm:ss"
        Me.cmbDoctor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.cmbDoctor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDoctor.Size = New System.Drawing.Size(138, 18)
        Me.cmbDoctor.TabIndex = 0
        'txtWorkDay
        Me.txtWorkDay.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtWorkDay.Location = New System.Drawing.Point(440, 19)
        Me.txtWorkDay.Name = "txtWorkDay"
        Me.txtWorkDay.Properties.Appearance.Options.UseFont = True
        Me.txtWorkDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtWorkDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtWorkDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWorkDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtWorkDay.Properties.AutoHeight = False
        Me.txtWorkDay.Size = New System.Drawing.Size(60, 22)
        Me.txtWorkDay.TabIndex = 2
        'txtDay
        Me.txtDay.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtDay.Location = New System.Drawing.Point(273, 20)
        Me.txtDay.Name = "txtDay"
        Me.txtDay.Properties.Appearance.Options.UseFont = True
        Me.txtDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDay.Properties.AutoHeight = False
        Me.txtDay.Size = New System.Drawing.Size(60, 22)
        Me.txtDay.TabIndex = 1
        'txtOnlyDay
        Me.txtOnlyDay.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtOnlyDay.Location = New System.Drawing.Point(671, 18)
        Me.txtOnlyDay.Name = "txtOnlyDay"
        Me.txtOnlyDay.Properties.Appearance.Options.UseFont = True
        Me.txtOnlyDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlyDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlyDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOnlyDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOnlyDay.Properties.AutoHeight = False
        Me.txtOnlyDay.Size = New System.Drawing.Size(60, 22)
        Me.txtOnlyDay.TabIndex = 3
        'LabelControl2
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(386, 50)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(198, 12)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "* 근무일수 = 재직일수 - 일요일수 합"
        'LabelControl4
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(387, 24)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "근무일수"
        'LabelControl5
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(215, 25)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "재직일수"
        'LabelControl7
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(569, 23)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(96, 12)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "투석전문의사일수"
        'LabelControl8
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(21, 24)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(24, 12)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "의사"
        'Panel12
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(860, 10)
        Me.Panel12.TabIndex = 2
        'TabPage2
        Me.TabPage2.Controls.Add(Me.sprList2)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(870, 425)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "간호사등록"
        Me.TabPage2.UseVisualStyleBackColor = True
        'sprList2
        Me.sprList2.AccessibleDescription = "sprList2, Sheet1, Row 0, Column 0"
        Me.sprList2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList2.FocusRenderer = EnhancedFocusIndicatorRenderer2
        Me.sprList2.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList2.HorizontalScrollBar.Name = ""
        Me.sprList2.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer3
        Me.sprList2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprList2.Location = New System.Drawing.Point(3, 93)
        Me.sprList2.Name = "sprList2"
        Me.sprList2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList2_Sheet1})
        Me.sprList2.Size = New System.Drawing.Size(864, 329)
        Me.sprList2.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprList2.TabIndex = 268
        Me.sprList2.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList2.VerticalScrollBar.Name = ""
        Me.sprList2.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer4
        'sprList2_Sheet1
        Me.sprList2_Sheet1.Reset()
        Me.sprList2_Sheet1.SheetName = "Sheet1"
        '列定数を設定
        Me.sprList2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList2_Sheet1.ColumnCount = 7
        Me.sprList2_Sheet1.RowCount = 1
        Me.sprList2_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList2_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.White
        Me.sprList2_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList2_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList2_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "해당년도"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "코드"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "간호사명"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "재직일수"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "근무일수"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "2년이상경력재직일수"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "사업"
        Me.sprList2_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.ColumnHeader.Rows.Get(0).Height = 34.0!
        Me.sprList2_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(0).Label = "해당년도"
        Me.sprList2_Sheet1.Columns.Get(0).Tag = "해당년도"
        Me.sprList2_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(0).Width = 78.0!
        Me.sprList2_Sheet1.Columns.Get(1).CanFocus = True
        Me.sprList2_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(1).Label = "코드"
        Me.sprList2_Sheet1.Columns.Get(1).Tag = "코드"
        Me.sprList2_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(1).Width = 113.0!
        Me.sprList2_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(2).Label = "간호사명"
        Me.sprList2_Sheet1.Columns.Get(2).Tag = "간호사명"
        Me.sprList2_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(2).Width = 104.0!
        Me.sprList2_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(3).Label = "재직일수"
        Me.sprList2_Sheet1.Columns.Get(3).Tag = "재직일수"
        Me.sprList2_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(3).Width = 97.0!
        Me.sprList2_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(4).Label = "근무일수"
        Me.sprList2_Sheet1.Columns.Get(4).Tag = "근무일수"
        Me.sprList2_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(4).Width = 109.0!
        Me.sprList2_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(5).Label = "2년이상경력재직일수"
        Me.sprList2_Sheet1.Columns.Get(5).Tag = "2년이상경력재직일수"
        Me.sprList2_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(5).Width = 124.0!
        Me.sprList2_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(6).Label = "사업"
        Me.sprList2_Sheet1.Columns.Get(6).Tag = "사업"
        Me.sprList2_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(6).Width = 50.0!
        Me.sprList2_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.DefaultStyle.Locked = True
        Me.sprList2_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList2_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprList2_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprList2_Sheet1.Protect = True
        Me.sprList2_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList2_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList2_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprList2_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList2_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList2_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList2_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'Panel5
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.GroupBox2)
        Me.Panel5.Controls.Add(Me.Panel9)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(864, 90)
        Me.Panel5.TabIndex = 269
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.cmbNurse)
        Me.GroupBox2.Controls.Add(Me.txtWorkDay1)
        Me.GroupBox2.Controls.Add(Me.txtDay1)
        Me.GroupBox2.Controls.Add(Me.txtOnlyDay1)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Controls.Add(Me.LabelControl12)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(860, 72)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "간호사등록"
        'cmbNurse
        Me.cmbNurse.Location = New System.Drawing.Point(51, 22)
        Me.cmbNurse.Name = "cmbNurse"
        Me.cmbNurse.Properties.Appearance.Options.UseFont = True
        Me.cmbNurse.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNurse.Properties.DisplayFormat.FormatString = "hh:mm:ss"
        Me.cmbNurse.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.cmbNurse.Properties.EditFormat.FormatString = "hh:mm:ss"
        Me.cmbNurse.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.cmbNurse.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbNurse.Size = New System.Drawing.Size(138, 18)
        Me.cmbNurse.TabIndex = 0
        'txtWorkDay1
        Me.txtWorkDay1.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtWorkDay1.Location = New System.Drawing.Point(440, 19)
        Me.txtWorkDay1.Name = "txtWorkDay1"
        Me.txtWorkDay1.Properties.Appearance.Options.UseFont = True
        Me.txtWorkDay1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtWorkDay1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtWorkDay1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWorkDay1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtWorkDay1.Properties.AutoHeight = False
        Me.txtWorkDay1.Size = New System.Drawing.Size(60, 22)
        Me.txtWorkDay1.TabIndex = 2
        'txtDay1
        Me.txtDay1.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtDay1.Location = New System.Drawing.Point(273, 20)
        Me.txtDay1.Name = "txtDay1"
        Me.txtDay1.Properties.Appearance.Options.UseFont = True
        Me.txtDay1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDay1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDay1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDay1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDay1.Properties.AutoHeight = False
        Me.txtDay1.Size = New System.Drawing.Size(60, 22)
        Me.txtDay1.TabIndex = 1
        'txtOnlyDay1
        Me.txtOnlyDay1.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtOnlyDay1.Location = New System.Drawing.Point(671, 18)
        Me.txtOnlyDay1.Name = "txtOnlyDay1"
        Me.txtOnlyDay1.Properties.Appearance.Options.UseFont = True
        Me.txtOnlyDay1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlyDay1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlyDay1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOnlyDay1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOnlyDay1.Properties.AutoHeight = False
        Me.txtOnlyDay1.Size = New System.Drawing.Size(60, 22)
        Me.txtOnlyDay1.TabIndex = 3
        'LabelControl6
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(386, 50)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(214, 12)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "* 근무일수 = 재직일수 - 토,일요일수 합"
        'LabelControl9
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(387, 24)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "근무일수"
        'LabelControl10
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(215, 25)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "재직일수"
        'LabelControl11
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(535, 23)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(130, 12)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "2년이상경력 간호사일수"
        'LabelControl12
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(10, 24)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(36, 12)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "간호사"
        'Panel9
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(860, 10)
        Me.Panel9.TabIndex = 2
        'TabPage3
        Me.TabPage3.Controls.Add(Me.sprList3)
        Me.TabPage3.Controls.Add(Me.Panel7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(870, 425)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "보유장비"
        Me.TabPage3.UseVisualStyleBackColor = True
        'sprList3
        Me.sprList3.AccessibleDescription = "sprList3, Sheet1, Row 0, Column 0"
        Me.sprList3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList3.FocusRenderer = EnhancedFocusIndicatorRenderer3
        Me.sprList3.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList3.HorizontalScrollBar.Name = ""
        Me.sprList3.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer5
        Me.sprList3.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprList3.Location = New System.Drawing.Point(3, 93)
        Me.sprList3.Name = "sprList3"
        Me.sprList3.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList3_Sheet1})
        Me.sprList3.Size = New System.Drawing.Size(864, 329)
        Me.sprList3.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprList3.TabIndex = 269
        'sprList3_Sheet1
        Me.sprList3_Sheet1.Reset()
        Me.sprList3_Sheet1.SheetName = "Sheet1"
        '列定数を設定
        Me.sprList3_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList3_Sheet1.ColumnCount = 10
        Me.sprList3_Sheet1.RowCount = 1
        Me.sprList3_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList3_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.White
        Me.sprList3_Sheet1.Cells.Get(0, 0).Locked = False
        Me.sprList3_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList3_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprList3_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList3_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList3_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "해당년도"
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "혈액투석기대수"
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "B형감염환자 격리용 대수"
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "B형감염환자수" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "산소 공급장치 보유"
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "흡인기 보유"
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "기관내 삽관 장비 보유"
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "심전도기 보유"
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "제세동기 보유"
        Me.sprList3_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "사업"
        Me.sprList3_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList3_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprList3_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.ColumnHeader.Rows.Get(0).Height = 34.0!
        Me.sprList3_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(0).Label = "해당년도"
        Me.sprList3_Sheet1.Columns.Get(0).Locked = True
        Me.sprList3_Sheet1.Columns.Get(0).Tag = "해당년도"
        Me.sprList3_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprList3_Sheet1.Columns.Get(1).CanFocus = True
        Me.sprList3_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(1).Label = "혈액투석기대수"
        Me.sprList3_Sheet1.Columns.Get(1).Locked = True
        Me.sprList3_Sheet1.Columns.Get(1).Tag = "혈액투석기대수"
        Me.sprList3_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(1).Width = 96.0!
        Me.sprList3_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(2).Label = "B형감염환자 격리용 대수"
        Me.sprList3_Sheet1.Columns.Get(2).Locked = True
        Me.sprList3_Sheet1.Columns.Get(2).Tag = "B형감염환자격리용대수"
        Me.sprList3_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(2).Width = 153.0!
        Me.sprList3_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(3).Label = "B형감염환자수" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprList3_Sheet1.Columns.Get(3).Locked = True
        Me.sprList3_Sheet1.Columns.Get(3).Tag = "B형감염환자수"
        Me.sprList3_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(3).Width = 103.0!
        Me.sprList3_Sheet1.Columns.Get(4).CellType = CheckBoxCellType1
        Me.sprList3_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(4).Label = "산소 공급장치 보유"
        Me.sprList3_Sheet1.Columns.Get(4).Locked = False
        Me.sprList3_Sheet1.Columns.Get(4).Tag = "산소공급장치보유"
        Me.sprList3_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(4).Width = 87.0!
        Me.sprList3_Sheet1.Columns.Get(5).CellType = CheckBoxCellType1
        Me.sprList3_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(5).Label = "흡인기 보유"
        Me.sprList3_Sheet1.Columns.Get(5).Locked = False
        Me.sprList3_Sheet1.Columns.Get(5).Tag = "흡인기보유"
        Me.sprList3_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(5).Width = 79.0!
        Me.sprList3_Sheet1.Columns.Get(6).CellType = CheckBoxCellType1
        Me.sprList3_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(6).Label = "기관내 삽관 장비 보유"
        Me.sprList3_Sheet1.Columns.Get(6).Locked = False
        Me.sprList3_Sheet1.Columns.Get(6).Tag = "기관내삽관장비보유"
        Me.sprList3_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(6).Width = 83.0!
        Me.sprList3_Sheet1.Columns.Get(7).CellType = CheckBoxCellType1
        Me.sprList3_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(7).Label = "심전도기 보유"
        Me.sprList3_Sheet1.Columns.Get(7).Locked = False
        Me.sprList3_Sheet1.Columns.Get(7).Tag = "심전도기보유"
        Me.sprList3_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(7).Width = 83.0!
        Me.sprList3_Sheet1.Columns.Get(8).CellType = CheckBoxCellType1
        Me.sprList3_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(8).Label = "제세동기 보유"
        Me.sprList3_Sheet1.Columns.Get(8).Locked = False
        Me.sprList3_Sheet1.Columns.Get(8).Tag = "제세동기보유"
        Me.sprList3_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(8).Width = 63.0!
        Me.sprList3_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(9).Label = "사업"
        Me.sprList3_Sheet1.Columns.Get(9).Locked = True
        Me.sprList3_Sheet1.Columns.Get(9).Tag = "사업"
        Me.sprList3_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.Columns.Get(9).Width = 40.0!
        Me.sprList3_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.DefaultStyle.Locked = True
        Me.sprList3_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList3_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList3_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList3_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprList3_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList3_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList3_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprList3_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprList3_Sheet1.Protect = True
        Me.sprList3_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList3_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList3_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprList3_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList3_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList3_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList3_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList3_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList3_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'Panel7
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.GroupBox3)
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(864, 90)
        Me.Panel7.TabIndex = 267
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.chkErEquip4)
        Me.GroupBox3.Controls.Add(Me.chkErEquip5)
        Me.GroupBox3.Controls.Add(Me.chkErEquip3)
        Me.GroupBox3.Controls.Add(Me.chkErEquip2)
        Me.GroupBox3.Controls.Add(Me.chkErEquip1)
        Me.GroupBox3.Controls.Add(Me.txtBEquipCount)
        Me.GroupBox3.Controls.Add(Me.txtEquipCount)
        Me.GroupBox3.Controls.Add(Me.txtBCount)
        Me.GroupBox3.Controls.Add(Me.LabelControl14)
        Me.GroupBox3.Controls.Add(Me.LabelControl15)
        Me.GroupBox3.Controls.Add(Me.LabelControl16)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(860, 70)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "보유장비"
        'chkErEquip4
        Me.chkErEquip4.AutoSize = True
        Me.chkErEquip4.Location = New System.Drawing.Point(555, 48)
        Me.chkErEquip4.Name = "chkErEquip4"
        Me.chkErEquip4.Size = New System.Drawing.Size(115, 17)
        Me.chkErEquip4.TabIndex = 6
        Me.chkErEquip4.Text = "심전도기 보유"
        Me.chkErEquip4.UseVisualStyleBackColor = True
        'chkErEquip5
        Me.chkErEquip5.AutoSize = True
        Me.chkErEquip5.Location = New System.Drawing.Point(693, 48)
        Me.chkErEquip5.Name = "chkErEquip5"
        Me.chkErEquip5.Size = New System.Drawing.Size(115, 17)
        Me.chkErEquip5.TabIndex = 7
        Me.chkErEquip5.Text = "제세동기 보유"
        Me.chkErEquip5.UseVisualStyleBackColor = True
        'chkErEquip3
        Me.chkErEquip3.AutoSize = True
        Me.chkErEquip3.Location = New System.Drawing.Point(381, 48)
        Me.chkErEquip3.Name = "chkErEquip3"
        Me.chkErEquip3.Size = New System.Drawing.Size(157, 17)
        Me.chkErEquip3.TabIndex = 5
        Me.chkErEquip3.Text = "기관내삽관장비 보유"
        Me.chkErEquip3.UseVisualStyleBackColor = True
        'chkErEquip2
        Me.chkErEquip2.AutoSize = True
        Me.chkErEquip2.Location = New System.Drawing.Point(252, 48)
        Me.chkErEquip2.Name = "chkErEquip2"
        Me.chkErEquip2.Size = New System.Drawing.Size(101, 17)
        Me.chkErEquip2.TabIndex = 4
        Me.chkErEquip2.Text = "흡인기 보유"
        Me.chkErEquip2.UseVisualStyleBackColor = True
        'chkErEquip1
        Me.chkErEquip1.AutoSize = True
        Me.chkErEquip1.Location = New System.Drawing.Point(87, 48)
        Me.chkErEquip1.Name = "chkErEquip1"
        Me.chkErEquip1.Size = New System.Drawing.Size(143, 17)
        Me.chkErEquip1.TabIndex = 3
        Me.chkErEquip1.Text = "산소공급장치 보유"
        Me.chkErEquip1.UseVisualStyleBackColor = True
        'txtBEquipCount
        Me.txtBEquipCount.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtBEquipCount.Location = New System.Drawing.Point(323, 21)
        Me.txtBEquipCount.Name = "txtBEquipCount"
        Me.txtBEquipCount.Properties.Appearance.Options.UseFont = True
        Me.txtBEquipCount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBEquipCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBEquipCount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBEquipCount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBEquipCount.Properties.AutoHeight = False
        Me.txtBEquipCount.Size = New System.Drawing.Size(60, 22)
        Me.txtBEquipCount.TabIndex = 1
        'txtEquipCount
        Me.txtEquipCount.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtEquipCount.Location = New System.Drawing.Point(110, 21)
        Me.txtEquipCount.Name = "txtEquipCount"
        Me.txtEquipCount.Properties.Appearance.Options.UseFont = True
        Me.txtEquipCount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtEquipCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtEquipCount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEquipCount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEquipCount.Properties.AutoHeight = False
        Me.txtEquipCount.Size = New System.Drawing.Size(60, 22)
        Me.txtEquipCount.TabIndex = 0
        'txtBCount
        Me.txtBCount.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtBCount.Location = New System.Drawing.Point(495, 21)
        Me.txtBCount.Name = "txtBCount"
        Me.txtBCount.Properties.Appearance.Options.UseFont = True
        Me.txtBCount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBCount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBCount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBCount.Properties.AutoHeight = False
        Me.txtBCount.Size = New System.Drawing.Size(60, 22)
        Me.txtBCount.TabIndex = 4
        'LabelControl14
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(181, 26)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(136, 12)
        Me.LabelControl14.TabIndex = 0
        Me.LabelControl14.Text = "B형감염환자 격리용 대수"
        'LabelControl15
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(20, 26)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(84, 12)
        Me.LabelControl15.TabIndex = 0
        Me.LabelControl15.Text = "혈액투석기대수"
        'LabelControl16
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(396, 26)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(92, 12)
        Me.LabelControl16.TabIndex = 2
        Me.LabelControl16.Text = "B형 감염 환자 수"
        'Panel10
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(860, 10)
        Me.Panel10.TabIndex = 2
        'TabPage4
        Me.TabPage4.Controls.Add(Me.sprList4)
        Me.TabPage4.Controls.Add(Me.Panel8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(870, 425)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "투석일수, 수질검사"
        Me.TabPage4.UseVisualStyleBackColor = True
        'sprList4
        Me.sprList4.AccessibleDescription = "sprList4, Sheet1, Row 0, Column 0"
        Me.sprList4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList4.FocusRenderer = EnhancedFocusIndicatorRenderer4
        Me.sprList4.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList4.HorizontalScrollBar.Name = ""
        Me.sprList4.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer6
        Me.sprList4.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprList4.Location = New System.Drawing.Point(3, 93)
        Me.sprList4.Name = "sprList4"
        Me.sprList4.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList4_Sheet1})
        Me.sprList4.Size = New System.Drawing.Size(864, 329)
        Me.sprList4.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprList4.TabIndex = 270
        Me.sprList4.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList4.VerticalScrollBar.Name = ""
        Me.sprList4.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer7
        'sprList4_Sheet1
        Me.sprList4_Sheet1.Reset()
        Me.sprList4_Sheet1.SheetName = "Sheet1"
        '列定数を設定
        Me.sprList4_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList4_Sheet1.ColumnCount = 7
        Me.sprList4_Sheet1.RowCount = 1
        Me.sprList4_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList4_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.White
        Me.sprList4_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList4_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprList4_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList4_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList4_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "해당년도"
        Me.sprList4_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "투석일수"
        Me.sprList4_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "야간투석일수"
        Me.sprList4_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "미생물검사 시행"
        Me.sprList4_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "내독소검사 시행"
        Me.sprList4_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "미세물질검사 시행"
        Me.sprList4_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "사업"
        Me.sprList4_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList4_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprList4_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.ColumnHeader.Rows.Get(0).Height = 34.0!
        Me.sprList4_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(0).Label = "해당년도"
        Me.sprList4_Sheet1.Columns.Get(0).Locked = True
        Me.sprList4_Sheet1.Columns.Get(0).Tag = "해당년도"
        Me.sprList4_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprList4_Sheet1.Columns.Get(1).CanFocus = True
        Me.sprList4_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(1).Label = "투석일수"
        Me.sprList4_Sheet1.Columns.Get(1).Locked = True
        Me.sprList4_Sheet1.Columns.Get(1).Tag = "투석일수"
        Me.sprList4_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(1).Width = 96.0!
        Me.sprList4_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(2).Label = "야간투석일수"
        Me.sprList4_Sheet1.Columns.Get(2).Locked = True
        Me.sprList4_Sheet1.Columns.Get(2).Tag = "야간투석일수"
        Me.sprList4_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(2).Width = 143.0!
        Me.sprList4_Sheet1.Columns.Get(3).CellType = CheckBoxCellType2
        Me.sprList4_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(3).Label = "미생물검사 시행"
        Me.sprList4_Sheet1.Columns.Get(3).Locked = False
        Me.sprList4_Sheet1.Columns.Get(3).Tag = "미생물검사시행"
        Me.sprList4_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(3).Width = 95.0!
        Me.sprList4_Sheet1.Columns.Get(4).CellType = CheckBoxCellType2
        Me.sprList4_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(4).Label = "내독소검사 시행"
        Me.sprList4_Sheet1.Columns.Get(4).Locked = False
        Me.sprList4_Sheet1.Columns.Get(4).Tag = "내독소검사시행"
        Me.sprList4_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(4).Width = 95.0!
        Me.sprList4_Sheet1.Columns.Get(5).CellType = CheckBoxCellType2
        Me.sprList4_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(5).Label = "미세물질검사 시행"
        Me.sprList4_Sheet1.Columns.Get(5).Locked = False
        Me.sprList4_Sheet1.Columns.Get(5).Tag = "미세물질검사시행"
        Me.sprList4_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(5).Width = 107.0!
        Me.sprList4_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(6).Label = "사업"
        Me.sprList4_Sheet1.Columns.Get(6).Locked = True
        Me.sprList4_Sheet1.Columns.Get(6).Tag = "사업"
        Me.sprList4_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList4_Sheet1.Columns.Get(6).Width = 40.0!
        Me.sprList4_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.DefaultStyle.Locked = False
        Me.sprList4_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList4_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList4_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList4_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprList4_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList4_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList4_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprList4_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprList4_Sheet1.Protect = True
        Me.sprList4_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList4_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList4_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprList4_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList4_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList4_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList4_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList4_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList4_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'Panel8
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.GroupBox4)
        Me.Panel8.Controls.Add(Me.Panel11)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(864, 90)
        Me.Panel8.TabIndex = 267
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.chkWater3)
        Me.GroupBox4.Controls.Add(Me.chkWater2)
        Me.GroupBox4.Controls.Add(Me.chkWater1)
        Me.GroupBox4.Controls.Add(Me.txtIlsu)
        Me.GroupBox4.Controls.Add(Me.txtNightIlsu)
        Me.GroupBox4.Controls.Add(Me.LabelControl19)
        Me.GroupBox4.Controls.Add(Me.LabelControl21)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox4.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.Location = New System.Drawing.Point(0, 10)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(860, 72)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "투석일수, 수질검사"
        'chkWater3
        Me.chkWater3.AutoSize = True
        Me.chkWater3.Location = New System.Drawing.Point(675, 31)
        Me.chkWater3.Name = "chkWater3"
        Me.chkWater3.Size = New System.Drawing.Size(143, 17)
        Me.chkWater3.TabIndex = 4
        Me.chkWater3.Text = "미세물질검사 시행"
        Me.chkWater3.UseVisualStyleBackColor = True
        'chkWater2
        Me.chkWater2.AutoSize = True
        Me.chkWater2.Location = New System.Drawing.Point(513, 31)
        Me.chkWater2.Name = "chkWater2"
        Me.chkWater2.Size = New System.Drawing.Size(129, 17)
        Me.chkWater2.TabIndex = 3
        Me.chkWater2.Text = "내독소검사 시행"
        Me.chkWater2.UseVisualStyleBackColor = True
        'chkWater1
        Me.chkWater1.AutoSize = True
        Me.chkWater1.Location = New System.Drawing.Point(351, 31)
        Me.chkWater1.Name = "chkWater1"
        Me.chkWater1.Size = New System.Drawing.Size(129, 17)
        Me.chkWater1.TabIndex = 2
        Me.chkWater1.Text = "미생물검사 시행"
        Me.chkWater1.UseVisualStyleBackColor = True
        'txtIlsu
        Me.txtIlsu.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtIlsu.Location = New System.Drawing.Point(93, 27)
        Me.txtIlsu.Name = "txtIlsu"
        Me.txtIlsu.Properties.Appearance.Options.UseFont = True
        Me.txtIlsu.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIlsu.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtIlsu.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIlsu.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIlsu.Properties.AutoHeight = False
        Me.txtIlsu.Size = New System.Drawing.Size(60, 22)
        Me.txtIlsu.TabIndex = 0
        'txtNightIlsu
        Me.txtNightIlsu.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNightIlsu.Location = New System.Drawing.Point(262, 27)
        Me.txtNightIlsu.Name = "txtNightIlsu"
        Me.txtNightIlsu.Properties.Appearance.Options.UseFont = True
        Me.txtNightIlsu.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNightIlsu.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNightIlsu.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNightIlsu.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNightIlsu.Properties.AutoHeight = False
        Me.txtNightIlsu.Size = New System.Drawing.Size(60, 22)
        Me.txtNightIlsu.TabIndex = 1
        'LabelControl19
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(15, 33)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(72, 12)
        Me.LabelControl19.TabIndex = 0
        Me.LabelControl19.Text = "주간투석일수"
        'LabelControl21
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(183, 33)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(72, 12)
        Me.LabelControl21.TabIndex = 0
        Me.LabelControl21.Text = "야간투석일수"
        'Panel11
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(860, 10)
        Me.Panel11.TabIndex = 2
        'Panel3
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(878, 10)
        Me.Panel3.TabIndex = 0
        'PanelEx5
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx5.Controls.Add(Me.Panel4)
        Me.PanelEx5.Controls.Add(Me.TablePanel2)
        Me.PanelEx5.Controls.Add(Me.Label1)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx5.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(878, 44)
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 263
        'Panel4
        Me.Panel4.Controls.Add(Me.btnExit)
        Me.Panel4.Controls.Add(Me.btnSave)
        Me.Panel4.Controls.Add(Me.btnClear)
        Me.Panel4.Controls.Add(Me.btnDelete)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(576, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(302, 44)
        Me.Panel4.TabIndex = 263
        'btnExit
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.ImageOptions.SvgImage = My.Resources.Resources.cancel
        Me.btnExit.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnExit.Location = New System.Drawing.Point(224, 9)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(70, 28)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "종료"
        'btnSave
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.ImageOptions.SvgImage = My.Resources.Resources.save
        Me.btnSave.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnSave.Location = New System.Drawing.Point(9, 9)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(70, 28)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "저장"
        'btnClear
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.ImageOptions.SvgImage = My.Resources.Resources.clearall
        Me.btnClear.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnClear.Location = New System.Drawing.Point(152, 9)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(70, 28)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "취소"
        'btnDelete
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.ImageOptions.SvgImage = My.Resources.Resources.delete
        Me.btnDelete.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnDelete.Location = New System.Drawing.Point(81, 9)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(70, 28)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "삭제"
        'TablePanel2
        Me.TablePanel2.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 47.14!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 50.0!)})
        Me.TablePanel2.Controls.Add(Me.StackPanel3)
        Me.TablePanel2.Controls.Add(Me.StackPanel4)
        Me.TablePanel2.Location = New System.Drawing.Point(186, 4)
        Me.TablePanel2.Name = "TablePanel2"
        Me.TablePanel2.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!)})
        Me.TablePanel2.Size = New System.Drawing.Size(384, 37)
        Me.TablePanel2.TabIndex = 261
        'StackPanel3
        Me.StackPanel3.Controls.Add(Me.LabelControl3)
        Me.StackPanel3.Controls.Add(Me.cmbYear)
        Me.StackPanel3.Location = New System.Drawing.Point(189, 3)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(192, 31)
        Me.StackPanel3.TabIndex = 26
        'LabelControl3
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl3.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl3.ImageOptions.SvgImage = My.Resources.Resources.switchtimescalesto
        Me.LabelControl3.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.LabelControl3.Location = New System.Drawing.Point(3, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 20)
        Me.LabelControl3.TabIndex = 252
        Me.LabelControl3.Tag = "-h"
        Me.LabelControl3.Text = "해당년도"
        'cmbYear
        Me.cmbYear.Location = New System.Drawing.Point(86, 4)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Properties.AutoHeight = False
        Me.cmbYear.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbYear.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbYear.Size = New System.Drawing.Size(103, 22)
        Me.cmbYear.TabIndex = 253
        Me.cmbYear.TabStop = False
        'StackPanel4
        Me.StackPanel4.Controls.Add(Me.LabelControl1)
        Me.StackPanel4.Controls.Add(Me.cmbSaup)
        Me.StackPanel4.Location = New System.Drawing.Point(3, 3)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(182, 31)
        Me.StackPanel4.TabIndex = 26
        'LabelControl1
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl1.ImageOptions.SvgImage = My.Resources.Resources.actions_user
        Me.LabelControl1.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.LabelControl1.Location = New System.Drawing.Point(3, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 20)
        Me.LabelControl1.TabIndex = 252
        Me.LabelControl1.Tag = ""
        Me.LabelControl1.Text = "사업자"
        'cmbSaup
        Me.cmbSaup.Location = New System.Drawing.Point(72, 4)
        Me.cmbSaup.Name = "cmbSaup"
        Me.cmbSaup.Properties.AutoHeight = False
        Me.cmbSaup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSaup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSaup.Size = New System.Drawing.Size(108, 22)
        Me.cmbSaup.TabIndex = 253
        Me.cmbSaup.TabStop = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("돋움", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(11, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 19)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "기관현황조사표"
        'FluentDesignFormControl1
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(878, 30)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        'frmOptEvalHemoBase
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(878, 535)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Image = My.Resources.Resources._48x48
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmOptEvalHemoBase"
        Me.Text = "혈액투석 기관현황"
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.tabBase.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.sprList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cmbDoctor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlyDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.sprList2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList2_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.cmbNurse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkDay1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlyDay1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.sprList3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList3_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.txtBEquipCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.sprList4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList4_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.txtIlsu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNightIlsu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.TablePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanel2.ResumeLayout(False)
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        Me.StackPanel3.PerformLayout()
        CType(Me.cmbYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        Me.StackPanel4.PerformLayout()
        CType(Me.cmbSaup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
