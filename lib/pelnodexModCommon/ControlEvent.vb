Namespace pelnodexModCommon

    Public Module ControlEvent
        ''' <summary>Gives each text box of boxes the right-click menu of editing commands (cut, copy, paste, delete, select all).</summary>
        Public Sub TextBoxMouseRightClick_BaseEvent(boxes As Object())
            For Each o In boxes
                ' Entries that are not TextBoxBase, including Nothing, are skipped, so mixed
                ' control arrays are accepted. The boxes array itself must not be Nothing.
                Dim tb = TryCast(o, TextBoxBase)
                If tb Is Nothing Then Continue For
                ' Each box gets its own menu because the handlers capture tb. A later call
                ' replaces the menu set here.
                Dim menu As New ContextMenuStrip
                menu.Items.Add("잘라내기", Nothing, Sub() tb.Cut())
                menu.Items.Add("복사", Nothing, Sub() tb.Copy())
                menu.Items.Add("붙여넣기", Nothing, Sub() tb.Paste())
                ' This removes the selection without touching the clipboard, unlike Cut.
                menu.Items.Add("삭제", Nothing, Sub() tb.SelectedText = "")
                menu.Items.Add(New ToolStripSeparator)
                menu.Items.Add("모두 선택", Nothing, Sub() tb.SelectAll())
                tb.ContextMenuStrip = menu
            Next
        End Sub
    End Module

    Public Class clsSelectionTextColor
        ''' <summary>
        ''' The text as RTF with every occurrence of the words coloured (fore default red, back default yellow).
        ''' Characters past ASCII are written as \uN? escapes, so Korean reads back in any reader.
        ''' </summary>
        Public Shared Function GetRTF_Text(text As String, words As String(), foreColor As Object, backColor As Object, matchCase As Boolean) As String
            ' Every form of line break becomes a single LF, so each one turns into exactly one
            ' \par below. Nothing gives an empty document.
            text = If(text, "").Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)
            Dim found(text.Length - 1) As Boolean
            Dim cmp = If(matchCase, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            For Each w In If(words, {})
                If String.IsNullOrEmpty(w) Then Continue For
                Dim i = text.IndexOf(w, cmp)
                While i >= 0
                    For k = i To i + w.Length - 1
                        found(k) = True
                    Next
                    ' The search restarts after the end of each match, so overlaps within one word
                    ' are skipped: "aa" in "aaa" marks only positions 0 and 1. Different words may
                    ' overlap, since found just collects their union.
                    i = text.IndexOf(w, i + w.Length, cmp)
                End While
            Next
            Dim fore = If(foreColor Is Nothing, Color.Red, CType(foreColor, Color))
            Dim back = If(backColor Is Nothing, Color.Yellow, CType(backColor, Color))
            Dim rtf As New Text.StringBuilder("{\rtf1\ansi\uc1")
            ' Colour 0 is the empty default entry before the first ";". The fore colour is
            ' therefore index 1 and the back colour index 2, matching \cf1 and \highlight2.
            rtf.AppendFormat("{{\colortbl ;\red{0}\green{1}\blue{2};\red{3}\green{4}\blue{5};}}", fore.R, fore.G, fore.B, back.R, back.G, back.B)
            For i = 0 To text.Length - 1
                ' A group opens only where a run of marked characters starts and closes where the
                ' run ends, so touching matches share one group. For example, "abc" with "bc"
                ' marked gives a{\cf1\highlight2 bc}.
                If found(i) AndAlso (i = 0 OrElse Not found(i - 1)) Then rtf.Append("{\cf1\highlight2 ")
                Dim ch = text(i)
                If ch = vbLf Then
                    rtf.Append("\par ")
                ElseIf ch = "\"c OrElse ch = "{"c OrElse ch = "}"c Then
                    rtf.Append("\"c).Append(ch)
                ElseIf AscW(ch) < 128 Then
                    rtf.Append(ch)
                Else
                    rtf.Append("\u").Append(If(AscW(ch) > 32767, AscW(ch) - 65536, AscW(ch))).Append("?"c)
                End If
                If found(i) AndAlso (i = text.Length - 1 OrElse Not found(i + 1)) Then rtf.Append("}"c)
            Next
            Return rtf.Append("}"c).ToString()
        End Function
    End Class

    ''' <summary>The signature pad: the user signs with the mouse or pen in a window.</summary>
    Public Class clsSign
        ''' <summary>The signature as PNG bytes; Nothing when the window is cancelled or nothing was drawn.</summary>
        Public Shared Function GetSignBuffer() As Byte()
            ' The bitmap and the pad are both 400x200, so mouse coordinates map one to one onto
            ' bitmap pixels. The client height of 230 leaves the strip below for the buttons.
            Using f As New Form With {.Text = "서명", .ClientSize = New Size(400, 230), .StartPosition = FormStartPosition.CenterScreen,
                                      .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False, .MaximizeBox = False},
                  bmp As New Bitmap(400, 200), g = Graphics.FromImage(bmp),
                  pad As New PictureBox With {.Dock = DockStyle.Top, .Height = 200, .Image = bmp, .BackColor = Color.White}
                g.Clear(Color.White)
                g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                Dim drawn = False
                Dim last As Point? = Nothing
                ' last holds the previous point only while a button is down, so MouseMove draws
                ' nothing before a press or after release.
                AddHandler pad.MouseDown, Sub(s, e) last = e.Location
                AddHandler pad.MouseUp, Sub(s, e) last = Nothing
                AddHandler pad.MouseMove, Sub(s, e)
                                              If last Is Nothing Then Return
                                              Using pen As New Pen(Color.Black, 2)
                                                  g.DrawLine(pen, last.Value, e.Location)
                                              End Using
                                              last = e.Location
                                              ' This is set only when a segment is drawn, so a
                                              ' click without moving still counts as no signature.
                                              drawn = True
                                              ' Drawing into bmp does not repaint the PictureBox
                                              ' by itself; Invalidate shows the new stroke.
                                              pad.Invalidate()
                                          End Sub
                Dim ok As New Button With {.Text = "확인", .DialogResult = DialogResult.OK, .Location = New Point(230, 203), .Size = New Size(80, 25)}
                Dim cancel As New Button With {.Text = "취소", .DialogResult = DialogResult.Cancel, .Location = New Point(315, 203), .Size = New Size(80, 25)}
                f.Controls.AddRange({pad, ok, cancel})
                f.AcceptButton = ok
                f.CancelButton = cancel
                ' Returning here still disposes the form, the bitmap and the graphics through the
                ' Using block.
                If f.ShowDialog() <> DialogResult.OK OrElse Not drawn Then Return Nothing
                Using ms As New IO.MemoryStream
                    bmp.Save(ms, Imaging.ImageFormat.Png)
                    Return ms.ToArray()
                End Using
            End Using
        End Function
    End Class

End Namespace
