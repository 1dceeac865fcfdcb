' Declares the controls placed on a DevComponents OfficeForm, along with a few state fields, and
' overrides Dispose to release the designer's component container. The controls are two spread
' grids, four sheet views, three DevExpress tab controls with their pages, plus text boxes,
' labels, buttons and custom user controls. Every control field is declared WithEvents, so
' handlers in the class can bind to its events with a Handles clause. Option Strict Off permits
' late binding and implicit narrowing conversions throughout the class.
Option Strict Off
Option Explicit On

Imports FarPoint.Win.Spread
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports pelnodexModels
Imports pelnodexModDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports ConvenientLib.CTEXT2
Imports pelnodexControls.frmProgramLogRecords

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if releasing the container
        ' throws, so the form's own resources are still freed.
        Try
            ' The container is released only on an explicit Dispose; when disposing is False the
            ' call comes from the finalizer, where other managed objects may already be gone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents sprUserList2 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprUserList2_현재사용중 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprUserList2_중지 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnLoginAccList As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnDestruction As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents cmbReading As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnSignPad As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtMeditongId As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btn비밀번호변경이력 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnFixedFormAuth As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents XTabUser2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents Tab아이디별 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Tab부서별 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Tab서식관리 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XTabUser3 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents Tab일반권한 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Tab서식권한 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents User서식1 As elveNix.User서식
    Friend WithEvents Tab제증명권한 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents User제증명관리1 As elveNix.User제증명관리
    Friend WithEvents Tab공통서식권한 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents User공통서식관리1 As elveNix.User공통서식관리
    ''' <summary>
    ''' XTabUser1, XTabUser2 and XTabUser3 are separate tab controls, each owning the tab pages
    ''' declared after it.
    ''' </summary>
    Friend WithEvents XTabUser1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents Tab일반사항 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Tab권한등록 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents User서식조회1 As elveNix.User서식조회
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlPreCheck As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtPrePwd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtPreID As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprUserAuth As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SheetView1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents SheetView2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnProgramLog As DevComponents.DotNetBar.ButtonItem

    ''' <summary>
    ''' Declared Friend rather than Dim, so other types in the same assembly can read or replace
    ''' this record directly.
    ''' </summary>
    Friend _mUsrR As pelnodexVarSetup.clsVarSetup.userRecord
    ''' <summary>
    ''' These fields are not initialized here, so the flags start as False and LogAuto starts at
    ''' zero.
    ''' </summary>
    Dim newID As Boolean
    Dim isLoading As Boolean
    Public LogAuto As Double
    Dim img As Bit

End Class
