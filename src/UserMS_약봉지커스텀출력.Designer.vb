<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMS_약봉지커스텀출력
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
    '수정하려면 Windows Form 디자이너를 사용하여 수정하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMS_약봉지커스텀출력))
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Black), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Black), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Black), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Dashed, System.Drawing.Color.White), False, True)
        Dim GcTextBoxCellType1 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType2 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType3 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType4 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType5 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType6 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType7 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType8 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType9 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType10 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType11 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType12 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType13 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType14 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType15 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType16 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType17 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType18 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim GcTextBoxCellType19 As GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType()
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkAddPrint = New DevExpress.XtraEditors.CheckEdit()
        Me.txtLineCnt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbSetting = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.sprCustom = New FarPoint.Win.Spread.FpSpread()
        Me.sprCustom_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.chkAddPrint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.sprCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCustom_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblInfo)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Location = New System.Drawing.Point(0, 340)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(718, 97)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "안내"
        '
        'lblInfo
        '
        Me.lblInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo.Location = New System.Drawing.Point(3, 17)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(712, 77)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkAddPrint)
        Me.Panel1.Controls.Add(Me.txtLineCnt)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.StackPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(718, 28)
        Me.Panel1.TabIndex = 4
        '
        'chkAddPrint
        '
        Me.chkAddPrint.Location = New System.Drawing.Point(442, 4)
        Me.chkAddPrint.Name = "chkAddPrint"
        Me.chkAddPrint.Properties.Caption = "줄수 제한 이후 추가출력"
        Me.chkAddPrint.Size = New System.Drawing.Size(159, 20)
        Me.chkAddPrint.TabIndex = 11
        Me.chkAddPrint.Visible = False
        '
        'txtLineCnt
        '
        Me.txtLineCnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLineCnt.Location = New System.Drawing.Point(399, 3)
        Me.txtLineCnt.Name = "txtLineCnt"
        Me.txtLineCnt.Size = New System.Drawing.Size(37, 21)
        Me.txtLineCnt.TabIndex = 10
        Me.txtLineCnt.Text = "10"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(241, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "처방정보 출력시 줄수제한 :"
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.Label3)
        Me.StackPanel2.Controls.Add(Me.cmbSetting)
        Me.StackPanel2.Location = New System.Drawing.Point(5, 3)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(221, 24)
        Me.StackPanel2.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(3, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 12)
        Me.StackPanel2.SetStretched(Me.Label3, True)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "출력설정"
        '
        'cmbSetting
        '
        Me.cmbSetting.DisplayMember = "Text"
        Me.cmbSetting.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSetting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSetting.FormattingEnabled = True
        Me.cmbSetting.ItemHeight = 17
        Me.cmbSetting.Location = New System.Drawing.Point(78, 0)
        Me.cmbSetting.Name = "cmbSetting"
        Me.cmbSetting.Size = New System.Drawing.Size(140, 23)
        Me.cmbSetting.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.cmbSetting.TabIndex = 9
        '
        'sprCustom
        '
        Me.sprCustom.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0,         X" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Y"
        Me.sprCustom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprCustom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprCustom.EditModeReplace = True
        Me.sprCustom.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCustom.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCustom.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprCustom.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprCustom.Location = New System.Drawing.Point(0, 28)
        Me.sprCustom.Name = "sprCustom"
        Me.sprCustom.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprCustom_Sheet1})
        Me.sprCustom.Size = New System.Drawing.Size(718, 312)
        Me.sprCustom.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprCustom.TabIndex = 5
        Me.sprCustom.TextTipPolicy = FarPoint.Win.Spread.TextTipPolicy.Floating
        Me.sprCustom.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCustom.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCustom.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprCustom.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprCustom_Sheet1
        '
        Me.sprCustom_Sheet1.Reset()
        Me.sprCustom_Sheet1.SheetName = "Sheet1"
        Me.sprCustom_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprCustom_Sheet1.ColumnCount = 7
        Me.sprCustom_Sheet1.RowCount = 7
        Me.sprCustom_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprCustom_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.sprCustom_Sheet1.Cells.Get(0, 0).Border = ComplexBorder1
        GcTextBoxCellType1.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType1.ClearCollection = True
        GcTextBoxCellType1.Multiline = True
        GcTextBoxCellType1.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(0, 0).CellType = GcTextBoxCellType1
        Me.sprCustom_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sprCustom_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.Color.White
        Me.sprCustom_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCustom_Sheet1.Cells.Get(0, 0).Value = "        X" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Y"
        Me.sprCustom_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(1, 1).BackColor = System.Drawing.Color.White
        GcTextBoxCellType2.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType2.ClearCollection = True
        GcTextBoxCellType2.ReadOnly = True
        GcTextBoxCellType2.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(1, 1).CellType = GcTextBoxCellType2
        Me.sprCustom_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.White
        GcTextBoxCellType3.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType3.ClearCollection = True
        GcTextBoxCellType3.ReadOnly = True
        GcTextBoxCellType3.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(1, 2).CellType = GcTextBoxCellType3
        Me.sprCustom_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.White
        GcTextBoxCellType4.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType4.ClearCollection = True
        GcTextBoxCellType4.ReadOnly = True
        GcTextBoxCellType4.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(1, 3).CellType = GcTextBoxCellType4
        Me.sprCustom_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(1, 4).BackColor = System.Drawing.Color.White
        GcTextBoxCellType5.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType5.ClearCollection = True
        GcTextBoxCellType5.ReadOnly = True
        GcTextBoxCellType5.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(1, 4).CellType = GcTextBoxCellType5
        Me.sprCustom_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(1, 5).BackColor = System.Drawing.Color.White
        GcTextBoxCellType6.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType6.ClearCollection = True
        GcTextBoxCellType6.ReadOnly = True
        GcTextBoxCellType6.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(1, 5).CellType = GcTextBoxCellType6
        Me.sprCustom_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(1, 6).BackColor = System.Drawing.Color.White
        GcTextBoxCellType7.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType7.ClearCollection = True
        GcTextBoxCellType7.ReadOnly = True
        GcTextBoxCellType7.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(1, 6).CellType = GcTextBoxCellType7
        Me.sprCustom_Sheet1.Cells.Get(1, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(1, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(2, 1).BackColor = System.Drawing.Color.White
        GcTextBoxCellType8.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType8.ClearCollection = True
        GcTextBoxCellType8.ReadOnly = True
        GcTextBoxCellType8.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(2, 1).CellType = GcTextBoxCellType8
        Me.sprCustom_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(2, 2).BackColor = System.Drawing.Color.White
        GcTextBoxCellType9.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType9.ClearCollection = True
        GcTextBoxCellType9.ReadOnly = True
        GcTextBoxCellType9.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(2, 2).CellType = GcTextBoxCellType9
        Me.sprCustom_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(2, 3).BackColor = System.Drawing.Color.White
        GcTextBoxCellType10.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType10.ClearCollection = True
        GcTextBoxCellType10.ReadOnly = True
        GcTextBoxCellType10.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(2, 3).CellType = GcTextBoxCellType10
        Me.sprCustom_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(2, 4).BackColor = System.Drawing.Color.White
        GcTextBoxCellType11.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType11.ClearCollection = True
        GcTextBoxCellType11.ReadOnly = True
        GcTextBoxCellType11.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(2, 4).CellType = GcTextBoxCellType11
        Me.sprCustom_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(2, 5).BackColor = System.Drawing.Color.White
        GcTextBoxCellType12.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType12.ClearCollection = True
        GcTextBoxCellType12.ReadOnly = True
        GcTextBoxCellType12.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(2, 5).CellType = GcTextBoxCellType12
        Me.sprCustom_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(2, 6).BackColor = System.Drawing.Color.White
        GcTextBoxCellType13.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType13.ClearCollection = True
        GcTextBoxCellType13.ReadOnly = True
        GcTextBoxCellType13.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(2, 6).CellType = GcTextBoxCellType13
        Me.sprCustom_Sheet1.Cells.Get(2, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(2, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(6, 1).BackColor = System.Drawing.Color.White
        GcTextBoxCellType14.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType14.ClearCollection = True
        GcTextBoxCellType14.ReadOnly = True
        GcTextBoxCellType14.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(6, 1).CellType = GcTextBoxCellType14
        Me.sprCustom_Sheet1.Cells.Get(6, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(6, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(6, 2).BackColor = System.Drawing.Color.White
        GcTextBoxCellType15.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType15.ClearCollection = True
        GcTextBoxCellType15.ReadOnly = True
        GcTextBoxCellType15.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(6, 2).CellType = GcTextBoxCellType15
        Me.sprCustom_Sheet1.Cells.Get(6, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(6, 2).Locked = True
        Me.sprCustom_Sheet1.Cells.Get(6, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(6, 3).BackColor = System.Drawing.Color.White
        GcTextBoxCellType16.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType16.ClearCollection = True
        GcTextBoxCellType16.ReadOnly = True
        GcTextBoxCellType16.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(6, 3).CellType = GcTextBoxCellType16
        Me.sprCustom_Sheet1.Cells.Get(6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(6, 3).Locked = True
        Me.sprCustom_Sheet1.Cells.Get(6, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(6, 4).BackColor = System.Drawing.Color.White
        GcTextBoxCellType17.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType17.ClearCollection = True
        GcTextBoxCellType17.ReadOnly = True
        GcTextBoxCellType17.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(6, 4).CellType = GcTextBoxCellType17
        Me.sprCustom_Sheet1.Cells.Get(6, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(6, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(6, 5).BackColor = System.Drawing.Color.White
        GcTextBoxCellType18.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType18.ClearCollection = True
        GcTextBoxCellType18.ReadOnly = True
        GcTextBoxCellType18.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(6, 5).CellType = GcTextBoxCellType18
        Me.sprCustom_Sheet1.Cells.Get(6, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(6, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Cells.Get(6, 6).BackColor = System.Drawing.Color.White
        GcTextBoxCellType19.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.[Default], FarPoint.Win.VerticalAlignment.[Default])
        GcTextBoxCellType19.ClearCollection = True
        GcTextBoxCellType19.ReadOnly = True
        GcTextBoxCellType19.ShortcutKeys.AddRange(New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry() {New GrapeCity.Win.Spread.InputMan.CellType.ShortcutDictionaryEntry(System.Windows.Forms.Keys.F2, "ShortcutClear")})
        Me.sprCustom_Sheet1.Cells.Get(6, 6).CellType = GcTextBoxCellType19
        Me.sprCustom_Sheet1.Cells.Get(6, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCustom_Sheet1.Cells.Get(6, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCustom_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprCustom_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprCustom_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCustom_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCustom_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprCustom_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprCustom_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCustom_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.ColumnHeader.AutoText = FarPoint.Win.Spread.HeaderAutoText.Blank
        Me.sprCustom_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCustom_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprCustom_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprCustom_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCustom_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        NumberCellType1.DecimalPlaces = 1
        NumberCellType1.MaximumValue = 1.0E+07R
        NumberCellType1.MinimumValue = -1.0E+07R
        Me.sprCustom_Sheet1.Columns.Get(0).CellType = NumberCellType1
        Me.sprCustom_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(0).Width = 62.0!
        Me.sprCustom_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(1).Width = 100.0!
        Me.sprCustom_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(2).Tag = "X1"
        Me.sprCustom_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(2).Width = 100.0!
        Me.sprCustom_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(3).Tag = "X2"
        Me.sprCustom_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(3).Width = 100.0!
        Me.sprCustom_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(4).Width = 100.0!
        Me.sprCustom_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(5).Tag = "X1"
        Me.sprCustom_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(5).Width = 100.0!
        Me.sprCustom_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(6).Tag = "X2"
        Me.sprCustom_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Columns.Get(6).Width = 100.0!
        Me.sprCustom_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.DefaultStyle.Locked = False
        Me.sprCustom_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprCustom_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCustom_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprCustom_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprCustom_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCustom_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCustom_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprCustom_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprCustom_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCustom_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprCustom_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCustom_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprCustom_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprCustom_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCustom_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.Rows.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        NumberCellType2.DecimalPlaces = 1
        NumberCellType2.MaximumValue = 1.0E+07R
        NumberCellType2.MinimumValue = -1.0E+07R
        Me.sprCustom_Sheet1.Rows.Get(0).CellType = NumberCellType2
        Me.sprCustom_Sheet1.Rows.Get(0).Height = 32.0!
        Me.sprCustom_Sheet1.Rows.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(2).Tag = "Y1"
        Me.sprCustom_Sheet1.Rows.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCustom_Sheet1.Rows.Get(6).Tag = "Y1"
        Me.sprCustom_Sheet1.Rows.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCustom_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCustom_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCustom_Sheet1.SheetCornerStyle.Locked = False
        Me.sprCustom_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprCustom_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCustom_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprCustom_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'UserMS_약봉지커스텀출력
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.sprCustom)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "UserMS_약봉지커스텀출력"
        Me.Size = New System.Drawing.Size(718, 437)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.chkAddPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        Me.StackPanel2.PerformLayout()
        CType(Me.sprCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCustom_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblInfo As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents sprCustom As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprCustom_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents txtLineCnt As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents chkAddPrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbSetting As DevComponents.DotNetBar.Controls.ComboBoxEx
End Class
