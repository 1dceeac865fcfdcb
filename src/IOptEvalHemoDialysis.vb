' Declares the view contract for a hemodialysis form. It has read-only Saup and Year, writable
' string counts, a hookup for the controller, a call that displays one record, and a setup call.
Imports pelnodexModels.Cs2002
Public Interface IOptEvalHemoDialysis

    ''' <summary>
    ''' Saup and Year have no setter here, so the controller can read them from the view but never
    ''' assign them.
    ''' </summary>
    ReadOnly Property Saup As String
    ReadOnly Property Year As String
    Property DocCount As String
    Property DocInDay As String
    Property DocWorkDay As String
    Property OnlyDocCount As String
    Property OnlyDocInDay As String
    Property NurCount As String
    Property NurInDay As String
    Property NurWorkDay As String
    Property LongNurCount As String
    Property NurLongInDay As String
    Property 총투석건수 As String
    Property 총투석인원수 As String

    Sub SetController(HemoDialysisController As OptEvalHemoDialysisController)
    Sub DisplayHemoDialtsisSpread(hdR As HemoDialysisRecord)
    ''' <summary>
    ''' FirstSetting declares no return type, so it returns Object.
    ''' </summary>
    Function FirstSetting(saup As String, year As String)
End Interface
