<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabDatesYnControl2
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim DateTimeCellType1 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.spr = New FarPoint.Win.Spread.FpSpread()
        Me.spr_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlHeader.SuspendLayout()
        CType(Me.spr, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spr_Sheet1, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblTitle)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New Size(811, 30)
        Me.pnlHeader.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New Font("돋움", 11.0!)
        Me.lblTitle.Appearance.Options.UseFont = True
        Me.lblTitle.Location = New Point(8, 7)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New Size(40, 15)
        Me.lblTitle.TabIndex = 283
        Me.lblTitle.Text = "lblTitle"
        '
        'spr
        '
        Me.spr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spr.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.spr.Location = New Point(0, 30)
        Me.spr.Name = "spr"
        Me.spr.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spr_Sheet1})
        Me.spr.Size = New Size(811, 149)
        Me.spr.TabIndex = 282
        Me.spr.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'spr_Sheet1
        '
        Me.spr_Sheet1.Reset()
        Me.spr_Sheet1.SheetName = "Sheet1"
        Me.spr_Sheet1.ColumnCount = 7
        Me.spr_Sheet1.RowCount = 6
        Me.spr_Sheet1.RowHeader.ColumnCount = 0
        Me.spr_Sheet1.ColumnHeader.Rows.Get(0).Height = 25.0!
        DateTimeCellType1.DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined
        DateTimeCellType1.UserDefinedFormat = "yyyy년 MM월"
        Me.spr_Sheet1.Columns.Get(0).CellType = DateTimeCellType1
        Me.spr_Sheet1.Columns.Get(0).Font = New Font("돋움", 9.75!)
        Me.spr_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.spr_Sheet1.Columns.Get(0).Label = "검사월"
        Me.spr_Sheet1.Columns.Get(0).Locked = True
        Me.spr_Sheet1.Columns.Get(0).Tag = "검사월"
        Me.spr_Sheet1.Columns.Get(0).Width = 93.0!
        Me.spr_Sheet1.Columns.Get(1).Label = "혈관통로 1"
        Me.spr_Sheet1.Columns.Get(1).Tag = "vas_1"
        Me.spr_Sheet1.Columns.Get(2).Label = "1-1"
        Me.spr_Sheet1.Columns.Get(2).Tag = "vas_1_1"
        Me.spr_Sheet1.Columns.Get(3).Label = "혈관통로 2"
        Me.spr_Sheet1.Columns.Get(3).Tag = "vas_2"
        Me.spr_Sheet1.Columns.Get(4).Label = "2-1"
        Me.spr_Sheet1.Columns.Get(4).Tag = "vas_2_1"
        Me.spr_Sheet1.Columns.Get(5).Label = "혈관통로 3"
        Me.spr_Sheet1.Columns.Get(5).Tag = "vas_3"
        Me.spr_Sheet1.Columns.Get(6).Label = "3-1"
        Me.spr_Sheet1.Columns.Get(6).Tag = "vas_3_1"
        For c As Integer = 1 To 6
            Me.spr_Sheet1.Columns.Get(c).CellType = CheckBoxCellType1
            Me.spr_Sheet1.Columns.Get(c).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            Me.spr_Sheet1.Columns.Get(c).Locked = False
            Me.spr_Sheet1.Columns.Get(c).Width = 110.0!
        Next
        For r As Integer = 0 To 5
            Me.spr_Sheet1.Rows.Get(r).Height = 25.0!
        Next
        Me.spr_Sheet1.Protect = True
        '
        'LabDatesYnControl2
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.spr)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "LabDatesYnControl2"
        Me.Size = New Size(811, 179)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        CType(Me.spr, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spr_Sheet1, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlHeader As Windows.Forms.Panel
    Friend WithEvents lblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spr As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
