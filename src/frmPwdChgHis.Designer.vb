<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPwdChgHis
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
        Me.lblId = New System.Windows.Forms.Label()
        Me.cmbId = New System.Windows.Forms.ComboBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grdList = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblId)
        Me.Panel1.Controls.Add(Me.cmbId)
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 40)
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(10, 12)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(60, 18)
        Me.lblId.Text = "사용자"
        '
        'cmbId
        '
        Me.cmbId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbId.Location = New System.Drawing.Point(72, 8)
        Me.cmbId.Name = "cmbId"
        Me.cmbId.Size = New System.Drawing.Size(220, 23)
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(300, 7)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 26)
        Me.btnSearch.Text = "조 회"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(386, 7)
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
        '
        'frmPwdChgHis
        '
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.grdList)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmPwdChgHis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "비밀번호 변경 이력"
        Me.Panel1.ResumeLayout(False)
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents cmbId As System.Windows.Forms.ComboBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grdList As System.Windows.Forms.DataGridView
End Class
