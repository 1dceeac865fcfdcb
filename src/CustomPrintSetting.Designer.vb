<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CustomPrintSetting
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.sprCustom = New FarPoint.Win.Spread.FpSpread()
        Me.sprCustom_Sheet1 = New FarPoint.Win.Spread.SheetView()
        CType(Me.sprCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCustom_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sprCustom
        '
        Me.sprCustom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprCustom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprCustom.Location = New System.Drawing.Point(0, 0)
        Me.sprCustom.Name = "sprCustom"
        Me.sprCustom.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprCustom_Sheet1})
        Me.sprCustom.Size = New System.Drawing.Size(798, 292)
        Me.sprCustom.TabIndex = 0
        '
        'sprCustom_Sheet1
        '
        Me.sprCustom_Sheet1.Reset()
        Me.sprCustom_Sheet1.SheetName = "Sheet1"
        Me.sprCustom_Sheet1.ColumnCount = 10
        Me.sprCustom_Sheet1.RowCount = 10
        Me.sprCustom_Sheet1.ColumnHeader.Visible = False
        Me.sprCustom_Sheet1.RowHeader.Visible = False
        '
        'CustomPrintSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.sprCustom)
        Me.Name = "CustomPrintSetting"
        Me.Size = New System.Drawing.Size(798, 292)
        CType(Me.sprCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCustom_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents sprCustom As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprCustom_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
