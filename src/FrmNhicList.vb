' Designer-generated partial form that declares the form's controls: DotNetBar panels, buttons,
' labels, two progress bars, combo boxes, check boxes, a text box, two date pickers and a Spread
' grid with three sheet views. The constructor runs InitializeComponent, and Dispose releases the
' component container before handing off to the base form, with a public user record and two
' private strings as state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Has no initializer, so it stays Nothing until a caller assigns it.
    ''' </summary>
    Public busrR As pelnodexVarSetup.clsVarSetup.userRecord
    ''' <summary>
    ''' Starts as an empty string, so it is never Nothing before it is set.
    ''' </summary>
    Private nhicTable As String = ""
    Private nhicCodeTable As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure MyBase.Dispose still runs when disposing the components
        ' throws.
        Try
            ' The components container is released only on an explicit Dispose call, and only when
            ' it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlTopSecond As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlBottom As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlMiddle As DevComponents.DotNetBar.PanelEx
    Friend WithEvents cmdExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdStart As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdSeek As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents barMain As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents barSub As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents sprNhicList As FarPoint.Win.Spread.FpSpread
    ''' <summary>
    ''' One FpSpread owns all three sheet views declared here and below.
    ''' </summary>
    Friend WithEvents sprNhicList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtpSym As DateTimePicker
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbHosp As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbSaup As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents sprNhicList_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprNhicList_Sheet3 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtpEym As DateTimePicker
    Friend WithEvents lblTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents optFile As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optExcel As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optPaper As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtChart As TextBox
End Class
