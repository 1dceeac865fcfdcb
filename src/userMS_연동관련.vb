' Declares the designer half of a partial UserControl class that implements IMasterSetting. It
' holds the control's spreadsheet, combo boxes, check boxes, text inputs, panels and context menus
' as WithEvents fields, plus two string constants and one string field. Disposal frees the
' designer's component container before the base control cleans up.
Imports FarPoint.Win.Spread
Imports System.Data.OleDb
Imports FarPoint.Win


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class userMS_연동관련
    Inherits System.Windows.Forms.UserControl
    Implements IMasterSetting

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose still runs even if releasing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True). The container
            ' stays Nothing when no component was registered with it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbPDSSaup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The spreadsheet and its sheet view are separate fields so code can reach the sheet's cells
    ''' directly.
    ''' </summary>
    Friend WithEvents sprPDS As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprPDS_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPDSCertified2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CMSpds As ContextMenuStrip
    ''' <summary>
    ''' Because it is declared WithEvents, a Handles clause can bind to this menu item's Click
    ''' event.
    ''' </summary>
    Friend WithEvents 해당사업자연동삭제ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents chkPDStest As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbPDSComName As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chk출생통보연동 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSocketDaemon As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chkNoUse As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtPDSip As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPDSMyCom As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkUseTClick As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNotAI As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk진료의뢰회송시범사업 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnl진료정보교류사업 As Panel
    Friend WithEvents chk상종구조전환사업참여 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlCsMedi As Panel
    Friend WithEvents txtCsMediKey As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' Const members are implicitly Shared, so every instance sees the same fixed value.
    ''' </summary>
    Const GUBUN As String = "meditong"
    Const SOCKET_DAEMON As String = "socketDaemon"

    ''' <summary>
    ''' A Dim at class level is a private instance field. It stays Nothing until assigned.
    ''' </summary>
    Dim PdsDelcode As String
End Class
