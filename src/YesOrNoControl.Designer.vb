<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class YesOrNoControl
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
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Pnl1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.chkYes1 = New System.Windows.Forms.RadioButton()
        Me.chkNo0 = New System.Windows.Forms.RadioButton()
        Me.Panel1.SuspendLayout()
        Me.Pnl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(666, 21)
        Me.Panel1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.ImageOptions.SvgImage = My.Resources.Resources.next2
        Me.LabelControl1.ImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 18)
        Me.LabelControl1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(25, 0, 3, 0)
        Me.Label1.Size = New System.Drawing.Size(70, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        '
        'Pnl1
        '
        Me.Pnl1.Controls.Add(Me.chkYes1)
        Me.Pnl1.Controls.Add(Me.chkNo0)
        Me.Pnl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl1.Location = New System.Drawing.Point(0, 21)
        Me.Pnl1.Name = "Pnl1"
        Me.Pnl1.Size = New System.Drawing.Size(666, 68)
        Me.Pnl1.TabIndex = 2
        '
        'chkYes1
        '
        Me.chkYes1.AutoSize = True
        Me.chkYes1.Location = New System.Drawing.Point(30, 3)
        Me.chkYes1.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.chkYes1.Name = "chkYes1"
        Me.chkYes1.Size = New System.Drawing.Size(39, 16)
        Me.chkYes1.TabIndex = 296
        Me.chkYes1.Text = " 예"
        Me.chkYes1.UseVisualStyleBackColor = True
        '
        'chkNo0
        '
        Me.chkNo0.AutoSize = True
        Me.chkNo0.Checked = True
        Me.chkNo0.Location = New System.Drawing.Point(75, 3)
        Me.chkNo0.Name = "chkNo0"
        Me.chkNo0.Size = New System.Drawing.Size(63, 16)
        Me.chkNo0.TabIndex = 296
        Me.chkNo0.TabStop = True
        Me.chkNo0.Text = " 아니오"
        Me.chkNo0.UseVisualStyleBackColor = True
        '
        'YesOrNoControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Pnl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "YesOrNoControl"
        Me.Size = New System.Drawing.Size(666, 89)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Pnl1.ResumeLayout(False)
        Me.Pnl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Pnl1 As FlowLayoutPanel
    Friend WithEvents chkYes1 As RadioButton
    Friend WithEvents chkNo0 As RadioButton
End Class
