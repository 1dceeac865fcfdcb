' Declares the controls of a Fluent-design form: panels, buttons, a month picker, a combo box, a
' progress bar, count text boxes, a check box and a Spread grid, plus a few fields shared by the
' class. The constructor builds the controls through InitializeComponent. Dispose releases the
' components container before the base form cleans up. Because the class is Partial, other parts
' of it can use these fields directly.
Imports elveNix.modNhicBigupStructure
Imports pelnodexCalculateStructure
Imports pelnodexCalculateStructure.modStructure
Imports pelnodexControls
Imports pelnodexControls.ucControl
Imports pelnodexModels
Imports pelnodexVarSetup.clsVarSetup
Imports DevExpress.XtraGrid
Imports GrapeCity.Spreadsheet
Imports MySql.Data.MySqlClient
Imports elveNix.modCodeManager
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNhicBigupUpload
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses in this class attach to these controls' events.
    ''' Friend keeps the controls reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlSelect As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlCenter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMatch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtErrorCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblErrorCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSeek As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtpYm As DateTimePicker
    Friend WithEvents lblYmd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSaup As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The grid comes from FarPoint Spread, and sprList_Sheet1 below is its sheet view. Code that
    ''' fills rows should go through that sheet.
    ''' </summary>
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents cmbSaup As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Bar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents btnError As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEtc As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents mnuEtcMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents mnuEtc1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuEtc2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents txtCodeCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCodeCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents chkReMapping As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' The field is Public and is not assigned here, so a caller may set it after constructing the
    ''' form.
    ''' </summary>
    Public busrR As userRecord

    ''' <summary>
    ''' These fields are not initialized here, so errorLoading starts False and errorTable starts as
    ''' Nothing.
    ''' </summary>
    Private errorTable As String
    Private errorLoading As Boolean
    Private nlogR As nhicBigupLogRecord

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents fields hold live controls before
    ''' anything touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only when disposing is True, meaning Dispose was called
            ' explicitly. It is skipped when components is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form dispose even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
