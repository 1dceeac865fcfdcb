<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TextView
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
    '수정하려면 Windows Form 디자이너를 사용하여 수정하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lbTooptipText = New DevExpress.XtraEditors.LabelControl()
        Me.TextInjecter1 = New elveNix.TextInjecter(Me.components)
        Me.SuspendLayout()
        '
        'lbTooptipText
        '
        Me.lbTooptipText.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lbTooptipText.Appearance.Font = New System.Drawing.Font("맑은 고딕", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lbTooptipText.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.lbTooptipText.Appearance.Options.UseBackColor = True
        Me.lbTooptipText.Appearance.Options.UseFont = True
        Me.lbTooptipText.Appearance.Options.UseForeColor = True
        Me.lbTooptipText.Appearance.Options.UseTextOptions = True
        Me.lbTooptipText.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbTooptipText.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbTooptipText.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbTooptipText.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.lbTooptipText.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.lbTooptipText.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lbTooptipText.LineVisible = True
        Me.lbTooptipText.Location = New System.Drawing.Point(0, 96)
        Me.TextInjecter1.SetMultiText(Me.lbTooptipText, Nothing)
        Me.lbTooptipText.Name = "lbTooptipText"
        Me.lbTooptipText.Padding = New System.Windows.Forms.Padding(10, 12, 10, 12)
        Me.lbTooptipText.Size = New System.Drawing.Size(827, 24)
        Me.lbTooptipText.TabIndex = 310
        Me.lbTooptipText.Visible = False
        '
        'TextView
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.ForeColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.lbTooptipText)
        Me.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.Control
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TextInjecter1.SetMultiText(Me, Nothing)
        Me.Name = "TextView"
        Me.Size = New System.Drawing.Size(827, 120)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbTooptipText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextInjecter1 As elveNix.TextInjecter

End Class
