' Designer-side part of a form that declares its panels, buttons, labels, progress bars, a Spread
' grid, date pickers, combo boxes and check boxes, plus a few instance fields. The constructor
' builds the controls through InitializeComponent, and Dispose later releases the designer
' component container before base disposal. All controls are WithEvents fields, so handlers
' declared with Handles clauses on this class attach to whatever instance each field holds.
Imports pelnodexCalculateStructure.clsStructureDef
Imports pelnodexControls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNhicCostSurvey
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing True), and
            ' only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new object to a WithEvents field moves its Handles-bound handlers from the old
    ''' object to the new one.
    ''' </summary>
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
    Friend WithEvents sprNhicList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtpSym As DateTimePicker
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbHosp As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbSaup As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtpEym As DateTimePicker
    Friend WithEvents lblTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents optFile As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optExcel As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optPaper As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtChart As TextBox
    Friend WithEvents CheckBoxItem1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents GalleryContainer1 As DevComponents.DotNetBar.GalleryContainer

    Public busrR As pelnodexVarSetup.clsVarSetup.userRecord
    Dim nhicTable As String = ""
    Dim nhicCodeTable As String = ""

    ''' <summary>
    ''' InitializeComponent runs first, so the control fields are created before any other code on
    ''' the form reads them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
