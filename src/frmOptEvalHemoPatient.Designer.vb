Partial Class frmOptEvalHemoPatient
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim EnhancedFocusIndicatorRenderer1 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer()
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim EnhancedScrollBarRenderer3 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tabList = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.sprListComplete = New FarPoint.Win.Spread.FpSpread()
        Me.sprListComplete_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.tabReport = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.grpReport2 = New System.Windows.Forms.GroupBox()
        Me.grpTerm2 = New elveNix.RadioTextGroupControl()
        Me.grpTerm1 = New elveNix.RadioTextGroupControl()
        Me.grpReport1 = New System.Windows.Forms.GroupBox()
        Me.StateOpionSelector1 = New elveNix.StateOpionSelector()
        Me.btnDIlsu = New DevExpress.XtraEditors.SimpleButton()
        Me.grpCount6 = New elveNix.RadioTextGroupControl()
        Me.grpCount5 = New elveNix.RadioTextGroupControl()
        Me.grpCount4 = New elveNix.RadioTextGroupControl()
        Me.grpCount3 = New elveNix.RadioTextGroupControl()
        Me.grpCount2 = New elveNix.RadioTextGroupControl()
        Me.grpCount1 = New elveNix.RadioTextGroupControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.grpReport0 = New System.Windows.Forms.GroupBox()
        Me.sprSk = New FarPoint.Win.Spread.FpSpread()
        Me.sprSk_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.StateOpionSelector2 = New elveNix.StateOpionSelector()
        Me.grpReport6 = New System.Windows.Forms.GroupBox()
        Me.optLiver0 = New System.Windows.Forms.RadioButton()
        Me.optLiver1 = New System.Windows.Forms.RadioButton()
        Me.YesOrNoControl6 = New elveNix.YesOrNoControl()
        Me.cmbLi_skCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.grpDisease1 = New System.Windows.Forms.GroupBox()
        Me.optBrain1 = New System.Windows.Forms.RadioButton()
        Me.optBrain0 = New System.Windows.Forms.RadioButton()
        Me.YesOrNoControl5 = New elveNix.YesOrNoControl()
        Me.cmbBr_skCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.grpReport4 = New System.Windows.Forms.GroupBox()
        Me.grpDisease0 = New System.Windows.Forms.GroupBox()
        Me.optHeart1 = New System.Windows.Forms.RadioButton()
        Me.optHeart0 = New System.Windows.Forms.RadioButton()
        Me.YesOrNoControl3 = New elveNix.YesOrNoControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.YesOrNoControl4 = New elveNix.YesOrNoControl()
        Me.cmbHe_skCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.YesOrNoControl2 = New elveNix.YesOrNoControl()
        Me.YesOrNoControl1 = New elveNix.YesOrNoControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.grpReport8 = New System.Windows.Forms.GroupBox()
        Me.txtHeight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.grpReport7 = New System.Windows.Forms.GroupBox()
        Me.optDisability1 = New System.Windows.Forms.RadioButton()
        Me.optDisability0 = New System.Windows.Forms.RadioButton()
        Me.grpDisType = New System.Windows.Forms.GroupBox()
        Me.chkDisType10 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDisType9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDisType8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDisType7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDisType6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDisType5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDisType4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDisType3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDisType2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDisType1 = New DevExpress.XtraEditors.CheckEdit()
        Me.grpReport5 = New System.Windows.Forms.GroupBox()
        Me.grpDisease = New System.Windows.Forms.GroupBox()
        Me.optStomach1 = New System.Windows.Forms.RadioButton()
        Me.optStomach0 = New System.Windows.Forms.RadioButton()
        Me.cmbSt_skCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.YesOrNoControl7 = New elveNix.YesOrNoControl()
        Me.grpDisease7 = New System.Windows.Forms.GroupBox()
        Me.optDiabetic1 = New System.Windows.Forms.RadioButton()
        Me.optDiabetic0 = New System.Windows.Forms.RadioButton()
        Me.YesOrNoControl10 = New elveNix.YesOrNoControl()
        Me.cmbDi_skCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.grpDisease6 = New System.Windows.Forms.GroupBox()
        Me.optTumor1 = New System.Windows.Forms.RadioButton()
        Me.optTumor0 = New System.Windows.Forms.RadioButton()
        Me.YesOrNoControl9 = New elveNix.YesOrNoControl()
        Me.cmbTu_skCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.grpDisease5 = New System.Windows.Forms.GroupBox()
        Me.optLungs1 = New System.Windows.Forms.RadioButton()
        Me.optLungs0 = New System.Windows.Forms.RadioButton()
        Me.YesOrNoControl8 = New elveNix.YesOrNoControl()
        Me.cmbLu_skCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.grpReport11 = New System.Windows.Forms.GroupBox()
        Me.sprVas = New elveNix.LabDatesYnControl2()
        Me.grpReport10 = New System.Windows.Forms.GroupBox()
        Me.sprAppropriate = New elveNix.LabDatesYnControl()
        Me.grpReport9 = New System.Windows.Forms.GroupBox()
        Me.sprWeight = New elveNix.LabDatesYnControl()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.grpReport12 = New System.Windows.Forms.GroupBox()
        Me.sprBun = New elveNix.LabDatesYnControl()
        Me.sprGlu = New elveNix.LabDatesYnControl()
        Me.sprAlb = New elveNix.LabDatesYnControl()
        Me.sprTp = New elveNix.LabDatesYnControl()
        Me.sprPlt = New elveNix.LabDatesYnControl()
        Me.sprHb = New elveNix.LabDatesYnControl()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.grpReport13 = New System.Windows.Forms.GroupBox()
        Me.sprCaP = New elveNix.LabDatesYnControl3()
        Me.sprCre = New elveNix.LabDatesYnControl()
        Me.sprNa = New elveNix.LabDatesYnControl()
        Me.sprK = New elveNix.LabDatesYnControl()
        Me.sprUa = New elveNix.LabDatesYnControl()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.grpReport14 = New System.Windows.Forms.GroupBox()
        Me.sprChestPA = New elveNix.LabDatesYnControl()
        Me.sprHbA1c = New elveNix.LabDatesYnControl()
        Me.sprPth = New elveNix.LabDatesYnControl()
        Me.sprFerritin = New elveNix.LabDatesYnControl()
        Me.sprFe = New elveNix.LabDatesYnControl()
        Me.sprTibc = New elveNix.LabDatesYnControl()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.grpReport16 = New System.Windows.Forms.GroupBox()
        Me.sprHDrug = New elveNix.LabDatesYnControl()
        Me.grpReport15 = New System.Windows.Forms.GroupBox()
        Me.sprLabMonth = New elveNix.LabDatesYnControl4()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.cmbJinchal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIbymd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBirthday = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSex = New DevExpress.XtraEditors.TextEdit()
        Me.txtSuname = New DevExpress.XtraEditors.TextEdit()
        Me.txtChart = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.TablePanel2 = New DevExpress.Utils.Layout.TablePanel()
        Me.btnSeek = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.optWe = New System.Windows.Forms.RadioButton()
        Me.optIb = New System.Windows.Forms.RadioButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbYear = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSaup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.FluentDesignFormContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.tabList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabList.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.sprListComplete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprListComplete_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.tabReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReport.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.grpReport2.SuspendLayout()
        Me.grpReport1.SuspendLayout()
        Me.grpReport0.SuspendLayout()
        CType(Me.sprSk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSk_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.grpReport6.SuspendLayout()
        CType(Me.cmbLi_skCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDisease1.SuspendLayout()
        CType(Me.cmbBr_skCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReport4.SuspendLayout()
        Me.grpDisease0.SuspendLayout()
        CType(Me.cmbHe_skCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        Me.grpReport8.SuspendLayout()
        CType(Me.txtHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReport7.SuspendLayout()
        Me.grpDisType.SuspendLayout()
        CType(Me.chkDisType10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisType9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisType8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisType7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisType6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisType5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisType4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisType3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisType2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisType1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReport5.SuspendLayout()
        Me.grpDisease.SuspendLayout()
        CType(Me.cmbSt_skCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDisease7.SuspendLayout()
        CType(Me.cmbDi_skCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDisease6.SuspendLayout()
        CType(Me.cmbTu_skCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDisease5.SuspendLayout()
        CType(Me.cmbLu_skCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        Me.grpReport11.SuspendLayout()
        Me.grpReport10.SuspendLayout()
        Me.grpReport9.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        Me.grpReport12.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.grpReport13.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        Me.grpReport14.SuspendLayout()
        Me.XtraTabPage10.SuspendLayout()
        Me.grpReport16.SuspendLayout()
        Me.grpReport15.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.cmbJinchal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIbymd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.TablePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.cmbYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.cmbSaup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.TableLayoutPanel1)
        Me.FluentDesignFormContainer1.Controls.Add(Me.PanelEx5)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1410, 826)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 44)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1410, 782)
        Me.TableLayoutPanel1.TabIndex = 271
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.tabList)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(417, 776)
        Me.Panel2.TabIndex = 270
        '
        'tabList
        '
        Me.tabList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabList.Location = New System.Drawing.Point(0, 0)
        Me.tabList.Name = "tabList"
        Me.tabList.SelectedTabPage = Me.XtraTabPage3
        Me.tabList.Size = New System.Drawing.Size(417, 776)
        Me.tabList.TabIndex = 1
        Me.tabList.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.sprList)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(411, 749)
        Me.XtraTabPage3.Text = "명단"
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprEvaluation, Sheet1, Row 0, Column 0"
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.FocusRenderer = EnhancedFocusIndicatorRenderer1
        '
        '
        '
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        Me.sprList.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprList.Location = New System.Drawing.Point(0, 0)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(411, 749)
        Me.sprList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprList.TabIndex = 275
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 9
        Me.sprList_Sheet1.RowCount = 1
        Me.sprList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.White
        Me.sprList_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "차트번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "수진자명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "성"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "생년월일"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "입원일자"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Auto"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "사업"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "외/입"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "진료실"
        Me.sprList_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 20.0!
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Label = "차트번호"
        Me.sprList_Sheet1.Columns.Get(0).Tag = "차트번호"
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 97.0!
        Me.sprList_Sheet1.Columns.Get(1).CanFocus = True
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "수진자명"
        Me.sprList_Sheet1.Columns.Get(1).Tag = "수진자명"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 89.0!
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Label = "성"
        Me.sprList_Sheet1.Columns.Get(2).Tag = "성"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 30.0!
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Label = "생년월일"
        Me.sprList_Sheet1.Columns.Get(3).Tag = "생년월일"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 97.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Label = "입원일자"
        Me.sprList_Sheet1.Columns.Get(4).Tag = "입원일자"
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 81.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Label = "Auto"
        Me.sprList_Sheet1.Columns.Get(5).Tag = "Auto"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 32.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Label = "사업"
        Me.sprList_Sheet1.Columns.Get(6).Tag = "사업"
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Label = "외/입"
        Me.sprList_Sheet1.Columns.Get(7).Tag = "외/입"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Label = "진료실"
        Me.sprList_Sheet1.Columns.Get(8).Tag = "진료실"
        Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Width = 66.0!
        Me.sprList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.Locked = True
        Me.sprList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprList_Sheet1.Protect = True
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.sprListComplete)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(411, 749)
        Me.XtraTabPage4.Text = "완료"
        '
        'sprListComplete
        '
        Me.sprListComplete.AccessibleDescription = "sprEvaluation, Sheet1, Row 0, Column 0"
        Me.sprListComplete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprListComplete.FocusRenderer = EnhancedFocusIndicatorRenderer1
        '
        '
        '
        Me.sprListComplete.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprListComplete.HorizontalScrollBar.Name = ""
        Me.sprListComplete.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.sprListComplete.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprListComplete.Location = New System.Drawing.Point(0, 0)
        Me.sprListComplete.Name = "sprListComplete"
        Me.sprListComplete.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprListComplete_Sheet1})
        Me.sprListComplete.Size = New System.Drawing.Size(411, 749)
        Me.sprListComplete.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprListComplete.TabIndex = 276
        '
        'sprListComplete_Sheet1
        '
        Me.sprListComplete_Sheet1.Reset()
        Me.sprListComplete_Sheet1.SheetName = "Sheet1"
        Me.sprListComplete_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprListComplete_Sheet1.ColumnCount = 9
        Me.sprListComplete_Sheet1.RowCount = 1
        Me.sprListComplete_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprListComplete_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.White
        Me.sprListComplete_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprListComplete_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprListComplete_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprListComplete_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprListComplete_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "차트번호"
        Me.sprListComplete_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "수진자명"
        Me.sprListComplete_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "성"
        Me.sprListComplete_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "생년월일"
        Me.sprListComplete_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "입원일자"
        Me.sprListComplete_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "Auto"
        Me.sprListComplete_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "사업"
        Me.sprListComplete_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "외/입"
        Me.sprListComplete_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "진료실"
        Me.sprListComplete_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprListComplete_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprListComplete_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.ColumnHeader.Rows.Get(0).Height = 20.0!
        Me.sprListComplete_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(0).Label = "차트번호"
        Me.sprListComplete_Sheet1.Columns.Get(0).Tag = "차트번호"
        Me.sprListComplete_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(0).Width = 97.0!
        Me.sprListComplete_Sheet1.Columns.Get(1).CanFocus = True
        Me.sprListComplete_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(1).Label = "수진자명"
        Me.sprListComplete_Sheet1.Columns.Get(1).Tag = "수진자명"
        Me.sprListComplete_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(1).Width = 89.0!
        Me.sprListComplete_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(2).Label = "성"
        Me.sprListComplete_Sheet1.Columns.Get(2).Tag = "성"
        Me.sprListComplete_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(2).Width = 30.0!
        Me.sprListComplete_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(3).Label = "생년월일"
        Me.sprListComplete_Sheet1.Columns.Get(3).Tag = "생년월일"
        Me.sprListComplete_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(3).Width = 97.0!
        Me.sprListComplete_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(4).Label = "입원일자"
        Me.sprListComplete_Sheet1.Columns.Get(4).Tag = "입원일자"
        Me.sprListComplete_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(4).Width = 81.0!
        Me.sprListComplete_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(5).Label = "Auto"
        Me.sprListComplete_Sheet1.Columns.Get(5).Tag = "Auto"
        Me.sprListComplete_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(5).Width = 32.0!
        Me.sprListComplete_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(6).Label = "사업"
        Me.sprListComplete_Sheet1.Columns.Get(6).Tag = "사업"
        Me.sprListComplete_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(7).Label = "외/입"
        Me.sprListComplete_Sheet1.Columns.Get(7).Tag = "외/입"
        Me.sprListComplete_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(8).Label = "진료실"
        Me.sprListComplete_Sheet1.Columns.Get(8).Tag = "진료실"
        Me.sprListComplete_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.Columns.Get(8).Width = 66.0!
        Me.sprListComplete_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.DefaultStyle.Locked = True
        Me.sprListComplete_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprListComplete_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprListComplete_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprListComplete_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprListComplete_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprListComplete_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprListComplete_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprListComplete_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprListComplete_Sheet1.Protect = True
        Me.sprListComplete_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprListComplete_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprListComplete_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprListComplete_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListComplete_Sheet1.SheetCornerStyle.Locked = False
        Me.sprListComplete_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprListComplete_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListComplete_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListComplete_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.tabReport)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(426, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(981, 776)
        Me.Panel3.TabIndex = 270
        '
        'tabReport
        '
        Me.tabReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabReport.Location = New System.Drawing.Point(0, 35)
        Me.tabReport.Name = "tabReport"
        Me.tabReport.SelectedTabPage = Me.XtraTabPage1
        Me.tabReport.Size = New System.Drawing.Size(981, 741)
        Me.tabReport.TabIndex = 0
        Me.tabReport.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage10})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.grpReport2)
        Me.XtraTabPage1.Controls.Add(Me.grpReport1)
        Me.XtraTabPage1.Controls.Add(Me.grpReport0)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(975, 714)
        Me.XtraTabPage1.Text = "A.환자정보1"
        '
        'grpReport2
        '
        Me.grpReport2.Controls.Add(Me.grpTerm2)
        Me.grpReport2.Controls.Add(Me.grpTerm1)
        Me.grpReport2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport2.Location = New System.Drawing.Point(15, 554)
        Me.grpReport2.Name = "grpReport2"
        Me.grpReport2.Size = New System.Drawing.Size(943, 146)
        Me.grpReport2.TabIndex = 8
        Me.grpReport2.TabStop = False
        Me.grpReport2.Text = "A. 환자정보-혈액투석기간"
        '
        'grpTerm2
        '
        Me.grpTerm2.Appearance.BackColor = System.Drawing.Color.White
        Me.grpTerm2.Appearance.Options.UseBackColor = True
        Me.grpTerm2.GroupTitle = "귀 원 혈액투석 최초시작일"
        Me.grpTerm2.Location = New System.Drawing.Point(17, 85)
        Me.grpTerm2.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.grpTerm2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpTerm2.Name = "grpTerm2"
        Me.grpTerm2.RadioTextType = elveNix.RadioTextType.투석
        Me.grpTerm2.Size = New System.Drawing.Size(895, 43)
        Me.grpTerm2.TabIndex = 267
        Me.grpTerm2.TextCount = 0
        Me.grpTerm2.Use = False
        Me.grpTerm2.Value = "0"
        Me.grpTerm2.Ymd = "00010101"
        '
        'grpTerm1
        '
        Me.grpTerm1.Appearance.BackColor = System.Drawing.Color.White
        Me.grpTerm1.Appearance.Options.UseBackColor = True
        Me.grpTerm1.GroupTitle = "혈액투석 최초시작일"
        Me.grpTerm1.Location = New System.Drawing.Point(17, 32)
        Me.grpTerm1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.grpTerm1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpTerm1.Name = "grpTerm1"
        Me.grpTerm1.RadioTextType = elveNix.RadioTextType.투석
        Me.grpTerm1.Size = New System.Drawing.Size(895, 43)
        Me.grpTerm1.TabIndex = 266
        Me.grpTerm1.TextCount = 0
        Me.grpTerm1.Use = False
        Me.grpTerm1.Value = "0"
        Me.grpTerm1.Ymd = "00010101"
        '
        'grpReport1
        '
        Me.grpReport1.Controls.Add(Me.StateOpionSelector1)
        Me.grpReport1.Controls.Add(Me.btnDIlsu)
        Me.grpReport1.Controls.Add(Me.grpCount6)
        Me.grpReport1.Controls.Add(Me.grpCount5)
        Me.grpReport1.Controls.Add(Me.grpCount4)
        Me.grpReport1.Controls.Add(Me.grpCount3)
        Me.grpReport1.Controls.Add(Me.grpCount2)
        Me.grpReport1.Controls.Add(Me.grpCount1)
        Me.grpReport1.Controls.Add(Me.LabelControl11)
        Me.grpReport1.Controls.Add(Me.LabelControl10)
        Me.grpReport1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport1.Location = New System.Drawing.Point(15, 137)
        Me.grpReport1.Name = "grpReport1"
        Me.grpReport1.Size = New System.Drawing.Size(943, 400)
        Me.grpReport1.TabIndex = 7
        Me.grpReport1.TabStop = False
        Me.grpReport1.Text = "A. 환자정보-내원상태"
        '
        'StateOpionSelector1
        '
        Me.StateOpionSelector1.GroupCaption = ""
        Me.StateOpionSelector1.GroupTitle = ""
        Me.StateOpionSelector1.Location = New System.Drawing.Point(17, 37)
        Me.StateOpionSelector1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.StateOpionSelector1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StateOpionSelector1.Name = "StateOpionSelector1"
        Me.StateOpionSelector1.RadioClear = elveNix.ClearType.[true]
        Me.StateOpionSelector1.RadioTextType = elveNix.RadioTextType.외래
        Me.StateOpionSelector1.RadioVisible = False
        Me.StateOpionSelector1.Size = New System.Drawing.Size(895, 46)
        Me.StateOpionSelector1.TabIndex = 286
        Me.StateOpionSelector1.Value = "0"
        '
        'btnDIlsu
        '
        Me.btnDIlsu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDIlsu.ImageOptions.SvgImage = My.Resources.Resources.actions_zoom
        Me.btnDIlsu.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.btnDIlsu.Location = New System.Drawing.Point(168, 89)
        Me.btnDIlsu.Name = "btnDIlsu"
        Me.btnDIlsu.Size = New System.Drawing.Size(66, 27)
        Me.btnDIlsu.TabIndex = 285
        Me.btnDIlsu.Text = "조회"
        '
        'grpCount6
        '
        Me.grpCount6.Appearance.BackColor = System.Drawing.Color.White
        Me.grpCount6.Appearance.Options.UseBackColor = True
        Me.grpCount6.GroupTitle = "2023년 06월"
        Me.grpCount6.Location = New System.Drawing.Point(17, 339)
        Me.grpCount6.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.grpCount6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCount6.Name = "grpCount6"
        Me.grpCount6.RadioTextType = elveNix.RadioTextType.외래
        Me.grpCount6.Size = New System.Drawing.Size(895, 44)
        Me.grpCount6.TabIndex = 265
        Me.grpCount6.TextCount = 0
        Me.grpCount6.Use = False
        Me.grpCount6.Value = "0"
        Me.grpCount6.Ymd = "00010101"
        '
        'grpCount5
        '
        Me.grpCount5.Appearance.BackColor = System.Drawing.Color.White
        Me.grpCount5.Appearance.Options.UseBackColor = True
        Me.grpCount5.GroupTitle = "2023년 05월"
        Me.grpCount5.Location = New System.Drawing.Point(17, 293)
        Me.grpCount5.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.grpCount5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCount5.Name = "grpCount5"
        Me.grpCount5.RadioTextType = elveNix.RadioTextType.외래
        Me.grpCount5.Size = New System.Drawing.Size(895, 44)
        Me.grpCount5.TabIndex = 265
        Me.grpCount5.TextCount = 0
        Me.grpCount5.Use = False
        Me.grpCount5.Value = "0"
        Me.grpCount5.Ymd = "00010101"
        '
        'grpCount4
        '
        Me.grpCount4.Appearance.BackColor = System.Drawing.Color.White
        Me.grpCount4.Appearance.Options.UseBackColor = True
        Me.grpCount4.GroupTitle = "2023년 04월"
        Me.grpCount4.Location = New System.Drawing.Point(17, 248)
        Me.grpCount4.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.grpCount4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCount4.Name = "grpCount4"
        Me.grpCount4.RadioTextType = elveNix.RadioTextType.외래
        Me.grpCount4.Size = New System.Drawing.Size(895, 44)
        Me.grpCount4.TabIndex = 264
        Me.grpCount4.TextCount = 0
        Me.grpCount4.Use = False
        Me.grpCount4.Value = "0"
        Me.grpCount4.Ymd = "00010101"
        '
        'grpCount3
        '
        Me.grpCount3.Appearance.BackColor = System.Drawing.Color.White
        Me.grpCount3.Appearance.Options.UseBackColor = True
        Me.grpCount3.GroupTitle = "2023년 03월"
        Me.grpCount3.Location = New System.Drawing.Point(17, 203)
        Me.grpCount3.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.grpCount3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCount3.Name = "grpCount3"
        Me.grpCount3.RadioTextType = elveNix.RadioTextType.외래
        Me.grpCount3.Size = New System.Drawing.Size(895, 44)
        Me.grpCount3.TabIndex = 263
        Me.grpCount3.TextCount = 0
        Me.grpCount3.Use = False
        Me.grpCount3.Value = "0"
        Me.grpCount3.Ymd = "00010101"
        '
        'grpCount2
        '
        Me.grpCount2.Appearance.BackColor = System.Drawing.Color.White
        Me.grpCount2.Appearance.Options.UseBackColor = True
        Me.grpCount2.GroupTitle = "2023년 02월"
        Me.grpCount2.Location = New System.Drawing.Point(17, 158)
        Me.grpCount2.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.grpCount2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCount2.Name = "grpCount2"
        Me.grpCount2.RadioTextType = elveNix.RadioTextType.외래
        Me.grpCount2.Size = New System.Drawing.Size(895, 44)
        Me.grpCount2.TabIndex = 262
        Me.grpCount2.TextCount = 0
        Me.grpCount2.Use = False
        Me.grpCount2.Value = "0"
        Me.grpCount2.Ymd = "00010101"
        '
        'grpCount1
        '
        Me.grpCount1.Appearance.BackColor = System.Drawing.Color.White
        Me.grpCount1.Appearance.Options.UseBackColor = True
        Me.grpCount1.GroupTitle = "2023년 01월"
        Me.grpCount1.Location = New System.Drawing.Point(17, 113)
        Me.grpCount1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.grpCount1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCount1.Name = "grpCount1"
        Me.grpCount1.RadioTextType = elveNix.RadioTextType.외래
        Me.grpCount1.Size = New System.Drawing.Size(895, 44)
        Me.grpCount1.TabIndex = 261
        Me.grpCount1.TextCount = 0
        Me.grpCount1.Use = False
        Me.grpCount1.Value = "0"
        Me.grpCount1.Ymd = "00010101"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl11.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl11.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl11.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.LabelControl11.Location = New System.Drawing.Point(17, 95)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(124, 12)
        Me.LabelControl11.TabIndex = 255
        Me.LabelControl11.Tag = ""
        Me.LabelControl11.Text = " ▶ 혈액투석 실시 현황"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl10.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl10.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl10.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.LabelControl10.Location = New System.Drawing.Point(17, 21)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(72, 12)
        Me.LabelControl10.TabIndex = 253
        Me.LabelControl10.Tag = ""
        Me.LabelControl10.Text = " ▶ 내원 상태"
        '
        'grpReport0
        '
        Me.grpReport0.Controls.Add(Me.sprSk)
        Me.grpReport0.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport0.Location = New System.Drawing.Point(15, 14)
        Me.grpReport0.Name = "grpReport0"
        Me.grpReport0.Size = New System.Drawing.Size(943, 111)
        Me.grpReport0.TabIndex = 6
        Me.grpReport0.TabStop = False
        Me.grpReport0.Text = "A. 환자정보-청구상병"
        '
        'sprSk
        '
        Me.sprSk.AccessibleDescription = "sprSk, Sheet1, Row 0, Column 0"
        Me.sprSk.FocusRenderer = EnhancedFocusIndicatorRenderer1
        '
        '
        '
        Me.sprSk.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSk.HorizontalScrollBar.Name = ""
        Me.sprSk.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer3
        Me.sprSk.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSk.Location = New System.Drawing.Point(17, 20)
        Me.sprSk.Name = "sprSk"
        Me.sprSk.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSk_Sheet1})
        Me.sprSk.Size = New System.Drawing.Size(661, 83)
        Me.sprSk.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprSk.TabIndex = 276
        '
        'sprSk_Sheet1
        '
        Me.sprSk_Sheet1.Reset()
        Me.sprSk_Sheet1.SheetName = "Sheet1"
        Me.sprSk_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSk_Sheet1.ColumnCount = 2
        Me.sprSk_Sheet1.RowCount = 1
        Me.sprSk_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSk_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprSk_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSk_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSk_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprSk_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSk_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprSk_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "상병코드"
        Me.sprSk_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "상병명칭"
        Me.sprSk_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSk_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprSk_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.ColumnHeader.Rows.Get(0).Height = 20.0!
        Me.sprSk_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSk_Sheet1.Columns.Get(0).Label = "상병코드"
        Me.sprSk_Sheet1.Columns.Get(0).Locked = True
        Me.sprSk_Sheet1.Columns.Get(0).Tag = "상병코드"
        Me.sprSk_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSk_Sheet1.Columns.Get(0).Width = 72.0!
        Me.sprSk_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSk_Sheet1.Columns.Get(1).Label = "상병명칭"
        Me.sprSk_Sheet1.Columns.Get(1).Locked = True
        Me.sprSk_Sheet1.Columns.Get(1).Tag = "상병명칭"
        Me.sprSk_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSk_Sheet1.Columns.Get(1).Width = 568.0!
        Me.sprSk_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.DefaultStyle.Locked = False
        Me.sprSk_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprSk_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSk_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSk_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprSk_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSk_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSk_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprSk_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprSk_Sheet1.Protect = True
        Me.sprSk_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSk_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSk_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprSk_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSk_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSk_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprSk_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSk_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSk_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.StateOpionSelector2)
        Me.XtraTabPage2.Controls.Add(Me.grpReport6)
        Me.XtraTabPage2.Controls.Add(Me.grpDisease1)
        Me.XtraTabPage2.Controls.Add(Me.grpReport4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(975, 714)
        Me.XtraTabPage2.Text = "A.환자정보2"
        '
        'StateOpionSelector2
        '
        Me.StateOpionSelector2.Appearance.BackColor = System.Drawing.Color.White
        Me.StateOpionSelector2.Appearance.Options.UseBackColor = True
        Me.StateOpionSelector2.GroupCaption = "A. 환자정보-만성신부전 원인상병"
        Me.StateOpionSelector2.GroupTitle = "A. 환자정보-만성신부전 원인상병"
        Me.StateOpionSelector2.Location = New System.Drawing.Point(16, 8)
        Me.StateOpionSelector2.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.StateOpionSelector2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StateOpionSelector2.Name = "StateOpionSelector2"
        Me.StateOpionSelector2.RadioClear = elveNix.ClearType.[true]
        Me.StateOpionSelector2.RadioTextType = elveNix.RadioTextType.질병
        Me.StateOpionSelector2.RadioVisible = False
        Me.StateOpionSelector2.Size = New System.Drawing.Size(939, 53)
        Me.StateOpionSelector2.TabIndex = 11
        Me.StateOpionSelector2.Value = "0"
        '
        'grpReport6
        '
        Me.grpReport6.Controls.Add(Me.optLiver0)
        Me.grpReport6.Controls.Add(Me.optLiver1)
        Me.grpReport6.Controls.Add(Me.YesOrNoControl6)
        Me.grpReport6.Controls.Add(Me.cmbLi_skCode)
        Me.grpReport6.Controls.Add(Me.Label10)
        Me.grpReport6.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport6.Location = New System.Drawing.Point(15, 573)
        Me.grpReport6.Name = "grpReport6"
        Me.grpReport6.Size = New System.Drawing.Size(941, 110)
        Me.grpReport6.TabIndex = 10
        Me.grpReport6.TabStop = False
        Me.grpReport6.Text = "간병변증"
        '
        'optLiver0
        '
        Me.optLiver0.AutoSize = True
        Me.optLiver0.Checked = True
        Me.optLiver0.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optLiver0.Location = New System.Drawing.Point(672, 20)
        Me.optLiver0.Name = "optLiver0"
        Me.optLiver0.Size = New System.Drawing.Size(51, 17)
        Me.optLiver0.TabIndex = 290
        Me.optLiver0.TabStop = True
        Me.optLiver0.Text = "없음"
        Me.optLiver0.UseVisualStyleBackColor = True
        '
        'optLiver1
        '
        Me.optLiver1.AutoSize = True
        Me.optLiver1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optLiver1.Location = New System.Drawing.Point(25, 21)
        Me.optLiver1.Name = "optLiver1"
        Me.optLiver1.Size = New System.Drawing.Size(51, 17)
        Me.optLiver1.TabIndex = 289
        Me.optLiver1.Text = "있음"
        Me.optLiver1.UseVisualStyleBackColor = True
        '
        'YesOrNoControl6
        '
        Me.YesOrNoControl6.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl6.Enabled = False
        Me.YesOrNoControl6.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl6.Location = New System.Drawing.Point(18, 53)
        Me.YesOrNoControl6.Name = "YesOrNoControl6"
        Me.YesOrNoControl6.Question = "최근 1년 이내에 간성혼수가 한번이라도 발생한 경우이거나 평가대상기간 동안 초음파나 이학적 검사상 뚜렷한 복수가 1개월 이상 지속되는 경우 또는 Child - Pugh score 10점 이상인가요?"
        Me.YesOrNoControl6.Size = New System.Drawing.Size(789, 51)
        Me.YesOrNoControl6.TabIndex = 283
        Me.YesOrNoControl6.Use = False
        Me.YesOrNoControl6.Value = "0"
        '
        'cmbLi_skCode
        '
        Me.cmbLi_skCode.Enabled = False
        Me.cmbLi_skCode.Location = New System.Drawing.Point(128, 17)
        Me.cmbLi_skCode.Name = "cmbLi_skCode"
        Me.cmbLi_skCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbLi_skCode.Properties.Appearance.Options.UseFont = True
        Me.cmbLi_skCode.Properties.AutoHeight = False
        Me.cmbLi_skCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLi_skCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbLi_skCode.Size = New System.Drawing.Size(508, 20)
        Me.cmbLi_skCode.TabIndex = 261
        Me.cmbLi_skCode.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.Location = New System.Drawing.Point(89, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 260
        Me.Label10.Text = "상병"
        '
        'grpDisease1
        '
        Me.grpDisease1.Controls.Add(Me.optBrain1)
        Me.grpDisease1.Controls.Add(Me.optBrain0)
        Me.grpDisease1.Controls.Add(Me.YesOrNoControl5)
        Me.grpDisease1.Controls.Add(Me.cmbBr_skCode)
        Me.grpDisease1.Controls.Add(Me.Label8)
        Me.grpDisease1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpDisease1.Location = New System.Drawing.Point(14, 437)
        Me.grpDisease1.Name = "grpDisease1"
        Me.grpDisease1.Size = New System.Drawing.Size(941, 107)
        Me.grpDisease1.TabIndex = 9
        Me.grpDisease1.TabStop = False
        Me.grpDisease1.Text = "뇌혈관질환"
        '
        'optBrain1
        '
        Me.optBrain1.AutoSize = True
        Me.optBrain1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optBrain1.Location = New System.Drawing.Point(26, 21)
        Me.optBrain1.Name = "optBrain1"
        Me.optBrain1.Size = New System.Drawing.Size(51, 17)
        Me.optBrain1.TabIndex = 289
        Me.optBrain1.Text = "있음"
        Me.optBrain1.UseVisualStyleBackColor = True
        '
        'optBrain0
        '
        Me.optBrain0.AutoSize = True
        Me.optBrain0.Checked = True
        Me.optBrain0.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optBrain0.Location = New System.Drawing.Point(672, 20)
        Me.optBrain0.Name = "optBrain0"
        Me.optBrain0.Size = New System.Drawing.Size(51, 17)
        Me.optBrain0.TabIndex = 288
        Me.optBrain0.TabStop = True
        Me.optBrain0.Text = "없음"
        Me.optBrain0.UseVisualStyleBackColor = True
        '
        'YesOrNoControl5
        '
        Me.YesOrNoControl5.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl5.Enabled = False
        Me.YesOrNoControl5.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl5.Location = New System.Drawing.Point(16, 50)
        Me.YesOrNoControl5.Name = "YesOrNoControl5"
        Me.YesOrNoControl5.Question = "위 질환에 의한 장애발생으로 식사나 용변시 타인의 도움이 반드시 필요한가요? (단순 보행장애 제외)          * 평가대상기간 동안 객관적인 방사선학적 자료가 있거나 담당의사의 정확한 신경학적 평가가 있는 경우"
        Me.YesOrNoControl5.Size = New System.Drawing.Size(662, 51)
        Me.YesOrNoControl5.TabIndex = 282
        Me.YesOrNoControl5.Use = False
        Me.YesOrNoControl5.Value = "0"
        '
        'cmbBr_skCode
        '
        Me.cmbBr_skCode.Enabled = False
        Me.cmbBr_skCode.Location = New System.Drawing.Point(128, 20)
        Me.cmbBr_skCode.Name = "cmbBr_skCode"
        Me.cmbBr_skCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbBr_skCode.Properties.Appearance.Options.UseFont = True
        Me.cmbBr_skCode.Properties.AutoHeight = False
        Me.cmbBr_skCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBr_skCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBr_skCode.Size = New System.Drawing.Size(509, 20)
        Me.cmbBr_skCode.TabIndex = 261
        Me.cmbBr_skCode.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.Location = New System.Drawing.Point(89, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 260
        Me.Label8.Text = "상병"
        '
        'grpReport4
        '
        Me.grpReport4.Controls.Add(Me.grpDisease0)
        Me.grpReport4.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport4.Location = New System.Drawing.Point(15, 73)
        Me.grpReport4.Name = "grpReport4"
        Me.grpReport4.Size = New System.Drawing.Size(941, 346)
        Me.grpReport4.TabIndex = 8
        Me.grpReport4.TabStop = False
        Me.grpReport4.Text = "A. 환자정보-만성신부전 이외 동반상병"
        '
        'grpDisease0
        '
        Me.grpDisease0.Controls.Add(Me.optHeart1)
        Me.grpDisease0.Controls.Add(Me.optHeart0)
        Me.grpDisease0.Controls.Add(Me.YesOrNoControl3)
        Me.grpDisease0.Controls.Add(Me.Label2)
        Me.grpDisease0.Controls.Add(Me.YesOrNoControl4)
        Me.grpDisease0.Controls.Add(Me.cmbHe_skCode)
        Me.grpDisease0.Controls.Add(Me.YesOrNoControl2)
        Me.grpDisease0.Controls.Add(Me.YesOrNoControl1)
        Me.grpDisease0.Location = New System.Drawing.Point(17, 22)
        Me.grpDisease0.Name = "grpDisease0"
        Me.grpDisease0.Size = New System.Drawing.Size(900, 297)
        Me.grpDisease0.TabIndex = 287
        Me.grpDisease0.TabStop = False
        Me.grpDisease0.Text = "심장질환"
        '
        'optHeart1
        '
        Me.optHeart1.AutoSize = True
        Me.optHeart1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optHeart1.Location = New System.Drawing.Point(19, 29)
        Me.optHeart1.Name = "optHeart1"
        Me.optHeart1.Size = New System.Drawing.Size(51, 17)
        Me.optHeart1.TabIndex = 288
        Me.optHeart1.Text = "있음"
        Me.optHeart1.UseVisualStyleBackColor = True
        '
        'optHeart0
        '
        Me.optHeart0.AutoSize = True
        Me.optHeart0.Checked = True
        Me.optHeart0.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optHeart0.Location = New System.Drawing.Point(649, 28)
        Me.optHeart0.Name = "optHeart0"
        Me.optHeart0.Size = New System.Drawing.Size(51, 17)
        Me.optHeart0.TabIndex = 287
        Me.optHeart0.TabStop = True
        Me.optHeart0.Text = "없음"
        Me.optHeart0.UseVisualStyleBackColor = True
        '
        'YesOrNoControl3
        '
        Me.YesOrNoControl3.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl3.Location = New System.Drawing.Point(8, 178)
        Me.YesOrNoControl3.Name = "YesOrNoControl3"
        Me.YesOrNoControl3.Question = "허혈성 심장병의 경우, 3년 이내에 관상동맥 stent 시술이나 관상동맥위회술을 했거나 평가대상기간 동안 일상생활에서도 계속 협심증 증상이 있나요?"
        Me.YesOrNoControl3.Size = New System.Drawing.Size(738, 51)
        Me.YesOrNoControl3.TabIndex = 280
        Me.YesOrNoControl3.Use = False
        Me.YesOrNoControl3.Value = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.Location = New System.Drawing.Point(80, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "상병"
        '
        'YesOrNoControl4
        '
        Me.YesOrNoControl4.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl4.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl4.Location = New System.Drawing.Point(8, 235)
        Me.YesOrNoControl4.Name = "YesOrNoControl4"
        Me.YesOrNoControl4.Question = "3년 이내에 심장판막 치환 등 개심수술을 받았나요?"
        Me.YesOrNoControl4.Size = New System.Drawing.Size(801, 51)
        Me.YesOrNoControl4.TabIndex = 281
        Me.YesOrNoControl4.Use = False
        Me.YesOrNoControl4.Value = "0"
        '
        'cmbHe_skCode
        '
        Me.cmbHe_skCode.Enabled = False
        Me.cmbHe_skCode.Location = New System.Drawing.Point(119, 28)
        Me.cmbHe_skCode.Name = "cmbHe_skCode"
        Me.cmbHe_skCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbHe_skCode.Properties.Appearance.Options.UseFont = True
        Me.cmbHe_skCode.Properties.AutoHeight = False
        Me.cmbHe_skCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbHe_skCode.Properties.Items.AddRange(New Object() {"  "})
        Me.cmbHe_skCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbHe_skCode.Size = New System.Drawing.Size(500, 20)
        Me.cmbHe_skCode.TabIndex = 255
        Me.cmbHe_skCode.TabStop = False
        '
        'YesOrNoControl2
        '
        Me.YesOrNoControl2.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl2.Location = New System.Drawing.Point(8, 121)
        Me.YesOrNoControl2.Name = "YesOrNoControl2"
        Me.YesOrNoControl2.Question = "평가대상기간 동안 심초음파, EKG 등 검사소견상 심방조동 및 세동이 확인되는 환자가 약물치료 중 또는 인공심박기(pacemaker)를 사용하나요?"
        Me.YesOrNoControl2.Size = New System.Drawing.Size(801, 51)
        Me.YesOrNoControl2.TabIndex = 278
        Me.YesOrNoControl2.Use = False
        Me.YesOrNoControl2.Value = "0"
        '
        'YesOrNoControl1
        '
        Me.YesOrNoControl1.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl1.Enabled = False
        Me.YesOrNoControl1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl1.Location = New System.Drawing.Point(8, 69)
        Me.YesOrNoControl1.Name = "YesOrNoControl1"
        Me.YesOrNoControl1.Question = "심부전의 경우, 평가대상기간 동안 검사소견상 확인되는 좌심실 구혈율 (ejection fraction) 40% 이하 또는 심흉곽비 60%이상인가요?"
        Me.YesOrNoControl1.Size = New System.Drawing.Size(801, 51)
        Me.YesOrNoControl1.TabIndex = 279
        Me.YesOrNoControl1.Use = False
        Me.YesOrNoControl1.Value = "0"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.grpReport8)
        Me.XtraTabPage5.Controls.Add(Me.grpReport7)
        Me.XtraTabPage5.Controls.Add(Me.grpReport5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(975, 714)
        Me.XtraTabPage5.Text = "A.환자정보3"
        '
        'grpReport8
        '
        Me.grpReport8.Controls.Add(Me.txtHeight)
        Me.grpReport8.Controls.Add(Me.LabelControl13)
        Me.grpReport8.Controls.Add(Me.LabelControl12)
        Me.grpReport8.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport8.Location = New System.Drawing.Point(15, 632)
        Me.grpReport8.Name = "grpReport8"
        Me.grpReport8.Size = New System.Drawing.Size(938, 54)
        Me.grpReport8.TabIndex = 266
        Me.grpReport8.TabStop = False
        Me.grpReport8.Text = "A. 환자정보-신장 (필수입력)"
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(82, 21)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(67, 18)
        Me.txtHeight.TabIndex = 1
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(155, 24)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(16, 12)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "cm"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(48, 24)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(24, 12)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "신장"
        '
        'grpReport7
        '
        Me.grpReport7.Controls.Add(Me.optDisability1)
        Me.grpReport7.Controls.Add(Me.optDisability0)
        Me.grpReport7.Controls.Add(Me.grpDisType)
        Me.grpReport7.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport7.Location = New System.Drawing.Point(15, 489)
        Me.grpReport7.Name = "grpReport7"
        Me.grpReport7.Size = New System.Drawing.Size(938, 133)
        Me.grpReport7.TabIndex = 265
        Me.grpReport7.TabStop = False
        Me.grpReport7.Text = "A. 환자정보-장애등급 판정기준에 의한 3급 이상의 장애인 (" & Global.Microsoft.VisualBasic.ChrW(8251) & " 신장장애 및 동방상병에 의한 질환 제외 )"
        '
        'optDisability1
        '
        Me.optDisability1.AutoSize = True
        Me.optDisability1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optDisability1.Location = New System.Drawing.Point(23, 23)
        Me.optDisability1.Name = "optDisability1"
        Me.optDisability1.Size = New System.Drawing.Size(64, 17)
        Me.optDisability1.TabIndex = 302
        Me.optDisability1.Text = "받았음"
        Me.optDisability1.UseVisualStyleBackColor = True
        '
        'optDisability0
        '
        Me.optDisability0.AutoSize = True
        Me.optDisability0.Checked = True
        Me.optDisability0.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optDisability0.Location = New System.Drawing.Point(95, 23)
        Me.optDisability0.Name = "optDisability0"
        Me.optDisability0.Size = New System.Drawing.Size(94, 17)
        Me.optDisability0.TabIndex = 301
        Me.optDisability0.TabStop = True
        Me.optDisability0.Text = "받지 않았음"
        Me.optDisability0.UseVisualStyleBackColor = True
        '
        'grpDisType
        '
        Me.grpDisType.Controls.Add(Me.chkDisType10)
        Me.grpDisType.Controls.Add(Me.chkDisType9)
        Me.grpDisType.Controls.Add(Me.chkDisType8)
        Me.grpDisType.Controls.Add(Me.chkDisType7)
        Me.grpDisType.Controls.Add(Me.chkDisType6)
        Me.grpDisType.Controls.Add(Me.chkDisType5)
        Me.grpDisType.Controls.Add(Me.chkDisType4)
        Me.grpDisType.Controls.Add(Me.chkDisType3)
        Me.grpDisType.Controls.Add(Me.chkDisType2)
        Me.grpDisType.Controls.Add(Me.chkDisType1)
        Me.grpDisType.Enabled = False
        Me.grpDisType.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpDisType.Location = New System.Drawing.Point(6, 50)
        Me.grpDisType.Name = "grpDisType"
        Me.grpDisType.Size = New System.Drawing.Size(902, 74)
        Me.grpDisType.TabIndex = 265
        Me.grpDisType.TabStop = False
        Me.grpDisType.Text = "장애유형( 해당 항목 모두 표기 )"
        '
        'chkDisType10
        '
        Me.chkDisType10.Location = New System.Drawing.Point(688, 43)
        Me.chkDisType10.Name = "chkDisType10"
        Me.chkDisType10.Properties.Caption = "10. 자폐성장애"
        Me.chkDisType10.Size = New System.Drawing.Size(122, 19)
        Me.chkDisType10.TabIndex = 3
        '
        'chkDisType9
        '
        Me.chkDisType9.Location = New System.Drawing.Point(526, 43)
        Me.chkDisType9.Name = "chkDisType9"
        Me.chkDisType9.Properties.Caption = "9. 정신장애"
        Me.chkDisType9.Size = New System.Drawing.Size(88, 19)
        Me.chkDisType9.TabIndex = 4
        '
        'chkDisType8
        '
        Me.chkDisType8.Location = New System.Drawing.Point(342, 43)
        Me.chkDisType8.Name = "chkDisType8"
        Me.chkDisType8.Properties.Caption = "8. 지적장애"
        Me.chkDisType8.Size = New System.Drawing.Size(88, 19)
        Me.chkDisType8.TabIndex = 5
        '
        'chkDisType7
        '
        Me.chkDisType7.Location = New System.Drawing.Point(179, 43)
        Me.chkDisType7.Name = "chkDisType7"
        Me.chkDisType7.Properties.Caption = "7. 뇌전증장애"
        Me.chkDisType7.Size = New System.Drawing.Size(105, 19)
        Me.chkDisType7.TabIndex = 6
        '
        'chkDisType6
        '
        Me.chkDisType6.Location = New System.Drawing.Point(16, 43)
        Me.chkDisType6.Name = "chkDisType6"
        Me.chkDisType6.Properties.Caption = "6. 장루, 요루장애"
        Me.chkDisType6.Size = New System.Drawing.Size(124, 19)
        Me.chkDisType6.TabIndex = 2
        '
        'chkDisType5
        '
        Me.chkDisType5.Location = New System.Drawing.Point(688, 18)
        Me.chkDisType5.Name = "chkDisType5"
        Me.chkDisType5.Properties.Caption = "5. 안면장애"
        Me.chkDisType5.Size = New System.Drawing.Size(88, 19)
        Me.chkDisType5.TabIndex = 1
        '
        'chkDisType4
        '
        Me.chkDisType4.Location = New System.Drawing.Point(526, 18)
        Me.chkDisType4.Name = "chkDisType4"
        Me.chkDisType4.Properties.Caption = "4. 언어장애"
        Me.chkDisType4.Size = New System.Drawing.Size(88, 19)
        Me.chkDisType4.TabIndex = 1
        '
        'chkDisType3
        '
        Me.chkDisType3.Location = New System.Drawing.Point(342, 18)
        Me.chkDisType3.Name = "chkDisType3"
        Me.chkDisType3.Properties.Caption = "3. 청각장애"
        Me.chkDisType3.Size = New System.Drawing.Size(88, 19)
        Me.chkDisType3.TabIndex = 1
        '
        'chkDisType2
        '
        Me.chkDisType2.Location = New System.Drawing.Point(179, 18)
        Me.chkDisType2.Name = "chkDisType2"
        Me.chkDisType2.Properties.Caption = "2. 시각장애"
        Me.chkDisType2.Size = New System.Drawing.Size(88, 19)
        Me.chkDisType2.TabIndex = 1
        '
        'chkDisType1
        '
        Me.chkDisType1.Location = New System.Drawing.Point(16, 18)
        Me.chkDisType1.Name = "chkDisType1"
        Me.chkDisType1.Properties.Caption = "1. 지체장애"
        Me.chkDisType1.Size = New System.Drawing.Size(88, 19)
        Me.chkDisType1.TabIndex = 0
        '
        'grpReport5
        '
        Me.grpReport5.Controls.Add(Me.grpDisease)
        Me.grpReport5.Controls.Add(Me.grpDisease7)
        Me.grpReport5.Controls.Add(Me.grpDisease6)
        Me.grpReport5.Controls.Add(Me.grpDisease5)
        Me.grpReport5.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport5.Location = New System.Drawing.Point(15, 13)
        Me.grpReport5.Name = "grpReport5"
        Me.grpReport5.Size = New System.Drawing.Size(938, 470)
        Me.grpReport5.TabIndex = 10
        Me.grpReport5.TabStop = False
        Me.grpReport5.Text = "A.환자정보-만성신부전 이외 동반상병"
        '
        'grpDisease
        '
        Me.grpDisease.Controls.Add(Me.optStomach1)
        Me.grpDisease.Controls.Add(Me.optStomach0)
        Me.grpDisease.Controls.Add(Me.cmbSt_skCode)
        Me.grpDisease.Controls.Add(Me.Label3)
        Me.grpDisease.Controls.Add(Me.YesOrNoControl7)
        Me.grpDisease.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpDisease.Location = New System.Drawing.Point(6, 18)
        Me.grpDisease.Name = "grpDisease"
        Me.grpDisease.Size = New System.Drawing.Size(902, 103)
        Me.grpDisease.TabIndex = 265
        Me.grpDisease.TabStop = False
        Me.grpDisease.Text = "출혈성 위장관질환"
        '
        'optStomach1
        '
        Me.optStomach1.AutoSize = True
        Me.optStomach1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optStomach1.Location = New System.Drawing.Point(16, 23)
        Me.optStomach1.Name = "optStomach1"
        Me.optStomach1.Size = New System.Drawing.Size(51, 17)
        Me.optStomach1.TabIndex = 292
        Me.optStomach1.Text = "있음"
        Me.optStomach1.UseVisualStyleBackColor = True
        '
        'optStomach0
        '
        Me.optStomach0.AutoSize = True
        Me.optStomach0.Checked = True
        Me.optStomach0.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optStomach0.Location = New System.Drawing.Point(678, 21)
        Me.optStomach0.Name = "optStomach0"
        Me.optStomach0.Size = New System.Drawing.Size(51, 17)
        Me.optStomach0.TabIndex = 291
        Me.optStomach0.TabStop = True
        Me.optStomach0.Text = "없음"
        Me.optStomach0.UseVisualStyleBackColor = True
        '
        'cmbSt_skCode
        '
        Me.cmbSt_skCode.Enabled = False
        Me.cmbSt_skCode.Location = New System.Drawing.Point(128, 23)
        Me.cmbSt_skCode.Name = "cmbSt_skCode"
        Me.cmbSt_skCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbSt_skCode.Properties.Appearance.Options.UseFont = True
        Me.cmbSt_skCode.Properties.AutoHeight = False
        Me.cmbSt_skCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSt_skCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSt_skCode.Size = New System.Drawing.Size(527, 20)
        Me.cmbSt_skCode.TabIndex = 288
        Me.cmbSt_skCode.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.Location = New System.Drawing.Point(89, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 287
        Me.Label3.Text = "상병"
        '
        'YesOrNoControl7
        '
        Me.YesOrNoControl7.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl7.Enabled = False
        Me.YesOrNoControl7.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl7.Location = New System.Drawing.Point(9, 52)
        Me.YesOrNoControl7.Name = "YesOrNoControl7"
        Me.YesOrNoControl7.Question = " 최근 1년 이내에 발생하여 수혈 혹은 내시경적 시술을 받았나요?                        " & _
    "                                     ※ 위장관 검사를 위하여 시행한 내시경 검사는 내시경적 시술에 해당되지 않음"
        Me.YesOrNoControl7.Size = New System.Drawing.Size(646, 51)
        Me.YesOrNoControl7.TabIndex = 280
        Me.YesOrNoControl7.Use = False
        Me.YesOrNoControl7.Value = "0"
        '
        'grpDisease7
        '
        Me.grpDisease7.Controls.Add(Me.optDiabetic1)
        Me.grpDisease7.Controls.Add(Me.optDiabetic0)
        Me.grpDisease7.Controls.Add(Me.YesOrNoControl10)
        Me.grpDisease7.Controls.Add(Me.cmbDi_skCode)
        Me.grpDisease7.Controls.Add(Me.Label6)
        Me.grpDisease7.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpDisease7.Location = New System.Drawing.Point(6, 356)
        Me.grpDisease7.Name = "grpDisease7"
        Me.grpDisease7.Size = New System.Drawing.Size(902, 104)
        Me.grpDisease7.TabIndex = 264
        Me.grpDisease7.TabStop = False
        Me.grpDisease7.Text = "당뇨여부"
        '
        'optDiabetic1
        '
        Me.optDiabetic1.AutoSize = True
        Me.optDiabetic1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optDiabetic1.Location = New System.Drawing.Point(16, 20)
        Me.optDiabetic1.Name = "optDiabetic1"
        Me.optDiabetic1.Size = New System.Drawing.Size(51, 17)
        Me.optDiabetic1.TabIndex = 302
        Me.optDiabetic1.Text = "있음"
        Me.optDiabetic1.UseVisualStyleBackColor = True
        '
        'optDiabetic0
        '
        Me.optDiabetic0.AutoSize = True
        Me.optDiabetic0.Checked = True
        Me.optDiabetic0.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optDiabetic0.Location = New System.Drawing.Point(678, 16)
        Me.optDiabetic0.Name = "optDiabetic0"
        Me.optDiabetic0.Size = New System.Drawing.Size(51, 17)
        Me.optDiabetic0.TabIndex = 301
        Me.optDiabetic0.TabStop = True
        Me.optDiabetic0.Text = "없음"
        Me.optDiabetic0.UseVisualStyleBackColor = True
        '
        'YesOrNoControl10
        '
        Me.YesOrNoControl10.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl10.Enabled = False
        Me.YesOrNoControl10.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl10.Location = New System.Drawing.Point(16, 47)
        Me.YesOrNoControl10.Name = "YesOrNoControl10"
        Me.YesOrNoControl10.Question = "혈당조절을 위해 인슐린 주사를 지속적으로 투여하나요?               " & Global.Microsoft.VisualBasic.ChrW(8251) & " 혈당조절을 위해 경구약제만 투여하는 경우는 제외함"
        Me.YesOrNoControl10.Size = New System.Drawing.Size(425, 51)
        Me.YesOrNoControl10.TabIndex = 300
        Me.YesOrNoControl10.Use = False
        Me.YesOrNoControl10.Value = "0"
        '
        'cmbDi_skCode
        '
        Me.cmbDi_skCode.Enabled = False
        Me.cmbDi_skCode.Location = New System.Drawing.Point(128, 16)
        Me.cmbDi_skCode.Name = "cmbDi_skCode"
        Me.cmbDi_skCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbDi_skCode.Properties.Appearance.Options.UseFont = True
        Me.cmbDi_skCode.Properties.AutoHeight = False
        Me.cmbDi_skCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDi_skCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDi_skCode.Size = New System.Drawing.Size(527, 20)
        Me.cmbDi_skCode.TabIndex = 297
        Me.cmbDi_skCode.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.Location = New System.Drawing.Point(89, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 296
        Me.Label6.Text = "상병"
        '
        'grpDisease6
        '
        Me.grpDisease6.Controls.Add(Me.optTumor1)
        Me.grpDisease6.Controls.Add(Me.optTumor0)
        Me.grpDisease6.Controls.Add(Me.YesOrNoControl9)
        Me.grpDisease6.Controls.Add(Me.cmbTu_skCode)
        Me.grpDisease6.Controls.Add(Me.Label5)
        Me.grpDisease6.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpDisease6.Location = New System.Drawing.Point(6, 242)
        Me.grpDisease6.Name = "grpDisease6"
        Me.grpDisease6.Size = New System.Drawing.Size(902, 108)
        Me.grpDisease6.TabIndex = 12
        Me.grpDisease6.TabStop = False
        Me.grpDisease6.Text = "악성종양"
        '
        'optTumor1
        '
        Me.optTumor1.AutoSize = True
        Me.optTumor1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optTumor1.Location = New System.Drawing.Point(16, 23)
        Me.optTumor1.Name = "optTumor1"
        Me.optTumor1.Size = New System.Drawing.Size(51, 17)
        Me.optTumor1.TabIndex = 303
        Me.optTumor1.Text = "있음"
        Me.optTumor1.UseVisualStyleBackColor = True
        '
        'optTumor0
        '
        Me.optTumor0.AutoSize = True
        Me.optTumor0.Checked = True
        Me.optTumor0.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optTumor0.Location = New System.Drawing.Point(678, 25)
        Me.optTumor0.Name = "optTumor0"
        Me.optTumor0.Size = New System.Drawing.Size(51, 17)
        Me.optTumor0.TabIndex = 301
        Me.optTumor0.TabStop = True
        Me.optTumor0.Text = "없음"
        Me.optTumor0.UseVisualStyleBackColor = True
        '
        'YesOrNoControl9
        '
        Me.YesOrNoControl9.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl9.Enabled = False
        Me.YesOrNoControl9.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl9.Location = New System.Drawing.Point(9, 51)
        Me.YesOrNoControl9.Name = "YesOrNoControl9"
        Me.YesOrNoControl9.Question = "최근 1년 이내 수술 또는 항암요법치료를 받았나요?                    " & Global.Microsoft.VisualBasic.ChrW(8251) & " 과거의 완치된 병력은 제외"
        Me.YesOrNoControl9.Size = New System.Drawing.Size(410, 51)
        Me.YesOrNoControl9.TabIndex = 300
        Me.YesOrNoControl9.Use = False
        Me.YesOrNoControl9.Value = "0"
        '
        'cmbTu_skCode
        '
        Me.cmbTu_skCode.Enabled = False
        Me.cmbTu_skCode.Location = New System.Drawing.Point(128, 20)
        Me.cmbTu_skCode.Name = "cmbTu_skCode"
        Me.cmbTu_skCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbTu_skCode.Properties.Appearance.Options.UseFont = True
        Me.cmbTu_skCode.Properties.AutoHeight = False
        Me.cmbTu_skCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTu_skCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTu_skCode.Size = New System.Drawing.Size(527, 20)
        Me.cmbTu_skCode.TabIndex = 297
        Me.cmbTu_skCode.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.Location = New System.Drawing.Point(89, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 296
        Me.Label5.Text = "상병"
        '
        'grpDisease5
        '
        Me.grpDisease5.Controls.Add(Me.optLungs1)
        Me.grpDisease5.Controls.Add(Me.optLungs0)
        Me.grpDisease5.Controls.Add(Me.YesOrNoControl8)
        Me.grpDisease5.Controls.Add(Me.cmbLu_skCode)
        Me.grpDisease5.Controls.Add(Me.Label4)
        Me.grpDisease5.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpDisease5.Location = New System.Drawing.Point(6, 127)
        Me.grpDisease5.Name = "grpDisease5"
        Me.grpDisease5.Size = New System.Drawing.Size(902, 109)
        Me.grpDisease5.TabIndex = 11
        Me.grpDisease5.TabStop = False
        Me.grpDisease5.Text = "만성폐질환"
        '
        'optLungs1
        '
        Me.optLungs1.AutoSize = True
        Me.optLungs1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optLungs1.Location = New System.Drawing.Point(16, 25)
        Me.optLungs1.Name = "optLungs1"
        Me.optLungs1.Size = New System.Drawing.Size(51, 17)
        Me.optLungs1.TabIndex = 297
        Me.optLungs1.Text = "있음"
        Me.optLungs1.UseVisualStyleBackColor = True
        '
        'optLungs0
        '
        Me.optLungs0.AutoSize = True
        Me.optLungs0.Checked = True
        Me.optLungs0.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.optLungs0.Location = New System.Drawing.Point(678, 24)
        Me.optLungs0.Name = "optLungs0"
        Me.optLungs0.Size = New System.Drawing.Size(51, 17)
        Me.optLungs0.TabIndex = 296
        Me.optLungs0.TabStop = True
        Me.optLungs0.Text = "없음"
        Me.optLungs0.UseVisualStyleBackColor = True
        '
        'YesOrNoControl8
        '
        Me.YesOrNoControl8.ChekClear = elveNix.ClearType.[false]
        Me.YesOrNoControl8.Enabled = False
        Me.YesOrNoControl8.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.YesOrNoControl8.Location = New System.Drawing.Point(9, 52)
        Me.YesOrNoControl8.Name = "YesOrNoControl8"
        Me.YesOrNoControl8.Question = "평가대상기관 중 평지보행시에도 호흡곤란이 있는 환자가 산소를 흡입하지 않는 평상시 안정상태에서도 동맥혈 산소분압이 65mmHg 이하 인가요?"
        Me.YesOrNoControl8.Size = New System.Drawing.Size(887, 51)
        Me.YesOrNoControl8.TabIndex = 295
        Me.YesOrNoControl8.Use = False
        Me.YesOrNoControl8.Value = "0"
        '
        'cmbLu_skCode
        '
        Me.cmbLu_skCode.Enabled = False
        Me.cmbLu_skCode.Location = New System.Drawing.Point(128, 23)
        Me.cmbLu_skCode.Name = "cmbLu_skCode"
        Me.cmbLu_skCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbLu_skCode.Properties.Appearance.Options.UseFont = True
        Me.cmbLu_skCode.Properties.AutoHeight = False
        Me.cmbLu_skCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLu_skCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbLu_skCode.Size = New System.Drawing.Size(527, 20)
        Me.cmbLu_skCode.TabIndex = 292
        Me.cmbLu_skCode.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.Location = New System.Drawing.Point(89, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 291
        Me.Label4.Text = "상병"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.grpReport11)
        Me.XtraTabPage6.Controls.Add(Me.grpReport10)
        Me.XtraTabPage6.Controls.Add(Me.grpReport9)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(975, 714)
        Me.XtraTabPage6.Text = "B.혈액투석적절도/C.혈관접근"
        '
        'grpReport11
        '
        Me.grpReport11.Controls.Add(Me.sprVas)
        Me.grpReport11.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport11.Location = New System.Drawing.Point(15, 495)
        Me.grpReport11.Name = "grpReport11"
        Me.grpReport11.Size = New System.Drawing.Size(931, 224)
        Me.grpReport11.TabIndex = 7
        Me.grpReport11.TabStop = False
        Me.grpReport11.Text = "C. 혈관협착-혈관협착 모니터링"
        '
        'sprVas
        '
        Me.sprVas.Location = New System.Drawing.Point(20, 25)
        Me.sprVas.Name = "sprVas"
        Me.sprVas.ShowHeader = False
        Me.sprVas.Size = New System.Drawing.Size(811, 179)
        Me.sprVas.TabIndex = 0
        Me.sprVas.Title = "lblTitle"
        '
        'grpReport10
        '
        Me.grpReport10.Controls.Add(Me.sprAppropriate)
        Me.grpReport10.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport10.Location = New System.Drawing.Point(15, 249)
        Me.grpReport10.Name = "grpReport10"
        Me.grpReport10.Size = New System.Drawing.Size(931, 234)
        Me.grpReport10.TabIndex = 6
        Me.grpReport10.TabStop = False
        Me.grpReport10.Text = "B. 혈액투석 적절도-혈액투석 적절도 검사"
        '
        'sprAppropriate
        '
        Me.sprAppropriate.Appearance.BackColor = System.Drawing.Color.White
        Me.sprAppropriate.Appearance.Options.UseBackColor = True
        Me.sprAppropriate.Location = New System.Drawing.Point(20, 30)
        Me.sprAppropriate.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprAppropriate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprAppropriate.Name = "sprAppropriate"
        Me.sprAppropriate.ShowHeader = False
        Me.sprAppropriate.Show결과spKt = True
        Me.sprAppropriate.Show결과URR = True
        Me.sprAppropriate.Show실시일자 = True
        Me.sprAppropriate.Size = New System.Drawing.Size(569, 179)
        Me.sprAppropriate.TabIndex = 0
        Me.sprAppropriate.Title = "lblTitle"
        '
        'grpReport9
        '
        Me.grpReport9.Controls.Add(Me.sprWeight)
        Me.grpReport9.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport9.Location = New System.Drawing.Point(15, 13)
        Me.grpReport9.Name = "grpReport9"
        Me.grpReport9.Size = New System.Drawing.Size(931, 228)
        Me.grpReport9.TabIndex = 5
        Me.grpReport9.TabStop = False
        Me.grpReport9.Text = "A. 환자정보-매월 첫 투석일의 체중"
        '
        'sprWeight
        '
        Me.sprWeight.Appearance.BackColor = System.Drawing.Color.White
        Me.sprWeight.Appearance.Options.UseBackColor = True
        Me.sprWeight.ChangeTitle실시여부 = "측정여부"
        Me.sprWeight.Location = New System.Drawing.Point(20, 29)
        Me.sprWeight.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprWeight.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprWeight.Name = "sprWeight"
        Me.sprWeight.RadioButtonType = elveNix.RadioButtonType.측정_미측정
        Me.sprWeight.ShowHeader = False
        Me.sprWeight.Show투석전 = True
        Me.sprWeight.Show투석후 = True
        Me.sprWeight.Size = New System.Drawing.Size(479, 179)
        Me.sprWeight.TabIndex = 0
        Me.sprWeight.Title = "lblTitle"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.grpReport12)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(975, 714)
        Me.XtraTabPage7.Text = "D.정기검사1"
        '
        'grpReport12
        '
        Me.grpReport12.Controls.Add(Me.sprBun)
        Me.grpReport12.Controls.Add(Me.sprGlu)
        Me.grpReport12.Controls.Add(Me.sprAlb)
        Me.grpReport12.Controls.Add(Me.sprTp)
        Me.grpReport12.Controls.Add(Me.sprPlt)
        Me.grpReport12.Controls.Add(Me.sprHb)
        Me.grpReport12.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport12.Location = New System.Drawing.Point(15, 15)
        Me.grpReport12.Name = "grpReport12"
        Me.grpReport12.Size = New System.Drawing.Size(928, 689)
        Me.grpReport12.TabIndex = 7
        Me.grpReport12.TabStop = False
        Me.grpReport12.Text = "B. 혈액투석 적절도-혈액투석 적절도 검사"
        '
        'sprBun
        '
        Me.sprBun.Appearance.BackColor = System.Drawing.Color.White
        Me.sprBun.Appearance.Options.UseBackColor = True
        Me.sprBun.Location = New System.Drawing.Point(451, 457)
        Me.sprBun.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprBun.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprBun.Name = "sprBun"
        Me.sprBun.Size = New System.Drawing.Size(299, 209)
        Me.sprBun.TabIndex = 294
        Me.sprBun.Title = "1-6. BUN"
        '
        'sprGlu
        '
        Me.sprGlu.Appearance.BackColor = System.Drawing.Color.White
        Me.sprGlu.Appearance.Options.UseBackColor = True
        Me.sprGlu.Location = New System.Drawing.Point(16, 457)
        Me.sprGlu.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprGlu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprGlu.Name = "sprGlu"
        Me.sprGlu.Size = New System.Drawing.Size(299, 209)
        Me.sprGlu.TabIndex = 293
        Me.sprGlu.Title = "1-5. Glucose (정량)"
        '
        'sprAlb
        '
        Me.sprAlb.Appearance.BackColor = System.Drawing.Color.White
        Me.sprAlb.Appearance.Options.UseBackColor = True
        Me.sprAlb.Location = New System.Drawing.Point(451, 242)
        Me.sprAlb.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprAlb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprAlb.Name = "sprAlb"
        Me.sprAlb.Show결과g = True
        Me.sprAlb.Size = New System.Drawing.Size(389, 209)
        Me.sprAlb.TabIndex = 292
        Me.sprAlb.Title = "1-4. Albumin"
        '
        'sprTp
        '
        Me.sprTp.Appearance.BackColor = System.Drawing.Color.White
        Me.sprTp.Appearance.Options.UseBackColor = True
        Me.sprTp.Location = New System.Drawing.Point(16, 237)
        Me.sprTp.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprTp.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprTp.Name = "sprTp"
        Me.sprTp.Size = New System.Drawing.Size(299, 209)
        Me.sprTp.TabIndex = 291
        Me.sprTp.Title = "1-3. Total Protein"
        '
        'sprPlt
        '
        Me.sprPlt.Appearance.BackColor = System.Drawing.Color.White
        Me.sprPlt.Appearance.Options.UseBackColor = True
        Me.sprPlt.Location = New System.Drawing.Point(532, 27)
        Me.sprPlt.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprPlt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprPlt.Name = "sprPlt"
        Me.sprPlt.Size = New System.Drawing.Size(299, 209)
        Me.sprPlt.TabIndex = 290
        Me.sprPlt.Title = "1-2. Platelet Count"
        '
        'sprHb
        '
        Me.sprHb.Appearance.BackColor = System.Drawing.Color.White
        Me.sprHb.Appearance.Options.UseBackColor = True
        Me.sprHb.Location = New System.Drawing.Point(16, 21)
        Me.sprHb.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprHb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprHb.Name = "sprHb"
        Me.sprHb.Show결과g = True
        Me.sprHb.Show실시일자 = True
        Me.sprHb.Size = New System.Drawing.Size(480, 209)
        Me.sprHb.TabIndex = 289
        Me.sprHb.Title = "1-1. Hemoglobin (Hb)"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.grpReport13)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(975, 714)
        Me.XtraTabPage8.Text = "D.정기검사2"
        '
        'grpReport13
        '
        Me.grpReport13.Controls.Add(Me.sprCaP)
        Me.grpReport13.Controls.Add(Me.sprCre)
        Me.grpReport13.Controls.Add(Me.sprNa)
        Me.grpReport13.Controls.Add(Me.sprK)
        Me.grpReport13.Controls.Add(Me.sprUa)
        Me.grpReport13.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport13.Location = New System.Drawing.Point(16, 19)
        Me.grpReport13.Name = "grpReport13"
        Me.grpReport13.Size = New System.Drawing.Size(928, 689)
        Me.grpReport13.TabIndex = 8
        Me.grpReport13.TabStop = False
        Me.grpReport13.Text = "D.정기검사-1개월 검사"
        '
        'sprCaP
        '
        Me.sprCaP.Location = New System.Drawing.Point(29, 462)
        Me.sprCaP.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprCaP.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprCaP.Name = "sprCaP"
        Me.sprCaP.Size = New System.Drawing.Size(726, 224)
        Me.sprCaP.TabIndex = 295
        Me.sprCaP.Title = "1-11. P, Total Ca"
        '
        'sprCre
        '
        Me.sprCre.Appearance.BackColor = System.Drawing.Color.White
        Me.sprCre.Appearance.Options.UseBackColor = True
        Me.sprCre.Location = New System.Drawing.Point(29, 26)
        Me.sprCre.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprCre.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprCre.Name = "sprCre"
        Me.sprCre.Show결과g = True
        Me.sprCre.Size = New System.Drawing.Size(390, 209)
        Me.sprCre.TabIndex = 294
        Me.sprCre.Title = "1-7. Creatinine"
        '
        'sprNa
        '
        Me.sprNa.Appearance.BackColor = System.Drawing.Color.White
        Me.sprNa.Appearance.Options.UseBackColor = True
        Me.sprNa.Location = New System.Drawing.Point(29, 242)
        Me.sprNa.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprNa.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprNa.Name = "sprNa"
        Me.sprNa.Size = New System.Drawing.Size(299, 209)
        Me.sprNa.TabIndex = 293
        Me.sprNa.Title = "1-9. Na"
        '
        'sprK
        '
        Me.sprK.Appearance.BackColor = System.Drawing.Color.White
        Me.sprK.Appearance.Options.UseBackColor = True
        Me.sprK.Location = New System.Drawing.Point(510, 242)
        Me.sprK.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprK.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprK.Name = "sprK"
        Me.sprK.Size = New System.Drawing.Size(299, 209)
        Me.sprK.TabIndex = 292
        Me.sprK.Title = "1-10. K"
        '
        'sprUa
        '
        Me.sprUa.Appearance.BackColor = System.Drawing.Color.White
        Me.sprUa.Appearance.Options.UseBackColor = True
        Me.sprUa.Location = New System.Drawing.Point(510, 26)
        Me.sprUa.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprUa.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprUa.Name = "sprUa"
        Me.sprUa.Size = New System.Drawing.Size(299, 209)
        Me.sprUa.TabIndex = 291
        Me.sprUa.Title = "1-8. Uric Acid"
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.grpReport14)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(975, 714)
        Me.XtraTabPage9.Text = "D.정기검사3"
        '
        'grpReport14
        '
        Me.grpReport14.Controls.Add(Me.sprChestPA)
        Me.grpReport14.Controls.Add(Me.sprHbA1c)
        Me.grpReport14.Controls.Add(Me.sprPth)
        Me.grpReport14.Controls.Add(Me.sprFerritin)
        Me.grpReport14.Controls.Add(Me.sprFe)
        Me.grpReport14.Controls.Add(Me.sprTibc)
        Me.grpReport14.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport14.Location = New System.Drawing.Point(16, 19)
        Me.grpReport14.Name = "grpReport14"
        Me.grpReport14.Size = New System.Drawing.Size(928, 689)
        Me.grpReport14.TabIndex = 9
        Me.grpReport14.TabStop = False
        Me.grpReport14.Text = "D.정기검사-3개월 검사"
        '
        'sprChestPA
        '
        Me.sprChestPA.Appearance.BackColor = System.Drawing.Color.White
        Me.sprChestPA.Appearance.Options.UseBackColor = True
        Me.sprChestPA.Location = New System.Drawing.Point(510, 459)
        Me.sprChestPA.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprChestPA.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprChestPA.Name = "sprChestPA"
        Me.sprChestPA.Size = New System.Drawing.Size(299, 209)
        Me.sprChestPA.TabIndex = 297
        Me.sprChestPA.Title = "2-6. Chest PA"
        '
        'sprHbA1c
        '
        Me.sprHbA1c.Appearance.BackColor = System.Drawing.Color.White
        Me.sprHbA1c.Appearance.Options.UseBackColor = True
        Me.sprHbA1c.Location = New System.Drawing.Point(28, 457)
        Me.sprHbA1c.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprHbA1c.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprHbA1c.Name = "sprHbA1c"
        Me.sprHbA1c.Size = New System.Drawing.Size(299, 209)
        Me.sprHbA1c.TabIndex = 296
        Me.sprHbA1c.Title = "2-5. HbA1C (당뇨환자만 해당)"
        '
        'sprPth
        '
        Me.sprPth.Appearance.BackColor = System.Drawing.Color.White
        Me.sprPth.Appearance.Options.UseBackColor = True
        Me.sprPth.Location = New System.Drawing.Point(510, 251)
        Me.sprPth.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprPth.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprPth.Name = "sprPth"
        Me.sprPth.Size = New System.Drawing.Size(299, 209)
        Me.sprPth.TabIndex = 295
        Me.sprPth.Title = "2-4. PTH"
        '
        'sprFerritin
        '
        Me.sprFerritin.Appearance.BackColor = System.Drawing.Color.White
        Me.sprFerritin.Appearance.Options.UseBackColor = True
        Me.sprFerritin.Location = New System.Drawing.Point(28, 242)
        Me.sprFerritin.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprFerritin.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprFerritin.Name = "sprFerritin"
        Me.sprFerritin.Size = New System.Drawing.Size(299, 209)
        Me.sprFerritin.TabIndex = 294
        Me.sprFerritin.Title = "2-3. Ferritin"
        '
        'sprFe
        '
        Me.sprFe.Appearance.BackColor = System.Drawing.Color.White
        Me.sprFe.Appearance.Options.UseBackColor = True
        Me.sprFe.Location = New System.Drawing.Point(510, 39)
        Me.sprFe.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprFe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprFe.Name = "sprFe"
        Me.sprFe.Size = New System.Drawing.Size(299, 209)
        Me.sprFe.TabIndex = 293
        Me.sprFe.Title = "2-2. Fe"
        '
        'sprTibc
        '
        Me.sprTibc.Appearance.BackColor = System.Drawing.Color.White
        Me.sprTibc.Appearance.Options.UseBackColor = True
        Me.sprTibc.Location = New System.Drawing.Point(28, 30)
        Me.sprTibc.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprTibc.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprTibc.Name = "sprTibc"
        Me.sprTibc.Size = New System.Drawing.Size(299, 209)
        Me.sprTibc.TabIndex = 292
        Me.sprTibc.Title = "2-1. TIBC"
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.grpReport16)
        Me.XtraTabPage10.Controls.Add(Me.grpReport15)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(975, 714)
        Me.XtraTabPage10.Text = "D.정기검사4/E.빈혈관리"
        '
        'grpReport16
        '
        Me.grpReport16.Controls.Add(Me.sprHDrug)
        Me.grpReport16.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport16.Location = New System.Drawing.Point(15, 233)
        Me.grpReport16.Name = "grpReport16"
        Me.grpReport16.Size = New System.Drawing.Size(942, 232)
        Me.grpReport16.TabIndex = 8
        Me.grpReport16.TabStop = False
        Me.grpReport16.Text = "E. 빈혈검사-조혈제 ( Erythropoietin )"
        '
        'sprHDrug
        '
        Me.sprHDrug.Appearance.BackColor = System.Drawing.Color.White
        Me.sprHDrug.Appearance.Options.UseBackColor = True
        Me.sprHDrug.Location = New System.Drawing.Point(12, 32)
        Me.sprHDrug.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprHDrug.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprHDrug.Name = "sprHDrug"
        Me.sprHDrug.ShowHeader = False
        Me.sprHDrug.Show실시일자 = True
        Me.sprHDrug.Size = New System.Drawing.Size(390, 180)
        Me.sprHDrug.TabIndex = 0
        Me.sprHDrug.Title = "lblTitle"
        '
        'grpReport15
        '
        Me.grpReport15.Controls.Add(Me.sprLabMonth)
        Me.grpReport15.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grpReport15.Location = New System.Drawing.Point(15, 15)
        Me.grpReport15.Name = "grpReport15"
        Me.grpReport15.Size = New System.Drawing.Size(942, 194)
        Me.grpReport15.TabIndex = 7
        Me.grpReport15.TabStop = False
        Me.grpReport15.Text = "D.정기검사-6개월 검사"
        '
        'sprLabMonth
        '
        Me.sprLabMonth.Location = New System.Drawing.Point(12, 36)
        Me.sprLabMonth.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sprLabMonth.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sprLabMonth.Name = "sprLabMonth"
        Me.sprLabMonth.ShowHeader = False
        Me.sprLabMonth.Size = New System.Drawing.Size(918, 131)
        Me.sprLabMonth.TabIndex = 0
        Me.sprLabMonth.Title = "lblTitle"
        Me.sprLabMonth.Year = 1947
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.cmbJinchal)
        Me.Panel5.Controls.Add(Me.LabelControl9)
        Me.Panel5.Controls.Add(Me.txtIbymd)
        Me.Panel5.Controls.Add(Me.LabelControl8)
        Me.Panel5.Controls.Add(Me.txtBirthday)
        Me.Panel5.Controls.Add(Me.LabelControl6)
        Me.Panel5.Controls.Add(Me.txtSex)
        Me.Panel5.Controls.Add(Me.txtSuname)
        Me.Panel5.Controls.Add(Me.txtChart)
        Me.Panel5.Controls.Add(Me.LabelControl7)
        Me.Panel5.Controls.Add(Me.LabelControl5)
        Me.Panel5.Controls.Add(Me.LabelControl4)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(981, 35)
        Me.Panel5.TabIndex = 270
        '
        'cmbJinchal
        '
        Me.cmbJinchal.Location = New System.Drawing.Point(723, 7)
        Me.cmbJinchal.Name = "cmbJinchal"
        Me.cmbJinchal.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbJinchal.Properties.Appearance.Options.UseFont = True
        Me.cmbJinchal.Properties.AutoHeight = False
        Me.cmbJinchal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJinchal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJinchal.Size = New System.Drawing.Size(146, 21)
        Me.cmbJinchal.TabIndex = 254
        Me.cmbJinchal.TabStop = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(671, 12)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(36, 12)
        Me.LabelControl9.TabIndex = 15
        Me.LabelControl9.Text = "진료실"
        '
        'txtIbymd
        '
        Me.txtIbymd.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtIbymd.Location = New System.Drawing.Point(573, 6)
        Me.txtIbymd.Name = "txtIbymd"
        Me.txtIbymd.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtIbymd.Properties.Appearance.Options.UseFont = True
        Me.txtIbymd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIbymd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIbymd.Properties.AutoHeight = False
        Me.txtIbymd.Size = New System.Drawing.Size(79, 22)
        Me.txtIbymd.TabIndex = 14
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(514, 12)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl8.TabIndex = 13
        Me.LabelControl8.Text = "입원일자"
        '
        'txtBirthday
        '
        Me.txtBirthday.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtBirthday.Location = New System.Drawing.Point(428, 6)
        Me.txtBirthday.Name = "txtBirthday"
        Me.txtBirthday.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBirthday.Properties.Appearance.Options.UseFont = True
        Me.txtBirthday.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBirthday.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBirthday.Properties.AutoHeight = False
        Me.txtBirthday.Size = New System.Drawing.Size(76, 22)
        Me.txtBirthday.TabIndex = 12
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(368, 12)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "생년월일"
        '
        'txtSex
        '
        Me.txtSex.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtSex.Location = New System.Drawing.Point(319, 7)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSex.Properties.Appearance.Options.UseFont = True
        Me.txtSex.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSex.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSex.Properties.AutoHeight = False
        Me.txtSex.Size = New System.Drawing.Size(31, 22)
        Me.txtSex.TabIndex = 8
        '
        'txtSuname
        '
        Me.txtSuname.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtSuname.Location = New System.Drawing.Point(222, 6)
        Me.txtSuname.Name = "txtSuname"
        Me.txtSuname.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSuname.Properties.Appearance.Options.UseFont = True
        Me.txtSuname.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSuname.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSuname.Properties.AutoHeight = False
        Me.txtSuname.Size = New System.Drawing.Size(60, 22)
        Me.txtSuname.TabIndex = 9
        '
        'txtChart
        '
        Me.txtChart.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtChart.Location = New System.Drawing.Point(78, 6)
        Me.txtChart.Name = "txtChart"
        Me.txtChart.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtChart.Properties.Appearance.Options.UseFont = True
        Me.txtChart.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChart.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtChart.Properties.AutoHeight = False
        Me.txtChart.Size = New System.Drawing.Size(79, 22)
        Me.txtChart.TabIndex = 10
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(294, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(12, 12)
        Me.LabelControl7.TabIndex = 5
        Me.LabelControl7.Text = "성"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(166, 12)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "수진자명"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(22, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "차트번호"
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx5.Controls.Add(Me.Panel4)
        Me.PanelEx5.Controls.Add(Me.TablePanel2)
        Me.PanelEx5.Controls.Add(Me.Label1)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx5.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(1410, 44)
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 267
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnExit)
        Me.Panel4.Controls.Add(Me.btnSave)
        Me.Panel4.Controls.Add(Me.btnClear)
        Me.Panel4.Controls.Add(Me.btnDelete)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(1108, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(302, 44)
        Me.Panel4.TabIndex = 262
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.ImageOptions.SvgImage = My.Resources.Resources.cancel
        Me.btnExit.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnExit.Location = New System.Drawing.Point(224, 9)
        Me.btnExit.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.btnExit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(70, 28)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "종료"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.ImageOptions.SvgImage = My.Resources.Resources.save
        Me.btnSave.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnSave.Location = New System.Drawing.Point(9, 9)
        Me.btnSave.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(70, 28)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "저장"
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.ImageOptions.SvgImage = My.Resources.Resources.clearall
        Me.btnClear.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnClear.Location = New System.Drawing.Point(152, 9)
        Me.btnClear.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.btnClear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(70, 28)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "취소"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.ImageOptions.SvgImage = My.Resources.Resources.delete
        Me.btnDelete.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnDelete.Location = New System.Drawing.Point(81, 9)
        Me.btnDelete.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.btnDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(70, 28)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "삭제"
        '
        'TablePanel2
        '
        Me.TablePanel2.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 56.72!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 55.86!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 60.26!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 20.09!)})
        Me.TablePanel2.Controls.Add(Me.btnSeek)
        Me.TablePanel2.Controls.Add(Me.Panel1)
        Me.TablePanel2.Controls.Add(Me.StackPanel3)
        Me.TablePanel2.Controls.Add(Me.StackPanel4)
        Me.TablePanel2.Location = New System.Drawing.Point(327, 3)
        Me.TablePanel2.Name = "TablePanel2"
        Me.TablePanel2.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!)})
        Me.TablePanel2.Size = New System.Drawing.Size(630, 39)
        Me.TablePanel2.TabIndex = 261
        '
        'btnSeek
        '
        Me.btnSeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSeek.ImageOptions.SvgImage = My.Resources.Resources.actions_zoom1
        Me.btnSeek.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnSeek.Location = New System.Drawing.Point(567, 5)
        Me.btnSeek.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.btnSeek.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSeek.Name = "btnSeek"
        Me.btnSeek.Size = New System.Drawing.Size(60, 28)
        Me.btnSeek.TabIndex = 263
        Me.btnSeek.Text = "조회"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.optWe)
        Me.Panel1.Controls.Add(Me.optIb)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Location = New System.Drawing.Point(188, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(176, 23)
        Me.Panel1.TabIndex = 268
        '
        'optWe
        '
        Me.optWe.AutoSize = True
        Me.optWe.Checked = True
        Me.optWe.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optWe.Location = New System.Drawing.Point(130, 4)
        Me.optWe.Name = "optWe"
        Me.optWe.Size = New System.Drawing.Size(49, 16)
        Me.optWe.TabIndex = 255
        Me.optWe.TabStop = True
        Me.optWe.Text = "외래"
        Me.optWe.UseVisualStyleBackColor = True
        '
        'optIb
        '
        Me.optIb.AutoSize = True
        Me.optIb.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optIb.Location = New System.Drawing.Point(77, 4)
        Me.optIb.Name = "optIb"
        Me.optIb.Size = New System.Drawing.Size(49, 16)
        Me.optIb.TabIndex = 254
        Me.optIb.TabStop = True
        Me.optIb.Text = "입원"
        Me.optIb.UseVisualStyleBackColor = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl2.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelControl2.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.LabelControl2.Location = New System.Drawing.Point(6, 6)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl2.TabIndex = 253
        Me.LabelControl2.Tag = ""
        Me.LabelControl2.Text = "외래/입원"
        '
        'StackPanel3
        '
        Me.StackPanel3.Controls.Add(Me.LabelControl3)
        Me.StackPanel3.Controls.Add(Me.cmbYear)
        Me.StackPanel3.Location = New System.Drawing.Point(371, 4)
        Me.StackPanel3.Name = "StackPanel3"
        Me.StackPanel3.Size = New System.Drawing.Size(191, 31)
        Me.StackPanel3.TabIndex = 26
        '
        'LabelControl3
        '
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
        '
        'cmbYear
        '
        Me.cmbYear.Location = New System.Drawing.Point(86, 4)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Properties.AutoHeight = False
        Me.cmbYear.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbYear.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbYear.Size = New System.Drawing.Size(103, 22)
        Me.cmbYear.TabIndex = 253
        Me.cmbYear.TabStop = False
        '
        'StackPanel4
        '
        Me.StackPanel4.Controls.Add(Me.LabelControl1)
        Me.StackPanel4.Controls.Add(Me.cmbSaup)
        Me.StackPanel4.Location = New System.Drawing.Point(3, 3)
        Me.StackPanel4.Name = "StackPanel4"
        Me.StackPanel4.Size = New System.Drawing.Size(182, 31)
        Me.StackPanel4.TabIndex = 26
        '
        'LabelControl1
        '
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
        '
        'cmbSaup
        '
        Me.cmbSaup.Location = New System.Drawing.Point(72, 4)
        Me.cmbSaup.Name = "cmbSaup"
        Me.cmbSaup.Properties.AutoHeight = False
        Me.cmbSaup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSaup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSaup.Size = New System.Drawing.Size(108, 22)
        Me.cmbSaup.TabIndex = 253
        Me.cmbSaup.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("돋움", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(11, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 19)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "혈액투석 적정성 평가 환자조사표"
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1410, 30)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmOptEvalHemoPatient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1410, 856)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Image = My.Resources.Resources._48x48
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmOptEvalHemoPatient"
        Me.Text = "혈액투석적정성평가-환자조사표"
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.tabList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabList.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.sprListComplete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprListComplete_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.tabReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReport.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.grpReport2.ResumeLayout(False)
        Me.grpReport1.ResumeLayout(False)
        Me.grpReport1.PerformLayout()
        Me.grpReport0.ResumeLayout(False)
        CType(Me.sprSk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSk_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.grpReport6.ResumeLayout(False)
        Me.grpReport6.PerformLayout()
        CType(Me.cmbLi_skCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDisease1.ResumeLayout(False)
        Me.grpDisease1.PerformLayout()
        CType(Me.cmbBr_skCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReport4.ResumeLayout(False)
        Me.grpDisease0.ResumeLayout(False)
        Me.grpDisease0.PerformLayout()
        CType(Me.cmbHe_skCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.grpReport8.ResumeLayout(False)
        Me.grpReport8.PerformLayout()
        CType(Me.txtHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReport7.ResumeLayout(False)
        Me.grpReport7.PerformLayout()
        Me.grpDisType.ResumeLayout(False)
        CType(Me.chkDisType10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisType9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisType8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisType7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisType6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisType5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisType4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisType3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisType2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisType1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReport5.ResumeLayout(False)
        Me.grpDisease.ResumeLayout(False)
        Me.grpDisease.PerformLayout()
        CType(Me.cmbSt_skCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDisease7.ResumeLayout(False)
        Me.grpDisease7.PerformLayout()
        CType(Me.cmbDi_skCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDisease6.ResumeLayout(False)
        Me.grpDisease6.PerformLayout()
        CType(Me.cmbTu_skCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDisease5.ResumeLayout(False)
        Me.grpDisease5.PerformLayout()
        CType(Me.cmbLu_skCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        Me.grpReport11.ResumeLayout(False)
        Me.grpReport10.ResumeLayout(False)
        Me.grpReport9.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        Me.grpReport12.ResumeLayout(False)
        Me.XtraTabPage8.ResumeLayout(False)
        Me.grpReport13.ResumeLayout(False)
        Me.XtraTabPage9.ResumeLayout(False)
        Me.grpReport14.ResumeLayout(False)
        Me.XtraTabPage10.ResumeLayout(False)
        Me.grpReport16.ResumeLayout(False)
        Me.grpReport15.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.cmbJinchal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIbymd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSuname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.TablePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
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
