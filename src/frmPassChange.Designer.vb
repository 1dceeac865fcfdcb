<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPassChange
    Inherits System.Windows.Forms.Form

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
        Me.lblUser = New System.Windows.Forms.Label()
        Me.lblNew = New System.Windows.Forms.Label()
        Me.txtNew = New System.Windows.Forms.TextBox()
        Me.lblConfirm = New System.Windows.Forms.Label()
        Me.txtConfirm = New System.Windows.Forms.TextBox()
        Me.lblRule = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(12, 12)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(330, 20)
        '
        'lblNew
        '
        Me.lblNew.Location = New System.Drawing.Point(12, 44)
        Me.lblNew.Name = "lblNew"
        Me.lblNew.Size = New System.Drawing.Size(110, 20)
        Me.lblNew.Text = "새 비밀번호"
        '
        'txtNew
        '
        Me.txtNew.Location = New System.Drawing.Point(128, 41)
        Me.txtNew.Name = "txtNew"
        Me.txtNew.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNew.Size = New System.Drawing.Size(214, 23)
        Me.txtNew.TabIndex = 0
        '
        'lblConfirm
        '
        Me.lblConfirm.Location = New System.Drawing.Point(12, 74)
        Me.lblConfirm.Name = "lblConfirm"
        Me.lblConfirm.Size = New System.Drawing.Size(110, 20)
        Me.lblConfirm.Text = "비밀번호 확인"
        '
        'txtConfirm
        '
        Me.txtConfirm.Location = New System.Drawing.Point(128, 71)
        Me.txtConfirm.Name = "txtConfirm"
        Me.txtConfirm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfirm.Size = New System.Drawing.Size(214, 23)
        Me.txtConfirm.TabIndex = 1
        '
        'lblRule
        '
        Me.lblRule.Location = New System.Drawing.Point(12, 102)
        Me.lblRule.Name = "lblRule"
        Me.lblRule.Size = New System.Drawing.Size(330, 36)
        Me.lblRule.Text = "8자 이상: 10자 미만은 영문·숫자·특수문자 중 3종류, 10자 이상은 2종류 이상"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(176, 144)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(80, 28)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "변 경"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(262, 144)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 28)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "취 소"
        '
        'frmPassChange
        '
        Me.AcceptButton = Me.btnOk
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(356, 184)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblNew)
        Me.Controls.Add(Me.txtNew)
        Me.Controls.Add(Me.lblConfirm)
        Me.Controls.Add(Me.txtConfirm)
        Me.Controls.Add(Me.lblRule)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPassChange"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "비밀번호 변경"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents lblNew As System.Windows.Forms.Label
    Friend WithEvents txtNew As System.Windows.Forms.TextBox
    Friend WithEvents lblConfirm As System.Windows.Forms.Label
    Friend WithEvents txtConfirm As System.Windows.Forms.TextBox
    Friend WithEvents lblRule As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
