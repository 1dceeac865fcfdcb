' Designer-declared half of a DevExpress Fluent form implementing IHemoDialysisBase, holding its
' buttons, three Spread grids and a loading flag that it reads from its controller rather than
' storing itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOptEvalHemoBase
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements IHemoDialysisBase

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if disposing the components throws.
        Try
            ' The container is disposed only on an explicit Dispose call, and only if it was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    'FluentDesignFormContainer1

    'FluentDesignFormControl1
    Friend WithEvents Panel4 As Panel
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Each FpSpread is paired with the SheetView holding its cells.
    ''' </summary>
    Friend WithEvents sprList1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList3 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList3_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList4 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList4_Sheet1 As FarPoint.Win.Spread.SheetView

    ''' <summary>
    ''' The controller's flag: True while it fills the fields itself (HdbDisplay, HdbClear).
    ''' </summary>
    Private ReadOnly Property _isLoading As Boolean
        Get
            ' This reads the controller's field directly, so _cont must be assigned before this
            ' property is used.
            Return _cont._isLoading
        End Get
    End Property

    Private _cont As OptEvalHemoBaseController

End Class
