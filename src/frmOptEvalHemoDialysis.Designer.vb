<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptEvalHemoDialysis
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
        Dim EnhancedFocusIndicatorRenderer1 As FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer = New FarPoint.Win.Spread.EnhancedFocusIndicatorRenderer()
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim GcTextBoxCellType1 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType2 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType3 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType6 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType7 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle), System.Drawing.Color.White), (New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle), System.Drawing.Color.White)), (New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle), System.Drawing.Color.White)), (New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle), System.Drawing.Color.White)), (New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle))), False, False)
        Dim GcTextBoxCellType8 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType9 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.sprEvaluation = New FarPoint.Win.Spread.FpSpread()
        Me.sprEvaluation_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txt총투석인원수 = New DevExpress.XtraEditors.TextEdit()
        Me.txt총투석건수 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtNurLongInDay = New DevExpress.XtraEditors.TextEdit()
        Me.txtNurWorkDay = New DevExpress.XtraEditors.TextEdit()
        Me.txtNurInDay = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLongNurCount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNurCount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtOnlyDocInDay = New DevExpress.XtraEditors.TextEdit()
        Me.txtDocWorkDay = New DevExpress.XtraEditors.TextEdit()
        Me.txtDocInDay = New DevExpress.XtraEditors.TextEdit()
        Me.txtOnlyDocCount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDocCount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStatus = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPatientQuest = New DevExpress.XtraEditors.SimpleButton()
        Me.TablePanel2 = New DevExpress.Utils.Layout.TablePanel()
        Me.StackPanel4 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSaup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSeek = New DevComponents.DotNetBar.ButtonX()
        Me.StackPanel3 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbYear = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.sprEvaluation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprEvaluation_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txt총투석인원수.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt총투석건수.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtNurLongInDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNurWorkDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNurInDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLongNurCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNurCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtOnlyDocInDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocWorkDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocInDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOnlyDocCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.TablePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel2.SuspendLayout()
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel4.SuspendLayout()
        CType(Me.cmbSaup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel3.SuspendLayout()
        CType(Me.cmbYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.sprEvaluation)
        Me.FluentDesignFormContainer1.Controls.Add(Me.Panel2)
        Me.FluentDesignFormContainer1.Controls.Add(Me.Panel1)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.FluentDesignFormContainer1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1067, 680)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'sprEvaluation
        '
        Me.sprEvaluation.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0"
        Me.sprEvaluation.BackColor = System.Drawing.Color.White
        Me.sprEvaluation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprEvaluation.FocusRenderer = EnhancedFocusIndicatorRenderer1
        Me.sprEvaluation.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprEvaluation.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprEvaluation.HorizontalScrollBar.Name = ""
        Me.sprEvaluation.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.sprEvaluation.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprEvaluation.Location = New System.Drawing.Point(0, 205)
        Me.sprEvaluation.Name = "sprEvaluation"
        Me.sprEvaluation.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprEvaluation_Sheet1})
        Me.sprEvaluation.Size = New System.Drawing.Size(1067, 475)
        Me.sprEvaluation.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprEvaluation.TabIndex = 264
        Me.sprEvaluation.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        '
        'sprEvaluation_Sheet1
        '
        Me.sprEvaluation_Sheet1.Reset()
        Me.sprEvaluation_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprEvaluation_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprEvaluation_Sheet1.ColumnCount = 8
        Me.sprEvaluation_Sheet1.RowCount = 11
        Me.sprEvaluation_Sheet1.RowHeader.ColumnCount = 0
        Me.sprEvaluation_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        GcTextBoxCellType1.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Left, FarPoint.Win.VerticalAlignment.Top)
        GcTextBoxCellType1.ClearCollection = True
        GcTextBoxCellType1.Multiline = True
        GcTextBoxCellType1.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprEvaluation_Sheet1.Cells.Get(0, 0).CellType = GcTextBoxCellType1
        Me.sprEvaluation_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(0, 0).RowSpan = 8
        Me.sprEvaluation_Sheet1.Cells.Get(0, 0).Value = "평가" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "자료"
        Me.sprEvaluation_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 1).CellType = GcTextBoxCellType1
        Me.sprEvaluation_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(0, 1).RowSpan = 5
        Me.sprEvaluation_Sheet1.Cells.Get(0, 1).Value = "구조"
        Me.sprEvaluation_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 2).CellType = GcTextBoxCellType1
        Me.sprEvaluation_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(0, 2).RowSpan = 4
        Me.sprEvaluation_Sheet1.Cells.Get(0, 2).Value = "인력"
        Me.sprEvaluation_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        GcTextBoxCellType2.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Left, FarPoint.Win.VerticalAlignment.Top)
        GcTextBoxCellType2.ClearCollection = True
        GcTextBoxCellType2.Multiline = True
        GcTextBoxCellType2.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprEvaluation_Sheet1.Cells.Get(0, 3).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(0, 3).RowSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(0, 3).Value = "의사 인력 질 지표"
        Me.sprEvaluation_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 4).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(0, 4).Value = "혈액투석을 전문으로하는 의사 비율"
        Me.sprEvaluation_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(0, 5).Value = 2
        Me.sprEvaluation_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(0, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        GcTextBoxCellType3.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Left, FarPoint.Win.VerticalAlignment.Top)
        GcTextBoxCellType3.ClearCollection = True
        GcTextBoxCellType3.Multiline = True
        GcTextBoxCellType3.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprEvaluation_Sheet1.Cells.Get(1, 0).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 1).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 2).CellType = GcTextBoxCellType1
        Me.sprEvaluation_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        GcTextBoxCellType6.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Left, FarPoint.Win.VerticalAlignment.Top)
        GcTextBoxCellType6.ClearCollection = True
        GcTextBoxCellType6.Multiline = True
        GcTextBoxCellType6.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprEvaluation_Sheet1.Cells.Get(1, 3).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(1, 4).Value = "의사 1인당 1일 평균 투석건수"
        Me.sprEvaluation_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(1, 5).Value = 2
        Me.sprEvaluation_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(1, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(1, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(1, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 0).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 1).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 2).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 3).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(2, 3).RowSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(2, 3).Value = "간호사 인력 질 지표"
        Me.sprEvaluation_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(2, 4).Value = "2년이상 혈액투석 경력을 가진 간호사 비율"
        Me.sprEvaluation_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(2, 5).Value = 1.5R
        Me.sprEvaluation_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(2, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(2, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(2, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        GcTextBoxCellType7.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Left, FarPoint.Win.VerticalAlignment.Top)
        GcTextBoxCellType7.ClearCollection = True
        GcTextBoxCellType7.Multiline = True
        GcTextBoxCellType7.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprEvaluation_Sheet1.Cells.Get(3, 0).CellType = GcTextBoxCellType7
        Me.sprEvaluation_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Bottom
        Me.sprEvaluation_Sheet1.Cells.Get(3, 1).Border = ComplexBorder1
        GcTextBoxCellType8.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Left, FarPoint.Win.VerticalAlignment.Top)
        GcTextBoxCellType8.ClearCollection = True
        GcTextBoxCellType8.Multiline = True
        GcTextBoxCellType8.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprEvaluation_Sheet1.Cells.Get(3, 1).CellType = GcTextBoxCellType8
        Me.sprEvaluation_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 2).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 3).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(3, 4).Value = "간호사 1인당 1일 평균 투석건수"
        Me.sprEvaluation_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(3, 5).Value = 1.5R
        Me.sprEvaluation_Sheet1.Cells.Get(3, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(3, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(3, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(3, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        GcTextBoxCellType9.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Left, FarPoint.Win.VerticalAlignment.Top)
        GcTextBoxCellType9.ClearCollection = True
        GcTextBoxCellType9.Multiline = True
        GcTextBoxCellType9.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprEvaluation_Sheet1.Cells.Get(4, 0).CellType = GcTextBoxCellType9
        Me.sprEvaluation_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprEvaluation_Sheet1.Cells.Get(4, 1).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 2).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(4, 2).Value = "시설"
        Me.sprEvaluation_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 3).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(4, 3).ColumnSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(4, 3).Value = "수질검사 실시주기 총족여부"
        Me.sprEvaluation_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(4, 5).Value = 1.5R
        Me.sprEvaluation_Sheet1.Cells.Get(4, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(4, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(4, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(4, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 0).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 1).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(5, 1).Value = "과정"
        Me.sprEvaluation_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 2).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(5, 2).Value = "정기검사"
        Me.sprEvaluation_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 3).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(5, 3).ColumnSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(5, 3).Value = "정기검사 실시주기 충족률"
        Me.sprEvaluation_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(5, 5).Value = 1.5R
        Me.sprEvaluation_Sheet1.Cells.Get(5, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(5, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(5, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(5, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 0).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(6, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(6, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 1).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(6, 1).Value = "결과"
        Me.sprEvaluation_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 2).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(6, 2).Value = "혈액투석 적절도"
        Me.sprEvaluation_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 3).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(6, 3).ColumnSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(6, 3).Value = "혈액투석 적절도 충족률"
        Me.sprEvaluation_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(6, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(6, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(6, 5).Value = 1
        Me.sprEvaluation_Sheet1.Cells.Get(6, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(6, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(6, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(6, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 0).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(7, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(7, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 1).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(7, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(7, 1).Value = "결과"
        Me.sprEvaluation_Sheet1.Cells.Get(7, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 2).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(7, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(7, 2).Value = "무기질관리"
        Me.sprEvaluation_Sheet1.Cells.Get(7, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 3).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(7, 3).ColumnSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(7, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(7, 3).Value = "칼슘 x 인 총족률"
        Me.sprEvaluation_Sheet1.Cells.Get(7, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(7, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(7, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(7, 5).Value = 1
        Me.sprEvaluation_Sheet1.Cells.Get(7, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(7, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(7, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(7, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 0).CellType = GcTextBoxCellType1
        Me.sprEvaluation_Sheet1.Cells.Get(8, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(8, 0).RowSpan = 3
        Me.sprEvaluation_Sheet1.Cells.Get(8, 0).Value = "모니" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "터링" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "지표"
        Me.sprEvaluation_Sheet1.Cells.Get(8, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 1).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(8, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(8, 1).RowSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(8, 1).Value = "구조"
        Me.sprEvaluation_Sheet1.Cells.Get(8, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 2).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(8, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(8, 2).RowSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(8, 2).Value = "장비"
        Me.sprEvaluation_Sheet1.Cells.Get(8, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 3).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(8, 3).ColumnSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(8, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(8, 3).Value = "B형 간염 환자용 격리 혈액투석기 최소 부유대수 충족여부"
        Me.sprEvaluation_Sheet1.Cells.Get(8, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(8, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(8, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(8, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(8, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(8, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(8, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 0).CellType = GcTextBoxCellType3
        Me.sprEvaluation_Sheet1.Cells.Get(9, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(9, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 1).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(9, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(9, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 2).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(9, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(9, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 3).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(9, 3).ColumnSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(9, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(9, 3).Value = "혈액투석실 응급장비 보유여부"
        Me.sprEvaluation_Sheet1.Cells.Get(9, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(9, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(9, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(9, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(9, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(9, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(9, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 0).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(10, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 0).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(10, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 1).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(10, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 1).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(10, 1).Value = "결과"
        Me.sprEvaluation_Sheet1.Cells.Get(10, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 2).CellType = GcTextBoxCellType2
        Me.sprEvaluation_Sheet1.Cells.Get(10, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 2).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(10, 2).Value = "빈혈관리"
        Me.sprEvaluation_Sheet1.Cells.Get(10, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 3).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(10, 3).ColumnSpan = 2
        Me.sprEvaluation_Sheet1.Cells.Get(10, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 3).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(10, 3).Value = "Hb 10g/dl 미만인 환자비율"
        Me.sprEvaluation_Sheet1.Cells.Get(10, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 4).CellType = GcTextBoxCellType6
        Me.sprEvaluation_Sheet1.Cells.Get(10, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 4).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(10, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 5).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(10, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 6).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(10, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Cells.Get(10, 7).Locked = True
        Me.sprEvaluation_Sheet1.Cells.Get(10, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.ColumnFooter.Cells.Get(0, 0).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprEvaluation_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprEvaluation_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprEvaluation_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprEvaluation_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprEvaluation_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "구분"
        Me.sprEvaluation_Sheet1.ColumnHeader.Cells.Get(0, 1).ColumnSpan = 2
        Me.sprEvaluation_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "영역"
        Me.sprEvaluation_Sheet1.ColumnHeader.Cells.Get(0, 3).ColumnSpan = 2
        Me.sprEvaluation_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "지표명"
        Me.sprEvaluation_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "가중치"
        Me.sprEvaluation_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "결과값"
        Me.sprEvaluation_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "점수"
        Me.sprEvaluation_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprEvaluation_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprEvaluation_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprEvaluation_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprEvaluation_Sheet1.Columns.Get(0).Label = "구분"
        Me.sprEvaluation_Sheet1.Columns.Get(0).Tag = "구분"
        Me.sprEvaluation_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.Columns.Get(0).Width = 43.0!
        Me.sprEvaluation_Sheet1.Columns.Get(1).Label = "영역"
        Me.sprEvaluation_Sheet1.Columns.Get(1).Tag = "영역"
        Me.sprEvaluation_Sheet1.Columns.Get(1).Width = 61.0!
        Me.sprEvaluation_Sheet1.Columns.Get(2).Tag = "영역"
        Me.sprEvaluation_Sheet1.Columns.Get(2).Width = 149.0!
        Me.sprEvaluation_Sheet1.Columns.Get(3).Label = "지표명"
        Me.sprEvaluation_Sheet1.Columns.Get(3).Tag = "지표명"
        Me.sprEvaluation_Sheet1.Columns.Get(3).Width = 153.0!
        Me.sprEvaluation_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprEvaluation_Sheet1.Columns.Get(4).Tag = "명"
        Me.sprEvaluation_Sheet1.Columns.Get(4).Width = 379.0!
        Me.sprEvaluation_Sheet1.Columns.Get(5).Label = "가중치"
        Me.sprEvaluation_Sheet1.Columns.Get(5).Tag = "가중치"
        Me.sprEvaluation_Sheet1.Columns.Get(5).Width = 64.0!
        Me.sprEvaluation_Sheet1.Columns.Get(6).Label = "결과값"
        Me.sprEvaluation_Sheet1.Columns.Get(6).Tag = "결과값"
        Me.sprEvaluation_Sheet1.Columns.Get(6).Width = 129.0!
        Me.sprEvaluation_Sheet1.Columns.Get(7).Label = "점수"
        Me.sprEvaluation_Sheet1.Columns.Get(7).Tag = "점수"
        Me.sprEvaluation_Sheet1.Columns.Get(7).Width = 85.0!
        Me.sprEvaluation_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.DefaultStyle.Locked = False
        Me.sprEvaluation_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprEvaluation_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprEvaluation_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprEvaluation_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprEvaluation_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprEvaluation_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprEvaluation_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprEvaluation_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprEvaluation_Sheet1.Protect = True
        Me.sprEvaluation_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprEvaluation_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprEvaluation_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprEvaluation_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.Rows.Get(0).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(1).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(2).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(3).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(4).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(5).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(6).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(7).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(8).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(9).Height = 40.0!
        Me.sprEvaluation_Sheet1.Rows.Get(10).Height = 40.0!
        Me.sprEvaluation_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprEvaluation_Sheet1.SheetCornerStyle.Locked = False
        Me.sprEvaluation_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprEvaluation_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprEvaluation_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprEvaluation_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1067, 161)
        Me.Panel2.TabIndex = 254
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.GroupBox3)
        Me.Panel6.Controls.Add(Me.GroupBox2)
        Me.Panel6.Controls.Add(Me.GroupBox1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1067, 161)
        Me.Panel6.TabIndex = 265
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txt총투석인원수)
        Me.GroupBox3.Controls.Add(Me.txt총투석건수)
        Me.GroupBox3.Controls.Add(Me.LabelControl18)
        Me.GroupBox3.Controls.Add(Me.LabelControl20)
        Me.GroupBox3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 89)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(525, 60)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "간호사정보"
        '
        'txt총투석인원수
        '
        Me.txt총투석인원수.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txt총투석인원수.Location = New System.Drawing.Point(281, 21)
        Me.txt총투석인원수.Name = "txt총투석인원수"
        Me.txt총투석인원수.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txt총투석인원수.Properties.Appearance.Options.UseFont = True
        Me.txt총투석인원수.Properties.Appearance.Options.UseTextOptions = True
        Me.txt총투석인원수.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt총투석인원수.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt총투석인원수.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt총투석인원수.Properties.AutoHeight = False
        Me.txt총투석인원수.Size = New System.Drawing.Size(60, 22)
        Me.txt총투석인원수.TabIndex = 4
        '
        'txt총투석건수
        '
        Me.txt총투석건수.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txt총투석건수.Location = New System.Drawing.Point(92, 21)
        Me.txt총투석건수.Name = "txt총투석건수"
        Me.txt총투석건수.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txt총투석건수.Properties.Appearance.Options.UseFont = True
        Me.txt총투석건수.Properties.Appearance.Options.UseTextOptions = True
        Me.txt총투석건수.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txt총투석건수.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt총투석건수.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txt총투석건수.Properties.AutoHeight = False
        Me.txt총투석건수.Size = New System.Drawing.Size(60, 22)
        Me.txt총투석건수.TabIndex = 4
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(179, 27)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(84, 12)
        Me.LabelControl18.TabIndex = 0
        Me.LabelControl18.Text = "평가대상환자수"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(21, 26)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(60, 12)
        Me.LabelControl20.TabIndex = 0
        Me.LabelControl20.Text = "총투석건수"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtNurLongInDay)
        Me.GroupBox2.Controls.Add(Me.txtNurWorkDay)
        Me.GroupBox2.Controls.Add(Me.txtNurInDay)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.txtLongNurCount)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.txtNurCount)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Controls.Add(Me.LabelControl12)
        Me.GroupBox2.Controls.Add(Me.LabelControl13)
        Me.GroupBox2.Controls.Add(Me.LabelControl14)
        Me.GroupBox2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(543, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(515, 81)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "간호사정보"
        '
        'txtNurLongInDay
        '
        Me.txtNurLongInDay.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNurLongInDay.Location = New System.Drawing.Point(216, 48)
        Me.txtNurLongInDay.Name = "txtNurLongInDay"
        Me.txtNurLongInDay.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtNurLongInDay.Properties.Appearance.Options.UseFont = True
        Me.txtNurLongInDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNurLongInDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNurLongInDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNurLongInDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNurLongInDay.Properties.AutoHeight = False
        Me.txtNurLongInDay.Size = New System.Drawing.Size(60, 22)
        Me.txtNurLongInDay.TabIndex = 4
        '
        'txtNurWorkDay
        '
        Me.txtNurWorkDay.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNurWorkDay.Location = New System.Drawing.Point(344, 21)
        Me.txtNurWorkDay.Name = "txtNurWorkDay"
        Me.txtNurWorkDay.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtNurWorkDay.Properties.Appearance.Options.UseFont = True
        Me.txtNurWorkDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNurWorkDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNurWorkDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNurWorkDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNurWorkDay.Properties.AutoHeight = False
        Me.txtNurWorkDay.Size = New System.Drawing.Size(60, 22)
        Me.txtNurWorkDay.TabIndex = 4
        '
        'txtNurInDay
        '
        Me.txtNurInDay.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNurInDay.Location = New System.Drawing.Point(216, 21)
        Me.txtNurInDay.Name = "txtNurInDay"
        Me.txtNurInDay.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtNurInDay.Properties.Appearance.Options.UseFont = True
        Me.txtNurInDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNurInDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNurInDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNurInDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNurInDay.Properties.AutoHeight = False
        Me.txtNurInDay.Size = New System.Drawing.Size(60, 22)
        Me.txtNurInDay.TabIndex = 4
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(281, 54)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(228, 13)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "* 근무일수 = 재직일수 - 토,일요일수 합"
        '
        'txtLongNurCount
        '
        Me.txtLongNurCount.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtLongNurCount.Location = New System.Drawing.Point(91, 47)
        Me.txtLongNurCount.Name = "txtLongNurCount"
        Me.txtLongNurCount.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtLongNurCount.Properties.Appearance.Options.UseFont = True
        Me.txtLongNurCount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLongNurCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLongNurCount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtLongNurCount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLongNurCount.Properties.AutoHeight = False
        Me.txtLongNurCount.Size = New System.Drawing.Size(60, 22)
        Me.txtLongNurCount.TabIndex = 4
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(160, 53)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl9.TabIndex = 0
        Me.LabelControl9.Text = "재직일수"
        '
        'txtNurCount
        '
        Me.txtNurCount.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtNurCount.Location = New System.Drawing.Point(91, 20)
        Me.txtNurCount.Name = "txtNurCount"
        Me.txtNurCount.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtNurCount.Properties.Appearance.Options.UseFont = True
        Me.txtNurCount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNurCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNurCount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNurCount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNurCount.Properties.AutoHeight = False
        Me.txtNurCount.Size = New System.Drawing.Size(60, 22)
        Me.txtNurCount.TabIndex = 4
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(289, 26)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "근무일수"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(160, 26)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "재직읠수"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(15, 52)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 12)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "2년이상 경력"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(10, 26)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(76, 12)
        Me.LabelControl14.TabIndex = 0
        Me.LabelControl14.Text = "투석실 간호사"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtOnlyDocInDay)
        Me.GroupBox1.Controls.Add(Me.txtDocWorkDay)
        Me.GroupBox1.Controls.Add(Me.txtDocInDay)
        Me.GroupBox1.Controls.Add(Me.txtOnlyDocCount)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.txtDocCount)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(526, 81)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "의사정보"
        '
        'txtOnlyDocInDay
        '
        Me.txtOnlyDocInDay.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtOnlyDocInDay.Location = New System.Drawing.Point(234, 48)
        Me.txtOnlyDocInDay.Name = "txtOnlyDocInDay"
        Me.txtOnlyDocInDay.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtOnlyDocInDay.Properties.Appearance.Options.UseFont = True
        Me.txtOnlyDocInDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlyDocInDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlyDocInDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOnlyDocInDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOnlyDocInDay.Properties.AutoHeight = False
        Me.txtOnlyDocInDay.Size = New System.Drawing.Size(60, 22)
        Me.txtOnlyDocInDay.TabIndex = 4
        '
        'txtDocWorkDay
        '
        Me.txtDocWorkDay.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtDocWorkDay.Location = New System.Drawing.Point(372, 21)
        Me.txtDocWorkDay.Name = "txtDocWorkDay"
        Me.txtDocWorkDay.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtDocWorkDay.Properties.Appearance.Options.UseFont = True
        Me.txtDocWorkDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDocWorkDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDocWorkDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDocWorkDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDocWorkDay.Properties.AutoHeight = False
        Me.txtDocWorkDay.Size = New System.Drawing.Size(60, 22)
        Me.txtDocWorkDay.TabIndex = 4
        '
        'txtDocInDay
        '
        Me.txtDocInDay.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtDocInDay.Location = New System.Drawing.Point(234, 21)
        Me.txtDocInDay.Name = "txtDocInDay"
        Me.txtDocInDay.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtDocInDay.Properties.Appearance.Options.UseFont = True
        Me.txtDocInDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDocInDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDocInDay.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDocInDay.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDocInDay.Properties.AutoHeight = False
        Me.txtDocInDay.Size = New System.Drawing.Size(60, 22)
        Me.txtDocInDay.TabIndex = 4
        '
        'txtOnlyDocCount
        '
        Me.txtOnlyDocCount.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtOnlyDocCount.Location = New System.Drawing.Point(105, 47)
        Me.txtOnlyDocCount.Name = "txtOnlyDocCount"
        Me.txtOnlyDocCount.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtOnlyDocCount.Properties.Appearance.Options.UseFont = True
        Me.txtOnlyDocCount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOnlyDocCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOnlyDocCount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOnlyDocCount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOnlyDocCount.Properties.AutoHeight = False
        Me.txtOnlyDocCount.Size = New System.Drawing.Size(60, 22)
        Me.txtOnlyDocCount.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(175, 53)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "재직일수"
        '
        'txtDocCount
        '
        Me.txtDocCount.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtDocCount.Location = New System.Drawing.Point(105, 20)
        Me.txtDocCount.Name = "txtDocCount"
        Me.txtDocCount.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.txtDocCount.Properties.Appearance.Options.UseFont = True
        Me.txtDocCount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDocCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDocCount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDocCount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDocCount.Properties.AutoHeight = False
        Me.txtDocCount.Size = New System.Drawing.Size(60, 22)
        Me.txtDocCount.TabIndex = 4
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(306, 54)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(211, 13)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "* 근무일수 = 재직일수 - 일요일수 합"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(316, 26)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "근무일수"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(175, 26)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(48, 12)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "재직읠수"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(11, 52)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(88, 12)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "투석전문 의사수"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 25)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 12)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "투석실 의사수"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PanelEx5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1067, 44)
        Me.Panel1.TabIndex = 263
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx5.Controls.Add(Me.Panel4)
        Me.PanelEx5.Controls.Add(Me.TablePanel2)
        Me.PanelEx5.Controls.Add(Me.Label1)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx5.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(1067, 44)
        '
        '
        '
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 259
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnExit)
        Me.Panel4.Controls.Add(Me.btnStatus)
        Me.Panel4.Controls.Add(Me.btnPatientQuest)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(762, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(305, 44)
        Me.Panel4.TabIndex = 264
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.btnExit.Appearance.Options.UseFont = True
        Me.btnExit.ImageOptions.SvgImage = My.Resources.Resources.cancel
        Me.btnExit.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnExit.Location = New System.Drawing.Point(227, 9)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(70, 28)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "종료"
        '
        'btnStatus
        '
        Me.btnStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStatus.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.btnStatus.Appearance.Options.UseFont = True
        Me.btnStatus.ImageOptions.SvgImage = My.Resources.Resources.customerprofilereport
        Me.btnStatus.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnStatus.Location = New System.Drawing.Point(21, 9)
        Me.btnStatus.Name = "btnStatus"
        Me.btnStatus.Size = New System.Drawing.Size(99, 28)
        Me.btnStatus.TabIndex = 1
        Me.btnStatus.Text = "기관현황"
        '
        'btnPatientQuest
        '
        Me.btnPatientQuest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPatientQuest.Appearance.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.btnPatientQuest.Appearance.Options.UseFont = True
        Me.btnPatientQuest.ImageOptions.SvgImage = My.Resources.Resources.bo_document
        Me.btnPatientQuest.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnPatientQuest.Location = New System.Drawing.Point(122, 9)
        Me.btnPatientQuest.Name = "btnPatientQuest"
        Me.btnPatientQuest.Size = New System.Drawing.Size(99, 28)
        Me.btnPatientQuest.TabIndex = 1
        Me.btnPatientQuest.Text = "환자조사표"
        '
        'TablePanel2
        '
        Me.TablePanel2.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 47.14!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 47.99!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 14.87!)})
        Me.TablePanel2.Controls.Add(Me.StackPanel4)
        Me.TablePanel2.Controls.Add(Me.btnSeek)
        Me.TablePanel2.Controls.Add(Me.StackPanel3)
        Me.TablePanel2.Location = New System.Drawing.Point(247, 3)
        Me.TablePanel2.Name = "TablePanel2"
        Me.TablePanel2.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!)})
        Me.TablePanel2.Size = New System.Drawing.Size(468, 37)
        Me.TablePanel2.TabIndex = 261
        '
        'StackPanel4
        '
        Me.TablePanel2.SetColumn(Me.StackPanel4, 0)
        Me.StackPanel4.Controls.Add(Me.LabelControl1)
        Me.StackPanel4.Controls.Add(Me.cmbSaup)
        Me.StackPanel4.Location = New System.Drawing.Point(3, 3)
        Me.StackPanel4.Name = "StackPanel4"
        Me.TablePanel2.SetRow(Me.StackPanel4, 0)
        Me.StackPanel4.Size = New System.Drawing.Size(195, 31)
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
        Me.cmbSaup.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSaup.Properties.Appearance.Options.UseFont = True
        Me.cmbSaup.Properties.AutoHeight = False
        Me.cmbSaup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSaup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSaup.Size = New System.Drawing.Size(108, 22)
        Me.cmbSaup.TabIndex = 253
        Me.cmbSaup.TabStop = False
        '
        'btnSeek
        '
        Me.btnSeek.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TablePanel2.SetColumn(Me.btnSeek, 2)
        Me.btnSeek.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeek.Location = New System.Drawing.Point(408, 4)
        Me.btnSeek.Name = "btnSeek"
        Me.TablePanel2.SetRow(Me.btnSeek, 0)
        Me.btnSeek.Size = New System.Drawing.Size(57, 28)
        Me.btnSeek.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnSeek.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF002)
        Me.btnSeek.SymbolSize = 12.0!
        Me.btnSeek.TabIndex = 25
        Me.btnSeek.Tag = "4"
        Me.btnSeek.Text = "조회"
        '
        'StackPanel3
        '
        Me.TablePanel2.SetColumn(Me.StackPanel3, 1)
        Me.StackPanel3.Controls.Add(Me.LabelControl3)
        Me.StackPanel3.Controls.Add(Me.cmbYear)
        Me.StackPanel3.Location = New System.Drawing.Point(204, 3)
        Me.StackPanel3.Name = "StackPanel3"
        Me.TablePanel2.SetRow(Me.StackPanel3, 0)
        Me.StackPanel3.Size = New System.Drawing.Size(198, 31)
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
        Me.cmbYear.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbYear.Properties.Appearance.Options.UseFont = True
        Me.cmbYear.Properties.AutoHeight = False
        Me.cmbYear.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbYear.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbYear.Size = New System.Drawing.Size(103, 22)
        Me.cmbYear.TabIndex = 253
        Me.cmbYear.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("돋움", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(11, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 19)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "혈액투석 적정성 평가"
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1067, 30)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmOptEvalHemoDialysis
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1067, 710)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Image = My.Resources.Resources._48x48
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmOptEvalHemoDialysis"
        Me.Text = "혈액투석 적정성 평가"
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.sprEvaluation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprEvaluation_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.txt총투석인원수.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt총투석건수.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtNurLongInDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNurWorkDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNurInDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLongNurCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNurCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtOnlyDocInDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocWorkDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocInDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlyDocCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.TablePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanel2.ResumeLayout(False)
        CType(Me.StackPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel4.ResumeLayout(False)
        Me.StackPanel4.PerformLayout()
        CType(Me.cmbSaup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel3.ResumeLayout(False)
        Me.StackPanel3.PerformLayout()
        CType(Me.cmbYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents Panel2 As Panel
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label1 As Label
    Friend WithEvents btnSeek As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSaup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TablePanel2 As DevExpress.Utils.Layout.TablePanel
    Friend WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbYear As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txt총투석인원수 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt총투석건수 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txtNurLongInDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNurWorkDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNurInDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLongNurCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNurCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOnlyDocInDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDocWorkDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDocInDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOnlyDocCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDocCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sprEvaluation As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprEvaluation_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel4 As Panel
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStatus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPatientQuest As DevExpress.XtraEditors.SimpleButton
End Class
