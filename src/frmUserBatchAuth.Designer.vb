<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUserBatchAuth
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnGrant = New System.Windows.Forms.Button()
        Me.btnRevoke = New System.Windows.Forms.Button()
        Me.btnRevokeAll = New System.Windows.Forms.Button()
        Me.btnJin = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grdUsers = New System.Windows.Forms.DataGridView()
        Me.colChk = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tabAuth = New System.Windows.Forms.TabControl()
        Me.Tab서식권한 = New System.Windows.Forms.TabPage()
        Me.User서식1 = New elveNix.User서식()
        Me.Tab제증명권한 = New System.Windows.Forms.TabPage()
        Me.User제증명관리1 = New elveNix.User제증명관리()
        Me.Tab공통서식권한 = New System.Windows.Forms.TabPage()
        Me.User공통서식관리1 = New elveNix.User공통서식관리()
        Me.User서식조회1 = New elveNix.User서식조회()
        Me.Panel1.SuspendLayout()
        CType(Me.grdUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAuth.SuspendLayout()
        Me.Tab서식권한.SuspendLayout()
        Me.Tab제증명권한.SuspendLayout()
        Me.Tab공통서식권한.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnGrant)
        Me.Panel1.Controls.Add(Me.btnRevoke)
        Me.Panel1.Controls.Add(Me.btnRevokeAll)
        Me.Panel1.Controls.Add(Me.btnJin)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1200, 40)
        '
        'btnGrant
        '
        Me.btnGrant.Location = New System.Drawing.Point(10, 7)
        Me.btnGrant.Name = "btnGrant"
        Me.btnGrant.Size = New System.Drawing.Size(110, 26)
        Me.btnGrant.Text = "권한부여"
        '
        'btnRevoke
        '
        Me.btnRevoke.Location = New System.Drawing.Point(126, 7)
        Me.btnRevoke.Name = "btnRevoke"
        Me.btnRevoke.Size = New System.Drawing.Size(110, 26)
        Me.btnRevoke.Text = "선택서식 삭제"
        '
        'btnRevokeAll
        '
        Me.btnRevokeAll.Location = New System.Drawing.Point(242, 7)
        Me.btnRevokeAll.Name = "btnRevokeAll"
        Me.btnRevokeAll.Size = New System.Drawing.Size(110, 26)
        Me.btnRevokeAll.Text = "전체권한 삭제"
        '
        'btnJin
        '
        Me.btnJin.Location = New System.Drawing.Point(358, 7)
        Me.btnJin.Name = "btnJin"
        Me.btnJin.Size = New System.Drawing.Size(170, 26)
        Me.btnJin.Text = "진료실 공통서식 일괄부여"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(534, 7)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 26)
        Me.btnClose.Text = "종 료"
        '
        'grdUsers
        '
        Me.grdUsers.AllowUserToAddRows = False
        Me.grdUsers.AllowUserToDeleteRows = False
        Me.grdUsers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colChk, Me.colId, Me.colName, Me.colBu})
        Me.grdUsers.Dock = System.Windows.Forms.DockStyle.Left
        Me.grdUsers.Name = "grdUsers"
        Me.grdUsers.Size = New System.Drawing.Size(380, 600)
        Me.colChk.HeaderText = "선택"
        Me.colChk.Width = 40
        Me.colId.HeaderText = "사용자ID"
        Me.colId.ReadOnly = True
        Me.colId.Width = 100
        Me.colName.HeaderText = "사용자이름"
        Me.colName.ReadOnly = True
        Me.colName.Width = 90
        Me.colBu.HeaderText = "부서"
        Me.colBu.ReadOnly = True
        Me.colBu.Width = 100
        '
        'tabAuth
        '
        Me.tabAuth.Controls.Add(Me.Tab서식권한)
        Me.tabAuth.Controls.Add(Me.Tab제증명권한)
        Me.tabAuth.Controls.Add(Me.Tab공통서식권한)
        Me.tabAuth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAuth.Name = "tabAuth"
        '
        'Tab서식권한
        '
        Me.Tab서식권한.Controls.Add(Me.User서식1)
        Me.Tab서식권한.Name = "Tab서식권한"
        Me.Tab서식권한.Text = "서식권한"
        Me.User서식1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.User서식1.Name = "User서식1"
        '
        'Tab제증명권한
        '
        Me.Tab제증명권한.Controls.Add(Me.User제증명관리1)
        Me.Tab제증명권한.Name = "Tab제증명권한"
        Me.Tab제증명권한.Text = "제증명권한"
        Me.User제증명관리1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.User제증명관리1.Name = "User제증명관리1"
        Me.User제증명관리1.ReMove = True
        '
        'Tab공통서식권한
        '
        Me.Tab공통서식권한.Controls.Add(Me.User공통서식관리1)
        Me.Tab공통서식권한.Name = "Tab공통서식권한"
        Me.Tab공통서식권한.Text = "공통서식권한"
        Me.User공통서식관리1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.User공통서식관리1.Name = "User공통서식관리1"
        Me.User공통서식관리1.ReMove = True
        '
        'User서식조회1
        '
        Me.User서식조회1.Dock = System.Windows.Forms.DockStyle.Right
        Me.User서식조회1.Name = "User서식조회1"
        Me.User서식조회1.Size = New System.Drawing.Size(420, 600)
        '
        'frmUserBatchAuth
        '
        Me.ClientSize = New System.Drawing.Size(1200, 640)
        Me.Controls.Add(Me.tabAuth)
        Me.Controls.Add(Me.User서식조회1)
        Me.Controls.Add(Me.grdUsers)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmUserBatchAuth"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "권한일괄"
        Me.Panel1.ResumeLayout(False)
        CType(Me.grdUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAuth.ResumeLayout(False)
        Me.Tab서식권한.ResumeLayout(False)
        Me.Tab제증명권한.ResumeLayout(False)
        Me.Tab공통서식권한.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnGrant As System.Windows.Forms.Button
    Friend WithEvents btnRevoke As System.Windows.Forms.Button
    Friend WithEvents btnRevokeAll As System.Windows.Forms.Button
    Friend WithEvents btnJin As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grdUsers As System.Windows.Forms.DataGridView
    Friend WithEvents colChk As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tabAuth As System.Windows.Forms.TabControl
    Friend WithEvents Tab서식권한 As System.Windows.Forms.TabPage
    Friend WithEvents User서식1 As elveNix.User서식
    Friend WithEvents Tab제증명권한 As System.Windows.Forms.TabPage
    Friend WithEvents User제증명관리1 As elveNix.User제증명관리
    Friend WithEvents Tab공통서식권한 As System.Windows.Forms.TabPage
    Friend WithEvents User공통서식관리1 As elveNix.User공통서식관리
    Friend WithEvents User서식조회1 As elveNix.User서식조회
End Class
