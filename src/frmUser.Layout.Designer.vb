Partial Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUser))
        '
        'XTabUser1
        '
        SerializableAppearanceObject1.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.Blue
        SerializableAppearanceObject1.Options.UseFont = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.XTabUser1.CustomHeaderButtons.AddRange(New DevExpress.XtraTab.Buttons.CustomHeaderButton() {New DevExpress.XtraTab.Buttons.CustomHeaderButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "전체기본권한적용", -1, True, True, EditorButtonImageOptions1, SerializableAppearanceObject1, "", Nothing, Nothing)})
        Me.XTabUser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XTabUser1.Enabled = False
        Me.XTabUser1.Location = New System.Drawing.Point(535, 37)
        Me.XTabUser1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.XTabUser1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XTabUser1.Name = "XTabUser1"
        Me.XTabUser1.SelectedTabPage = Me.Tab일반사항
        Me.XTabUser1.Size = New System.Drawing.Size(508, 731)
        Me.XTabUser1.TabIndex = 41
        Me.XTabUser1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.Tab일반사항, Me.Tab권한등록})
        '
        'Tab일반사항
        '
        Me.Tab일반사항.Appearance.PageClient.BackColor = System.Drawing.Color.Turquoise
        Me.Tab일반사항.Appearance.PageClient.Options.UseBackColor = True
        Me.Tab일반사항.Controls.Add(Me.Panel1)
        Me.Tab일반사항.Name = "Tab일반사항"
        Me.Tab일반사항.Size = New System.Drawing.Size(502, 702)
        Me.Tab일반사항.Text = "일반사항"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Panel1.Controls.Add(Me.pnlPreCheck)
        Me.Panel1.Controls.Add(Me.LabelX12)
        Me.Panel1.Controls.Add(Me.txtMeditongId)
        Me.Panel1.Controls.Add(Me.cmdSignClear)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Controls.Add(Me.cmdSign)
        Me.Panel1.Controls.Add(Me.LabelX15)
        Me.Panel1.Controls.Add(Me.cmdCert)
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Controls.Add(Me.imgSign)
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Controls.Add(Me.cmdChange)
        Me.Panel1.Controls.Add(Me.LabelX4)
        Me.Panel1.Controls.Add(Me.LabelX11)
        Me.Panel1.Controls.Add(Me.LabelX5)
        Me.Panel1.Controls.Add(Me.cmbBuCode)
        Me.Panel1.Controls.Add(Me.LabelX6)
        Me.Panel1.Controls.Add(Me.txtCertDN)
        Me.Panel1.Controls.Add(Me.btnSignPad)
        Me.Panel1.Controls.Add(Me.cmbSebuCode)
        Me.Panel1.Controls.Add(Me.LabelX7)
        Me.Panel1.Controls.Add(Me.txtCertId)
        Me.Panel1.Controls.Add(Me.cmbReading)
        Me.Panel1.Controls.Add(Me.cmbPart)
        Me.Panel1.Controls.Add(Me.LabelX8)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.cmbJikgub)
        Me.Panel1.Controls.Add(Me.LabelX9)
        Me.Panel1.Controls.Add(Me.txtPass)
        Me.Panel1.Controls.Add(Me.dtpYmd)
        Me.Panel1.Controls.Add(Me.dtpJungji)
        Me.Panel1.Controls.Add(Me.lblCertDN)
        Me.Panel1.Controls.Add(Me.txtUser)
        Me.Panel1.Controls.Add(Me.LabelX10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(502, 702)
        Me.Panel1.TabIndex = 42
        '
        'pnlPreCheck
        '
        Me.pnlPreCheck.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlPreCheck.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlPreCheck.Controls.Add(Me.txtPrePwd)
        Me.pnlPreCheck.Controls.Add(Me.LabelX14)
        Me.pnlPreCheck.Controls.Add(Me.txtPreID)
        Me.pnlPreCheck.Controls.Add(Me.LabelX13)
        Me.pnlPreCheck.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlPreCheck.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlPreCheck.Location = New System.Drawing.Point(0, 566)
        Me.pnlPreCheck.Name = "pnlPreCheck"
        Me.pnlPreCheck.Size = New System.Drawing.Size(502, 136)
        Me.pnlPreCheck.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlPreCheck.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlPreCheck.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlPreCheck.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlPreCheck.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlPreCheck.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlPreCheck.Style.GradientAngle = 90
        Me.pnlPreCheck.TabIndex = 41
        Me.pnlPreCheck.Visible = False
        '
        'txtPrePwd
        '
        '
        '
        '
        Me.txtPrePwd.Border.Class = "TextBoxBorder"
        Me.txtPrePwd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPrePwd.Location = New System.Drawing.Point(135, 48)
        Me.txtPrePwd.Name = "txtPrePwd"
        Me.txtPrePwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPrePwd.PreventEnterBeep = True
        Me.txtPrePwd.Size = New System.Drawing.Size(143, 22)
        Me.txtPrePwd.TabIndex = 24
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.SteelBlue
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX14.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelX14.Location = New System.Drawing.Point(17, 46)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(111, 25)
        Me.LabelX14.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX14.SymbolSize = 10.0!
        Me.LabelX14.TabIndex = 23
        Me.LabelX14.Text = " 사전점검PWD"
        '
        'txtPreID
        '
        '
        '
        '
        Me.txtPreID.Border.Class = "TextBoxBorder"
        Me.txtPreID.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPreID.Location = New System.Drawing.Point(135, 17)
        Me.txtPreID.Name = "txtPreID"
        Me.txtPreID.PreventEnterBeep = True
        Me.txtPreID.Size = New System.Drawing.Size(143, 22)
        Me.txtPreID.TabIndex = 22
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.SteelBlue
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX13.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelX13.Location = New System.Drawing.Point(17, 15)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(111, 25)
        Me.LabelX13.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX13.SymbolSize = 10.0!
        Me.LabelX13.TabIndex = 21
        Me.LabelX13.Text = " 사전점검ID"
        '
        'Tab권한등록
        '
        Me.Tab권한등록.Controls.Add(Me.XTabUser3)
        Me.Tab권한등록.Name = "Tab권한등록"
        Me.Tab권한등록.Size = New System.Drawing.Size(502, 702)
        Me.Tab권한등록.Text = "권한등록"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "아이디별"
        '
        'frmUser
        '
        Me.ClientSize = New System.Drawing.Size(1043, 768)
        Me.Controls.Add(Me.XTabUser1)
        Me.Controls.Add(Me.ExpandableSplitter1)
        Me.Controls.Add(Me.XTabUser2)
        Me.Controls.Add(Me.PanelEx5)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(2500, 1500)
        Me.Name = "frmUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "사용자관리"
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.XTabUser2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XTabUser2.ResumeLayout(False)
        Me.Tab아이디별.ResumeLayout(False)
        CType(Me.sprUserList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprUserList1_현재사용중, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprUserList1_중지, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab부서별.ResumeLayout(False)
        CType(Me.sprUserList2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprUserList2_현재사용중, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprUserList2_중지, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab서식관리.ResumeLayout(False)
        CType(Me.dtpYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpJungji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprUserAuth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprUserAuth_프로그램별, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprUserAuth_분류별, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTabUser3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XTabUser3.ResumeLayout(False)
        Me.Tab일반권한.ResumeLayout(False)
        CType(Me.sprUserAuth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SheetView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab서식권한.ResumeLayout(False)
        Me.Tab제증명권한.ResumeLayout(False)
        Me.Tab공통서식권한.ResumeLayout(False)
        CType(Me.XTabUser1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XTabUser1.ResumeLayout(False)
        Me.Tab일반사항.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlPreCheck.ResumeLayout(False)
        Me.Tab권한등록.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
