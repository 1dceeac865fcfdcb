' Declares the view contract for a lab result form. The controller reads chart, lab name and the
' returned value from the view, asks it to set itself up for a lab, and inserts records into its
' spreadsheet or reads them back.
Imports pelnodexModels.Cs2002
Imports DevExpress.XtraEditors
Public Interface IfrmOptEvalHemoResult
    ReadOnly Property Saup As String
    ReadOnly Property Year As String
    ReadOnly Property Chart As String
    ReadOnly Property Weibgu As String
    ReadOnly Property LabName As String
    ReadOnly Property ReturnValue As String
    Sub SetController(optEvalHemoResultController As OptEvalHemoResultController)
    Sub CmdOk_Click()
    Sub BaseSetting(labName As String)
    Sub SpreadSetting(labName As String)
    ''' <summary>
    ''' Svymd is passed ByRef, so the view can change the caller's variable.
    ''' </summary>
    Sub LabResultInsert(lrR As LabResultRecord, labName As String, ByRef Svymd As String, firstInsert As Boolean, secondInsert As Boolean)
    ''' <summary>
    ''' If sCol is left out, it defaults to column 0.
    ''' </summary>
    Sub SpreadInsert(lrR As LabResultRecord, Row As Integer, Optional sCol As Integer = 0)
    Function spreadToType(Row As Integer) As LabResultRecord
    Function FirstSetting() As Boolean
End Interface
