' Declares the view contract for a hemodialysis patient form. After SetController, the controller
' drives loading, filling combos, displaying records, inserting rows into the spreadsheet, and
' clearing. It reads Saup, Year, Jinchal, Index, Weibgu and Chart from the view.
Imports pelnodexModels.Cs2002

Public Interface IfrmOptEvalHemoPatient
    Property Saup As String
    Property Year As String
    Property Jinchal As String
    ''' <summary>
    ''' Index, Weibgu and Chart are read-only strings, so the controller can read them but not set
    ''' them.
    ''' </summary>
    ReadOnly Property Index As String
    ReadOnly Property Weibgu As String
    ReadOnly Property Chart As String
    Sub SetController(HemoPatientController As OptEvalHemoPatientController)
    Sub HemoTargetLoad(Saup As String, Year As String, Weibgu As String)
    Sub SkComboSet(cmbObj As DevExpress.XtraEditors.ComboBoxEdit)
    Sub hdlDisplay(ohdlR As HemoDialysisListRecord)
    Sub listSpreadInsert(otcR As targerChartRecord, Row As Integer)
    ''' <summary>
    ''' HemoCountSetting takes an array of lab results, while LabResultSetting takes a List.
    ''' </summary>
    Sub HemoCountSetting(lrR() As LabResultRecord, labName As String)
    Sub LabResultSetting(labName As String, lrList As List(Of LabResultRecord))
    Sub HemoListLoad(otcR As List(Of targerChartRecord))
    Sub ClearCmbBox()
    Sub ClearRadio()
    Sub ClearText()
    Sub Raidostatus()
    Sub ChangeControl검사월()
    Sub CmbSkcodecomboset()
    Sub ChangeYearForSpreads()
    Sub ChangeControlGroup()
    Sub Clear()
    ''' <summary>
    ''' FirstSetting returns String here, unlike the Object-returning FirstSetting on the other
    ''' hemodialysis views.
    ''' </summary>
    Function FirstSetting(saup As String, year As String) As String
    Function HdlRecordSetting(ohdlR As HemoDialysisListRecord) As Boolean
    Function chkDisType() As List(Of DevExpress.XtraEditors.CheckEdit)
    Function spreadRowRead(sv As FarPoint.Win.Spread.SheetView, Row As Integer) As targerChartRecord
    ''' <summary>
    ''' If startIndex is left out, the search starts from 1.
    ''' </summary>
    Function optionIndexSeek(optName As String, Optional startIndex As Integer = 1) As String
End Interface
