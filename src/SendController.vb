' Drives the send view. The constructor hands itself to the view, then writes the recipient
' display text, then quotes the original message below it. On reply, the controller checks that
' the message is not blank, saves it through MeRepository, and closes the view.
Imports pelnodexModCommon
Public Class SendController
    Private ReadOnly _view As ISend
    Private ReadOnly _mUsrR As pelnodexVarSetup.clsVarSetup.userRecord
    Private ReadOnly _sendType As SendType
    Private ReadOnly _reciever As String

    ''' <summary>
    ''' A null, empty or whitespace-only message shows a warning and blocks saving.
    ''' </summary>
    Private Function IsValidSend() As Boolean

        If String.IsNullOrWhiteSpace(_view.NewMessage) Then
            _view.ShowMessage("전송할 내용을 입력하세요.!!")
            Return False
        End If
        Return True
    End Function

    Private Sub SetOriginalMessage(originalMessage As String)
        If Not String.IsNullOrWhiteSpace(originalMessage) Then
            ' Uses the recipient text already on the view, so it must run after SetReciever. It
            ' puts two blank lines first so the reply is typed above the quote.
            _view.NewMessage = String.Format(vbCrLf & vbCrLf & "-----Original Message-----" & vbCrLf & "From: {0}" & vbCrLf & vbCrLf & "{1}", _view.Reciever, originalMessage)
        End If
    End Sub

    Private Sub SetReciever(reciever As String)
        ' For SendType.Id, the user name is looked up and appended, so "abc" is shown as "abc
        ' (name)". For Computer, only the raw value is shown.
        _view.Reciever = reciever & If(_sendType = SendType.Id, " (" & MemberData.GetModel(reciever, "user_name", Nothing).name & ")", "")
    End Sub
    Public Sub New(view As ISend, mUsrR As pelnodexVarSetup.clsVarSetup.userRecord, sendType As SendType, reciever As String, originalMessage As String)
        _view = view
        _mUsrR = mUsrR
        _sendType = sendType
        _reciever = reciever
        ' The controller is handed over before any text is set, so the view already holds it when
        ' it is filled.
        view.SetController(Me)
        SetReciever(reciever)
        SetOriginalMessage(originalMessage)
    End Sub

    Friend Sub OnPeplyClick()
        If IsValidSend() Then
            Dim repo = New MeRepository()
            ' Saves the raw recipient held in _reciever, not the decorated text shown on the view.
            repo.Save(_sendType, _mUsrR.ID, _reciever, _view.NewMessage)
            ' The view must also be a Form, or this cast throws InvalidCastException.
            CType(_view, Form).Close()
        End If
    End Sub
End Class
