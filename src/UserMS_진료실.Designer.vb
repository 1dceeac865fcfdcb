<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMS_진료실
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IMasterSetting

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

    Friend WithEvents spr진료실_구분 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr진료실_구분_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents iiPRNEndDay As DevComponents.Editors.IntegerInput
    Friend WithEvents chk진료실_통계메뉴사용 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmbFCJinchal As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPLAN As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPI As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPHx As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSHx As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCC As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFHx As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtROS As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chk진료실_과거력명칭그대로 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk진료실_이전입원으로저장 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk달력색상표시 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk원내체크해제 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk타과선택 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk환자수표시안함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk산정특례특정기호X As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chk지원실처리여부체크안함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk묶음중지약수가알림 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk달력색상항상표시 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkNoMsg_정맥수액 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk진료실입원전체탭전체환자조회 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk과거력반복총투유지 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk입원구분격리 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk외래원내체크 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk재저장시접수현재시간 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk외래완료내원사유표시안함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents chk지시오더종류없이저장 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ceConsult As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk고혈압당뇨병 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBase1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbBase2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents TextView1 As TextView
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk소아과신장 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmb소아과신장 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chk소아과머리둘레 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk소아과체중 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmb소아과머리둘레 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmb소아과체중 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lb머리둘레 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lb체중 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lb신장 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chk다른부서저장체크 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk진료실_과거력스프레드 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk진료실_영아나이표시 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ChkListBox As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnUp As Button
    Friend WithEvents btnDown As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents txtDIAG As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label3 As Label
    Friend WithEvents txtLAB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label2 As Label
    Friend WithEvents txtSE As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As Label
    Friend WithEvents chkAllUse As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk전체증상제외 As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
