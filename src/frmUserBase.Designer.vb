<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUserBase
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
        Me.lblBu = New System.Windows.Forms.Label()
        Me.cmbBu = New System.Windows.Forms.ComboBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tabAuth = New System.Windows.Forms.TabControl()
        Me.Tab일반권한 = New System.Windows.Forms.TabPage()
        Me.grdProgram = New System.Windows.Forms.DataGridView()
        Me.colProgram = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAll = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colInsert = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colUpdate = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colDelete = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colPrint = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab서식권한 = New System.Windows.Forms.TabPage()
        Me.User서식1 = New elveNix.User서식()
        Me.Tab제증명권한 = New System.Windows.Forms.TabPage()
        Me.User제증명관리1 = New elveNix.User제증명관리()
        Me.Tab공통서식권한 = New System.Windows.Forms.TabPage()
        Me.User공통서식관리1 = New elveNix.User공통서식관리()
        Me.User서식조회1 = New elveNix.User서식조회()
        Me.Panel1.SuspendLayout()
        Me.tabAuth.SuspendLayout()
        Me.Tab일반권한.SuspendLayout()
        CType(Me.grdProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab서식권한.SuspendLayout()
        Me.Tab제증명권한.SuspendLayout()
        Me.Tab공통서식권한.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblBu)
        Me.Panel1.Controls.Add(Me.cmbBu)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 40)
        '
        'lblBu
        '
        Me.lblBu.Location = New System.Drawing.Point(10, 12)
        Me.lblBu.Name = "lblBu"
        Me.lblBu.Size = New System.Drawing.Size(40, 18)
        Me.lblBu.Text = "부서"
        '
        'cmbBu
        '
        Me.cmbBu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBu.Location = New System.Drawing.Point(52, 8)
        Me.cmbBu.Name = "cmbBu"
        Me.cmbBu.Size = New System.Drawing.Size(200, 23)
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(270, 7)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 26)
        Me.btnSave.Text = "저 장"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(356, 7)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 26)
        Me.btnClose.Text = "종 료"
        '
        'tabAuth
        '
        Me.tabAuth.Controls.Add(Me.Tab일반권한)
        Me.tabAuth.Controls.Add(Me.Tab서식권한)
        Me.tabAuth.Controls.Add(Me.Tab제증명권한)
        Me.tabAuth.Controls.Add(Me.Tab공통서식권한)
        Me.tabAuth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAuth.Name = "tabAuth"
        '
        'Tab일반권한
        '
        Me.Tab일반권한.Controls.Add(Me.grdProgram)
        Me.Tab일반권한.Name = "Tab일반권한"
        Me.Tab일반권한.Text = "일반권한"
        '
        'grdProgram
        '
        Me.grdProgram.AllowUserToAddRows = False
        Me.grdProgram.AllowUserToDeleteRows = False
        Me.grdProgram.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colProgram, Me.colAll, Me.colSelect, Me.colInsert, Me.colUpdate, Me.colDelete, Me.colPrint, Me.colCode})
        Me.grdProgram.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdProgram.Name = "grdProgram"
        Me.colProgram.HeaderText = "프로그램"
        Me.colProgram.ReadOnly = True
        Me.colProgram.Width = 240
        Me.colAll.HeaderText = "전체"
        Me.colAll.Width = 50
        Me.colSelect.HeaderText = "조회"
        Me.colSelect.Width = 50
        Me.colInsert.HeaderText = "입력"
        Me.colInsert.Width = 50
        Me.colUpdate.HeaderText = "수정"
        Me.colUpdate.Width = 50
        Me.colDelete.HeaderText = "삭제"
        Me.colDelete.Width = 50
        Me.colPrint.HeaderText = "인쇄"
        Me.colPrint.Width = 50
        Me.colCode.HeaderText = "프로그램코드"
        Me.colCode.ReadOnly = True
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
        'frmUserBase
        '
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.tabAuth)
        Me.Controls.Add(Me.User서식조회1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmUserBase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "부서별 기본권한"
        Me.Panel1.ResumeLayout(False)
        Me.tabAuth.ResumeLayout(False)
        Me.Tab일반권한.ResumeLayout(False)
        CType(Me.grdProgram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab서식권한.ResumeLayout(False)
        Me.Tab제증명권한.ResumeLayout(False)
        Me.Tab공통서식권한.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblBu As System.Windows.Forms.Label
    Friend WithEvents cmbBu As System.Windows.Forms.ComboBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents tabAuth As System.Windows.Forms.TabControl
    Friend WithEvents Tab일반권한 As System.Windows.Forms.TabPage
    Friend WithEvents grdProgram As System.Windows.Forms.DataGridView
    Friend WithEvents colProgram As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAll As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colInsert As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colUpdate As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colDelete As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colPrint As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tab서식권한 As System.Windows.Forms.TabPage
    Friend WithEvents User서식1 As elveNix.User서식
    Friend WithEvents Tab제증명권한 As System.Windows.Forms.TabPage
    Friend WithEvents User제증명관리1 As elveNix.User제증명관리
    Friend WithEvents Tab공통서식권한 As System.Windows.Forms.TabPage
    Friend WithEvents User공통서식관리1 As elveNix.User공통서식관리
    Friend WithEvents User서식조회1 As elveNix.User서식조회
End Class
