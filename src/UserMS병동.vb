Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports FarPoint.Win.Spread
Imports pelnodexCalculateStructure
Imports pelnodexModels
Imports pelnodexVarSetup
Imports System.ComponentModel
Imports System.Collections.Concurrent

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UserMS병동
    Inherits System.Windows.Forms.UserControl
    Implements IMasterSetting

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dispose can be reached both from an explicit call, with disposing True, and from the
        ' finalizer, with disposing False; the Try block wraps only the optional managed cleanup.
        Try
            ' The components field stays Nothing when the designer placed no non-visual
            ' components, so it is checked first. When disposing is False, this is the finalizer
            ' path and managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes each component that was added to it, such as
                ' non-visual designer components; child controls in the Controls collection are
                ' not in this container and are disposed by the base call instead.
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so the base control still frees its handle and child controls
            ' even if disposing the components container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each control field is declared WithEvents, so a method with a Handles clause for it is
    ''' attached when the field is assigned and detached when the field is replaced or set to
    ''' Nothing; renaming a field therefore means renaming it in those Handles clauses too. Friend
    ''' scope lets other code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents chkDOS출력시시간표시안함 As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' The DevExpress types are written with their full namespace because the file imports no
    ''' DevExpress namespace.
    ''' </summary>
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel6 As Panel
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel7 As Panel
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextInjecter1 As TextInjecter
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TextView1 As TextView
    Friend WithEvents chk상병출력여부 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk병동_수분섭취량포함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk병동_sortTime As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk병동_dietcc As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Chk입원처방전출력 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk병동_DietType As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' The color picker, text box and label fields come in sets that share a numeric suffix, from
    ''' 10 down to 7, one set per number.
    ''' </summary>
    Friend WithEvents cpPState10 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents txtPState10 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label10 As Label
    Friend WithEvents cpPState9 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents txtPState9 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label9 As Label
    Friend WithEvents cpPState8 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents txtPState8 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label8 As Label
    Friend WithEvents cpPState7 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents txtPState7 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label7 As Label
    Friend WithEvents chk용법액팅기본시간 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chk복약안내문에지참약포함 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel4 As Panel
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The sheet is kept in its own field so code can address it without going through the spread;
    ''' a SheetView shows its rows only once it is part of an FpSpread's Sheets collection.
    ''' </summary>
    Friend WithEvents sprVital As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprVital_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents chk투약바코드생년월일제외 As DevComponents.DotNetBar.Controls.CheckBoxX

End Class
