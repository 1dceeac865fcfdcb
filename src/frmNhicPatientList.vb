' Declares the controls of a DotNetBar OfficeForm: a top strip with a title, three output-option
' check boxes and command buttons, a second strip with two date pickers, a combo box and check
' boxes, and a tab control holding two Spread grids, plus a progress bar. The public login record
' holds the signed-in user for other code to read, and Dispose releases the component container
' before the base form.
Imports pelnodexVarSetup.clsVarSetup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmNhicPatientList
    Inherits DevComponents.DotNetBar.OfficeForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents optFile As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optExcel As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optPaper As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents cmdExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdSeek As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdSetting As DevComponents.DotNetBar.ButtonX
    Friend WithEvents pnlTopSecond As DevComponents.DotNetBar.PanelEx
    Friend WithEvents dtpEym As DateTimePicker
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtpSym As DateTimePicker
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbSaup As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents chkSecondDay As CheckBox
    Friend WithEvents pnlweip As DevComponents.DotNetBar.PanelEx
    Friend WithEvents OptIb As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optWe As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlMain As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlBottom As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TabControl As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents sprWeList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprWeList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents sprIbList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprIbList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ProStat As ProgressBar

    '''<summary>로그인 정보</summary>
    Public busrR As userRecord

    ''' <summary>
    ''' InitializeComponent must stay the first statement, so any setup added after it can rely on
    ''' the WithEvents fields already being assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when called from the finalizer, where managed objects must not be
            ' touched; components stays Nothing when no component needed a container, hence the
            ' check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form still releases its handle and controls even if
            ' disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
