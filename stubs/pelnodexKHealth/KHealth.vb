' Stand-in for the hospital program's K-Health daemon (pelnodexKHealth.exe), which the 연동관련
' settings page starts by path (userMS_연동관련.Save.vb btnStartKHealth_Click). The daemon itself is not
' part of this project: this program opens a plain window that says what it stands in for, and
' ends when the window is closed.
Public Module KHealth

    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        Dim frm As New Form With {.Text = "K-Health 데몬", .Width = 420, .Height = 160,
                                  .StartPosition = FormStartPosition.CenterScreen}
        frm.Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
                                         .Text = "K-Health 데몬 (pelnodexKHealth.exe)의 대역입니다." & vbCrLf &
                                                 "이 창은 실제 데몬 대신 실행되었음을 알려 줄 뿐입니다."})
        Application.Run(frm)
    End Sub

End Module
