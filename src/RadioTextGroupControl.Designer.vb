Imports DevExpress.Utils.Layout
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RadioTextGroupControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose()를 재정의합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.grb = New System.Windows.Forms.GroupBox()
        Me.optGubun1 = New System.Windows.Forms.RadioButton()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.optGubun0 = New System.Windows.Forms.RadioButton()
        Me.txtValue0 = New DevExpress.XtraEditors.TextEdit()
        Me.dte0 = New DevExpress.XtraEditors.DateEdit()
        Me.grb.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.txtValue0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte0.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grb
        '
        Me.grb.Controls.Add(Me.optGubun1)
        Me.grb.Controls.Add(Me.StackPanel1)
        Me.grb.Controls.Add(Me.optGubun0)
        Me.grb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grb.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.grb.Location = New System.Drawing.Point(0, 0)
        Me.grb.Name = "grb"
        Me.grb.Size = New System.Drawing.Size(692, 46)
        Me.grb.TabIndex = 1
        Me.grb.TabStop = False
        Me.grb.Text = "2023년 01월"
        '
        'optGubun1
        '
        Me.optGubun1.AutoSize = True
        Me.optGubun1.Location = New System.Drawing.Point(13, 17)
        Me.optGubun1.Name = "optGubun1"
        Me.optGubun1.Size = New System.Drawing.Size(192, 17)
        Me.optGubun1.TabIndex = 0
        Me.optGubun1.Text = "주2회 이상이면서 월8회 이상"
        Me.optGubun1.UseVisualStyleBackColor = True
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.txtValue0)
        Me.StackPanel1.Controls.Add(Me.dte0)
        Me.StackPanel1.LayoutDirection = DevExpress.Utils.Layout.StackPanelLayoutDirection.TopDown
        Me.StackPanel1.Location = New System.Drawing.Point(154, 14)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(140, 25)
        Me.StackPanel1.TabIndex = 257
        '
        'optGubun0
        '
        Me.optGubun0.AutoSize = True
        Me.optGubun0.Checked = True
        Me.optGubun0.Location = New System.Drawing.Point(299, 17)
        Me.optGubun0.Name = "optGubun0"
        Me.optGubun0.Size = New System.Drawing.Size(192, 17)
        Me.optGubun0.TabIndex = 256
        Me.optGubun0.TabStop = True
        Me.optGubun0.Text = "주2회 미만이거나 월8회 미만"
        Me.optGubun0.UseVisualStyleBackColor = True
        '
        'txtValue0
        '
        Me.txtValue0.EditValue = ""
        Me.txtValue0.Location = New System.Drawing.Point(73, 3)
        Me.txtValue0.Name = "txtValue0"
        Me.txtValue0.Properties.Appearance.Options.UseTextOptions = True
        Me.txtValue0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtValue0.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtValue0.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtValue0.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtValue0.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtValue0.Properties.MaskSettings.Set("mask", "d")
        Me.txtValue0.Properties.ReadOnly = True
        Me.txtValue0.Size = New System.Drawing.Size(64, 18)
        Me.txtValue0.TabIndex = 255
        '
        'dte0
        '
        Me.dte0.EditValue = Nothing
        Me.dte0.Location = New System.Drawing.Point(-33, 3)
        Me.dte0.Name = "dte0"
        Me.dte0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dte0.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dte0.Size = New System.Drawing.Size(100, 18)
        Me.dte0.TabIndex = 258
        '
        'RadioTextGroupControl
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grb)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "RadioTextGroupControl"
        Me.Size = New System.Drawing.Size(692, 46)
        Me.grb.ResumeLayout(False)
        Me.grb.PerformLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        CType(Me.txtValue0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte0.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grb As GroupBox
    Friend WithEvents txtValue0 As TextEdit
    Friend WithEvents optGubun0 As RadioButton
    Friend WithEvents optGubun1 As RadioButton
    Friend WithEvents StackPanel1 As StackPanel
    Friend WithEvents dte0 As DateEdit
End Class
