<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StateOpionSelector
    Inherits DevExpress.XtraEditors.XtraUserControl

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
        Me.optStatus6 = New System.Windows.Forms.RadioButton()
        Me.optStatus5 = New System.Windows.Forms.RadioButton()
        Me.optStatus4 = New System.Windows.Forms.RadioButton()
        Me.optStatus3 = New System.Windows.Forms.RadioButton()
        Me.optStatus2 = New System.Windows.Forms.RadioButton()
        Me.optStatus1 = New System.Windows.Forms.RadioButton()
        Me.stack1 = New DevExpress.Utils.Layout.StackPanel()
        Me.picCount = New System.Windows.Forms.GroupBox()
        CType(Me.stack1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stack1.SuspendLayout()
        Me.picCount.SuspendLayout()
        Me.SuspendLayout()
        '
        'optStatus6
        '
        Me.optStatus6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optStatus6.AutoSize = True
        Me.optStatus6.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatus6.Location = New System.Drawing.Point(715, 10)
        Me.optStatus6.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.optStatus6.Name = "optStatus6"
        Me.optStatus6.Size = New System.Drawing.Size(117, 16)
        Me.optStatus6.TabIndex = 0
        Me.optStatus6.TabStop = True
        Me.optStatus6.Text = "6. 기타 내원 중단"
        Me.optStatus6.UseVisualStyleBackColor = True
        '
        'optStatus5
        '
        Me.optStatus5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optStatus5.AutoSize = True
        Me.optStatus5.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatus5.Location = New System.Drawing.Point(570, 10)
        Me.optStatus5.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.optStatus5.Name = "optStatus5"
        Me.optStatus5.Size = New System.Drawing.Size(117, 16)
        Me.optStatus5.TabIndex = 0
        Me.optStatus5.TabStop = True
        Me.optStatus5.Text = "5. 기타 내원 중단"
        Me.optStatus5.UseVisualStyleBackColor = True
        '
        'optStatus4
        '
        Me.optStatus4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optStatus4.AutoSize = True
        Me.optStatus4.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatus4.Location = New System.Drawing.Point(423, 10)
        Me.optStatus4.Margin = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.optStatus4.Name = "optStatus4"
        Me.optStatus4.Size = New System.Drawing.Size(129, 16)
        Me.optStatus4.TabIndex = 0
        Me.optStatus4.TabStop = True
        Me.optStatus4.Text = "4. 타 기관으로 전원"
        Me.optStatus4.UseVisualStyleBackColor = True
        '
        'optStatus3
        '
        Me.optStatus3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optStatus3.AutoSize = True
        Me.optStatus3.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatus3.Location = New System.Drawing.Point(290, 10)
        Me.optStatus3.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.optStatus3.Name = "optStatus3"
        Me.optStatus3.Size = New System.Drawing.Size(105, 16)
        Me.optStatus3.TabIndex = 0
        Me.optStatus3.TabStop = True
        Me.optStatus3.Text = "3. 타 원에 입원"
        Me.optStatus3.UseVisualStyleBackColor = True
        '
        'optStatus2
        '
        Me.optStatus2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optStatus2.AutoSize = True
        Me.optStatus2.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatus2.Location = New System.Drawing.Point(157, 10)
        Me.optStatus2.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.optStatus2.Name = "optStatus2"
        Me.optStatus2.Size = New System.Drawing.Size(105, 16)
        Me.optStatus2.TabIndex = 0
        Me.optStatus2.TabStop = True
        Me.optStatus2.Text = "2. 귀 원에 입원"
        Me.optStatus2.UseVisualStyleBackColor = True
        '
        'optStatus1
        '
        Me.optStatus1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optStatus1.AutoSize = True
        Me.optStatus1.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatus1.Location = New System.Drawing.Point(12, 10)
        Me.optStatus1.Margin = New System.Windows.Forms.Padding(12, 3, 25, 3)
        Me.optStatus1.Name = "optStatus1"
        Me.optStatus1.Size = New System.Drawing.Size(117, 16)
        Me.optStatus1.TabIndex = 0
        Me.optStatus1.TabStop = True
        Me.optStatus1.Text = "1. 계속 외래 내원"
        Me.optStatus1.UseVisualStyleBackColor = True
        '
        'stack1
        '
        Me.stack1.Controls.Add(Me.optStatus1)
        Me.stack1.Controls.Add(Me.optStatus2)
        Me.stack1.Controls.Add(Me.optStatus3)
        Me.stack1.Controls.Add(Me.optStatus4)
        Me.stack1.Controls.Add(Me.optStatus5)
        Me.stack1.Controls.Add(Me.optStatus6)
        Me.stack1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stack1.Location = New System.Drawing.Point(3, 17)
        Me.stack1.Name = "stack1"
        Me.stack1.Size = New System.Drawing.Size(895, 37)
        Me.stack1.TabIndex = 256
        '
        'picCount
        '
        Me.picCount.Controls.Add(Me.stack1)
        Me.picCount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picCount.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.picCount.Location = New System.Drawing.Point(0, 0)
        Me.picCount.Name = "picCount"
        Me.picCount.Size = New System.Drawing.Size(901, 57)
        Me.picCount.TabIndex = 257
        Me.picCount.TabStop = False
        Me.picCount.Text = "GroupBox1"
        '
        'StateOpionSelector
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseBorderColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.picCount)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "StateOpionSelector"
        Me.Size = New System.Drawing.Size(901, 57)
        CType(Me.stack1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stack1.ResumeLayout(False)
        Me.stack1.PerformLayout()
        Me.picCount.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents optStatus6 As RadioButton
    Friend WithEvents optStatus5 As RadioButton
    Friend WithEvents optStatus4 As RadioButton
    Friend WithEvents optStatus3 As RadioButton
    Friend WithEvents optStatus2 As RadioButton
    Friend WithEvents optStatus1 As RadioButton
    Friend WithEvents stack1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents picCount As GroupBox
End Class
