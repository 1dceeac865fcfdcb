''' <summary>
''' The send view: it takes a controller, has editable message and recipient text, and shows a
''' message to the user.
''' </summary>
Public Interface ISend
    Sub SetController(controller As SendController)
    Property NewMessage As String
    Property Reciever As String
    Sub ShowMessage(v As String)
End Interface
