' Writes one outgoing message as a MeModel through MeData.Insert, stamping the current date and
' time and marking the message with chk "0".
Imports pelnodexModCommon
Public Class MeRepository
    Public Function Save(sendType As SendType, userId As String, reciever As String, sendMessage As String) As Boolean
        ' For SendType.Id the sender is the user id and gubun is "1". Otherwise the sender is the
        ' machine name and gubun is empty. The time keeps milliseconds, as in "14:05:09 123".
        MeData.Insert(New MeModel With {
                   .ymd = Date.Now.ToString("yyyyMMdd"),
                   .gubun = If(sendType = SendType.Id, "1", ""),
                   .songsin = If(sendType = SendType.Id, userId, My.Computer.Name),
                   .susin = reciever,
                   .time = Date.Now.ToString("HH:mm:ss fff"),
                   .neyong = sendMessage,
                   .chk = "0"
               })
        ' Returns True without any condition once Insert returns, so a failure can only reach the
        ' caller as an exception.
        Return True
    End Function
End Class
