Imports DevExpress.Utils.Layout
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userMS_EMR뷰어
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userMS_EMR뷰어))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.seWeDays = New DevExpress.XtraEditors.SpinEdit()
        Me.optWeDays = New System.Windows.Forms.RadioButton()
        Me.optViewer외래_최초내원일 = New System.Windows.Forms.RadioButton()
        Me.optViewer외래_1개월 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.StackPanel2 = New DevExpress.Utils.Layout.StackPanel()
        Me.seIbDays = New DevExpress.XtraEditors.SpinEdit()
        Me.optIbDays = New System.Windows.Forms.RadioButton()
        Me.optViewer입원_입원일 = New System.Windows.Forms.RadioButton()
        Me.optViewer입원_1개월 = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.seWeDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel2.SuspendLayout()
        CType(Me.seIbDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.StackPanel2)
        Me.Panel1.Controls.Add(Me.StackPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(2, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(370, 78)
        Me.Panel1.TabIndex = 70
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.Label16)
        Me.StackPanel1.Controls.Add(Me.optViewer외래_1개월)
        Me.StackPanel1.Controls.Add(Me.optViewer외래_최초내원일)
        Me.StackPanel1.Controls.Add(Me.optWeDays)
        Me.StackPanel1.Controls.Add(Me.seWeDays)
        Me.StackPanel1.Location = New System.Drawing.Point(12, 12)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(343, 25)
        Me.StackPanel1.TabIndex = 87
        '
        'seWeDays
        '
        Me.seWeDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seWeDays.Location = New System.Drawing.Point(263, 2)
        Me.seWeDays.Name = "seWeDays"
        Me.seWeDays.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.seWeDays.Properties.Appearance.Options.UseFont = True
        Me.seWeDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seWeDays.Properties.IsFloatValue = False
        Me.seWeDays.Properties.MaskSettings.Set("mask", "N00")
        Me.seWeDays.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.seWeDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seWeDays.Size = New System.Drawing.Size(48, 20)
        Me.seWeDays.TabIndex = 87
        '
        'optWeDays
        '
        Me.optWeDays.AutoSize = True
        Me.optWeDays.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optWeDays.Location = New System.Drawing.Point(205, 2)
        Me.optWeDays.Name = "optWeDays"
        Me.optWeDays.Size = New System.Drawing.Size(52, 21)
        Me.optWeDays.TabIndex = 4
        Me.optWeDays.Text = "일수"
        Me.optWeDays.UseVisualStyleBackColor = True
        '
        'optViewer외래_최초내원일
        '
        Me.optViewer외래_최초내원일.AutoSize = True
        Me.optViewer외래_최초내원일.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optViewer외래_최초내원일.Location = New System.Drawing.Point(108, 2)
        Me.optViewer외래_최초내원일.Name = "optViewer외래_최초내원일"
        Me.optViewer외래_최초내원일.Size = New System.Drawing.Size(91, 21)
        Me.optViewer외래_최초내원일.TabIndex = 3
        Me.optViewer외래_최초내원일.Text = "최초내원일"
        Me.optViewer외래_최초내원일.UseVisualStyleBackColor = True
        '
        'optViewer외래_1개월
        '
        Me.optViewer외래_1개월.AutoSize = True
        Me.optViewer외래_1개월.Checked = True
        Me.optViewer외래_1개월.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optViewer외래_1개월.Location = New System.Drawing.Point(43, 2)
        Me.optViewer외래_1개월.Name = "optViewer외래_1개월"
        Me.optViewer외래_1개월.Size = New System.Drawing.Size(59, 21)
        Me.optViewer외래_1개월.TabIndex = 2
        Me.optViewer외래_1개월.TabStop = True
        Me.optViewer외래_1개월.Text = "1개월"
        Me.optViewer외래_1개월.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(3, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 17)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "외래"
        '
        'StackPanel2
        '
        Me.StackPanel2.Controls.Add(Me.Label17)
        Me.StackPanel2.Controls.Add(Me.optViewer입원_1개월)
        Me.StackPanel2.Controls.Add(Me.optViewer입원_입원일)
        Me.StackPanel2.Controls.Add(Me.optIbDays)
        Me.StackPanel2.Controls.Add(Me.seIbDays)
        Me.StackPanel2.Location = New System.Drawing.Point(12, 39)
        Me.StackPanel2.Name = "StackPanel2"
        Me.StackPanel2.Size = New System.Drawing.Size(343, 25)
        Me.StackPanel2.TabIndex = 88
        '
        'seIbDays
        '
        Me.seIbDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seIbDays.Location = New System.Drawing.Point(264, 2)
        Me.seIbDays.Name = "seIbDays"
        Me.seIbDays.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.seIbDays.Properties.Appearance.Options.UseFont = True
        Me.seIbDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seIbDays.Properties.IsFloatValue = False
        Me.seIbDays.Properties.MaskSettings.Set("mask", "N00")
        Me.seIbDays.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.seIbDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seIbDays.Size = New System.Drawing.Size(48, 20)
        Me.seIbDays.TabIndex = 88
        '
        'optIbDays
        '
        Me.optIbDays.AutoSize = True
        Me.optIbDays.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optIbDays.Location = New System.Drawing.Point(206, 2)
        Me.optIbDays.Name = "optIbDays"
        Me.optIbDays.Size = New System.Drawing.Size(52, 21)
        Me.optIbDays.TabIndex = 5
        Me.optIbDays.Text = "일수"
        Me.optIbDays.UseVisualStyleBackColor = True
        '
        'optViewer입원_입원일
        '
        Me.optViewer입원_입원일.AutoSize = True
        Me.optViewer입원_입원일.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optViewer입원_입원일.Location = New System.Drawing.Point(108, 2)
        Me.optViewer입원_입원일.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.optViewer입원_입원일.Name = "optViewer입원_입원일"
        Me.optViewer입원_입원일.Size = New System.Drawing.Size(70, 21)
        Me.optViewer입원_입원일.TabIndex = 4
        Me.optViewer입원_입원일.Text = "입원일 "
        Me.optViewer입원_입원일.UseVisualStyleBackColor = True
        '
        'optViewer입원_1개월
        '
        Me.optViewer입원_1개월.AutoSize = True
        Me.optViewer입원_1개월.Checked = True
        Me.optViewer입원_1개월.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.optViewer입원_1개월.Location = New System.Drawing.Point(43, 2)
        Me.optViewer입원_1개월.Name = "optViewer입원_1개월"
        Me.optViewer입원_1개월.Size = New System.Drawing.Size(59, 21)
        Me.optViewer입원_1개월.TabIndex = 3
        Me.optViewer입원_1개월.TabStop = True
        Me.optViewer입원_1개월.Text = "1개월"
        Me.optViewer입원_1개월.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(3, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 17)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "입원"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.CaptionImageOptions.SvgImageSize = New System.Drawing.Size(15, 15)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "WXI"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(374, 109)
        Me.GroupControl1.TabIndex = 89
        Me.GroupControl1.Text = "기본조회기간 설정"
        '
        'userMS_EMR뷰어
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "userMS_EMR뷰어"
        Me.Size = New System.Drawing.Size(756, 385)
        Me.Panel1.ResumeLayout(False)
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.StackPanel1.PerformLayout()
        CType(Me.seWeDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StackPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel2.ResumeLayout(False)
        Me.StackPanel2.PerformLayout()
        CType(Me.seIbDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents StackPanel2 As StackPanel
    Friend WithEvents Label17 As Label
    Friend WithEvents optViewer입원_1개월 As RadioButton
    Friend WithEvents optViewer입원_입원일 As RadioButton
    Friend WithEvents optIbDays As RadioButton
    Friend WithEvents seIbDays As SpinEdit
    Friend WithEvents StackPanel1 As StackPanel
    Friend WithEvents Label16 As Label
    Friend WithEvents optViewer외래_1개월 As RadioButton
    Friend WithEvents optViewer외래_최초내원일 As RadioButton
    Friend WithEvents optWeDays As RadioButton
    Friend WithEvents seWeDays As SpinEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
End Class
