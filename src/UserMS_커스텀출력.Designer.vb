<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserMS_커스텀출력
    Inherits System.Windows.Forms.UserControl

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
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.lblInfo = New System.Windows.Forms.Label()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.cmbGubun = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.pnlBarcodeSize = New DevExpress.Utils.Layout.StackPanel()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.cmbBarcodeSize = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
		Me.optIb = New System.Windows.Forms.RadioButton()
		Me.optWe = New System.Windows.Forms.RadioButton()
		Me.prtSetting = New elveNix.CustomPrintSetting()
		Me.btnSetInit = New System.Windows.Forms.Button()
		Me.GroupBox1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StackPanel1.SuspendLayout()
		CType(Me.pnlBarcodeSize, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlBarcodeSize.SuspendLayout()
		CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StackPanel2.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.btnSetInit)
		Me.GroupBox1.Controls.Add(Me.lblInfo)
		Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.GroupBox1.Location = New System.Drawing.Point(0, 320)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(798, 70)
		Me.GroupBox1.TabIndex = 2
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "안내"
		'
		'lblInfo
		'
		Me.lblInfo.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblInfo.Location = New System.Drawing.Point(3, 17)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.Size = New System.Drawing.Size(792, 50)
		Me.lblInfo.TabIndex = 0
		Me.lblInfo.Text = " ▣ 추천 좌표 범위 => X 좌표 : 0 ~ 270(값이 작을 수록 좌측에 출력)     Y 좌표 : " &
	"0 ~ 20 (값이 낮을 수록 하단에 출력)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
	" ▣ 연두색 위치에 Insert 혹은 Delete 키를 눌러 추가라인 생성 가능"
		Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.StackPanel1)
		Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel1.Location = New System.Drawing.Point(0, 0)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(798, 28)
		Me.Panel1.TabIndex = 3
		'
		'StackPanel1
		'
		Me.StackPanel1.Controls.Add(Me.Label2)
		Me.StackPanel1.Controls.Add(Me.cmbGubun)
		Me.StackPanel1.Controls.Add(Me.pnlBarcodeSize)
		Me.StackPanel1.Controls.Add(Me.StackPanel2)
		Me.StackPanel1.Dock = System.Windows.Forms.DockStyle.Left
		Me.StackPanel1.Location = New System.Drawing.Point(0, 0)
		Me.StackPanel1.Name = "StackPanel1"
		Me.StackPanel1.Size = New System.Drawing.Size(475, 28)
		Me.StackPanel1.TabIndex = 4
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(3, 7)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(27, 14)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "구분"
		'
		'cmbGubun
		'
		Me.cmbGubun.DisplayMember = "Text"
		Me.cmbGubun.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
		Me.cmbGubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbGubun.FormattingEnabled = True
		Me.cmbGubun.ItemHeight = 17
		Me.cmbGubun.Location = New System.Drawing.Point(36, 2)
		Me.cmbGubun.Name = "cmbGubun"
		Me.cmbGubun.Size = New System.Drawing.Size(121, 23)
		Me.cmbGubun.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
		Me.cmbGubun.TabIndex = 0
		'
		'pnlBarcodeSize
		'
		Me.pnlBarcodeSize.Controls.Add(Me.Label3)
		Me.pnlBarcodeSize.Controls.Add(Me.cmbBarcodeSize)
		Me.pnlBarcodeSize.Location = New System.Drawing.Point(163, 2)
		Me.pnlBarcodeSize.Name = "pnlBarcodeSize"
		Me.pnlBarcodeSize.Size = New System.Drawing.Size(163, 24)
		Me.pnlBarcodeSize.TabIndex = 6
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(3, 5)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(47, 14)
		Me.Label3.TabIndex = 7
		Me.Label3.Text = "용지크기"
		'
		'cmbBarcodeSize
		'
		Me.cmbBarcodeSize.DisplayMember = "Text"
		Me.cmbBarcodeSize.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
		Me.cmbBarcodeSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbBarcodeSize.FormattingEnabled = True
		Me.cmbBarcodeSize.ItemHeight = 17
		Me.cmbBarcodeSize.Location = New System.Drawing.Point(56, 0)
		Me.cmbBarcodeSize.Name = "cmbBarcodeSize"
		Me.cmbBarcodeSize.Size = New System.Drawing.Size(104, 23)
		Me.pnlBarcodeSize.SetStretched(Me.cmbBarcodeSize, True)
		Me.cmbBarcodeSize.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
		Me.cmbBarcodeSize.TabIndex = 6
		'
		'StackPanel2
		'
		Me.StackPanel2.Controls.Add(Me.optIb)
		Me.StackPanel2.Controls.Add(Me.optWe)
		Me.StackPanel2.Location = New System.Drawing.Point(332, 2)
		Me.StackPanel2.Name = "StackPanel2"
		Me.StackPanel2.Size = New System.Drawing.Size(101, 24)
		Me.StackPanel2.TabIndex = 5
		'
		'optIb
		'
		Me.optIb.AutoSize = True
		Me.optIb.Checked = True
		Me.optIb.Location = New System.Drawing.Point(3, 3)
		Me.optIb.Name = "optIb"
		Me.optIb.Size = New System.Drawing.Size(45, 18)
		Me.optIb.TabIndex = 2
		Me.optIb.TabStop = True
		Me.optIb.Text = "입원"
		Me.optIb.UseVisualStyleBackColor = True
		'
		'optWe
		'
		Me.optWe.AutoSize = True
		Me.optWe.Location = New System.Drawing.Point(54, 3)
		Me.optWe.Name = "optWe"
		Me.optWe.Size = New System.Drawing.Size(45, 18)
		Me.optWe.TabIndex = 3
		Me.optWe.Text = "외래"
		Me.optWe.UseVisualStyleBackColor = True
		'
		'prtSetting
		'
		Me.prtSetting.Dock = System.Windows.Forms.DockStyle.Fill
		Me.prtSetting.Location = New System.Drawing.Point(0, 28)
		Me.prtSetting.Name = "prtSetting"
		Me.prtSetting.Size = New System.Drawing.Size(798, 292)
		Me.prtSetting.TabIndex = 4
		'
		'btnSetInit
		'
		Me.btnSetInit.Location = New System.Drawing.Point(6, 23)
		Me.btnSetInit.Name = "btnSetInit"
		Me.btnSetInit.Size = New System.Drawing.Size(151, 39)
		Me.btnSetInit.TabIndex = 1
		Me.btnSetInit.Text = "초기값 적용"
		Me.btnSetInit.UseVisualStyleBackColor = True
		'
		'UserMS_네임밴드
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.Controls.Add(Me.prtSetting)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.GroupBox1)
		Me.Name = "UserMS_네임밴드"
		Me.Size = New System.Drawing.Size(798, 390)
		Me.GroupBox1.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.StackPanel1.ResumeLayout(False)
		Me.StackPanel1.PerformLayout()
		CType(Me.pnlBarcodeSize, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlBarcodeSize.ResumeLayout(False)
		Me.pnlBarcodeSize.PerformLayout()
		CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.StackPanel2.ResumeLayout(False)
		Me.StackPanel2.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents GroupBox1 As GroupBox
	Friend WithEvents lblInfo As Label
	Friend WithEvents Panel1 As Panel
	Friend WithEvents optWe As RadioButton
	Friend WithEvents optIb As RadioButton
	Friend WithEvents Label2 As Label
	Friend WithEvents cmbGubun As DevComponents.DotNetBar.Controls.ComboBoxEx
	Friend WithEvents prtSetting As CustomPrintSetting
	Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
	Friend WithEvents pnlBarcodeSize As DevExpress.Utils.Layout.StackPanel
	Friend WithEvents Label3 As Label
	Friend WithEvents cmbBarcodeSize As DevComponents.DotNetBar.Controls.ComboBoxEx
	Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
	Friend WithEvents btnSetInit As Button
End Class
