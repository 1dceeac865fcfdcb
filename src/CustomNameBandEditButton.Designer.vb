<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomNameBandEditButton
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
        Me.btn = New DevComponents.DotNetBar.ButtonX()
        Me.txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTip = New System.Windows.Forms.Label()
        Me.tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'btn
        '
        Me.btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn.Location = New System.Drawing.Point(3, 3)
        Me.btn.Name = "btn"
        Me.btn.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btn.Size = New System.Drawing.Size(104, 21)
        Me.btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn.TabIndex = 4
        Me.btn.Text = "btn"
        '
        'txt
        '
        Me.txt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txt.Border.Class = "TextBoxBorder"
        Me.txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt.Location = New System.Drawing.Point(160, 3)
        Me.txt.Name = "txt"
        Me.txt.PreventEnterBeep = True
        Me.txt.ReadOnly = True
        Me.txt.Size = New System.Drawing.Size(152, 21)
        Me.txt.TabIndex = 5
        Me.txt.Text = "txt"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(113, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "형식 :"
        '
        'lblTip
        '
        Me.lblTip.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTip.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTip.Location = New System.Drawing.Point(318, 0)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(24, 28)
        Me.lblTip.TabIndex = 7
        Me.lblTip.Text = "?"
        Me.lblTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTip.Visible = False
        '
        'CustomNameBandEditButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt)
        Me.Controls.Add(Me.btn)
        Me.Name = "CustomNameBandEditButton"
        Me.Size = New System.Drawing.Size(342, 28)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTip As System.Windows.Forms.Label
    Friend WithEvents tip As System.Windows.Forms.ToolTip

End Class
