' Stand-in for the DevComponents control suite (DevComponents.DotNetBar), built on System.Windows.Forms (see README).
' A short message shown over a control for a few seconds.

Namespace DevComponents.DotNetBar

    Public Enum eToastPosition
        MiddleCenter = 0
    End Enum

    ''' <summary>Shows a message in a box over a control; the box goes away by itself after a few seconds.</summary>
    Public NotInheritable Class ToastNotification

        Private Sub New()
        End Sub

        Public Shared Sub Show(parent As Control, message As String, position As eToastPosition)
            Dim host = If(parent.FindForm(), parent)
            Dim box As New Label() With {
                .Text = message, .AutoSize = True, .Padding = New Padding(12, 8, 12, 8),
                .BackColor = Color.FromArgb(64, 64, 64), .ForeColor = Color.White, .BorderStyle = BorderStyle.FixedSingle}
            host.Controls.Add(box)
            Dim where = host.PointToClient(parent.PointToScreen(Point.Empty))
            box.Location = New Point(where.X + (parent.Width - box.Width) \ 2, where.Y + (parent.Height - box.Height) \ 2)
            box.BringToFront()
            Dim timer As New Timer() With {.Interval = 3000}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       host.Controls.Remove(box)
                                       box.Dispose()
                                   End Sub
            timer.Start()
        End Sub
    End Class

End Namespace
