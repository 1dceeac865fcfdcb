<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SendView
    Inherits DevComponents.DotNetBar.OfficeForm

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
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtReciever = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNeyong = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnSend = New DevComponents.DotNetBar.ButtonX()
        Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.Controls.Add(Me.txtReciever)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(484, 34)
        Me.PanelEx1.TabIndex = 0
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(8, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "받는사람 :"
        '
        'txtReciever
        '
        Me.txtReciever.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReciever.Location = New System.Drawing.Point(72, 6)
        Me.txtReciever.Name = "txtReciever"
        Me.txtReciever.ReadOnly = True
        Me.txtReciever.Size = New System.Drawing.Size(404, 23)
        Me.txtReciever.TabIndex = 1
        Me.txtReciever.TabStop = False
        '
        'txtNeyong
        '
        Me.txtNeyong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNeyong.Location = New System.Drawing.Point(0, 34)
        Me.txtNeyong.Name = "txtNeyong"
        Me.txtNeyong.Size = New System.Drawing.Size(484, 287)
        Me.txtNeyong.TabIndex = 1
        Me.txtNeyong.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnSend)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 321)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(484, 40)
        Me.Panel1.TabIndex = 2
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Location = New System.Drawing.Point(316, 7)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(78, 26)
        Me.btnSend.TabIndex = 0
        Me.btnSend.Text = "보내기(&S)"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(398, 7)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(78, 26)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "취소(&C)"
        '
        'SendView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 361)
        Me.Controls.Add(Me.txtNeyong)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelEx1)
        Me.Name = "SendView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "쪽지 전송"
        Me.PanelEx1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtReciever As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtNeyong As DevComponents.DotNetBar.Controls.RichTextBoxEx
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnSend As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnCancel As DevComponents.DotNetBar.ButtonX
End Class
