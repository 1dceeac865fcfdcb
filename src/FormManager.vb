''' <summary>
''' Creates a send view and a controller that binds itself to it, fills in the recipient and quoted
''' text, then shows the view without waiting.
''' </summary>
Public Class FormManager
    Public Shared Sub ShowReply(mUsrR As pelnodexVarSetup.clsVarSetup.userRecord, sendType As SendType, sender As String, oldMessage As String)
        Dim view As New SendView()
        'controller
        Dim controller As New SendController(view, mUsrR, sendType, sender, oldMessage)
        view.Show()
    End Sub
End Class
