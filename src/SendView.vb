Imports pelnodexModCommon

''' <summary>
''' The reply window of the notes (FormManager.ShowReply): shows the recipient and the quoted note above which
''' the reply is written. 보내기 hands it to SendController.OnPeplyClick, which refuses an empty reply, saves it
''' through MeRepository and closes this window.
''' </summary>
Public Class SendView
    Implements ISend

    Private _controller As SendController

    Public Sub SetController(controller As SendController) Implements ISend.SetController
        _controller = controller
    End Sub

    Public Property NewMessage As String Implements ISend.NewMessage
        Get
            Return txtNeyong.Text
        End Get
        Set(value As String)
            txtNeyong.Text = value
        End Set
    End Property

    Public Property Reciever As String Implements ISend.Reciever
        Get
            Return txtReciever.Text
        End Get
        Set(value As String)
            txtReciever.Text = value
        End Set
    End Property

    Public Sub ShowMessage(v As String) Implements ISend.ShowMessage
        modCommon.Msg(v, MessageBoxButtons.OK, 1, Text)
    End Sub

    ''' <summary>The reply is typed above the quoted note.</summary>
    Private Sub SendView_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtNeyong.Focus()
        txtNeyong.SelectionStart = 0
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        _controller.OnPeplyClick()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
