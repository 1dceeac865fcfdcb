Imports FarPoint.Win.Spread

Namespace pelnodexModComSpread

    ''' <summary>
    ''' The small search box SprSearchShow opens over a grid: type the text and press Enter (or
    ''' 찾기) to select the next row whose cell in the column has it; Escape closes the box.
    ''' </summary>
    Friend Class frmSprSearch
        Inherits Form

        Private ReadOnly _spr As FpSpread
        Private ReadOnly _sheetIndex As Integer
        Private ReadOnly _col As Integer
        Private ReadOnly _match As SeekMatch
        Private ReadOnly _handler As SelectedCellHandler
        Friend ReadOnly txtSearch As New TextBox With {.Location = New Point(8, 8), .Width = 170}
        Private ReadOnly btnFind As New Button With {.Text = "찾기", .Location = New Point(184, 6), .Width = 56}
        Private ReadOnly lblResult As New Label With {.Location = New Point(8, 34), .AutoSize = True, .ForeColor = Color.Firebrick}

        Friend Sub New(spr As FpSpread, sheetIndex As Integer, col As Integer, caption As String, match As SeekMatch, handler As SelectedCellHandler)
            _spr = spr
            _sheetIndex = sheetIndex
            _col = col
            _match = match
            _handler = handler
            Text = Trim(caption) & " 검색"
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            KeyPreview = True
            StartPosition = FormStartPosition.Manual
            ClientSize = New Size(248, 54)
            Location = Cursor.Position
            Controls.AddRange({txtSearch, btnFind, lblResult})
            AcceptButton = btnFind
            AddHandler btnFind.Click, AddressOf FindNext
        End Sub

        ''' <summary>Selects the next row that has the text, from the row after the active one.</summary>
        Friend Sub FindNext(sender As Object, e As EventArgs)
            Dim sheet = _spr.Sheets(_sheetIndex)
            Dim row = SeekRow(sheet, _col, txtSearch.Text, _match, sheet.ActiveRowIndex + 1)
            If row < 0 Then
                lblResult.Text = "찾는 내용이 없습니다."
                Exit Sub
            End If
            lblResult.Text = ""
            SelectRow(_spr, sheet, row, _col)
            _handler?.Invoke(_spr, row, _col)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then Close()
            MyBase.OnKeyDown(e)
        End Sub

    End Class

End Namespace
