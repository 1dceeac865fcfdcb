<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUserAuthHistory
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
        Me.lblUser = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grdList = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblUser)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 40)
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(10, 12)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(400, 18)
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(420, 7)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 26)
        Me.btnClose.Text = "종 료"
        '
        'grdList
        '
        Me.grdList.AllowUserToAddRows = False
        Me.grdList.AllowUserToDeleteRows = False
        Me.grdList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdList.Name = "grdList"
        Me.grdList.ReadOnly = True
        Me.grdList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdList.ColumnCount = 13
        Me.grdList.Columns(0).HeaderText = "일시"
        Me.grdList.Columns(1).HeaderText = "권한종류"
        Me.grdList.Columns(2).HeaderText = "코드"
        Me.grdList.Columns(3).HeaderText = "프로그램/서식명"
        Me.grdList.Columns(4).HeaderText = "구분"
        Me.grdList.Columns(5).HeaderText = "전체"
        Me.grdList.Columns(6).HeaderText = "조회"
        Me.grdList.Columns(7).HeaderText = "입력"
        Me.grdList.Columns(8).HeaderText = "수정"
        Me.grdList.Columns(9).HeaderText = "삭제"
        Me.grdList.Columns(10).HeaderText = "인쇄"
        Me.grdList.Columns(11).HeaderText = "처리자"
        Me.grdList.Columns(12).HeaderText = "순번"
        '
        'frmUserAuthHistory
        '
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.grdList)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmUserAuthHistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "권한이력"
        Me.Panel1.ResumeLayout(False)
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grdList As System.Windows.Forms.DataGridView
End Class
