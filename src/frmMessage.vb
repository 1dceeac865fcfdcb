' Designer-generated part of a DotNetBar OfficeForm that declares its DotNetBar, DevExpress and
' WinForms controls, some per-form state fields and a native timer import. Dispose releases the
' designer's component container before the base form cleans up.
Imports DevComponents.DotNetBar
Imports pelnodexCalculateStructure
Imports pelnodexModels
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMessage
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' Components are released only on the explicit-dispose path, not from the finalizer,
            ' and the Nothing check covers a form with no container.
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
    ''' WithEvents lets procedures with Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents tabGubun As DevComponents.DotNetBar.TabStrip
    Friend WithEvents tabiId As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem7 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents cc부서항목 As pelnodexControls.ComboCheckList
    Friend WithEvents BtnDeliver As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents ctmsReply As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 쪽지전송 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StackPanel4 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSearchText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents StackPanel3 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel2 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents 쪽지복사하기 As System.Windows.Forms.ToolStripMenuItem

    Private RunningIdx As Integer
    Public UserID As String
    ''' <summary>
    ''' Dim at class level makes these fields Private.
    ''' </summary>
    Dim UserBu As String
    Dim UserPart As String

    Private _gubun As String
    Private _isSongsin As Boolean

    ''' <summary>
    ''' Returns milliseconds since Windows started as an unsigned 32-bit value, which wraps after
    ''' about 49.7 days.
    ''' </summary>
    Private Declare Function timeGetTime Lib "winmm.dll" () As UInteger
End Class
