<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptEvalHemoResult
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
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptEvalHemoResult))
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.sprResult = New FarPoint.Win.Spread.FpSpread()
        Me.sprResult_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtLabName = New DevExpress.XtraEditors.TextEdit()
        Me.lblLabName = New DevExpress.XtraEditors.LabelControl()
        Me.shtTitle = New DevComponents.DotNetBar.PanelEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmdExit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton()
        Me.TopTitle = New System.Windows.Forms.Label()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.sprResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprResult_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.txtLabName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.shtTitle.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.sprResult)
        Me.FluentDesignFormContainer1.Controls.Add(Me.Panel1)
        Me.FluentDesignFormContainer1.Controls.Add(Me.shtTitle)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(446, 413)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'sprResult
        '
        Me.sprResult.AccessibleDescription = "sprResult, Sheet1, Row 0, Column 0"
        Me.sprResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprResult.FocusRenderer = EnhancedFocusIndicatorRenderer1
        Me.sprResult.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprResult.HorizontalScrollBar.Name = ""
        Me.sprResult.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer1
        Me.sprResult.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprResult.Location = New System.Drawing.Point(0, 92)
        Me.sprResult.Name = "sprResult"
        Me.sprResult.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprResult_Sheet1})
        Me.sprResult.Size = New System.Drawing.Size(446, 321)
        Me.sprResult.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2007
        Me.sprResult.TabIndex = 280
        Me.sprResult.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprResult.VerticalScrollBar.Name = ""
        Me.sprResult.VerticalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.sprResult.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprResult_Sheet1
        '
        Me.sprResult_Sheet1.Reset()
        Me.sprResult_Sheet1.SheetName = "Sheet1"
        Me.sprResult_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprResult_Sheet1.ColumnCount = 6
        Me.sprResult_Sheet1.RowCount = 1
        Me.sprResult_Sheet1.RowHeader.ColumnCount = 0
        Me.sprResult_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprResult_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprResult_Sheet1.ColumnFooter.Cells.Get(0, 0).Font = New System.Drawing.Font("돋움", 9.0!)
        Me.sprResult_Sheet1.ColumnFooter.Cells.Get(0, 3).Font = New System.Drawing.Font("돋움", 9.0!)
        Me.sprResult_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprResult_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprResult_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprResult_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprResult_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "검사일자"
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "c"
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "결과"
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "검사일자2"
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("돋움", 10.0!)
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "c"
        Me.sprResult_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "결과2"
        Me.sprResult_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprResult_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprResult_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.ColumnHeader.Rows.Get(0).Height = 25.0!
        Me.sprResult_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprResult_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(0).Label = "검사일자"
        Me.sprResult_Sheet1.Columns.Get(0).Locked = True
        Me.sprResult_Sheet1.Columns.Get(0).Tag = "검사일자1"
        Me.sprResult_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(0).Width = 98.0!
        CheckBoxCellType1.Picture.False = CType(resources.GetObject("resource.False"), System.Drawing.Image)
        CheckBoxCellType1.Picture.FalseDisabled = CType(resources.GetObject("resource.FalseDisabled"), System.Drawing.Image)
        CheckBoxCellType1.Picture.FalsePressed = CType(resources.GetObject("resource.FalsePressed"), System.Drawing.Image)
        CheckBoxCellType1.Picture.True = CType(resources.GetObject("resource.True"), System.Drawing.Image)
        CheckBoxCellType1.Picture.TrueDisabled = CType(resources.GetObject("resource.TrueDisabled"), System.Drawing.Image)
        CheckBoxCellType1.Picture.TruePressed = CType(resources.GetObject("resource.TruePressed"), System.Drawing.Image)
        Me.sprResult_Sheet1.Columns.Get(1).CellType = CheckBoxCellType1
        Me.sprResult_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprResult_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprResult_Sheet1.Columns.Get(1).Label = "c"
        Me.sprResult_Sheet1.Columns.Get(1).Locked = True
        Me.sprResult_Sheet1.Columns.Get(1).Tag = "c1"
        Me.sprResult_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(1).Width = 30.0!
        Me.sprResult_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprResult_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(2).Label = "결과"
        Me.sprResult_Sheet1.Columns.Get(2).Locked = True
        Me.sprResult_Sheet1.Columns.Get(2).Tag = "결과1"
        Me.sprResult_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(2).Width = 95.0!
        Me.sprResult_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprResult_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(3).Label = "검사일자2"
        Me.sprResult_Sheet1.Columns.Get(3).Locked = True
        Me.sprResult_Sheet1.Columns.Get(3).Tag = "검사일자2"
        Me.sprResult_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(3).Width = 98.0!
        Me.sprResult_Sheet1.Columns.Get(4).CellType = CheckBoxCellType1
        Me.sprResult_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprResult_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprResult_Sheet1.Columns.Get(4).Label = "c"
        Me.sprResult_Sheet1.Columns.Get(4).Locked = True
        Me.sprResult_Sheet1.Columns.Get(4).Tag = "c2"
        Me.sprResult_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(4).Width = 30.0!
        Me.sprResult_Sheet1.Columns.Get(5).Font = New System.Drawing.Font("돋움", 9.75!)
        Me.sprResult_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(5).Label = "결과2"
        Me.sprResult_Sheet1.Columns.Get(5).Locked = True
        Me.sprResult_Sheet1.Columns.Get(5).Tag = "결과2"
        Me.sprResult_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprResult_Sheet1.Columns.Get(5).Width = 95.0!
        Me.sprResult_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.DefaultStyle.Locked = False
        Me.sprResult_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprResult_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprResult_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprResult_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprResult_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprResult_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprResult_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprResult_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprResult_Sheet1.Protect = True
        Me.sprResult_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprResult_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprResult_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprResult_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.Rows.Get(0).Height = 25.0!
        Me.sprResult_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprResult_Sheet1.SheetCornerStyle.Locked = False
        Me.sprResult_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprResult_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprResult_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprResult_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.txtLabName)
        Me.Panel1.Controls.Add(Me.lblLabName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(446, 48)
        Me.Panel1.TabIndex = 275
        '
        'txtLabName
        '
        Me.txtLabName.Location = New System.Drawing.Point(81, 15)
        Me.txtLabName.Name = "txtLabName"
        Me.txtLabName.Size = New System.Drawing.Size(357, 18)
        Me.txtLabName.TabIndex = 1
        '
        'lblLabName
        '
        Me.lblLabName.Appearance.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblLabName.Appearance.Options.UseFont = True
        Me.lblLabName.Location = New System.Drawing.Point(12, 15)
        Me.lblLabName.Name = "lblLabName"
        Me.lblLabName.Size = New System.Drawing.Size(60, 15)
        Me.lblLabName.TabIndex = 0
        Me.lblLabName.Text = "검사명칭"
        '
        'shtTitle
        '
        Me.shtTitle.CanvasColor = System.Drawing.SystemColors.Control
        Me.shtTitle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.shtTitle.Controls.Add(Me.Panel4)
        Me.shtTitle.Controls.Add(Me.TopTitle)
        Me.shtTitle.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.shtTitle.Location = New System.Drawing.Point(0, 0)
        Me.shtTitle.Name = "shtTitle"
        Me.shtTitle.Size = New System.Drawing.Size(446, 44)
        Me.shtTitle.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.shtTitle.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.shtTitle.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.shtTitle.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.shtTitle.Style.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.shtTitle.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.shtTitle.Style.GradientAngle = 90
        Me.shtTitle.TabIndex = 271
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.cmdExit)
        Me.Panel4.Controls.Add(Me.cmdOk)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(277, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(169, 44)
        Me.Panel4.TabIndex = 262
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.ImageOptions.SvgImage = My.Resources.Resources.cancel
        Me.cmdExit.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.cmdExit.Location = New System.Drawing.Point(91, 9)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 28)
        Me.cmdExit.TabIndex = 1
        Me.cmdExit.Text = "종료"
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.ImageOptions.SvgImage = My.Resources.Resources.applychanges
        Me.cmdOk.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.cmdOk.Location = New System.Drawing.Point(19, 9)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(70, 28)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "적용"
        '
        'TopTitle
        '
        Me.TopTitle.AutoSize = True
        Me.TopTitle.Font = New System.Drawing.Font("돋움", 14.0!, System.Drawing.FontStyle.Bold)
        Me.TopTitle.Location = New System.Drawing.Point(11, 11)
        Me.TopTitle.Name = "TopTitle"
        Me.TopTitle.Size = New System.Drawing.Size(129, 19)
        Me.TopTitle.TabIndex = 7
        Me.TopTitle.Text = "검사결과조회"
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(446, 30)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmOptEvalHemoResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 443)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.IconOptions.Image = My.Resources.Resources._48x48
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmOptEvalHemoResult"
        Me.Text = "검사결과조회"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.sprResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprResult_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtLabName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.shtTitle.ResumeLayout(False)
        Me.shtTitle.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents shtTitle As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cmdExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TopTitle As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtLabName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLabName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sprResult As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprResult_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
