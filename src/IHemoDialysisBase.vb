' Declares the view contract for a hemodialysis base form. The controller hands itself over
' through SetController, reads and writes the string and integer properties, and fills the view
' from a list of records with DisplayhdbRListLoad. It pulls a typed row back out with
' SpreadToType.
Imports pelnodexModels.Cs2002
Public Interface IHemoDialysisBase
    Property Saup As String
    Property Year As String
    ''' <summary>
    ''' Index and the name and code properties for doctor and nurse are read-only, so the controller
    ''' can only read them from the view.
    ''' </summary>
    ReadOnly Property Index As Integer
    Property Doctor As String
    ReadOnly Property DoctorName As String
    ReadOnly Property DoctorCode As String
    Property Nurse As String
    ReadOnly Property NurseName As String
    ReadOnly Property NurseCode As String
    Property Day As Integer
    Property WorkDay As String
    Property OnlyDay As String
    Property Day1 As String
    Property WorkDay1 As String
    Property OnlyDay1 As String
    Property EquipCount As String
    Property BEquipCount As String
    Property BCount As String
    Property Ilsu As String
    Property NightIlsu As String
    Property ErEquip1 As String
    Property ErEquip2 As String
    Property ErEquip3 As String
    Property ErEquip4 As String
    Property ErEquip5 As String
    Property Water1 As String
    Property Water2 As String
    Property Water3 As String
    Sub SetController(hemoBaseController As OptEvalHemoBaseController)
    Sub DisplayhdbRListLoad(index As Integer, ohd As List(Of Hemodialysisbase))
    ''' <summary>
    ''' FirstSetting and SpreadToType declare no return type, so they return Object and callers must
    ''' cast the result.
    ''' </summary>
    Function FirstSetting(saup As String, year As String)
    Function SpreadToType(Row As Integer)
    ''' <summary>
    ''' Hands out the combo box control itself rather than its value, so the controller can work
    ''' with its items directly.
    ''' </summary>
    Function CmbIndexbox() As DevExpress.XtraEditors.ComboBoxEdit
End Interface
